Option Strict Off
Option Explicit On

Partial Class frmShzKazeiShire
    Inherits frmShzTreePageBase

#Region "Windows フォーム デザイナー生成コード"

    'メモ: 以下のプロシージャはWindows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.LabelItem = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBody = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtSShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlKaribarai = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKaribarai = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKaribarai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtSFudousan8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSFudousan7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSNougyo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSNougyo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSEigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSEigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblMaru5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblMaru6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblMaru4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblMaru3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblMaru2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblMaru1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblNaiyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSKekka17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblSetumei17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linWaru = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lbl105 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtSKeisan16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lbl16Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtSTotal16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSShisan15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSShisan14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSShisan13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSShotoku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSShotoku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSShotoku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSFudousan9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSNougyo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSEigyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblNaiyo9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblMeisai3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyoumu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyoumu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudousan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudousan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKirisute = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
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
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShouhizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTotal16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblMeisai15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblMeisai12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNougyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShiiredaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblMeisai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New System.Windows.Forms.Label()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlHeader.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        CType(Me.txtSShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKaribarai.SuspendLayout()
        CType(Me.txtKaribarai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSFudousan8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSFudousan7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSNougyo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSNougyo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSEigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSEigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSKekka17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSKeisan16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSTotal16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSShisan15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSShisan14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSShisan13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSShotoku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSShotoku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSShotoku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSFudousan9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSNougyo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSEigyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 13
        '
        'lblTitle
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(850, 15)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "課 税 仕 入 高 計 算 表"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.lblKingaku)
        Me.pnlHeader.Controls.Add(Me.LabelItem)
        Me.pnlHeader.Location = New System.Drawing.Point(24, 40)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(776, 31)
        Me.pnlHeader.TabIndex = 65
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 29)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(776, 2)
        Me.JalnorexLine42.TabIndex = 558
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 31)
        Me.JalnorexLine31.TabIndex = 556
        Me.JalnorexLine31.TabStop = False
        '
        'lblKingaku
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance2
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 50
        Me.lblKingaku.JustifyPaddingRight = 50
        Me.lblKingaku.Location = New System.Drawing.Point(568, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(208, 30)
        Me.lblKingaku.TabIndex = 43
        Me.lblKingaku.Text = "金額"
        '
        'LabelItem
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.LabelItem.Appearance = Appearance3
        Me.LabelItem.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.LabelItem.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LabelItem.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItem.JustifyFull = True
        Me.LabelItem.JustifyPaddingLeft = 50
        Me.LabelItem.JustifyPaddingRight = 50
        Me.LabelItem.Location = New System.Drawing.Point(0, 0)
        Me.LabelItem.Name = "lblKomoku"
        Me.LabelItem.Size = New System.Drawing.Size(569, 30)
        Me.LabelItem.TabIndex = 0
        Me.LabelItem.Text = "項目"
        '
        'pnlBody
        '
        Me.pnlBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBody.AutoScroll = True
        Me.pnlBody.Controls.Add(Me.txtSShotoku)
        Me.pnlBody.Controls.Add(Me.JalnorexLine41)
        Me.pnlBody.Controls.Add(Me.JalnorexLine40)
        Me.pnlBody.Controls.Add(Me.pnlKaribarai)
        Me.pnlBody.Controls.Add(Me.txtSFudousan8)
        Me.pnlBody.Controls.Add(Me.txtSFudousan7)
        Me.pnlBody.Controls.Add(Me.txtSNougyo5)
        Me.pnlBody.Controls.Add(Me.txtSNougyo4)
        Me.pnlBody.Controls.Add(Me.txtSEigyo2)
        Me.pnlBody.Controls.Add(Me.txtSEigyo1)
        Me.pnlBody.Controls.Add(Me.lblMaru5)
        Me.pnlBody.Controls.Add(Me.lblMaru6)
        Me.pnlBody.Controls.Add(Me.lblMaru4)
        Me.pnlBody.Controls.Add(Me.lblMaru3)
        Me.pnlBody.Controls.Add(Me.lblMaru2)
        Me.pnlBody.Controls.Add(Me.lblMaru1)
        Me.pnlBody.Controls.Add(Me.lblNaiyo3)
        Me.pnlBody.Controls.Add(Me.lblNaiyo2)
        Me.pnlBody.Controls.Add(Me.JalnorexLine39)
        Me.pnlBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlBody.Controls.Add(Me.JalnorexLine36)
        Me.pnlBody.Controls.Add(Me.JalnorexLine35)
        Me.pnlBody.Controls.Add(Me.JalnorexLine34)
        Me.pnlBody.Controls.Add(Me.JalnorexLine33)
        Me.pnlBody.Controls.Add(Me.txtSKekka17)
        Me.pnlBody.Controls.Add(Me.lblSetumei17)
        Me.pnlBody.Controls.Add(Me.linWaru)
        Me.pnlBody.Controls.Add(Me.lbl105)
        Me.pnlBody.Controls.Add(Me.lbl4)
        Me.pnlBody.Controls.Add(Me.lblKeisan1)
        Me.pnlBody.Controls.Add(Me.txtSKeisan16)
        Me.pnlBody.Controls.Add(Me.lbl16Kingaku)
        Me.pnlBody.Controls.Add(Me.txtSTotal16)
        Me.pnlBody.Controls.Add(Me.txtSShisan15)
        Me.pnlBody.Controls.Add(Me.txtSShisan14)
        Me.pnlBody.Controls.Add(Me.txtSShisan13)
        Me.pnlBody.Controls.Add(Me.txtSShotoku12)
        Me.pnlBody.Controls.Add(Me.txtSShotoku11)
        Me.pnlBody.Controls.Add(Me.txtSShotoku10)
        Me.pnlBody.Controls.Add(Me.txtSFudousan9)
        Me.pnlBody.Controls.Add(Me.txtSNougyo6)
        Me.pnlBody.Controls.Add(Me.txtSEigyo3)
        Me.pnlBody.Controls.Add(Me.lblNaiyo9)
        Me.pnlBody.Controls.Add(Me.lblMeisai9)
        Me.pnlBody.Controls.Add(Me.lblNaiyo8)
        Me.pnlBody.Controls.Add(Me.lblMeisai8)
        Me.pnlBody.Controls.Add(Me.lblNaiyo7)
        Me.pnlBody.Controls.Add(Me.lblMeisai7)
        Me.pnlBody.Controls.Add(Me.lblNaiyo6)
        Me.pnlBody.Controls.Add(Me.lblMeisai6)
        Me.pnlBody.Controls.Add(Me.lblNaiyo5)
        Me.pnlBody.Controls.Add(Me.lblMeisai5)
        Me.pnlBody.Controls.Add(Me.lblNaiyo4)
        Me.pnlBody.Controls.Add(Me.lblMeisai4)
        Me.pnlBody.Controls.Add(Me.JalnorexLine30)
        Me.pnlBody.Controls.Add(Me.JalnorexLine29)
        Me.pnlBody.Controls.Add(Me.JalnorexLine28)
        Me.pnlBody.Controls.Add(Me.JalnorexLine27)
        Me.pnlBody.Controls.Add(Me.JalnorexLine26)
        Me.pnlBody.Controls.Add(Me.JalnorexLine25)
        Me.pnlBody.Controls.Add(Me.lblMeisai3)
        Me.pnlBody.Controls.Add(Me.lblNaiyo1)
        Me.pnlBody.Controls.Add(Me.lblMeisai1)
        Me.pnlBody.Controls.Add(Me.lblGyoumu2)
        Me.pnlBody.Controls.Add(Me.lblGyoumu1)
        Me.pnlBody.Controls.Add(Me.lblShotoku2)
        Me.pnlBody.Controls.Add(Me.lblShotoku1)
        Me.pnlBody.Controls.Add(Me.lblFudousan2)
        Me.pnlBody.Controls.Add(Me.lblFudousan1)
        Me.pnlBody.Controls.Add(Me.lblKirisute)
        Me.pnlBody.Controls.Add(Me.JalnorexLine21)
        Me.pnlBody.Controls.Add(Me.JalnorexLine20)
        Me.pnlBody.Controls.Add(Me.JalnorexLine19)
        Me.pnlBody.Controls.Add(Me.JalnorexLine18)
        Me.pnlBody.Controls.Add(Me.JalnorexLine17)
        Me.pnlBody.Controls.Add(Me.JalnorexLine16)
        Me.pnlBody.Controls.Add(Me.JalnorexLine15)
        Me.pnlBody.Controls.Add(Me.JalnorexLine14)
        Me.pnlBody.Controls.Add(Me.JalnorexLine13)
        Me.pnlBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlBody.Controls.Add(Me.JalnorexLine11)
        Me.pnlBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlBody.Controls.Add(Me.JalnorexLine9)
        Me.pnlBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlBody.Controls.Add(Me.JalnorexLine7)
        Me.pnlBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlBody.Controls.Add(Me.JalnorexLine5)
        Me.pnlBody.Controls.Add(Me.lblNo17)
        Me.pnlBody.Controls.Add(Me.lblNo15)
        Me.pnlBody.Controls.Add(Me.lblNo16)
        Me.pnlBody.Controls.Add(Me.lblNo9)
        Me.pnlBody.Controls.Add(Me.lblNo10)
        Me.pnlBody.Controls.Add(Me.lblNo11)
        Me.pnlBody.Controls.Add(Me.lblNo12)
        Me.pnlBody.Controls.Add(Me.lblNo13)
        Me.pnlBody.Controls.Add(Me.lblNo14)
        Me.pnlBody.Controls.Add(Me.lblNo4)
        Me.pnlBody.Controls.Add(Me.lblNo5)
        Me.pnlBody.Controls.Add(Me.lblNo6)
        Me.pnlBody.Controls.Add(Me.lblNo7)
        Me.pnlBody.Controls.Add(Me.lblNo8)
        Me.pnlBody.Controls.Add(Me.lblNo2)
        Me.pnlBody.Controls.Add(Me.lblNo3)
        Me.pnlBody.Controls.Add(Me.lblNo1)
        Me.pnlBody.Controls.Add(Me.JalnorexLine4)
        Me.pnlBody.Controls.Add(Me.lblShouhizeigaku)
        Me.pnlBody.Controls.Add(Me.lblTotal16)
        Me.pnlBody.Controls.Add(Me.JalnorexLine3)
        Me.pnlBody.Controls.Add(Me.lblMeisai15)
        Me.pnlBody.Controls.Add(Me.lblMeisai14)
        Me.pnlBody.Controls.Add(Me.lblMeisai13)
        Me.pnlBody.Controls.Add(Me.JalnorexLine2)
        Me.pnlBody.Controls.Add(Me.lblMeisai12)
        Me.pnlBody.Controls.Add(Me.lblMeisai11)
        Me.pnlBody.Controls.Add(Me.lblMeisai10)
        Me.pnlBody.Controls.Add(Me.JalnorexLine1)
        Me.pnlBody.Controls.Add(Me.lblNougyo)
        Me.pnlBody.Controls.Add(Me.lblEigyo)
        Me.pnlBody.Controls.Add(Me.lblShiiredaka)
        Me.pnlBody.Controls.Add(Me.JalnorexLine24)
        Me.pnlBody.Controls.Add(Me.lblMeisai2)
        Me.pnlBody.Controls.Add(Me.JalnorexLine23)
        Me.pnlBody.Controls.Add(Me.JalnorexLine22)
        Me.pnlBody.Location = New System.Drawing.Point(24, 70)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(800, 442)
        Me.pnlBody.TabIndex = 66
        '
        'txtSShotoku
        '
        Me.txtSShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSShotoku.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtSShotoku.Location = New System.Drawing.Point(8, 453)
        Me.txtSShotoku.MaxLength = 6
        Me.txtSShotoku.Multiline = True
        Me.txtSShotoku.Name = "txtSShotoku"
        Me.txtSShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.txtSShotoku.Size = New System.Drawing.Size(21, 50)
        Me.txtSShotoku.TabIndex = 7
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 983)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(776, 2)
        Me.JalnorexLine41.TabIndex = 559
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(2, 983)
        Me.JalnorexLine40.TabIndex = 558
        Me.JalnorexLine40.TabStop = False
        '
        'pnlKaribarai
        '
        Me.pnlKaribarai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKaribarai.Controls.Add(Me.txtKaribarai)
        Me.pnlKaribarai.Controls.Add(Me.lblKaribarai)
        Me.pnlKaribarai.Location = New System.Drawing.Point(288, 792)
        Me.pnlKaribarai.Name = "pnlKaribarai"
        Me.pnlKaribarai.Size = New System.Drawing.Size(280, 32)
        Me.pnlKaribarai.TabIndex = 551
        '
        'txtKaribarai
        '
        Me.txtKaribarai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaribarai.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditingText
        Me.txtKaribarai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKaribarai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKaribarai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaribarai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKaribarai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKaribarai.Location = New System.Drawing.Point(112, 3)
        Me.txtKaribarai.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaribarai.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaribarai.Name = "txtKaribarai"
        Me.txtKaribarai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.txtKaribarai.Size = New System.Drawing.Size(160, 25)
        Me.txtKaribarai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKaribarai.TabIndex = 12
        Me.txtKaribarai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaribarai.Value = Nothing
        '
        'lblKaribarai
        '
        Me.lblKaribarai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaribarai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaribarai.Location = New System.Drawing.Point(6, 7)
        Me.lblKaribarai.Name = "lblKaribarai"
        Me.lblKaribarai.Size = New System.Drawing.Size(98, 14)
        Me.lblKaribarai.TabIndex = 537
        Me.lblKaribarai.Text = "仮払消費税等"
        '
        'txtSFudousan8
        '
        Me.txtSFudousan8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSFudousan8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSFudousan8.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditingText
        Me.txtSFudousan8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSFudousan8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSFudousan8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSFudousan8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSFudousan8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSFudousan8.Location = New System.Drawing.Point(608, 356)
        Me.txtSFudousan8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSFudousan8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSFudousan8.Name = "txtSFudousan8"
        Me.txtSFudousan8.ReadOnly = True
        Me.txtSFudousan8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.txtSFudousan8.Size = New System.Drawing.Size(160, 25)
        Me.txtSFudousan8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSFudousan8.TabIndex = 6
        Me.txtSFudousan8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSFudousan8.Value = Nothing
        '
        'txtSFudousan7
        '
        Me.txtSFudousan7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSFudousan7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSFudousan7.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditingText
        Me.txtSFudousan7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSFudousan7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSFudousan7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSFudousan7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSFudousan7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSFudousan7.Location = New System.Drawing.Point(608, 307)
        Me.txtSFudousan7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSFudousan7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSFudousan7.Name = "txtSFudousan7"
        Me.txtSFudousan7.ReadOnly = True
        Me.txtSFudousan7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.txtSFudousan7.Size = New System.Drawing.Size(160, 25)
        Me.txtSFudousan7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSFudousan7.TabIndex = 5
        Me.txtSFudousan7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSFudousan7.Value = Nothing
        '
        'txtSNougyo5
        '
        Me.txtSNougyo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSNougyo5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSNougyo5.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditingText
        Me.txtSNougyo5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSNougyo5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSNougyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSNougyo5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSNougyo5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSNougyo5.Location = New System.Drawing.Point(608, 208)
        Me.txtSNougyo5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSNougyo5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSNougyo5.Name = "txtSNougyo5"
        Me.txtSNougyo5.ReadOnly = True
        Me.txtSNougyo5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.txtSNougyo5.Size = New System.Drawing.Size(160, 25)
        Me.txtSNougyo5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSNougyo5.TabIndex = 4
        Me.txtSNougyo5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSNougyo5.Value = Nothing
        '
        'txtSNougyo4
        '
        Me.txtSNougyo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSNougyo4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSNougyo4.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditingText
        Me.txtSNougyo4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSNougyo4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSNougyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSNougyo4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSNougyo4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSNougyo4.Location = New System.Drawing.Point(608, 159)
        Me.txtSNougyo4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSNougyo4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSNougyo4.Name = "txtSNougyo4"
        Me.txtSNougyo4.ReadOnly = True
        Me.txtSNougyo4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.txtSNougyo4.Size = New System.Drawing.Size(160, 25)
        Me.txtSNougyo4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSNougyo4.TabIndex = 3
        Me.txtSNougyo4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSNougyo4.Value = Nothing
        '
        'txtSEigyo2
        '
        Me.txtSEigyo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSEigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSEigyo2.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditingText
        Me.txtSEigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSEigyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

#End Region

End Class
