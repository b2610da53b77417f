Partial Class frmShz10PerT05x02x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerT05x02x))
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.txtKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKingaku8x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate6_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageRate6_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiUriageRate6_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate6_2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate6_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageRate6_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiUriageRate6_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate6_1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku8Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku9_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku9_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku8_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtJigyoName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtJigyoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtKingaku8_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku7_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku7_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku5_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku5_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku4_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku4_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku3_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku3_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku2_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku2_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku1_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku1_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku1_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku9x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCaution1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCaution1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblCaution1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOroshiKouri = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageRate6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblJigyokbnCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine107 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku1_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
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
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToTaishoKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultDateTimeEditor2()
        Me.txtFromTaishoKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultDateTimeEditor2()
        Me.lblTaishoKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.lblName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTaishoKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlInput4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKingaku12x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku13x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku12Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku12x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblZenjigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku10Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblOroshiKouriIgai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOroshiKouriIgai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTitle5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblUriageKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.txtKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtKazeiUriageRate6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku9_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku9_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase.SuspendLayout()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput4.SuspendLayout()
        CType(Me.txtKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3.SuspendLayout()
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 536)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 32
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
        'txtKingaku12
        '
        Me.txtKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightGridInline, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku12.Location = New System.Drawing.Point(578, 30)
        Me.txtKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku12.Name = "txtKingaku12"
        Me.txtKingaku12.ReadOnly = True
        Me.txtKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.SubtractCompute, GrapeCity.Win.Input.KeyActions.Product, GrapeCity.Win.Input.KeyActions.Quotient, GrapeCity.Win.Input.KeyActions.NextEdit, GrapeCity.Win.Input.KeyActions.PreviousEdit})
        Me.txtKingaku12.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.RightGridInline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12.TabIndex = 30
        Me.txtKingaku12.TabStop = False
        Me.txtKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku12.Value = Nothing
        '
        'pnlInput2
        '
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.lblKingaku8x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku2x2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6_2x2)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageRate6_2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6_2x1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6_2x3)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6_1x2)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageRate6_1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6_1x1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6_1x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7_2Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7_1Yen)
        Me.pnlInput2.Controls.Add(Me.txtKingaku9)
        Me.pnlInput2.Controls.Add(Me.txtKingaku8)
        Me.pnlInput2.Controls.Add(Me.txtKingaku9_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku9_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku8_2)
        Me.pnlInput2.Controls.Add(Me.txtJigyoName2)
        Me.pnlInput2.Controls.Add(Me.txtJigyoName1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku8_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku5_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku5_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku4_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku4_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku3_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku3_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku2_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku2_1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1_2Yen)
        Me.pnlInput2.Controls.Add(Me.txtKingaku1_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku1_1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7)
        Me.pnlInput2.Controls.Add(Me.lblKingaku5x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku5x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1)
        Me.pnlInput2.Controls.Add(Me.lblTotal)
        Me.pnlInput2.Controls.Add(Me.lblCaution1x3)
        Me.pnlInput2.Controls.Add(Me.lblCaution1x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7No)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6x2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku2x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput2.Controls.Add(Me.lblCaution1x1)
        Me.pnlInput2.Controls.Add(Me.lblOroshiKouri)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate6No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku5No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput2.Controls.Add(Me.lblJigyokbnCalc)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1_1Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku2No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput2.Controls.Add(Me.lblJigyoName2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoName1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine59)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine58)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 72)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(925, 808)
        Me.pnlInput2.TabIndex = 2
        '
        'lblKingaku8x3
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Top"
        Me.lblKingaku8x3.Appearance = Appearance14
        Me.lblKingaku8x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku8x3.Location = New System.Drawing.Point(41, 630)
        Me.lblKingaku8x3.Name = "lblKingaku8x3"
        Me.lblKingaku8x3.Size = New System.Drawing.Size(323, 15)
        Me.lblKingaku8x3.TabIndex = 2053
        Me.lblKingaku8x3.Text = "(⑦×⑤／④×100／108)　(※1)"
        '
        'lblKingaku2x2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKingaku2x2.Appearance = Appearance13
        Me.lblKingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku2x2.JustifyFull = True
        Me.lblKingaku2x2.Location = New System.Drawing.Point(58, 169)
        Me.lblKingaku2x2.Name = "lblKingaku2x2"
        Me.lblKingaku2x2.Size = New System.Drawing.Size(307, 21)
        Me.lblKingaku2x2.TabIndex = 2050
        Me.lblKingaku2x2.Text = " (経過措置により旧税率が適用される場合は×108／100)"
        '
        'lblKazeiUriageRate6_2x2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate6_2x2.Appearance = Appearance9
        Me.lblKazeiUriageRate6_2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate6_2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate6_2x2.Location = New System.Drawing.Point(699, 459)
        Me.lblKazeiUriageRate6_2x2.Name = "lblKazeiUriageRate6_2x2"
        Me.lblKazeiUriageRate6_2x2.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiUriageRate6_2x2.TabIndex = 2048
        Me.lblKazeiUriageRate6_2x2.Text = "％"
        '
        'txtKazeiUriageRate6_2
        '
        Me.txtKazeiUriageRate6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate6_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate6_2.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKazeiUriageRate6_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate6_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightGridInline, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKazeiUriageRate6_2.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate6_2.Location = New System.Drawing.Point(630, 452)
        Me.txtKazeiUriageRate6_2.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtKazeiUriageRate6_2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate6_2.Name = "txtKazeiUriageRate6_2"
        Me.txtKazeiUriageRate6_2.ReadOnly = True
        Me.txtKazeiUriageRate6_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.SubtractCompute, GrapeCity.Win.Input.KeyActions.Product, GrapeCity.Win.Input.KeyActions.Quotient, GrapeCity.Win.Input.KeyActions.NextEdit, GrapeCity.Win.Input.KeyActions.PreviousEdit})
        Me.txtKazeiUriageRate6_2.Size = New System.Drawing.Size(50, 25)
        Me.txtKazeiUriageRate6_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.RightGridInline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate6_2.TabIndex = 22
        Me.txtKazeiUriageRate6_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageRate6_2.Value = Nothing
        '
        'lblKazeiUriageRate6_2x1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate6_2x1.Appearance = Appearance25
        Me.lblKazeiUriageRate6_2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate6_2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate6_2x1.JustifyFull = True
        Me.lblKazeiUriageRate6_2x1.Location = New System.Drawing.Point(576, 457)
        Me.lblKazeiUriageRate6_2x1.Name = "lblKazeiUriageRate6_2x1"
        Me.lblKazeiUriageRate6_2x1.Size = New System.Drawing.Size(158, 20)
        Me.lblKazeiUriageRate6_2x1.TabIndex = 2047
        Me.lblKazeiUriageRate6_2x1.Text = "〔〕"
        '
        'lblKazeiUriageRate6_2x3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate6_2x3.Appearance = Appearance4
        Me.lblKazeiUriageRate6_2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate6_2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate6_2x3.JustifyFull = True
        Me.lblKazeiUriageRate6_2x3.Location = New System.Drawing.Point(603, 481)
        Me.lblKazeiUriageRate6_2x3.Name = "lblKazeiUriageRate6_2x3"
        Me.lblKazeiUriageRate6_2x3.Size = New System.Drawing.Size(108, 23)
        Me.lblKazeiUriageRate6_2x3.TabIndex = 2049
        Me.lblKazeiUriageRate6_2x3.Text = "※端数切捨て"
        '
        'lblKazeiUriageRate6_1x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate6_1x2.Appearance = Appearance5
        Me.lblKazeiUriageRate6_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate6_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate6_1x2.Location = New System.Drawing.Point(522, 459)
        Me.lblKazeiUriageRate6_1x2.Name = "lblKazeiUriageRate6_1x2"
        Me.lblKazeiUriageRate6_1x2.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiUriageRate6_1x2.TabIndex = 2044
        Me.lblKazeiUriageRate6_1x2.Text = "％"
        '
        'txtKazeiUriageRate6_1
        '
        Me.txtKazeiUriageRate6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate6_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate6_1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKazeiUriageRate6_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate6_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightGridInline, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKazeiUriageRate6_1.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate6_1.Location = New System.Drawing.Point(453, 452)
        Me.txtKazeiUriageRate6_1.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtKazeiUriageRate6_1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate6_1.Name = "txtKazeiUriageRate6_1"
        Me.txtKazeiUriageRate6_1.ReadOnly = True
        Me.txtKazeiUriageRate6_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.SubtractCompute, GrapeCity.Win.Input.KeyActions.Product, GrapeCity.Win.Input.KeyActions.Quotient, GrapeCity.Win.Input.KeyActions.NextEdit, GrapeCity.Win.Input.KeyActions.PreviousEdit})
        Me.txtKazeiUriageRate6_1.Size = New System.Drawing.Size(50, 25)
        Me.txtKazeiUriageRate6_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.RightGridInline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate6_1.TabIndex = 12
        Me.txtKazeiUriageRate6_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageRate6_1.Value = Nothing
        '
        'lblKazeiUriageRate6_1x1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate6_1x1.Appearance = Appearance6
        Me.lblKazeiUriageRate6_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate6_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate6_1x1.JustifyFull = True
        Me.lblKazeiUriageRate6_1x1.Location = New System.Drawing.Point(399, 457)
        Me.lblKazeiUriageRate6_1x1.Name = "lblKazeiUriageRate6_1x1"
        Me.lblKazeiUriageRate6_1x1.Size = New System.Drawing.Size(158, 20)
        Me.lblKazeiUriageRate6_1x1.TabIndex = 2043
        Me.lblKazeiUriageRate6_1x1.Text = "〔〕"
        '
        'lblKazeiUriageRate6_1x3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate6_1x3.Appearance = Appearance3
        Me.lblKazeiUriageRate6_1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate6_1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate6_1x3.JustifyFull = True
        Me.lblKazeiUriageRate6_1x3.Location = New System.Drawing.Point(426, 481)
        Me.lblKazeiUriageRate6_1x3.Name = "lblKazeiUriageRate6_1x3"
        Me.lblKazeiUriageRate6_1x3.Size = New System.Drawing.Size(108, 23)
        Me.lblKazeiUriageRate6_1x3.TabIndex = 2045
        Me.lblKazeiUriageRate6_1x3.Text = "※端数切捨て"
        '
        'lblKingaku8Yen
        '
        Me.lblKingaku8Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku8Yen.Location = New System.Drawing.Point(902, 583)
        Me.lblKingaku8Yen.Name = "lblKingaku8Yen"
        Me.lblKingaku8Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku8Yen.TabIndex = 2041
        Me.lblKingaku8Yen.Text = "円"
        '
        'lblKingaku7_2Yen
        '
        Me.lblKingaku7_2Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7_2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7_2Yen.Location = New System.Drawing.Point(722, 508)
        Me.lblKingaku7_2Yen.Name = "lblKingaku7_2Yen"
        Me.lblKingaku7_2Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku7_2Yen.TabIndex = 2040
        Me.lblKingaku7_2Yen.Text = "円"
        '
        'lblKingaku7_1Yen
        '
        Me.lblKingaku7_1Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7_1Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7_1Yen.Location = New System.Drawing.Point(545, 508)
        Me.lblKingaku7_1Yen.Name = "lblKingaku7_1Yen"
        Me.lblKingaku7_1Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku7_1Yen.TabIndex = 2039
        Me.lblKingaku7_1Yen.Text = "円"
        '
        'txtKingaku9
        '
        Me.txtKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightGridInline, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku9.Location = New System.Drawing.Point(756, 682)
        Me.txtKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku9.Name = "txtKingaku9"
        Me.txtKingaku9.ReadOnly = True
        Me.txtKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.SubtractCompute, GrapeCity.Win.Input.KeyActions.Product, GrapeCity.Win.Input.KeyActions.Quotient, GrapeCity.Win.Input.KeyActions.NextEdit, GrapeCity.Win.Input.KeyActions.PreviousEdit})
        Me.txtKingaku9.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.RightGridInline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9.TabIndex = 27
        Me.txtKingaku9.TabStop = False
        Me.txtKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku9.Value = Nothing
        '
        'txtKingaku8
        '
        Me.txtKingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKingaku8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
