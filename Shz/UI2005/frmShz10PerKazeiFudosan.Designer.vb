Partial Class frmShz10PerKazeiFudosan
	Inherits frmShz8PerTreePageBase

	'''<summary>
	'''InitializeComponent メソッドは、Windows フォーム デザイナーのサポートに必要です。
	'''コード エディターを使用して変更できます。この場所の内容は、コード エディターで変更しないでください。
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
Me.JalnorexLine100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lbl1001 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lbl0930 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblAx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblAx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblCx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblCx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblBx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblBx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblEx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblDx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblBx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblEx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblEx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblDx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblDx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblCx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblBx4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei14F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei13F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei12F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei11F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei10F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei3F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.lblYen6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.txtFudosanKazeiName12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.lblFudosanKazei7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.ExpenseLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
Me.txtFudosanKazei14E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei14D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei14A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei13E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei13D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei13A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei12E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei12D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei12A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei11E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei11D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei11A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei10B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei10E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei10D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei10A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei7E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei5E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazeiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
Me.txtFudosanKazei2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.txtFudosanKazei15A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.lblFudosanKazei15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.lblFudosanKazei15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.txtFudosanKazei4E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei3E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.txtFudosanKazei2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
Me.lblFudosanKazei5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanKazei2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.lblYen5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.lblShunyuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
Me.lblFudosanKazei1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblFudosanShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
Me.pnlMain.SuspendLayout()
CType(Me.txtFudosanKazei14F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei13F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei12F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei11F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei10F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei7F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei5F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei4F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei2F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei3F, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei1F, System.ComponentModel.ISupportInitialize).BeginInit()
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
CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei4E, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei4D, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei2E, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei3E, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei2D, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei3D, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei1E, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei1D, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'btnAffirmation
'
Me.btnAffirmation.Location = New System.Drawing.Point(732, 552)
Me.btnAffirmation.TabIndex = 2000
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
Me.uclFixGuide.TabIndex = 2000
Me.uclFixGuide.TabStop = False
'
'pnlMain
'
Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.pnlMain.AutoScroll = True
Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.pnlMain.Controls.Add(Me.JalnorexLine100)
Me.pnlMain.Controls.Add(Me.JalnorexLine98)
Me.pnlMain.Controls.Add(Me.JalnorexLine44)
Me.pnlMain.Controls.Add(Me.lblKamoku)
Me.pnlMain.Controls.Add(Me.lbl1001)
Me.pnlMain.Controls.Add(Me.lbl0930)
Me.pnlMain.Controls.Add(Me.lblAx2)
Me.pnlMain.Controls.Add(Me.lblAx1)
Me.pnlMain.Controls.Add(Me.lblCx2)
Me.pnlMain.Controls.Add(Me.lblCx3)
Me.pnlMain.Controls.Add(Me.lblBx1)
Me.pnlMain.Controls.Add(Me.lblBx2)
Me.pnlMain.Controls.Add(Me.lblFx2)
Me.pnlMain.Controls.Add(Me.lblFx3)
Me.pnlMain.Controls.Add(Me.lblFx1)
Me.pnlMain.Controls.Add(Me.lblEx2)
Me.pnlMain.Controls.Add(Me.lblDx2)
Me.pnlMain.Controls.Add(Me.lblBx3)
Me.pnlMain.Controls.Add(Me.lblEx3)
Me.pnlMain.Controls.Add(Me.lblEx1)
Me.pnlMain.Controls.Add(Me.lblDx1)
Me.pnlMain.Controls.Add(Me.lblDx3)
Me.pnlMain.Controls.Add(Me.lblCx1)
Me.pnlMain.Controls.Add(Me.lblBx4)
Me.pnlMain.Controls.Add(Me.JalnorexLine43)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei14F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei13F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei12F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei11F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei10F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei7F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei5F)
Me.pnlMain.Controls.Add(Me.JalnorexLine39)
Me.pnlMain.Controls.Add(Me.JalnorexLine40)
Me.pnlMain.Controls.Add(Me.JalnorexLine41)
Me.pnlMain.Controls.Add(Me.JalnorexLine42)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei4F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei2F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei3F)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei1F)
Me.pnlMain.Controls.Add(Me.lblYen6)
Me.pnlMain.Controls.Add(Me.txtFudosanKazeiName12)
Me.pnlMain.Controls.Add(Me.JalnorexLine11)
Me.pnlMain.Controls.Add(Me.JalnorexLine15)
Me.pnlMain.Controls.Add(Me.JalnorexLine14)
Me.pnlMain.Controls.Add(Me.JalnorexLine13)
Me.pnlMain.Controls.Add(Me.JalnorexLine10)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei8B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei6B)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei7No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei6No)
Me.pnlMain.Controls.Add(Me.JalnorexLine26)
Me.pnlMain.Controls.Add(Me.ExpenseLabel)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei14E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei14D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei14B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei14A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei14C)
Me.pnlMain.Controls.Add(Me.JalnorexLine27)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei13E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei13D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei13C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei13B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei13A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei12B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei12C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei12E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei12D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei12A)
Me.pnlMain.Controls.Add(Me.JalnorexLine24)
Me.pnlMain.Controls.Add(Me.JalnorexLine25)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei11E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei11D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei11C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei11B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei11A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei10B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei10C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei10E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei10D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei10A)
Me.pnlMain.Controls.Add(Me.JalnorexLine21)
Me.pnlMain.Controls.Add(Me.JalnorexLine22)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei9B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei9A)
Me.pnlMain.Controls.Add(Me.JalnorexLine23)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei7C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei7E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei7D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei8A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei7A)
Me.pnlMain.Controls.Add(Me.JalnorexLine20)
Me.pnlMain.Controls.Add(Me.JalnorexLine18)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei5B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei5C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei5E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei5D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei6A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei5A)
Me.pnlMain.Controls.Add(Me.JalnorexLine17)
Me.pnlMain.Controls.Add(Me.JalnorexLine19)
Me.pnlMain.Controls.Add(Me.txtFudosanKazeiName3)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei2B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei2C)
Me.pnlMain.Controls.Add(Me.JalnorexLine84)
Me.pnlMain.Controls.Add(Me.JalnorexLine83)
Me.pnlMain.Controls.Add(Me.JalnorexLine37)
Me.pnlMain.Controls.Add(Me.JalnorexLine34)
Me.pnlMain.Controls.Add(Me.JalnorexLine36)
Me.pnlMain.Controls.Add(Me.JalnorexLine33)
Me.pnlMain.Controls.Add(Me.JalnorexLine30)
Me.pnlMain.Controls.Add(Me.JalnorexLine35)
Me.pnlMain.Controls.Add(Me.JalnorexLine32)
Me.pnlMain.Controls.Add(Me.JalnorexLine29)
Me.pnlMain.Controls.Add(Me.JalnorexLine28)
Me.pnlMain.Controls.Add(Me.JalnorexLine82)
Me.pnlMain.Controls.Add(Me.JalnorexLine31)
Me.pnlMain.Controls.Add(Me.JalnorexLine81)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei15A)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei15)
Me.pnlMain.Controls.Add(Me.JalnorexLine80)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei15No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei14No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei13No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei12No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei11No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei10No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei9No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei8No)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei4E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei4D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei4C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei4B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei4A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei2E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei3E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei2D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei3D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei3C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei3B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei3A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei1E)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei1D)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei1C)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei1B)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei1A)
Me.pnlMain.Controls.Add(Me.txtFudosanKazei2A)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei5No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei4No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei3No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei2No)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei4)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei14)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei13)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei11)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei10)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei9)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei8)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei7)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei6)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei5)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei1)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei2x2)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei2x1)
Me.pnlMain.Controls.Add(Me.JalnorexLine4)
Me.pnlMain.Controls.Add(Me.JalnorexLine3)
Me.pnlMain.Controls.Add(Me.JalnorexLine2)
Me.pnlMain.Controls.Add(Me.lblYen5)
Me.pnlMain.Controls.Add(Me.lblYen4)
Me.pnlMain.Controls.Add(Me.lblYen3)
Me.pnlMain.Controls.Add(Me.lblYen2)
Me.pnlMain.Controls.Add(Me.JalnorexLine1)
Me.pnlMain.Controls.Add(Me.lblYen1)
Me.pnlMain.Controls.Add(Me.JalnorexLine16)
Me.pnlMain.Controls.Add(Me.JalnorexLine12)
Me.pnlMain.Controls.Add(Me.lblShunyuKingaku)
Me.pnlMain.Controls.Add(Me.lblFudosanKazei1No)
Me.pnlMain.Controls.Add(Me.JalnorexLine8)
Me.pnlMain.Controls.Add(Me.JalnorexLine7)
Me.pnlMain.Controls.Add(Me.JalnorexLine6)
Me.pnlMain.Controls.Add(Me.JalnorexLine5)
Me.pnlMain.Controls.Add(Me.JalnorexLine9)
Me.pnlMain.Controls.Add(Me.JalnorexLine38)
Me.pnlMain.Location = New System.Drawing.Point(4, 64)
Me.pnlMain.Name = "pnlMain"
Me.pnlMain.Size = New System.Drawing.Size(842, 442)
Me.pnlMain.TabIndex = 60
'
'JalnorexLine100
'
Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
Me.JalnorexLine100.Location = New System.Drawing.Point(603, 9)
Me.JalnorexLine100.Name = "JalnorexLine100"
Me.JalnorexLine100.Size = New System.Drawing.Size(430, 1)
Me.JalnorexLine100.TabIndex = 1255
Me.JalnorexLine100.TabStop = False
'
'JalnorexLine98
'
Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
Me.JalnorexLine98.Location = New System.Drawing.Point(603, 32)
Me.JalnorexLine98.Name = "JalnorexLine98"
Me.JalnorexLine98.Size = New System.Drawing.Size(430, 1)
Me.JalnorexLine98.TabIndex = 1254
Me.JalnorexLine98.TabStop = False
'
'JalnorexLine44
'
Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
Me.JalnorexLine44.LineWidth = 2
Me.JalnorexLine44.Location = New System.Drawing.Point(1, 0)
Me.JalnorexLine44.Name = "JalnorexLine44"
Me.JalnorexLine44.Size = New System.Drawing.Size(1032, 2)
Me.JalnorexLine44.TabIndex = 1305
Me.JalnorexLine44.TabStop = False
'
'lblKamoku
'
Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Appearance1.TextHAlignAsString = "Center"
Appearance1.TextVAlignAsString = "Middle"
Me.lblKamoku.Appearance = Appearance1
Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lblKamoku.JustifyFull = True
Me.lblKamoku.JustifyPaddingLeft = 30
Me.lblKamoku.JustifyPaddingRight = 30
Me.lblKamoku.Location = New System.Drawing.Point(2, 26)
Me.lblKamoku.Name = "lblKamoku"
Me.lblKamoku.Size = New System.Drawing.Size(171, 42)
Me.lblKamoku.TabIndex = 902
Me.lblKamoku.Text = "科目"
'
'lbl1001
'
Appearance76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Appearance76.TextHAlignAsString = "Center"
Appearance76.TextVAlignAsString = "Bottom"
Me.lbl1001.Appearance = Appearance76
Me.lbl1001.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lbl1001.JustifyFull = True
Me.lbl1001.JustifyPaddingLeft = 100
Me.lbl1001.JustifyPaddingRight = 100
Me.lbl1001.Location = New System.Drawing.Point(746, 11)
Me.lbl1001.Name = "lbl1001"
Me.lbl1001.Size = New System.Drawing.Size(285, 18)
Me.lbl1001.TabIndex = 1304
Me.lbl1001.Text = "R1.10.1以後"
'
'lbl0930
'
Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Appearance2.TextHAlignAsString = "Center"
Appearance2.TextVAlignAsString = "Bottom"
Me.lbl0930.Appearance = Appearance2
Me.lbl0930.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lbl0930.JustifyFull = True
Me.lbl0930.JustifyPaddingLeft = 30
Me.lbl0930.JustifyPaddingRight = 30
Me.lbl0930.Location = New System.Drawing.Point(604, 11)
Me.lbl0930.Name = "lbl0930"
Me.lbl0930.Size = New System.Drawing.Size(141, 18)
Me.lbl0930.TabIndex = 1303
Me.lbl0930.Text = "R1.9.30以前"
'
'lblAx2
'
Appearance77.TextHAlignAsString = "Center"
Appearance77.TextVAlignAsString = "Bottom"
Me.lblAx2.Appearance = Appearance77
Me.lblAx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Me.lblAx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lblAx2.Location = New System.Drawing.Point(174, 74)
Me.lblAx2.Name = "lblAx2"
Me.lblAx2.Size = New System.Drawing.Size(142, 16)
Me.lblAx2.TabIndex = 1286
Me.lblAx2.Text = "Ａ"
'
'lblAx1
'
Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Appearance78.TextHAlignAsString = "Center"
Appearance78.TextVAlignAsString = "Middle"
Me.lblAx1.Appearance = Appearance78
Me.lblAx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lblAx1.JustifyFull = True
Me.lblAx1.JustifyPaddingLeft = 20
Me.lblAx1.JustifyPaddingRight = 20
Me.lblAx1.Location = New System.Drawing.Point(174, 36)
Me.lblAx1.Name = "lblAx1"
Me.lblAx1.Size = New System.Drawing.Size(142, 19)
Me.lblAx1.TabIndex = 1285
Me.lblAx1.Text = "決算額"
'
'lblCx2
'
Appearance80.TextHAlignAsString = "Center"
Appearance80.TextVAlignAsString = "Middle"
Me.lblCx2.Appearance = Appearance80
Me.lblCx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Me.lblCx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lblCx2.Location = New System.Drawing.Point(460, 54)
Me.lblCx2.Name = "lblCx2"
Me.lblCx2.Size = New System.Drawing.Size(142, 16)
Me.lblCx2.TabIndex = 1302
Me.lblCx2.Text = "（Ａ－Ｂ）"
'
'lblCx3
'
Appearance79.TextHAlignAsString = "Center"
Appearance79.TextVAlignAsString = "Middle"
Me.lblCx3.Appearance = Appearance79
Me.lblCx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Me.lblCx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lblCx3.Location = New System.Drawing.Point(460, 74)
Me.lblCx3.Name = "lblCx3"
Me.lblCx3.Size = New System.Drawing.Size(142, 16)
Me.lblCx3.TabIndex = 1301
Me.lblCx3.Text = "Ｃ"
'
'lblBx1
'
Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Appearance81.TextHAlignAsString = "Left"
Appearance81.TextVAlignAsString = "Middle"
Me.lblBx1.Appearance = Appearance81
Me.lblBx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lblBx1.Location = New System.Drawing.Point(340, 15)
Me.lblBx1.Name = "lblBx1"
Me.lblBx1.Size = New System.Drawing.Size(108, 19)
Me.lblBx1.TabIndex = 1288
Me.lblBx1.Text = "Ａのうち課税"
'
'lblBx2
'
Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
Appearance85.TextHAlignAsString = "Left"
Appearance85.TextVAlignAsString = "Middle"
Me.lblBx2.Appearance = Appearance85
Me.lblBx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.lblBx2.Location = New System.Drawing.Point(340, 33)
Me.lblBx2.Name = "lblBx2"
Me.lblBx2.Size = New System.Drawing.Size(108, 23)
Me.lblBx2.TabIndex = 1289
Me.lblBx2.Text = "取引にならな"
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
		Me.InitializeComponentPart8()
	End Sub

End Class
