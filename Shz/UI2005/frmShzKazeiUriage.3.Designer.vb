Partial Public Class frmShzKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナ を使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBody = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlKariuke = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKariuke = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKariuke = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtEigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtEigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtEigyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKekka17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblSetumei17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linWaru = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lbl105 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKeisan16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lbl16Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtTotal16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShisan15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShisan14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShisan13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShotoku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShotoku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShotoku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudousan9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNougyo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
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
        Me.lblNaiyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMeisai3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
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
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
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
        Me.lblKazeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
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
        Me.lblUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblMeisai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudousan8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudousan7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNougyo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNougyo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New System.Windows.Forms.Label()
        Me.pnlBody.SuspendLayout()
        CType(Me.txtShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKariuke.SuspendLayout()
        CType(Me.txtKariuke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEigyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKekka17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeisan16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisan15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisan14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisan13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotoku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotoku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotoku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudousan9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNougyo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudousan8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudousan7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNougyo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNougyo4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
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
        Appearance16.TextHAlignAsString = "Center"
        Me.lblTitle.Appearance = Appearance16
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(850, 15)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "課 税 売 上 高 計 算 表"
        '
        'pnlBody
        '
        Me.pnlBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBody.AutoScroll = True
        Me.pnlBody.Controls.Add(Me.txtShotoku)
        Me.pnlBody.Controls.Add(Me.JalnorexLine42)
        Me.pnlBody.Controls.Add(Me.JalnorexLine41)
        Me.pnlBody.Controls.Add(Me.pnlKariuke)
        Me.pnlBody.Controls.Add(Me.txtEigyo2)
        Me.pnlBody.Controls.Add(Me.txtEigyo1)
        Me.pnlBody.Controls.Add(Me.txtEigyo3)
        Me.pnlBody.Controls.Add(Me.JalnorexLine39)
        Me.pnlBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlBody.Controls.Add(Me.JalnorexLine36)
        Me.pnlBody.Controls.Add(Me.JalnorexLine35)
        Me.pnlBody.Controls.Add(Me.JalnorexLine34)
        Me.pnlBody.Controls.Add(Me.JalnorexLine33)
        Me.pnlBody.Controls.Add(Me.txtKekka17)
        Me.pnlBody.Controls.Add(Me.lblSetumei17)
        Me.pnlBody.Controls.Add(Me.linWaru)
        Me.pnlBody.Controls.Add(Me.lbl105)
        Me.pnlBody.Controls.Add(Me.lbl100)
        Me.pnlBody.Controls.Add(Me.lblShiki1)
        Me.pnlBody.Controls.Add(Me.txtKeisan16)
        Me.pnlBody.Controls.Add(Me.lbl16Kingaku)
        Me.pnlBody.Controls.Add(Me.txtTotal16)
        Me.pnlBody.Controls.Add(Me.txtShisan15)
        Me.pnlBody.Controls.Add(Me.txtShisan14)
        Me.pnlBody.Controls.Add(Me.txtShisan13)
        Me.pnlBody.Controls.Add(Me.txtShotoku12)
        Me.pnlBody.Controls.Add(Me.txtShotoku11)
        Me.pnlBody.Controls.Add(Me.txtShotoku10)
        Me.pnlBody.Controls.Add(Me.txtFudousan9)
        Me.pnlBody.Controls.Add(Me.txtNougyo6)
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
        Me.pnlBody.Controls.Add(Me.lblNaiyo3)
        Me.pnlBody.Controls.Add(Me.lblMeisai3)
        Me.pnlBody.Controls.Add(Me.lblNaiyo2)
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
        Me.pnlBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlBody.Controls.Add(Me.JalnorexLine9)
        Me.pnlBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlBody.Controls.Add(Me.JalnorexLine7)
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
        Me.pnlBody.Controls.Add(Me.lblKazeigaku)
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
        Me.pnlBody.Controls.Add(Me.lblUriagedaka)
        Me.pnlBody.Controls.Add(Me.JalnorexLine22)
        Me.pnlBody.Controls.Add(Me.JalnorexLine24)
        Me.pnlBody.Controls.Add(Me.lblMeisai2)
        Me.pnlBody.Controls.Add(Me.JalnorexLine23)
        Me.pnlBody.Controls.Add(Me.txtFudousan8)
        Me.pnlBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlBody.Controls.Add(Me.txtFudousan7)
        Me.pnlBody.Controls.Add(Me.JalnorexLine11)
        Me.pnlBody.Controls.Add(Me.txtNougyo5)
        Me.pnlBody.Controls.Add(Me.JalnorexLine13)
        Me.pnlBody.Controls.Add(Me.txtNougyo4)
        Me.pnlBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlBody.Location = New System.Drawing.Point(24, 70)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(794, 443)
        Me.pnlBody.TabIndex = 61
        '
        'txtShotoku
        '
        Me.txtShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotoku.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtShotoku.Location = New System.Drawing.Point(8, 453)
        Me.txtShotoku.MaxLength = 6
        Me.txtShotoku.Multiline = True
        Me.txtShotoku.Name = "txtShotoku"
        Me.txtShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtShotoku.Size = New System.Drawing.Size(21, 50)
        Me.txtShotoku.TabIndex = 7
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeHorizontal
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 934)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(776, 2)
        Me.JalnorexLine42.TabIndex = 555
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeVertical
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 935)
        Me.JalnorexLine41.TabIndex = 554
        Me.JalnorexLine41.TabStop = False
        '
        'pnlKariuke
        '
        Me.pnlKariuke.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKariuke.Controls.Add(Me.txtKariuke)
        Me.pnlKariuke.Controls.Add(Me.lblKariuke)
        Me.pnlKariuke.Location = New System.Drawing.Point(280, 791)
        Me.pnlKariuke.Name = "pnlKariuke"
        Me.pnlKariuke.Size = New System.Drawing.Size(280, 32)
        Me.pnlKariuke.TabIndex = 552
        '
        'txtKariuke
        '
        Me.txtKariuke.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariuke.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtKariuke.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKariuke.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKariuke.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariuke.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKariuke.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKariuke.Location = New System.Drawing.Point(113, 4)
        Me.txtKariuke.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKariuke.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKariuke.Name = "txtKariuke"
        Me.txtKariuke.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKariuke.Size = New System.Drawing.Size(160, 25)
        Me.txtKariuke.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKariuke.TabIndex = 12
        Me.txtKariuke.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariuke.Value = Nothing
        '
        'lblKariuke
        '
        Me.lblKariuke.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKariuke.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariuke.Location = New System.Drawing.Point(9, 8)
        Me.lblKariuke.Name = "lblKariuke"
        Me.lblKariuke.Size = New System.Drawing.Size(103, 14)
        Me.lblKariuke.TabIndex = 537
        Me.lblKariuke.Text = "仮受消費税等"
        '
        'txtEigyo2
        '
        Me.txtEigyo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtEigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEigyo2.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtEigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtEigyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEigyo2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtEigyo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtEigyo2.Location = New System.Drawing.Point(608, 60)
        Me.txtEigyo2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtEigyo2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtEigyo2.Name = "txtEigyo2"
        Me.txtEigyo2.ReadOnly = True
        Me.txtEigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtEigyo2.Size = New System.Drawing.Size(160, 25)
        Me.txtEigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyo2.TabIndex = 2
        Me.txtEigyo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEigyo2.Value = Nothing
        '
        'txtEigyo1
        '
        Me.txtEigyo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtEigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEigyo1.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtEigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtEigyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEigyo1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtEigyo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtEigyo1.Location = New System.Drawing.Point(608, 12)
        Me.txtEigyo1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtEigyo1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtEigyo1.Name = "txtEigyo1"
        Me.txtEigyo1.ReadOnly = True
        Me.txtEigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtEigyo1.Size = New System.Drawing.Size(160, 25)
        Me.txtEigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyo1.TabIndex = 1
        Me.txtEigyo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEigyo1.Value = Nothing
        '
        'txtEigyo3
        '
        Me.txtEigyo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEigyo3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEigyo3.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtEigyo3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEigyo3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtEigyo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEigyo3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtEigyo3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtEigyo3.Location = New System.Drawing.Point(608, 112)
        Me.txtEigyo3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtEigyo3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtEigyo3.Name = "txtEigyo3"
        Me.txtEigyo3.ReadOnly = True
        Me.txtEigyo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtEigyo3.Size = New System.Drawing.Size(160, 25)
        Me.txtEigyo3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyo3.TabIndex = 0
        Me.txtEigyo3.TabStop = False
        Me.txtEigyo3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEigyo3.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeVertical
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(775, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 935)
        Me.JalnorexLine39.TabIndex = 531
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeHorizontal
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, -2)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine38.TabIndex = 536
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeHorizontal
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(1, 734)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine36.TabIndex = 534
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeHorizontal
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(1, 588)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine35.TabIndex = 533
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeHorizontal
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 440)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine34.TabIndex = 532
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeHorizontal
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 294)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine33.TabIndex = 531
        Me.JalnorexLine33.TabStop = False
        '
        'txtKekka17
        '
        Me.txtKekka17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKekka17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKekka17.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtKekka17.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKekka17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKekka17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKekka17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKekka17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKekka17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKekka17.Location = New System.Drawing.Point(608, 848)
        Me.txtKekka17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKekka17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKekka17.Name = "txtKekka17"
        Me.txtKekka17.ReadOnly = True
        Me.txtKekka17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKekka17.Size = New System.Drawing.Size(160, 25)
        Me.txtKekka17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKekka17.TabIndex = 0
        Me.txtKekka17.TabStop = False
        Me.txtKekka17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKekka17.Value = Nothing
        '
        'lblSetumei17
        '
        Me.lblSetumei17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSetumei17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetumei17.Location = New System.Drawing.Point(48, 891)
        Me.lblSetumei17.Name = "lblSetumei17"
        Me.lblSetumei17.Size = New System.Drawing.Size(420, 32)
        Me.lblSetumei17.TabIndex = 117
        Me.lblSetumei17.Text = "税抜経理方式によっている場合、⑯欄の金額に課税売上げに係る仮受消費税等の金額を加算し" &
    "て計算します。"
        '
        'linWaru
        '
        Me.linWaru.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeHorizontal
        Me.linWaru.Location = New System.Drawing.Point(319, 848)
        Me.linWaru.Name = "linWaru"
        Me.linWaru.Size = New System.Drawing.Size(39, 1)
        Me.linWaru.TabIndex = 116
        Me.linWaru.TabStop = False
        '
        'lbl105
        '
        Me.lbl105.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl105.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl105.Location = New System.Drawing.Point(324, 853)
        Me.lbl105.Name = "lbl105"
        Me.lbl105.Size = New System.Drawing.Size(29, 15)
        Me.lbl105.TabIndex = 115
        Me.lbl105.Text = "105"
        '
        'lbl100
        '
        Me.lbl100.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl100.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl100.Location = New System.Drawing.Point(324, 829)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(29, 15)
        Me.lbl100.TabIndex = 114
        Me.lbl100.Text = "100"
        '
        'lblShiki1
        '
        Me.lblShiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
