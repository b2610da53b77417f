Partial Class frmShzVR030Fuhyo43
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlTableBody = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo4_3Kingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo4_3Kingaku1_1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku1_1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku1_1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo4_3Kingaku1_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku1_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku1_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo4_3Kingaku2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblDescription = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo4_3Kingaku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.YenUnitLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo4_3Kingaku5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.YenUnitLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo4_3Kingaku13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo4_3Kingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo4_3Kingaku11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo4_3Kingaku10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo4_3Kingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku8C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku7B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku6C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo4_3Kingaku4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo4_3Kingaku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo4_3Kingaku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFhyo4_3Kingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo4_3Kingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChihoShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblChihoShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblChihoShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo4_3Kingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.DeductionTaxLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo4_3Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo4_3Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo4_3Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo4_3Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo4_3Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlTableHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblZeiritsuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKubun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlTableBody.SuspendLayout()
        CType(Me.txtFhyo4_3Kingaku1_1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku1_1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku1_1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku8C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku7B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_3Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTableHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 2
        '
        'pnlTableBody
        '
        Me.pnlTableBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlTableBody.AutoScroll = True
        Me.pnlTableBody.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine18)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine3)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine7)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine20)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku10x2)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku1_1B)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku1_1A)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku1_1C)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine54)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku1_1x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku1_1x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku1_1No)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku2B)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku2A)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku1B)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku1A)
        Me.pnlTableBody.Controls.Add(Me.lblDescription)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine53)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine27)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine24)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine23)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine19)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine17)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine14)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku3B)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku3A)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku5B)
        Me.pnlTableBody.Controls.Add(Me.YenUnitLabel3)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku5A)
        Me.pnlTableBody.Controls.Add(Me.YenUnitLabel1)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku13C)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine9)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku12C)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine21)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine37)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku11C)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine25)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine33)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku10C)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine28)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine34)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine30)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine31)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine29)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine32)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku9C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku8C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku7C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku7B)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku7A)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku6C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku6B)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku6A)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku5C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku4C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku4B)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku4A)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku3C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku2C)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_3Kingaku1C)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku13)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku12)
        Me.pnlTableBody.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine26)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku13No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku12No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku11)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku11No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku10x1)
        Me.pnlTableBody.Controls.Add(Me.lblChihoShohizei3)
        Me.pnlTableBody.Controls.Add(Me.lblChihoShohizei2)
        Me.pnlTableBody.Controls.Add(Me.lblChihoShohizei1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine22)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku10No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku9No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku9x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku9x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku8No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku8x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku8x1)
        Me.pnlTableBody.Controls.Add(Me.DeductionTaxLabel)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku7No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku7x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku7x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku6No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku6x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku6x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku5No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku5x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku5x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine16)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku4No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku4x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku4x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine15)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku3No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku3x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku3x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku2No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine13)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_3Kingaku1No)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine11)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine5)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine4)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine1)
        Me.pnlTableBody.Controls.Add(Me.lblYen2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine52)
        Me.pnlTableBody.Location = New System.Drawing.Point(4, 98)
        Me.pnlTableBody.Name = "pnlTableBody"
        Me.pnlTableBody.Size = New System.Drawing.Size(841, 407)
        Me.pnlTableBody.TabIndex = 1
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 348)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine18.TabIndex = 81
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizon
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 601)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(606, 22)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 580)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(392, 22)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 580)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 432)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine20.TabIndex = 93
        Me.JalnorexLine20.TabStop = False
        '
        'lblFhyo4_3Kingaku10x2
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku10x2.Appearance = appearance1
        Me.lblFhyo4_3Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku10x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku10x2.Location = New System.Drawing.Point(48, 454)
        Me.lblFhyo4_3Kingaku10x2.Name = "lblFhyo4_3Kingaku10x2"
        Me.lblFhyo4_3Kingaku10x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku10x2.TabIndex = 928
        Me.lblFhyo4_3Kingaku10x2.Text = "還付税額"
        '
        'txtFhyo4_3Kingaku1_1B
        '
        Me.txtFhyo4_3Kingaku1_1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1_1B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinValue
        Me.txtFhyo4_3Kingaku1_1B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_3Kingaku1_1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku1_1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_3Kingaku1_1B.Location = New System.Drawing.Point(422, 70)
        Me.txtFhyo4_3Kingaku1_1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1_1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1_1B.Name = "txtFhyo4_3Kingaku1_1B"
        Me.txtFhyo4_3Kingaku1_1B.ReadOnly = True
        Me.txtFhyo4_3Kingaku1_1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_3Kingaku1_1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1_1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1B.TabIndex = 4
        Me.txtFhyo4_3Kingaku1_1B.TabStop = False
        Me.txtFhyo4_3Kingaku1_1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_3Kingaku1_1B.Value = Nothing
        '
        'txtFhyo4_3Kingaku1_1A
        '
        Me.txtFhyo4_3Kingaku1_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1_1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinValue
        Me.txtFhyo4_3Kingaku1_1A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_3Kingaku1_1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku1_1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_3Kingaku1_1A.Location = New System.Drawing.Point(208, 70)
        Me.txtFhyo4_3Kingaku1_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1_1A.Name = "txtFhyo4_3Kingaku1_1A"
        Me.txtFhyo4_3Kingaku1_1A.ReadOnly = True
        Me.txtFhyo4_3Kingaku1_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_3Kingaku1_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1A.TabIndex = 3
        Me.txtFhyo4_3Kingaku1_1A.TabStop = False
        Me.txtFhyo4_3Kingaku1_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_3Kingaku1_1A.Value = Nothing
        '
        'txtFhyo4_3Kingaku1_1C
        '
        Me.txtFhyo4_3Kingaku1_1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1_1C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinValue
        Me.txtFhyo4_3Kingaku1_1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_3Kingaku1_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku1_1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_3Kingaku1_1C.Location = New System.Drawing.Point(636, 70)
        Me.txtFhyo4_3Kingaku1_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1_1C.Name = "txtFhyo4_3Kingaku1_1C"
        Me.txtFhyo4_3Kingaku1_1C.ReadOnly = True
        Me.txtFhyo4_3Kingaku1_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_3Kingaku1_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1C.TabIndex = 5
        Me.txtFhyo4_3Kingaku1_1C.TabStop = False
        Me.txtFhyo4_3Kingaku1_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_3Kingaku1_1C.Value = Nothing
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizon
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 102)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine54.TabIndex = 874
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizon
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblFhyo4_3Kingaku1_1x2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku1_1x2.Appearance = appearance2
        Me.lblFhyo4_3Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1_1x2.Location = New System.Drawing.Point(2, 83)
        Me.lblFhyo4_3Kingaku1_1x2.Name = "lblFhyo4_3Kingaku1_1x2"
        Me.lblFhyo4_3Kingaku1_1x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku1_1x2.TabIndex = 912
        Me.lblFhyo4_3Kingaku1_1x2.Text = "の対価の額"
        '
        'lblFhyo4_3Kingaku1_1x1
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku1_1x1.Appearance = appearance3
        Me.lblFhyo4_3Kingaku1_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1_1x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku1_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1_1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1_1x1.Location = New System.Drawing.Point(2, 63)
        Me.lblFhyo4_3Kingaku1_1x1.Name = "lblFhyo4_3Kingaku1_1x1"
        Me.lblFhyo4_3Kingaku1_1x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku1_1x1.TabIndex = 911
        Me.lblFhyo4_3Kingaku1_1x1.Text = "課税資産の譲渡等"
        '
        'lblFhyo4_3Kingaku1_1No
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1_1No.Appearance = appearance4
        Me.lblFhyo4_3Kingaku1_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1_1No.Location = New System.Drawing.Point(158, 63)
        Me.lblFhyo4_3Kingaku1_1No.Name = "lblFhyo4_3Kingaku1_1No"
        Me.lblFhyo4_3Kingaku1_1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku1_1No.TabIndex = 910
        Me.lblFhyo4_3Kingaku1_1No.Text = "①❘1"
        '
        'txtFhyo4_3Kingaku2B
        '
        Me.txtFhyo4_3Kingaku2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinValue
        Me.txtFhyo4_3Kingaku2B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku2B.Location = New System.Drawing.Point(422, 110)
        Me.txtFhyo4_3Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku2B.Name = "txtFhyo4_3Kingaku2B"
        Me.txtFhyo4_3Kingaku2B.ReadOnly = True
        Me.txtFhyo4_3Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_3Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku2B.TabIndex = 7
        Me.txtFhyo4_3Kingaku2B.TabStop = False
        Me.txtFhyo4_3Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'frmShzVR030Fuhyo43
        '
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
