Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
  Partial Class frmShzKojInyoShiji
	Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

	Friend WithEvents JalnorexFunctionControl1 As Framework.UI.JalnorexFunctionControl
	Friend WithEvents JalnorexStatusBar1 As Framework.UI.JalnorexStatusBar
	Friend WithEvents JalnorexHeaderControl1 As Framework.UI.JalnorexHeaderControl
	Friend WithEvents lblKomonsakiName3 As Framework.UI.JalnorexLabel
	Friend WithEvents lblKomonsakiName2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblKomonsakiName1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblJigyoNendo3 As Framework.UI.JalnorexLabel
	Friend WithEvents lblHyojiKomonsakiName3 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKomonsakiID3 As Framework.UI.JalnorexTextEditor
	Friend WithEvents lblNogyo As Framework.UI.JalnorexLabel
	Friend WithEvents lblJigyoNendo2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblHyojiKomonsakiName2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKomonsakiID2 As Framework.UI.JalnorexTextEditor
	Friend WithEvents lblFudosan As Framework.UI.JalnorexLabel
	Friend WithEvents lblJigyoNendo1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblHyojiKomonsakiName1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKomonsakiID1 As Framework.UI.JalnorexTextEditor
	Friend WithEvents lblIppan As Framework.UI.JalnorexLabel
	Friend WithEvents lblKojDataInyoSelect As Framework.UI.JalnorexLabel
	Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
	Friend WithEvents lblKara3 As Framework.UI.JalnorexLabel
	Friend WithEvents lblKara2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblKara1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblKomonsakiID3 As Framework.UI.JalnorexLabel
	Friend WithEvents lblKomonsakiID2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblKomonsakiID1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblToJigyoNendo3 As Framework.UI.JalnorexLabel
	Friend WithEvents lblFromJigyoNendo3 As Framework.UI.JalnorexLabel
	Friend WithEvents lblToJigyoNendo2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblFromJigyoNendo2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblToJigyoNendo1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblFromJigyoNendo1 As Framework.UI.JalnorexLabel
	Friend WithEvents btnSanko1 As Framework.UI.JalnorexButton
	Friend WithEvents btnSanko2 As Framework.UI.JalnorexButton
	Friend WithEvents btnSanko3 As Framework.UI.JalnorexButton
	Friend WithEvents lblKoteiGuide As System.Windows.Forms.Label
	Friend WithEvents lblChuki As Framework.UI.JalnorexLabel
	Friend WithEvents btnAffirmation As Framework.UI.JalnorexButton
	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.JalnorexFunctionControl1 = New Framework.UI.JalnorexFunctionControl
		Me.JalnorexStatusBar1 = New Framework.UI.JalnorexStatusBar
		Me.JalnorexHeaderControl1 = New Framework.UI.JalnorexHeaderControl
		Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox
		Me.lblKoteiGuide = New System.Windows.Forms.Label
		Me.lblKomonsakiName3 = New Framework.UI.JalnorexLabel
		Me.lblKomonsakiName2 = New Framework.UI.JalnorexLabel
		Me.lblKomonsakiName1 = New Framework.UI.JalnorexLabel
		Me.lblToJigyoNendo3 = New Framework.UI.JalnorexLabel
		Me.lblKara3 = New Framework.UI.JalnorexLabel
		Me.lblFromJigyoNendo3 = New Framework.UI.JalnorexLabel
		Me.lblJigyoNendo3 = New Framework.UI.JalnorexLabel
		Me.lblHyojiKomonsakiName3 = New Framework.UI.JalnorexLabel
		Me.txtKomonsakiID3 = New Framework.UI.JalnorexTextEditor
		Me.lblNogyo = New Framework.UI.JalnorexLabel
		Me.lblToJigyoNendo2 = New Framework.UI.JalnorexLabel
		Me.lblKara2 = New Framework.UI.JalnorexLabel
		Me.lblFromJigyoNendo2 = New Framework.UI.JalnorexLabel
		Me.lblJigyoNendo2 = New Framework.UI.JalnorexLabel
		Me.lblHyojiKomonsakiName2 = New Framework.UI.JalnorexLabel
		Me.txtKomonsakiID2 = New Framework.UI.JalnorexTextEditor
		Me.lblFudosan = New Framework.UI.JalnorexLabel
		Me.lblToJigyoNendo1 = New Framework.UI.JalnorexLabel
		Me.lblKara1 = New Framework.UI.JalnorexLabel
		Me.lblFromJigyoNendo1 = New Framework.UI.JalnorexLabel
		Me.lblJigyoNendo1 = New Framework.UI.JalnorexLabel
		Me.lblHyojiKomonsakiName1 = New Framework.UI.JalnorexLabel
		Me.txtKomonsakiID1 = New Framework.UI.JalnorexTextEditor
		Me.lblIppan = New Framework.UI.JalnorexLabel
		Me.lblKojDataInyoSelect = New Framework.UI.JalnorexLabel
		Me.lblKomonsakiID3 = New Framework.UI.JalnorexLabel
		Me.lblKomonsakiID2 = New Framework.UI.JalnorexLabel
		Me.lblKomonsakiID1 = New Framework.UI.JalnorexLabel
		Me.btnSanko1 = New Framework.UI.JalnorexButton
		Me.btnSanko2 = New Framework.UI.JalnorexButton
		Me.btnSanko3 = New Framework.UI.JalnorexButton
		Me.btnAffirmation = New Framework.UI.JalnorexButton
		Me.lblChuki = New Framework.UI.JalnorexLabel
		CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gpbKoteiGuide.SuspendLayout()
		CType(Me.txtKomonsakiID3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKomonsakiID2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKomonsakiID1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'JalnorexFunctionControl1
		'
		Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.JalnorexFunctionControl1.F10KeyText = "確認へ"
		Me.JalnorexFunctionControl1.F10ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F11ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F12KeyText = "終了"
		Me.JalnorexFunctionControl1.F12ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F1ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F2ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F3ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F4Enabled = True
		Me.JalnorexFunctionControl1.F4ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F5ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F6ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F7ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F8ToolTipText = Nothing
		Me.JalnorexFunctionControl1.F9ToolTipText = Nothing
		Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 636)
		Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
		Me.JalnorexFunctionControl1.SF12KeyText = "全終了"
		Me.JalnorexFunctionControl1.SF1Enabled = False
		Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
		Me.JalnorexFunctionControl1.TabIndex = 0
		Me.JalnorexFunctionControl1.TabStop = False
		'
		'JalnorexStatusBar1
		'
		Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 674)
		Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
		Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 22)
		Me.JalnorexStatusBar1.StatusPanelLoad = ""
		Me.JalnorexStatusBar1.TabIndex = 0
		'
		'JalnorexHeaderControl1
		'
		Me.JalnorexHeaderControl1.ActiveSubSystem = ""
		Me.JalnorexHeaderControl1.BackColor = System.Drawing.Color.White
		Me.JalnorexHeaderControl1.ColumnColor = System.Drawing.Color.White
		Me.JalnorexHeaderControl1.Dock = System.Windows.Forms.DockStyle.Top
		Me.JalnorexHeaderControl1.IsKanendo = False
		Me.JalnorexHeaderControl1.KanendoImage = Nothing
		Me.JalnorexHeaderControl1.KomonKubun = 1
		Me.JalnorexHeaderControl1.KomonName = ""
		Me.JalnorexHeaderControl1.KomonNumber = ""
		Me.JalnorexHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.JalnorexHeaderControl1.Location = New System.Drawing.Point(0, 0)
		Me.JalnorexHeaderControl1.Name = "JalnorexHeaderControl1"
		Me.JalnorexHeaderControl1.NendoFrom = ""
		Me.JalnorexHeaderControl1.NendoTo = ""
		Me.JalnorexHeaderControl1.Size = New System.Drawing.Size(1016, 36)
		Me.JalnorexHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.JalnorexHeaderControl1.TabIndex = 0
		Me.JalnorexHeaderControl1.TabStop = False
		'
		'gpbKoteiGuide
		'
		Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
		Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
		Appearance7.ForeColor = System.Drawing.Color.Blue
		Me.gpbKoteiGuide.HeaderAppearance = Appearance7
		Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 561)
		Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
		Me.gpbKoteiGuide.Size = New System.Drawing.Size(880, 74)
		Me.gpbKoteiGuide.TabIndex = 0
		'
		'lblKoteiGuide
		'
		Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
		Me.lblKoteiGuide.Name = "lblKoteiGuide"
		Me.lblKoteiGuide.Size = New System.Drawing.Size(864, 56)
		Me.lblKoteiGuide.TabIndex = 400
		'
		'lblKomonsakiName3
		'
		Appearance1.TextHAlignAsString = "Center"
		Appearance1.TextVAlignAsString = "Middle"
		Me.lblKomonsakiName3.Appearance = Appearance1
		Me.lblKomonsakiName3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKomonsakiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKomonsakiName3.Location = New System.Drawing.Point(358, 347)
		Me.lblKomonsakiName3.Name = "lblKomonsakiName3"
		Me.lblKomonsakiName3.Size = New System.Drawing.Size(88, 23)
		Me.lblKomonsakiName3.TabIndex = 396
		Me.lblKomonsakiName3.Text = "顧問先名："
		'
		'lblKomonsakiName2
		'
		Appearance2.TextHAlignAsString = "Center"
		Appearance2.TextVAlignAsString = "Middle"
		Me.lblKomonsakiName2.Appearance = Appearance2
		Me.lblKomonsakiName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKomonsakiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKomonsakiName2.Location = New System.Drawing.Point(358, 251)
		Me.lblKomonsakiName2.Name = "lblKomonsakiName2"
		Me.lblKomonsakiName2.Size = New System.Drawing.Size(88, 23)
		Me.lblKomonsakiName2.TabIndex = 395
		Me.lblKomonsakiName2.Text = "顧問先名："
		'
		'lblKomonsakiName1
		'
		Appearance3.TextHAlignAsString = "Center"
		Appearance3.TextVAlignAsString = "Middle"
		Me.lblKomonsakiName1.Appearance = Appearance3
		Me.lblKomonsakiName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKomonsakiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKomonsakiName1.Location = New System.Drawing.Point(358, 155)
		Me.lblKomonsakiName1.Name = "lblKomonsakiName1"
		Me.lblKomonsakiName1.Size = New System.Drawing.Size(88, 23)
		Me.lblKomonsakiName1.TabIndex = 394
		Me.lblKomonsakiName1.Text = "顧問先名："
		'
		'lblToJigyoNendo3
		'
		Appearance4.BorderColor = System.Drawing.Color.SteelBlue
		Appearance4.TextHAlignAsString = "Center"
		Appearance4.TextVAlignAsString = "Middle"
		Me.lblToJigyoNendo3.Appearance = Appearance4
		Me.lblToJigyoNendo3.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblToJigyoNendo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblToJigyoNendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblToJigyoNendo3.Location = New System.Drawing.Point(606, 379)
		Me.lblToJigyoNendo3.Name = "lblToJigyoNendo3"
		Me.lblToJigyoNendo3.Size = New System.Drawing.Size(136, 23)
		Me.lblToJigyoNendo3.TabIndex = 393
		'
		'lblKara3
		'
		Appearance5.TextHAlignAsString = "Center"
		Appearance5.TextVAlignAsString = "Middle"
		Me.lblKara3.Appearance = Appearance5
		Me.lblKara3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKara3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKara3.Location = New System.Drawing.Point(582, 379)
		Me.lblKara3.Name = "lblKara3"
		Me.lblKara3.Size = New System.Drawing.Size(24, 23)
		Me.lblKara3.TabIndex = 392
		Me.lblKara3.Text = "～"
		'
		'lblFromJigyoNendo3
		'
		Appearance6.BorderColor = System.Drawing.Color.SteelBlue
		Appearance6.TextHAlignAsString = "Center"
		Appearance6.TextVAlignAsString = "Middle"
		Me.lblFromJigyoNendo3.Appearance = Appearance6
		Me.lblFromJigyoNendo3.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblFromJigyoNendo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblFromJigyoNendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFromJigyoNendo3.Location = New System.Drawing.Point(446, 379)
		Me.lblFromJigyoNendo3.Name = "lblFromJigyoNendo3"
		Me.lblFromJigyoNendo3.Size = New System.Drawing.Size(136, 23)
		Me.lblFromJigyoNendo3.TabIndex = 391
		'
		'lblJigyoNendo3
		'
		Appearance13.TextHAlignAsString = "Center"
		Appearance13.TextVAlignAsString = "Middle"
		Me.lblJigyoNendo3.Appearance = Appearance13
		Me.lblJigyoNendo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblJigyoNendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJigyoNendo3.Location = New System.Drawing.Point(358, 379)
		Me.lblJigyoNendo3.Name = "lblJigyoNendo3"
		Me.lblJigyoNendo3.Size = New System.Drawing.Size(88, 23)
		Me.lblJigyoNendo3.TabIndex = 390
		Me.lblJigyoNendo3.Text = "事業年度："
		'
		'lblHyojiKomonsakiName3
		'
		Appearance17.BorderColor = System.Drawing.Color.SteelBlue
		Appearance17.TextVAlignAsString = "Middle"
		Me.lblHyojiKomonsakiName3.Appearance = Appearance17
		Me.lblHyojiKomonsakiName3.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblHyojiKomonsakiName3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblHyojiKomonsakiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHyojiKomonsakiName3.Location = New System.Drawing.Point(446, 347)
		Me.lblHyojiKomonsakiName3.Name = "lblHyojiKomonsakiName3"
		Me.lblHyojiKomonsakiName3.Size = New System.Drawing.Size(368, 23)
		Me.lblHyojiKomonsakiName3.TabIndex = 389
		'
		'txtKomonsakiID3
		'
		Me.txtKomonsakiID3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKomonsakiID3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKomonsakiID3.Format = "9"
		Me.txtKomonsakiID3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtKomonsakiID3.Location = New System.Drawing.Point(232, 347)
		Me.txtKomonsakiID3.MaxLength = 5
		Me.txtKomonsakiID3.Name = "txtKomonsakiID3"
		Me.txtKomonsakiID3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKomonsakiID3.Size = New System.Drawing.Size(48, 24)
		Me.txtKomonsakiID3.TabIndex = 5
		Me.txtKomonsakiID3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblNogyo
		'
		Appearance14.TextHAlignAsString = "Center"
		Appearance14.TextVAlignAsString = "Middle"
		Me.lblNogyo.Appearance = Appearance14
		Me.lblNogyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblNogyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyo.Location = New System.Drawing.Point(112, 315)
		Me.lblNogyo.Name = "lblNogyo"
		Me.lblNogyo.Size = New System.Drawing.Size(56, 23)
		Me.lblNogyo.TabIndex = 386
		Me.lblNogyo.Text = "農業用"
		'
		'lblToJigyoNendo2
		'
		Appearance24.BorderColor = System.Drawing.Color.SteelBlue
		Appearance24.TextHAlignAsString = "Center"
		Appearance24.TextVAlignAsString = "Middle"
		Me.lblToJigyoNendo2.Appearance = Appearance24
		Me.lblToJigyoNendo2.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblToJigyoNendo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblToJigyoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblToJigyoNendo2.Location = New System.Drawing.Point(606, 283)
		Me.lblToJigyoNendo2.Name = "lblToJigyoNendo2"
		Me.lblToJigyoNendo2.Size = New System.Drawing.Size(136, 23)
		Me.lblToJigyoNendo2.TabIndex = 385
		'
		'lblKara2
		'
		Appearance9.TextHAlignAsString = "Center"
		Appearance9.TextVAlignAsString = "Middle"
		Me.lblKara2.Appearance = Appearance9
		Me.lblKara2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKara2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKara2.Location = New System.Drawing.Point(582, 283)
		Me.lblKara2.Name = "lblKara2"
		Me.lblKara2.Size = New System.Drawing.Size(24, 23)
		Me.lblKara2.TabIndex = 384
		Me.lblKara2.Text = "～"
		'
		'lblFromJigyoNendo2
		'
		Appearance8.BorderColor = System.Drawing.Color.SteelBlue
		Appearance8.TextHAlignAsString = "Center"
		Appearance8.TextVAlignAsString = "Middle"
		Me.lblFromJigyoNendo2.Appearance = Appearance8
		Me.lblFromJigyoNendo2.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblFromJigyoNendo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblFromJigyoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFromJigyoNendo2.Location = New System.Drawing.Point(446, 283)
		Me.lblFromJigyoNendo2.Name = "lblFromJigyoNendo2"
		Me.lblFromJigyoNendo2.Size = New System.Drawing.Size(136, 23)
		Me.lblFromJigyoNendo2.TabIndex = 383
		'
		'lblJigyoNendo2
		'
		Appearance10.TextHAlignAsString = "Center"
		Appearance10.TextVAlignAsString = "Middle"
		Me.lblJigyoNendo2.Appearance = Appearance10
		Me.lblJigyoNendo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblJigyoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJigyoNendo2.Location = New System.Drawing.Point(358, 283)
		Me.lblJigyoNendo2.Name = "lblJigyoNendo2"
		Me.lblJigyoNendo2.Size = New System.Drawing.Size(88, 23)
		Me.lblJigyoNendo2.TabIndex = 382
		Me.lblJigyoNendo2.Text = "事業年度："
		'
		'lblHyojiKomonsakiName2
		'
		Appearance18.BorderColor = System.Drawing.Color.SteelBlue
		Appearance18.TextVAlignAsString = "Middle"
		Me.lblHyojiKomonsakiName2.Appearance = Appearance18
		Me.lblHyojiKomonsakiName2.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblHyojiKomonsakiName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblHyojiKomonsakiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHyojiKomonsakiName2.Location = New System.Drawing.Point(446, 251)
		Me.lblHyojiKomonsakiName2.Name = "lblHyojiKomonsakiName2"
		Me.lblHyojiKomonsakiName2.Size = New System.Drawing.Size(368, 23)
		Me.lblHyojiKomonsakiName2.TabIndex = 381
		'
		'txtKomonsakiID2
		'
		Me.txtKomonsakiID2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKomonsakiID2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKomonsakiID2.Format = "9"
		Me.txtKomonsakiID2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtKomonsakiID2.Location = New System.Drawing.Point(232, 251)
		Me.txtKomonsakiID2.MaxLength = 5
		Me.txtKomonsakiID2.Name = "txtKomonsakiID2"
		Me.txtKomonsakiID2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKomonsakiID2.Size = New System.Drawing.Size(48, 24)
		Me.txtKomonsakiID2.TabIndex = 3
		Me.txtKomonsakiID2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblFudosan
		'
		Appearance15.TextHAlignAsString = "Center"
		Appearance15.TextVAlignAsString = "Middle"
		Me.lblFudosan.Appearance = Appearance15
		Me.lblFudosan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblFudosan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFudosan.Location = New System.Drawing.Point(112, 219)
		Me.lblFudosan.Name = "lblFudosan"
		Me.lblFudosan.Size = New System.Drawing.Size(72, 23)
		Me.lblFudosan.TabIndex = 378
		Me.lblFudosan.Text = "不動産用"
		'
		'lblToJigyoNendo1
		'
		Appearance16.BorderColor = System.Drawing.Color.SteelBlue
		Appearance16.TextHAlignAsString = "Center"
		Appearance16.TextVAlignAsString = "Middle"
		Me.lblToJigyoNendo1.Appearance = Appearance16
		Me.lblToJigyoNendo1.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblToJigyoNendo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblToJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblToJigyoNendo1.Location = New System.Drawing.Point(606, 187)
		Me.lblToJigyoNendo1.Name = "lblToJigyoNendo1"
		Me.lblToJigyoNendo1.Size = New System.Drawing.Size(136, 23)
		Me.lblToJigyoNendo1.TabIndex = 377
		'
		'lblKara1
		'
		Appearance25.TextHAlignAsString = "Center"
		Appearance25.TextVAlignAsString = "Middle"
		Me.lblKara1.Appearance = Appearance25
		Me.lblKara1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKara1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKara1.Location = New System.Drawing.Point(582, 187)
		Me.lblKara1.Name = "lblKara1"
		Me.lblKara1.Size = New System.Drawing.Size(24, 23)
		Me.lblKara1.TabIndex = 376
		Me.lblKara1.Text = "～"
		'
		'lblFromJigyoNendo1
		'
		Appearance11.BorderColor = System.Drawing.Color.SteelBlue
		Appearance11.TextHAlignAsString = "Center"
		Appearance11.TextVAlignAsString = "Middle"
		Me.lblFromJigyoNendo1.Appearance = Appearance11
		Me.lblFromJigyoNendo1.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblFromJigyoNendo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblFromJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFromJigyoNendo1.Location = New System.Drawing.Point(446, 187)
		Me.lblFromJigyoNendo1.Name = "lblFromJigyoNendo1"
		Me.lblFromJigyoNendo1.Size = New System.Drawing.Size(136, 23)
		Me.lblFromJigyoNendo1.TabIndex = 375
		'
		'lblJigyoNendo1
		'
		Appearance26.TextHAlignAsString = "Center"
		Appearance26.TextVAlignAsString = "Middle"
		Me.lblJigyoNendo1.Appearance = Appearance26
		Me.lblJigyoNendo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJigyoNendo1.Location = New System.Drawing.Point(358, 187)
		Me.lblJigyoNendo1.Name = "lblJigyoNendo1"
		Me.lblJigyoNendo1.Size = New System.Drawing.Size(88, 23)
		Me.lblJigyoNendo1.TabIndex = 374
		Me.lblJigyoNendo1.Text = "事業年度："
		'
		'lblHyojiKomonsakiName1
		'
		Appearance12.BorderColor = System.Drawing.Color.SteelBlue
		Appearance12.TextVAlignAsString = "Middle"
		Me.lblHyojiKomonsakiName1.Appearance = Appearance12
		Me.lblHyojiKomonsakiName1.BackColorInternal = System.Drawing.Color.LightSteelBlue
		Me.lblHyojiKomonsakiName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblHyojiKomonsakiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHyojiKomonsakiName1.Location = New System.Drawing.Point(446, 155)
		Me.lblHyojiKomonsakiName1.Name = "lblHyojiKomonsakiName1"
		Me.lblHyojiKomonsakiName1.Size = New System.Drawing.Size(368, 23)
		Me.lblHyojiKomonsakiName1.TabIndex = 373
		'
		'txtKomonsakiID1
		'
		Me.txtKomonsakiID1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKomonsakiID1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKomonsakiID1.Format = "9"
		Me.txtKomonsakiID1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtKomonsakiID1.Location = New System.Drawing.Point(232, 155)
		Me.txtKomonsakiID1.MaxLength = 5
		Me.txtKomonsakiID1.Name = "txtKomonsakiID1"
		Me.txtKomonsakiID1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKomonsakiID1.Size = New System.Drawing.Size(48, 24)
		Me.txtKomonsakiID1.TabIndex = 1
		Me.txtKomonsakiID1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblIppan
		'
		Appearance19.TextHAlignAsString = "Center"
		Appearance19.TextVAlignAsString = "Middle"
		Me.lblIppan.Appearance = Appearance19
		Me.lblIppan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblIppan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblIppan.Location = New System.Drawing.Point(112, 123)
		Me.lblIppan.Name = "lblIppan"
		Me.lblIppan.Size = New System.Drawing.Size(56, 23)
		Me.lblIppan.TabIndex = 370
		Me.lblIppan.Text = "一般用"
		'
		'lblKojDataInyoSelect
		'
		Appearance20.TextHAlignAsString = "Left"
		Appearance20.TextVAlignAsString = "Middle"
		Me.lblKojDataInyoSelect.Appearance = Appearance20
		Me.lblKojDataInyoSelect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKojDataInyoSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKojDataInyoSelect.Location = New System.Drawing.Point(26, 50)
		Me.lblKojDataInyoSelect.Name = "lblKojDataInyoSelect"
		Me.lblKojDataInyoSelect.Size = New System.Drawing.Size(160, 24)
		Me.lblKojDataInyoSelect.TabIndex = 369
		Me.lblKojDataInyoSelect.Text = "個人決算移行元選択"
		'
		'lblKomonsakiID3
		'
		Appearance21.TextHAlignAsString = "Right"
		Appearance21.TextVAlignAsString = "Middle"
		Me.lblKomonsakiID3.Appearance = Appearance21
		Me.lblKomonsakiID3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKomonsakiID3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKomonsakiID3.Location = New System.Drawing.Point(144, 348)
		Me.lblKomonsakiID3.Name = "lblKomonsakiID3"
		Me.lblKomonsakiID3.Size = New System.Drawing.Size(88, 23)
		Me.lblKomonsakiID3.TabIndex = 399
		Me.lblKomonsakiID3.Text = "顧問先№："
		'
		'lblKomonsakiID2
		'
		Appearance22.TextHAlignAsString = "Right"
		Appearance22.TextVAlignAsString = "Middle"
		Me.lblKomonsakiID2.Appearance = Appearance22
		Me.lblKomonsakiID2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKomonsakiID2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKomonsakiID2.Location = New System.Drawing.Point(144, 252)
		Me.lblKomonsakiID2.Name = "lblKomonsakiID2"
		Me.lblKomonsakiID2.Size = New System.Drawing.Size(88, 23)
		Me.lblKomonsakiID2.TabIndex = 398
		Me.lblKomonsakiID2.Text = "顧問先№："
		'
		'lblKomonsakiID1
		'
		Appearance23.TextHAlignAsString = "Right"
		Appearance23.TextVAlignAsString = "Middle"
		Me.lblKomonsakiID1.Appearance = Appearance23
		Me.lblKomonsakiID1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblKomonsakiID1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKomonsakiID1.Location = New System.Drawing.Point(144, 156)
		Me.lblKomonsakiID1.Name = "lblKomonsakiID1"
		Me.lblKomonsakiID1.Size = New System.Drawing.Size(88, 23)
		Me.lblKomonsakiID1.TabIndex = 397
		Me.lblKomonsakiID1.Text = "顧問先№："
		'
		'btnSanko1
		'
		Me.btnSanko1.BackColorInternal = System.Drawing.SystemColors.ControlLight
		Me.btnSanko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnSanko1.Location = New System.Drawing.Point(280, 155)
		Me.btnSanko1.Name = "btnSanko1"
		Me.btnSanko1.Size = New System.Drawing.Size(56, 23)
		Me.btnSanko1.TabIndex = 2
		Me.btnSanko1.Text = "参考"
		Me.btnSanko1.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
		'
		'btnSanko2
		'
		Me.btnSanko2.BackColorInternal = System.Drawing.SystemColors.ControlLight
		Me.btnSanko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnSanko2.Location = New System.Drawing.Point(280, 251)
		Me.btnSanko2.Name = "btnSanko2"
		Me.btnSanko2.Size = New System.Drawing.Size(56, 23)
		Me.btnSanko2.TabIndex = 4
		Me.btnSanko2.Text = "参考"
		Me.btnSanko2.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
		'
		'btnSanko3
		'
		Me.btnSanko3.BackColorInternal = System.Drawing.SystemColors.ControlLight
		Me.btnSanko3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnSanko3.Location = New System.Drawing.Point(280, 347)
		Me.btnSanko3.Name = "btnSanko3"
		Me.btnSanko3.Size = New System.Drawing.Size(56, 23)
		Me.btnSanko3.TabIndex = 6
		Me.btnSanko3.Text = "参考"
		Me.btnSanko3.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
		'
		'btnAffirmation
		'
		Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
		Me.btnAffirmation.ExecuteEnterClick = False
		Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnAffirmation.Location = New System.Drawing.Point(910, 580)
		Me.btnAffirmation.Name = "btnAffirmation"
		Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
		Me.btnAffirmation.TabIndex = 7
		Me.btnAffirmation.Text = "確認"
		Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
		'
		'lblChuki
		'
		Appearance27.TextHAlignAsString = "Left"
		Appearance27.TextVAlignAsString = "Middle"
		Me.lblChuki.Appearance = Appearance27
		Me.lblChuki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblChuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblChuki.Location = New System.Drawing.Point(112, 443)
		Me.lblChuki.Name = "lblChuki"
		Me.lblChuki.Size = New System.Drawing.Size(743, 79)
		Me.lblChuki.TabIndex = 400
		Me.lblChuki.Text = "※課税取引金額計算表の「決算額 Ａ」欄に金額を引用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本年中に免税事業者から課税事業者" & _
		"になった場合の免税期間の金額は、「11 消費税情報入力」課税取引" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　金額計算表の「Ａのうち課税取引にならないもの Ｂ」" & _
		"欄に課税取引にならないものの金額と一緒に入力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　してください。"
		'
		'frmShzKojInyoShiji
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(1016, 696)
		Me.Controls.Add(Me.lblChuki)
		Me.Controls.Add(Me.btnAffirmation)
		Me.Controls.Add(Me.gpbKoteiGuide)
		Me.Controls.Add(Me.btnSanko3)
		Me.Controls.Add(Me.btnSanko2)
		Me.Controls.Add(Me.btnSanko1)
		Me.Controls.Add(Me.lblKomonsakiID3)
		Me.Controls.Add(Me.lblKomonsakiID2)
		Me.Controls.Add(Me.lblKomonsakiID1)
		Me.Controls.Add(Me.lblKomonsakiName3)
		Me.Controls.Add(Me.lblKomonsakiName2)
		Me.Controls.Add(Me.lblKomonsakiName1)
		Me.Controls.Add(Me.lblToJigyoNendo3)
		Me.Controls.Add(Me.lblKara3)
		Me.Controls.Add(Me.lblFromJigyoNendo3)
		Me.Controls.Add(Me.lblJigyoNendo3)
		Me.Controls.Add(Me.lblHyojiKomonsakiName3)
		Me.Controls.Add(Me.txtKomonsakiID3)
		Me.Controls.Add(Me.lblNogyo)
		Me.Controls.Add(Me.lblToJigyoNendo2)
		Me.Controls.Add(Me.lblKara2)
		Me.Controls.Add(Me.lblFromJigyoNendo2)
		Me.Controls.Add(Me.lblJigyoNendo2)
		Me.Controls.Add(Me.lblHyojiKomonsakiName2)
		Me.Controls.Add(Me.txtKomonsakiID2)
		Me.Controls.Add(Me.lblFudosan)
		Me.Controls.Add(Me.lblToJigyoNendo1)
		Me.Controls.Add(Me.lblKara1)
		Me.Controls.Add(Me.lblFromJigyoNendo1)
		Me.Controls.Add(Me.lblJigyoNendo1)
		Me.Controls.Add(Me.lblHyojiKomonsakiName1)
		Me.Controls.Add(Me.txtKomonsakiID1)
		Me.Controls.Add(Me.lblIppan)
		Me.Controls.Add(Me.lblKojDataInyoSelect)
		Me.Controls.Add(Me.JalnorexHeaderControl1)
		Me.Controls.Add(Me.JalnorexFunctionControl1)
		Me.Controls.Add(Me.JalnorexStatusBar1)
		Me.Name = "frmShzKojInyoShiji"
		Me.Text = "個人決算システムからのデータ引用"
		CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gpbKoteiGuide.ResumeLayout(False)
		CType(Me.txtKomonsakiID3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKomonsakiID2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKomonsakiID1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
