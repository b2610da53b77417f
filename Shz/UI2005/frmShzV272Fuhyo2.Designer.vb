Partial Class frmShzV272Fuhyo2
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を変更してコード エディタで修正しないで下さい。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku235 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku234 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo2Kingaku233 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku232 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku225 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku224 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo2Kingaku223 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku312 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku311 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo2Kingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFhyo2Kingaku213 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo2Kingaku21No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku226 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo2Kingaku22No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo2Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblFhyo2Kingaku101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku111 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo2Kingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo2Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku202 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku201 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku212 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku211 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku231 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku221 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku222 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku193 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku192 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku191 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku183 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku182 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku181 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku172 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku171 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKobetsuTaiou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl95under = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiWari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl5over = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku153 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo2Kingaku23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo2Kingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblFhyo2Kingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku236 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblChosei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojogaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSashihiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo2Kingaku24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageRate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo2Kingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo2Kingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo2Kingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo2Kingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFhyo2Kingaku242 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo2Kingaku24No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo2Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku241 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku23No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo2Kingaku161 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFhyo2Kingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 24
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(392, 16)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "付表２　課税売上割合・控除対象仕入税額等の計算表"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku235)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku234)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku233)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku232)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku225)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku224)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku223)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku312)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku311)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku13)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku12)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku213)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku21No)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku226)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku22No)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku11)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku101)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku111)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku14No)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku13No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku1)
        Me.pnlMain.Controls.Add(Me.lblYen1)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku202)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku201)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku212)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku211)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku231)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku221)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku222)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku193)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku192)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku191)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku183)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku182)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku181)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku172)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku171)
        Me.pnlMain.Controls.Add(Me.lblKobetsuTaiou)
        Me.pnlMain.Controls.Add(Me.lbl95under)
        Me.pnlMain.Controls.Add(Me.lblKazeiWari)
        Me.pnlMain.Controls.Add(Me.lbl5over)
        Me.pnlMain.Controls.Add(Me.lblKazeiUriage)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku153)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku152)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku151)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku23)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku22)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku19No)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku132)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku131)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku236)
        Me.pnlMain.Controls.Add(Me.lblChosei)
        Me.pnlMain.Controls.Add(Me.lblKojogaku)
        Me.pnlMain.Controls.Add(Me.lblSashihiki)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku41)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku71)
        Me.pnlMain.Controls.Add(Me.lblKazeiUriageRate1)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku12No)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku141)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku20No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.lblTani)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku24)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku21)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku20)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku17)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku16)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku10)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku6)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku3)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku2)
        Me.pnlMain.Controls.Add(Me.txtKazeiUriageRate)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku9)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku8)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku19)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku18)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku15)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku7)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku5)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku4)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku242)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku24No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku18No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku17No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku16No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku15No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku11No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku10No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku9No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku8No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku121)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku91)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku81)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku7No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku6No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku5No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku4No)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku3No)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku2No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku61)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku31)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku21)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku1No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku241)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku23No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine47)
        Me.pnlMain.Controls.Add(Me.JalnorexLine44)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku161)
        Me.pnlMain.Controls.Add(Me.JalnorexLine48)
        Me.pnlMain.Controls.Add(Me.JalnorexLine46)
        Me.pnlMain.Controls.Add(Me.JalnorexLine43)
        Me.pnlMain.Location = New System.Drawing.Point(16, 74)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(758, 430)
        Me.pnlMain.TabIndex = 0
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(2, 974)
        Me.JalnorexLine32.TabIndex = 883
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 973)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(737, 2)
        Me.JalnorexLine41.TabIndex = 882
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(736, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(2, 975)
        Me.JalnorexLine40.TabIndex = 881
        Me.JalnorexLine40.TabStop = False
        '
        'lblFhyo2Kingaku235
        '
        appearance26.TextHAlignAsString = "Left"
        appearance26.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku235.Appearance = appearance26
        Me.lblFhyo2Kingaku235.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku235.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku235.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku235.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku235.Location = New System.Drawing.Point(348, 916)
        Me.lblFhyo2Kingaku235.Name = "lblFhyo2Kingaku235"
        Me.lblFhyo2Kingaku235.Size = New System.Drawing.Size(170, 18)
        Me.lblFhyo2Kingaku235.TabIndex = 880
        Me.lblFhyo2Kingaku235.Text = "〕がマイナスの時"
        '
        'lblFhyo2Kingaku234
        '
        Me.lblFhyo2Kingaku234.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2Kingaku234.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2Kingaku234.IsEllipse = True
        Me.lblFhyo2Kingaku234.Location = New System.Drawing.Point(329, 916)
        Me.lblFhyo2Kingaku234.Name = "lblFhyo2Kingaku234"
        Me.lblFhyo2Kingaku234.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo2Kingaku234.TabIndex = 879
        Me.lblFhyo2Kingaku234.TabStop = False
        Me.lblFhyo2Kingaku234.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2Kingaku233
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku233.Appearance = appearance27
        Me.lblFhyo2Kingaku233.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku233.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku233.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku233.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku233.Location = New System.Drawing.Point(325, 915)
        Me.lblFhyo2Kingaku233.Name = "lblFhyo2Kingaku233"
        Me.lblFhyo2Kingaku233.Size = New System.Drawing.Size(24, 19)
        Me.lblFhyo2Kingaku233.TabIndex = 878
        Me.lblFhyo2Kingaku233.Text = "21"
        '
        'lblFhyo2Kingaku232
        '
        appearance28.TextHAlignAsString = "Right"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku232.Appearance = appearance28
        Me.lblFhyo2Kingaku232.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku232.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku232.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku232.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku232.Location = New System.Drawing.Point(41, 915)
        Me.lblFhyo2Kingaku232.Name = "lblFhyo2Kingaku232"
        Me.lblFhyo2Kingaku232.Size = New System.Drawing.Size(289, 19)
        Me.lblFhyo2Kingaku232.TabIndex = 877
        Me.lblFhyo2Kingaku232.Text = "〔（⑮、⑱又は⑲の金額）±⑳±"
        '
        'lblFhyo2Kingaku225
        '
        appearance1.TextHAlignAsString = "Left"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku225.Appearance = appearance1
        Me.lblFhyo2Kingaku225.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku225.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku225.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku225.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku225.Location = New System.Drawing.Point(348, 879)
        Me.lblFhyo2Kingaku225.Name = "lblFhyo2Kingaku225"
        Me.lblFhyo2Kingaku225.Size = New System.Drawing.Size(170, 16)
        Me.lblFhyo2Kingaku225.TabIndex = 876
        Me.lblFhyo2Kingaku225.Text = "〕がプラスの時"
        '
        'lblFhyo2Kingaku224
        '
        Me.lblFhyo2Kingaku224.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2Kingaku224.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2Kingaku224.IsEllipse = True
        Me.lblFhyo2Kingaku224.Location = New System.Drawing.Point(329, 878)
        Me.lblFhyo2Kingaku224.Name = "lblFhyo2Kingaku224"
        Me.lblFhyo2Kingaku224.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo2Kingaku224.TabIndex = 875
        Me.lblFhyo2Kingaku224.TabStop = False
        Me.lblFhyo2Kingaku224.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2Kingaku223
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku223.Appearance = appearance20
        Me.lblFhyo2Kingaku223.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku223.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku223.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku223.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku223.Location = New System.Drawing.Point(325, 877)
        Me.lblFhyo2Kingaku223.Name = "lblFhyo2Kingaku223"
        Me.lblFhyo2Kingaku223.Size = New System.Drawing.Size(24, 19)
        Me.lblFhyo2Kingaku223.TabIndex = 874
        Me.lblFhyo2Kingaku223.Text = "21"
        '
        'lblFhyo2Kingaku312
        '
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku312.Appearance = appearance21
        Me.lblFhyo2Kingaku312.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku312.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku312.JustifyFull = True
        Me.lblFhyo2Kingaku312.JustifyPaddingLeft = 5
        Me.lblFhyo2Kingaku312.JustifyPaddingRight = 5
        Me.lblFhyo2Kingaku312.Location = New System.Drawing.Point(83, 98)
        Me.lblFhyo2Kingaku312.Name = "lblFhyo2Kingaku312"
        Me.lblFhyo2Kingaku312.Size = New System.Drawing.Size(444, 16)
        Me.lblFhyo2Kingaku312.TabIndex = 873
        Me.lblFhyo2Kingaku312.Text = "海外支店等へ移送した資産の価額"
        '
        'lblFhyo2Kingaku311
        '
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku311.Appearance = appearance22
        Me.lblFhyo2Kingaku311.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku311.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku311.JustifyFull = True
        Me.lblFhyo2Kingaku311.JustifyPaddingLeft = 5
        Me.lblFhyo2Kingaku311.JustifyPaddingRight = 5
        Me.lblFhyo2Kingaku311.Location = New System.Drawing.Point(83, 82)
        Me.lblFhyo2Kingaku311.Name = "lblFhyo2Kingaku311"
        Me.lblFhyo2Kingaku311.Size = New System.Drawing.Size(444, 16)
        Me.lblFhyo2Kingaku311.TabIndex = 872
        Me.lblFhyo2Kingaku311.Text = "非課税資産の輸出等の金額、"
        '
        'txtFhyo2Kingaku13
        '
        Me.txtFhyo2Kingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAllText
        Me.txtFhyo2Kingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku13.Location = New System.Drawing.Point(568, 514)
        Me.txtFhyo2Kingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku13.Name = "txtFhyo2Kingaku13"
        Me.txtFhyo2Kingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap0, GrapeCity.Win.Input.KeyActions.EditorUserMap1})
        Me.txtFhyo2Kingaku13.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku13.TabIndex = 14
        Me.txtFhyo2Kingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku13.Value = Nothing
        '
        'txtFhyo2Kingaku12
        '
        Me.txtFhyo2Kingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAllText
        Me.txtFhyo2Kingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku12.Location = New System.Drawing.Point(568, 476)
        Me.txtFhyo2Kingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku12.Name = "txtFhyo2Kingaku12"
        Me.txtFhyo2Kingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap2, GrapeCity.Win.Input.KeyActions.EditorUserMap0, GrapeCity.Win.Input.KeyActions.EditorUserMap1})
        Me.txtFhyo2Kingaku12.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku12.TabIndex = 13
        Me.txtFhyo2Kingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku12.Value = Nothing
        '
        'lblFhyo2Kingaku213
        '
        Me.lblFhyo2Kingaku213.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2Kingaku213.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2Kingaku213.IsEllipse = True
        Me.lblFhyo2Kingaku213.Location = New System.Drawing.Point(537, 831)
        Me.lblFhyo2Kingaku213.Name = "lblFhyo2Kingaku213"
        Me.lblFhyo2Kingaku213.Size = New System.Drawing.Size(14, 14)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

End Class
