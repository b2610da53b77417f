Partial Class frmShz8PerKazeiKeisanFudosan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotokuShurui = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.gpbtFudosanKazeiZeiTekiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblFudosanKazeiZeiTekiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optFudosanKazeiZeiTekiyoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFudosanKazeiZeiTekiyoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFudosanKazei1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShunyuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderB3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderB4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderD1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderD2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderD3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderE2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderE3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderE1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFudosanKazei2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFudosanKazei2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei4E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFudosanKazei8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFudosanKazei15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFudosanKazei15A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazeiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtFudosanKazeiName12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtFudosanKazei8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFudosanKazei7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHitsuyoKeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.txtFudosanKazei14E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei14D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei14A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei13E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei13D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei13A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei12E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei12D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei12A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei11E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei11D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei11A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei10B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei10E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei10D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei10A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei7E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei5E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFudosanKazei14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        CType(Me.gpbtFudosanKazeiZeiTekiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbtFudosanKazeiZeiTekiyoKbn.SuspendLayout()
        CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFudosanKazeiName12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = appearance6
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(353, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(145, 17)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "課税取引金額計算表"
        '
        'lblShotokuShurui
        '
        appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        appearance7.TextVAlignAsString = "Middle"
        Me.lblShotokuShurui.Appearance = appearance7
        Me.lblShotokuShurui.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuShurui.Location = New System.Drawing.Point(751, 47)
        Me.lblShotokuShurui.Name = "lblShotokuShurui"
        Me.lblShotokuShurui.Size = New System.Drawing.Size(114, 19)
        Me.lblShotokuShurui.TabIndex = 2
        Me.lblShotokuShurui.Text = "（不動産所得用）"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 1
        Me.uclFixGuide.TabStop = False
        '
        'gpbtFudosanKazeiZeiTekiyoKbn
        '
        Me.gpbtFudosanKazeiZeiTekiyoKbn.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularEtched
        Me.gpbtFudosanKazeiZeiTekiyoKbn.Controls.Add(Me.lblFudosanKazeiZeiTekiyoKbn)
        Me.gpbtFudosanKazeiZeiTekiyoKbn.Controls.Add(Me.optFudosanKazeiZeiTekiyoKbn0)
        Me.gpbtFudosanKazeiZeiTekiyoKbn.Controls.Add(Me.optFudosanKazeiZeiTekiyoKbn1)
        Me.gpbtFudosanKazeiZeiTekiyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbtFudosanKazeiZeiTekiyoKbn.HeaderAppearance = appearance8
        Me.gpbtFudosanKazeiZeiTekiyoKbn.Location = New System.Drawing.Point(384, 33)
        Me.gpbtFudosanKazeiZeiTekiyoKbn.Name = "gpbtFudosanKazeiZeiTekiyoKbn"
        Me.gpbtFudosanKazeiZeiTekiyoKbn.Size = New System.Drawing.Size(322, 30)
        Me.gpbtFudosanKazeiZeiTekiyoKbn.TabIndex = 3
        '
        'lblFudosanKazeiZeiTekiyoKbn
        '
        appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        appearance9.TextVAlignAsString = "Middle"
        Me.lblFudosanKazeiZeiTekiyoKbn.Appearance = appearance9
        Me.lblFudosanKazeiZeiTekiyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazeiZeiTekiyoKbn.Location = New System.Drawing.Point(1, 10)
        Me.lblFudosanKazeiZeiTekiyoKbn.Name = "lblFudosanKazeiZeiTekiyoKbn"
        Me.lblFudosanKazeiZeiTekiyoKbn.Size = New System.Drawing.Size(132, 19)
        Me.lblFudosanKazeiZeiTekiyoKbn.TabIndex = 0
        Me.lblFudosanKazeiZeiTekiyoKbn.Text = "税率適用分入力設定："
        '
        'optFudosanKazeiZeiTekiyoKbn0
        '
        Me.optFudosanKazeiZeiTekiyoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFudosanKazeiZeiTekiyoKbn0.Location = New System.Drawing.Point(134, 8)
        Me.optFudosanKazeiZeiTekiyoKbn0.Name = "optFudosanKazeiZeiTekiyoKbn0"
        Me.optFudosanKazeiZeiTekiyoKbn0.Size = New System.Drawing.Size(84, 24)
        Me.optFudosanKazeiZeiTekiyoKbn0.TabIndex = 0
        Me.optFudosanKazeiZeiTekiyoKbn0.TabStop = True
        Me.optFudosanKazeiZeiTekiyoKbn0.Text = "4％適用分"
        Me.optFudosanKazeiZeiTekiyoKbn0.UseVisualStyleBackColor = True
        '
        'optFudosanKazeiZeiTekiyoKbn1
        '
        Me.optFudosanKazeiZeiTekiyoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFudosanKazeiZeiTekiyoKbn1.Location = New System.Drawing.Point(221, 8)
        Me.optFudosanKazeiZeiTekiyoKbn1.Name = "optFudosanKazeiZeiTekiyoKbn1"
        Me.optFudosanKazeiZeiTekiyoKbn1.Size = New System.Drawing.Size(94, 24)
        Me.optFudosanKazeiZeiTekiyoKbn1.TabIndex = 1
        Me.optFudosanKazeiZeiTekiyoKbn1.TabStop = True
        Me.optFudosanKazeiZeiTekiyoKbn1.Text = "6.3％適用分"
        Me.optFudosanKazeiZeiTekiyoKbn1.UseVisualStyleBackColor = True
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(173, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 681)
        Me.JalnorexLine10.TabIndex = 2
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 64)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 617)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(890, 2)
        Me.JalnorexLine5.TabIndex = 68
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 683)
        Me.JalnorexLine6.TabIndex = 69
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(888, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 679)
        Me.JalnorexLine7.TabIndex = 70
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 681)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine8.TabIndex = 71
        Me.JalnorexLine8.TabStop = False
        '
        'lblFudosanKazei1No
        '
        appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei1No.Appearance = appearance13
        Me.lblFudosanKazei1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei1No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei1No.Location = New System.Drawing.Point(153, 68)
        Me.lblFudosanKazei1No.Name = "lblFudosanKazei1No"
        Me.lblFudosanKazei1No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei1No.TabIndex = 73
        Me.lblFudosanKazei1No.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(316, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 681)
        Me.JalnorexLine11.TabIndex = 4
        Me.JalnorexLine11.TabStop = False
        '
        'lblShunyuKingaku
        '
        Me.lblShunyuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuKingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShunyuKingaku.IsVertical = True
        Me.lblShunyuKingaku.Location = New System.Drawing.Point(7, 69)
        Me.lblShunyuKingaku.Name = "lblShunyuKingaku"
        Me.lblShunyuKingaku.Size = New System.Drawing.Size(17, 160)
        Me.lblShunyuKingaku.TabIndex = 898
        Me.lblShunyuKingaku.TabStop = False
        Me.lblShunyuKingaku.Text = "収入金額"
        Me.lblShunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(27, 64)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine12.TabIndex = 899
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(459, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 681)
        Me.JalnorexLine13.TabIndex = 8
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(602, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 681)
        Me.JalnorexLine14.TabIndex = 10
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(745, 0)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 681)
        Me.JalnorexLine15.TabIndex = 13
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(27, 105)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine16.TabIndex = 910
        Me.JalnorexLine16.TabStop = False
        '
        'lblYen1
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = appearance18
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(298, 67)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 911
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 64)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine1.TabIndex = 16
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen2
        '
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance19
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(442, 67)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 912
        Me.lblYen2.Text = "円"
        '
        'lblYen3
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = appearance20
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(585, 67)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 913
        Me.lblYen3.Text = "円"
        '
        'lblYen4
        '
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = appearance21
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(728, 67)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 914
        Me.lblYen4.Text = "円"
        '
        'lblYen5
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = appearance2
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(871, 67)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(16, 15)
        Me.lblYen5.TabIndex = 915
        Me.lblYen5.Text = "円"
        '
        'lblHeaderKamoku
        '
        appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblHeaderKamoku.Appearance = appearance3
        Me.lblHeaderKamoku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKamoku.JustifyFull = True
        Me.lblHeaderKamoku.JustifyPaddingLeft = 50
        Me.lblHeaderKamoku.JustifyPaddingRight = 50
        Me.lblHeaderKamoku.Location = New System.Drawing.Point(2, 2)
        Me.lblHeaderKamoku.Name = "lblHeaderKamoku"
        Me.lblHeaderKamoku.Size = New System.Drawing.Size(171, 62)
        Me.lblHeaderKamoku.TabIndex = 1
        Me.lblHeaderKamoku.Text = "科目"
        '
        'lblHeaderA2
        '
        appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHeaderA2.Appearance = appearance4
        Me.lblHeaderA2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderA2.JustifyFull = True
        Me.lblHeaderA2.JustifyPaddingLeft = 30
        Me.lblHeaderA2.JustifyPaddingRight = 30
        Me.lblHeaderA2.Location = New System.Drawing.Point(174, 18)
        Me.lblHeaderA2.Name = "lblHeaderA2"
        Me.lblHeaderA2.Size = New System.Drawing.Size(142, 46)
        Me.lblHeaderA2.TabIndex = 3
        Me.lblHeaderA2.Text = "決算額"
        '
        'lblHeaderA1
        '
        appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.TextHAlignAsString = "Right"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblHeaderA1.Appearance = appearance5
        Me.lblHeaderA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderA1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderA1.Location = New System.Drawing.Point(174, 2)
        Me.lblHeaderA1.Name = "lblHeaderA1"
        Me.lblHeaderA1.Size = New System.Drawing.Size(142, 16)
        Me.lblHeaderA1.TabIndex = 917
        Me.lblHeaderA1.Text = "Ａ"
        '
        'lblHeaderB1
        '
        appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance14.TextHAlignAsString = "Right"
        appearance14.TextVAlignAsString = "Bottom"
        Me.lblHeaderB1.Appearance = appearance14
        Me.lblHeaderB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderB1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderB1.Location = New System.Drawing.Point(317, 2)
        Me.lblHeaderB1.Name = "lblHeaderB1"
        Me.lblHeaderB1.Size = New System.Drawing.Size(142, 16)
        Me.lblHeaderB1.TabIndex = 918
        Me.lblHeaderB1.Text = "Ｂ"
        '
        'lblHeaderB2
        '
        appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance26.TextHAlignAsString = "Center"
        appearance26.TextVAlignAsString = "Middle"
        Me.lblHeaderB2.Appearance = appearance26
        Me.lblHeaderB2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderB2.JustifyFull = True
        Me.lblHeaderB2.JustifyPaddingLeft = 30
        Me.lblHeaderB2.JustifyPaddingRight = 30
        Me.lblHeaderB2.Location = New System.Drawing.Point(317, 18)
        Me.lblHeaderB2.Name = "lblHeaderB2"
        Me.lblHeaderB2.Size = New System.Drawing.Size(142, 15)
        Me.lblHeaderB2.TabIndex = 5
        Me.lblHeaderB2.Text = "Ａのうち課税"
        '
        'lblHeaderB3
        '
        appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblHeaderB3.Appearance = appearance27
        Me.lblHeaderB3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderB3.JustifyFull = True
        Me.lblHeaderB3.JustifyPaddingLeft = 30
        Me.lblHeaderB3.JustifyPaddingRight = 30
        Me.lblHeaderB3.Location = New System.Drawing.Point(317, 33)
        Me.lblHeaderB3.Name = "lblHeaderB3"
        Me.lblHeaderB3.Size = New System.Drawing.Size(142, 15)
        Me.lblHeaderB3.TabIndex = 6
        Me.lblHeaderB3.Text = "取引にならな"
        '
        'lblHeaderB4
        '
        appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblHeaderB4.Appearance = appearance28
        Me.lblHeaderB4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderB4.JustifyFull = True
        Me.lblHeaderB4.JustifyPaddingLeft = 30
        Me.lblHeaderB4.JustifyPaddingRight = 68
        Me.lblHeaderB4.Location = New System.Drawing.Point(317, 48)
        Me.lblHeaderB4.Name = "lblHeaderB4"
        Me.lblHeaderB4.Size = New System.Drawing.Size(142, 15)
        Me.lblHeaderB4.TabIndex = 7
        Me.lblHeaderB4.Text = "いもの"
        '
        'lblHeaderC1
        '
        appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance29.TextHAlignAsString = "Left"
        appearance29.TextVAlignAsString = "Bottom"
        Me.lblHeaderC1.Appearance = appearance29
        Me.lblHeaderC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderC1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderC1.JustifyFull = True
        Me.lblHeaderC1.JustifyPaddingLeft = 5
        Me.lblHeaderC1.JustifyPaddingRight = 60
        Me.lblHeaderC1.Location = New System.Drawing.Point(460, 2)
        Me.lblHeaderC1.Name = "lblHeaderC1"
        Me.lblHeaderC1.Size = New System.Drawing.Size(142, 16)
        Me.lblHeaderC1.TabIndex = 922
        Me.lblHeaderC1.Text = "Ｃ（Ａ－Ｂ）"
        '
        'lblHeaderC2
        '
        appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblHeaderC2.Appearance = appearance30
        Me.lblHeaderC2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderC2.JustifyPaddingLeft = 2
        Me.lblHeaderC2.JustifyPaddingRight = 2
        Me.lblHeaderC2.Location = New System.Drawing.Point(460, 18)
        Me.lblHeaderC2.Name = "lblHeaderC2"
        Me.lblHeaderC2.Size = New System.Drawing.Size(142, 46)
        Me.lblHeaderC2.TabIndex = 9
        Me.lblHeaderC2.Text = "課税取引金額"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
