#Region "コメント"
'*************************************************************************************************
'   機能      ： 帳票様式選択　デザイナー
'   備考      ： 消費税申告書及び付表の様式選択を行う
'*************************************************************************************************
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzVR051YoshikiSelect
    Inherits frmShzFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051YoshikiSelect))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbTokuKazeiShiireKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optTokuKazeiShiireKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optTokuKazeiShiireKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblTokuKazeiShiireKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnAffirmation = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.uclJalnorexFunctionControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
        Me.uclJalnorexStatusBar = New Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
        Me.gpbYoshikiMessage = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optYoshikiMessageKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optYoshikiMessageKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblYoshikiMessage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbKanpuYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblKanpuYoshiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKanpuYoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optKanpuYoshikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKanpuYoshikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblKanpuYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbShinkokushoFuhyoYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlNiwaritokureiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.chkNiwaritokureiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblNiwaritokureiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlChukiR02April = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblChukiR02April2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChukiR02April1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlFuhyoYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKyuzeiritsuTorihikiAri = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKyuzeiritsuTorihikiNashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optFuhyoYoshikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblFuhyoYoshiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optFuhyoYoshikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblFuhyoYoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbKeigenTokureiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.JalnorexPanel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKeigenTokurei5_3Kbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKeigenTokurei5_3Kbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexPanel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKeigenTokurei5_2Kbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKeigenTokurei5_2Kbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexPanel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKeigenTokurei5_1kbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKeigenTokurei5_1kbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblKeigenTokurei5_3Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeigenTokurei5_2Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeigenTokurei5_1Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeigenTokureiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokushoYoshikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLinkLabel
        Me.cboShinkokushoYoshikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblkushoFuhyoYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokushoYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYoshikiKbnChuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclJalnorexHeaderControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
        CType(Me.gpbTokuKazeiShiireKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokuKazeiShiireKbn.SuspendLayout()
        CType(Me.gpbYoshikiMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoshikiMessage.SuspendLayout()
        CType(Me.gpbKanpuYoshikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanpuYoshikiSelect.SuspendLayout()
        CType(Me.gpbShinkokushoFuhyoYoshikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokushoFuhyoYoshikiSelect.SuspendLayout()
        Me.pnlNiwaritokureiKbn.SuspendLayout()
        CType(Me.chkNiwaritokureiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChukiR02April.SuspendLayout()
        Me.pnlFuhyoYoshiki.SuspendLayout()
        CType(Me.gpbKeigenTokureiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeigenTokureiSelect.SuspendLayout()
        Me.JalnorexPanel4.SuspendLayout()
        Me.JalnorexPanel3.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.cboShinkokushoYoshikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbTokuKazeiShiireKbn
        '
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.optTokuKazeiShiireKbn0)
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.optTokuKazeiShiireKbn1)
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.lblTokuKazeiShiireKbn)
        Me.gpbTokuKazeiShiireKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokuKazeiShiireKbn.HeaderAppearance = Appearance1
        Me.gpbTokuKazeiShiireKbn.Location = New System.Drawing.Point(24, 273)
        Me.gpbTokuKazeiShiireKbn.Name = "gpbTokuKazeiShiireKbn"
        Me.gpbTokuKazeiShiireKbn.Size = New System.Drawing.Size(570, 56)
        Me.gpbTokuKazeiShiireKbn.TabIndex = 1
        Me.gpbTokuKazeiShiireKbn.Text = "特定課税仕入れがある場合の課税標準額等の内訳書の様式選択"
        '
        'optTokuKazeiShiireKbn0
        '
        Me.optTokuKazeiShiireKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTokuKazeiShiireKbn0.Location = New System.Drawing.Point(470, 22)
        Me.optTokuKazeiShiireKbn0.Name = "optTokuKazeiShiireKbn0"
        Me.optTokuKazeiShiireKbn0.Size = New System.Drawing.Size(94, 24)
        Me.optTokuKazeiShiireKbn0.TabIndex = 1
        Me.optTokuKazeiShiireKbn0.Text = "使用しない"
        '
        'optTokuKazeiShiireKbn1
        '
        Me.optTokuKazeiShiireKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTokuKazeiShiireKbn1.Location = New System.Drawing.Point(382, 22)
        Me.optTokuKazeiShiireKbn1.Name = "optTokuKazeiShiireKbn1"
        Me.optTokuKazeiShiireKbn1.Size = New System.Drawing.Size(82, 24)
        Me.optTokuKazeiShiireKbn1.TabIndex = 0
        Me.optTokuKazeiShiireKbn1.Text = "使用する"
        '
        'lblTokuKazeiShiireKbn
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTokuKazeiShiireKbn.Appearance = Appearance2
        Me.lblTokuKazeiShiireKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuKazeiShiireKbn.Location = New System.Drawing.Point(23, 26)
        Me.lblTokuKazeiShiireKbn.Name = "lblTokuKazeiShiireKbn"
        Me.lblTokuKazeiShiireKbn.Size = New System.Drawing.Size(353, 16)
        Me.lblTokuKazeiShiireKbn.TabIndex = 858
        Me.lblTokuKazeiShiireKbn.Text = "特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(909, 581)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(82, 32)
        Me.btnAffirmation.TabIndex = 4
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclFixGuide.TabIndex = 859
        Me.uclFixGuide.TabStop = False
        '
        'uclJalnorexFunctionControl
        '
        Me.uclJalnorexFunctionControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclJalnorexFunctionControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclJalnorexFunctionControl.F10KeyText = "確認へ"
        Me.uclJalnorexFunctionControl.F12KeyText = "終了"
        Me.uclJalnorexFunctionControl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclJalnorexFunctionControl.Location = New System.Drawing.Point(0, 636)
        Me.uclJalnorexFunctionControl.Name = "uclJalnorexFunctionControl"
        Me.uclJalnorexFunctionControl.SF12KeyText = "全終了"
        Me.uclJalnorexFunctionControl.Size = New System.Drawing.Size(1016, 38)
        Me.uclJalnorexFunctionControl.TabIndex = 858
        Me.uclJalnorexFunctionControl.TabStop = False
        '
        'uclJalnorexStatusBar
        '
        Me.uclJalnorexStatusBar.Location = New System.Drawing.Point(0, 674)
        Me.uclJalnorexStatusBar.Name = "uclJalnorexStatusBar"
        Me.uclJalnorexStatusBar.Size = New System.Drawing.Size(1016, 22)
        Me.uclJalnorexStatusBar.StatusPanelLoad = ""
        Me.uclJalnorexStatusBar.TabIndex = 857
        '
        'gpbYoshikiMessage
        '
        Me.gpbYoshikiMessage.Controls.Add(Me.optYoshikiMessageKbn0)
        Me.gpbYoshikiMessage.Controls.Add(Me.optYoshikiMessageKbn1)
        Me.gpbYoshikiMessage.Controls.Add(Me.lblYoshikiMessage)
        Me.gpbYoshikiMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoshikiMessage.HeaderAppearance = Appearance3
        Me.gpbYoshikiMessage.Location = New System.Drawing.Point(24, 492)
        Me.gpbYoshikiMessage.Name = "gpbYoshikiMessage"
        Me.gpbYoshikiMessage.Size = New System.Drawing.Size(570, 56)
        Me.gpbYoshikiMessage.TabIndex = 3
        Me.gpbYoshikiMessage.Text = "消費税申告書及び付表の様式確認メッセージ表示"
        '
        'optYoshikiMessageKbn0
        '
        Me.optYoshikiMessageKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYoshikiMessageKbn0.Location = New System.Drawing.Point(470, 22)
        Me.optYoshikiMessageKbn0.Name = "optYoshikiMessageKbn0"
        Me.optYoshikiMessageKbn0.Size = New System.Drawing.Size(94, 24)
        Me.optYoshikiMessageKbn0.TabIndex = 1
        Me.optYoshikiMessageKbn0.Text = "表示しない"
        '
        'optYoshikiMessageKbn1
        '
        Me.optYoshikiMessageKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYoshikiMessageKbn1.Location = New System.Drawing.Point(382, 22)
        Me.optYoshikiMessageKbn1.Name = "optYoshikiMessageKbn1"
        Me.optYoshikiMessageKbn1.Size = New System.Drawing.Size(82, 24)
        Me.optYoshikiMessageKbn1.TabIndex = 0
        Me.optYoshikiMessageKbn1.Text = "表示する"
        '
        'lblYoshikiMessage
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblYoshikiMessage.Appearance = Appearance4
        Me.lblYoshikiMessage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoshikiMessage.Location = New System.Drawing.Point(23, 26)
        Me.lblYoshikiMessage.Name = "lblYoshikiMessage"
        Me.lblYoshikiMessage.Size = New System.Drawing.Size(305, 16)
        Me.lblYoshikiMessage.TabIndex = 858
        Me.lblYoshikiMessage.Text = "消費税申告書及び付表の様式確認メッセージ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'gpbKanpuYoshikiSelect
        '
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshiki2)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshiki1)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.optKanpuYoshikiKbn1)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.optKanpuYoshikiKbn0)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshikiSelect)
        Me.gpbKanpuYoshikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanpuYoshikiSelect.HeaderAppearance = Appearance5
        Me.gpbKanpuYoshikiSelect.Location = New System.Drawing.Point(24, 339)
        Me.gpbKanpuYoshikiSelect.Name = "gpbKanpuYoshikiSelect"
        Me.gpbKanpuYoshikiSelect.Size = New System.Drawing.Size(570, 144)
        Me.gpbKanpuYoshikiSelect.TabIndex = 2
        Me.gpbKanpuYoshikiSelect.Text = "還付申告に関する明細書の様式選択"
        '
        'lblKanpuYoshiki2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshiki2.Appearance = Appearance6
        Me.lblKanpuYoshiki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshiki2.Location = New System.Drawing.Point(104, 114)
        Me.lblKanpuYoshiki2.Name = "lblKanpuYoshiki2"
        Me.lblKanpuYoshiki2.Size = New System.Drawing.Size(384, 16)
        Me.lblKanpuYoshiki2.TabIndex = 859
        Me.lblKanpuYoshiki2.Text = "（提出日が、平成24年3月31日以前の場合に使用）"
        '
        'lblKanpuYoshiki1
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshiki1.Appearance = Appearance7
        Me.lblKanpuYoshiki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshiki1.Location = New System.Drawing.Point(104, 70)
        Me.lblKanpuYoshiki1.Name = "lblKanpuYoshiki1"
        Me.lblKanpuYoshiki1.Size = New System.Drawing.Size(384, 16)
        Me.lblKanpuYoshiki1.TabIndex = 858
        Me.lblKanpuYoshiki1.Text = "（提出日が、平成24年4月1日以降の場合に使用）"
        '
        'optKanpuYoshikiKbn1
        '
        Me.optKanpuYoshikiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKanpuYoshikiKbn1.Location = New System.Drawing.Point(27, 46)
        Me.optKanpuYoshikiKbn1.Name = "optKanpuYoshikiKbn1"
        Me.optKanpuYoshikiKbn1.Size = New System.Drawing.Size(461, 24)
        Me.optKanpuYoshikiKbn1.TabIndex = 0
        Me.optKanpuYoshikiKbn1.Text = "新様式　消費税の還付申告に関する明細書"
        '
        'optKanpuYoshikiKbn0
        '
        Me.optKanpuYoshikiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKanpuYoshikiKbn0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optKanpuYoshikiKbn0.Location = New System.Drawing.Point(27, 90)
        Me.optKanpuYoshikiKbn0.Name = "optKanpuYoshikiKbn0"
        Me.optKanpuYoshikiKbn0.Size = New System.Drawing.Size(456, 24)
        Me.optKanpuYoshikiKbn0.TabIndex = 1
        Me.optKanpuYoshikiKbn0.Text = "旧様式　仕入控除税額に関する明細書"
        '
        'lblKanpuYoshikiSelect
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshikiSelect.Appearance = Appearance8
        Me.lblKanpuYoshikiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshikiSelect.Location = New System.Drawing.Point(23, 26)
        Me.lblKanpuYoshikiSelect.Name = "lblKanpuYoshikiSelect"
        Me.lblKanpuYoshikiSelect.Size = New System.Drawing.Size(457, 16)
        Me.lblKanpuYoshikiSelect.TabIndex = 857
        Me.lblKanpuYoshikiSelect.Text = "還付申告をおこなう場合、明細書の様式を選択してください。"
        '
        'gpbShinkokushoFuhyoYoshikiSelect
        '
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.pnlNiwaritokureiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.pnlChukiR02April)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.pnlFuhyoYoshiki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.gpbKeigenTokureiSelect)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblShinkokushoYoshikiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.cboShinkokushoYoshikiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblkushoFuhyoYoshikiSelect)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblShinkokushoYoshiki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblYoshikiKbnChuki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbShinkokushoFuhyoYoshikiSelect.HeaderAppearance = Appearance9
        Me.gpbShinkokushoFuhyoYoshikiSelect.Location = New System.Drawing.Point(24, 48)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Name = "gpbShinkokushoFuhyoYoshikiSelect"
        Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New System.Drawing.Size(897, 214)
        Me.gpbShinkokushoFuhyoYoshikiSelect.TabIndex = 0
        Me.gpbShinkokushoFuhyoYoshikiSelect.Text = "消費税申告書及び付表の様式選択"
        '
        'pnlNiwaritokureiKbn
        '
        Me.pnlNiwaritokureiKbn.Controls.Add(Me.chkNiwaritokureiKbn)
        Me.pnlNiwaritokureiKbn.Controls.Add(Me.lblNiwaritokureiKbn)
        Me.pnlNiwaritokureiKbn.Location = New System.Drawing.Point(50, 82)
        Me.pnlNiwaritokureiKbn.Name = "pnlNiwaritokureiKbn"
        Me.pnlNiwaritokureiKbn.Size = New System.Drawing.Size(350, 36)
        Me.pnlNiwaritokureiKbn.TabIndex = 1
        '
        'chkNiwaritokureiKbn
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance31.FontData.SizeInPoints = 11.25!
        Me.chkNiwaritokureiKbn.Appearance = Appearance31
        Me.chkNiwaritokureiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.chkNiwaritokureiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.chkNiwaritokureiKbn.Location = New System.Drawing.Point(0, 0)
        Me.chkNiwaritokureiKbn.Name = "chkNiwaritokureiKbn"
        Me.chkNiwaritokureiKbn.Size = New System.Drawing.Size(170, 15)
        Me.chkNiwaritokureiKbn.TabIndex = 860
        Me.chkNiwaritokureiKbn.Text = "２割特例を選択する"
        '
        'lblNiwaritokureiKbn
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblNiwaritokureiKbn.Appearance = Appearance32
        Me.lblNiwaritokureiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNiwaritokureiKbn.Location = New System.Drawing.Point(32, 18)
        Me.lblNiwaritokureiKbn.Name = "lblNiwaritokureiKbn"
        Me.lblNiwaritokureiKbn.Size = New System.Drawing.Size(365, 18)
        Me.lblNiwaritokureiKbn.TabIndex = 866
        Me.lblNiwaritokureiKbn.Text = "消費税申告書(一般用)第1表・第2表、付表6"
        '
        'pnlChukiR02April
        '
        Me.pnlChukiR02April.Controls.Add(Me.lblChukiR02April2)
        Me.pnlChukiR02April.Controls.Add(Me.lblChukiR02April1)
        Me.pnlChukiR02April.Location = New System.Drawing.Point(479, 40)
        Me.pnlChukiR02April.Name = "pnlChukiR02April"
        Me.pnlChukiR02April.Size = New System.Drawing.Size(415, 41)
        Me.pnlChukiR02April.TabIndex = 865
        '
        'lblChukiR02April2
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblChukiR02April2.Appearance = Appearance34
        Me.lblChukiR02April2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukiR02April2.Location = New System.Drawing.Point(22, 22)
        Me.lblChukiR02April2.Name = "lblChukiR02April2"
        Me.lblChukiR02April2.Size = New System.Drawing.Size(365, 18)
        Me.lblChukiR02April2.TabIndex = 866
        Me.lblChukiR02April2.Text = "課税期間分」と記載された消費税申告書を使用します。"
        '
        'lblChukiR02April1
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblChukiR02April1.Appearance = Appearance33
        Me.lblChukiR02April1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukiR02April1.Location = New System.Drawing.Point(3, 3)
        Me.lblChukiR02April1.Name = "lblChukiR02April1"
        Me.lblChukiR02April1.Size = New System.Drawing.Size(410, 18)
        Me.lblChukiR02April1.TabIndex = 865
        Me.lblChukiR02April1.Text = "※令和2年4月改正様式は右側に「令和元年十月一日以後終了" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'pnlFuhyoYoshiki
        '
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblKyuzeiritsuTorihikiAri)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblKyuzeiritsuTorihikiNashi)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.optFuhyoYoshikiKbn0)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblFuhyoYoshiki2)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.optFuhyoYoshikiKbn1)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblFuhyoYoshiki1)
        Me.pnlFuhyoYoshiki.Location = New System.Drawing.Point(64, 78)
        Me.pnlFuhyoYoshiki.Name = "pnlFuhyoYoshiki"
        Me.pnlFuhyoYoshiki.Size = New System.Drawing.Size(714, 96)
        Me.pnlFuhyoYoshiki.TabIndex = 1
        '
        'lblKyuzeiritsuTorihikiAri
        '
        Appearance35.ForeColor = System.Drawing.Color.Red
        Me.lblKyuzeiritsuTorihikiAri.Appearance = Appearance35
        Me.lblKyuzeiritsuTorihikiAri.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuzeiritsuTorihikiAri.Location = New System.Drawing.Point(470, 56)
        Me.lblKyuzeiritsuTorihikiAri.Name = "lblKyuzeiritsuTorihikiAri"
        Me.lblKyuzeiritsuTorihikiAri.Size = New System.Drawing.Size(243, 15)
        Me.lblKyuzeiritsuTorihikiAri.TabIndex = 861
        Me.lblKyuzeiritsuTorihikiAri.Text = "※旧税率（8%以下）の取引がある場合"
        '
        'lblKyuzeiritsuTorihikiNashi
        '
        Appearance36.ForeColor = System.Drawing.Color.Red
        Me.lblKyuzeiritsuTorihikiNashi.Appearance = Appearance36
        Me.lblKyuzeiritsuTorihikiNashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuzeiritsuTorihikiNashi.Location = New System.Drawing.Point(470, 8)
        Me.lblKyuzeiritsuTorihikiNashi.Name = "lblKyuzeiritsuTorihikiNashi"
        Me.lblKyuzeiritsuTorihikiNashi.Size = New System.Drawing.Size(243, 15)
        Me.lblKyuzeiritsuTorihikiNashi.TabIndex = 860
        Me.lblKyuzeiritsuTorihikiNashi.Text = "※旧税率（8%以下）の取引がない場合"
        '
        'optFuhyoYoshikiKbn0
        '
        Me.optFuhyoYoshikiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFuhyoYoshikiKbn0.Location = New System.Drawing.Point(8, 4)
        Me.optFuhyoYoshikiKbn0.Name = "optFuhyoYoshikiKbn0"
        Me.optFuhyoYoshikiKbn0.Size = New System.Drawing.Size(640, 24)
        Me.optFuhyoYoshikiKbn0.TabIndex = 0
        Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2、特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'lblFuhyoYoshiki2
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblFuhyoYoshiki2.Appearance = Appearance19
        Me.lblFuhyoYoshiki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFuhyoYoshiki2.Location = New System.Drawing.Point(24, 76)
        Me.lblFuhyoYoshiki2.Name = "lblFuhyoYoshiki2"
        Me.lblFuhyoYoshiki2.Size = New System.Drawing.Size(683, 16)
        Me.lblFuhyoYoshiki2.TabIndex = 862
        Me.lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用" & _
            "）"
        '
        'optFuhyoYoshikiKbn1
        '
        Me.optFuhyoYoshikiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFuhyoYoshikiKbn1.Location = New System.Drawing.Point(8, 52)
        Me.optFuhyoYoshikiKbn1.Name = "optFuhyoYoshikiKbn1"
        Me.optFuhyoYoshikiKbn1.Size = New System.Drawing.Size(640, 24)
        Me.optFuhyoYoshikiKbn1.TabIndex = 1
        Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)、特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'lblFuhyoYoshiki1
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFuhyoYoshiki1.Appearance = Appearance18
        Me.lblFuhyoYoshiki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFuhyoYoshiki1.Location = New System.Drawing.Point(24, 28)
        Me.lblFuhyoYoshiki1.Name = "lblFuhyoYoshiki1"
        Me.lblFuhyoYoshiki1.Size = New System.Drawing.Size(683, 16)
        Me.lblFuhyoYoshiki1.TabIndex = 860
        Me.lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に" & _
            "使用）"
        '
        'gpbKeigenTokureiSelect
        '
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.JalnorexPanel4)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.JalnorexPanel3)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.JalnorexPanel1)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokurei5_3Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokurei5_2Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokurei5_1Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokureiSelect)
        Me.gpbKeigenTokureiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeigenTokureiSelect.HeaderAppearance = Appearance20
        Me.gpbKeigenTokureiSelect.Location = New System.Drawing.Point(38, 78)
        Me.gpbKeigenTokureiSelect.Name = "gpbKeigenTokureiSelect"
        Me.gpbKeigenTokureiSelect.Size = New System.Drawing.Size(838, 118)
        Me.gpbKeigenTokureiSelect.TabIndex = 2
        Me.gpbKeigenTokureiSelect.Text = "中小事業者の税額計算の特例の様式選択"
        '
        'JalnorexPanel4
        '
        Me.JalnorexPanel4.Controls.Add(Me.optKeigenTokurei5_3Kbn1)
        Me.JalnorexPanel4.Controls.Add(Me.optKeigenTokurei5_3Kbn0)
        Me.JalnorexPanel4.Location = New System.Drawing.Point(642, 93)
        Me.JalnorexPanel4.Name = "JalnorexPanel4"
        Me.JalnorexPanel4.Size = New System.Drawing.Size(190, 20)
        Me.JalnorexPanel4.TabIndex = 2
        '
        'optKeigenTokurei5_3Kbn1
        '
        Me.optKeigenTokurei5_3Kbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_3Kbn1.Location = New System.Drawing.Point(5, -2)
        Me.optKeigenTokurei5_3Kbn1.Name = "optKeigenTokurei5_3Kbn1"
        Me.optKeigenTokurei5_3Kbn1.Size = New System.Drawing.Size(82, 21)
        Me.optKeigenTokurei5_3Kbn1.TabIndex = 4
        Me.optKeigenTokurei5_3Kbn1.Text = "使用する"
        '
        'optKeigenTokurei5_3Kbn0
        '
        Me.optKeigenTokurei5_3Kbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_3Kbn0.Location = New System.Drawing.Point(93, -2)
        Me.optKeigenTokurei5_3Kbn0.Name = "optKeigenTokurei5_3Kbn0"
        Me.optKeigenTokurei5_3Kbn0.Size = New System.Drawing.Size(94, 21)
        Me.optKeigenTokurei5_3Kbn0.TabIndex = 5
        Me.optKeigenTokurei5_3Kbn0.Text = "使用しない"
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.Controls.Add(Me.optKeigenTokurei5_2Kbn1)
        Me.JalnorexPanel3.Controls.Add(Me.optKeigenTokurei5_2Kbn0)
        Me.JalnorexPanel3.Location = New System.Drawing.Point(642, 70)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(190, 20)
        Me.JalnorexPanel3.TabIndex = 1
        '
        'optKeigenTokurei5_2Kbn1
        '
        Me.optKeigenTokurei5_2Kbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_2Kbn1.Location = New System.Drawing.Point(5, -1)
        Me.optKeigenTokurei5_2Kbn1.Name = "optKeigenTokurei5_2Kbn1"
        Me.optKeigenTokurei5_2Kbn1.Size = New System.Drawing.Size(82, 21)
        Me.optKeigenTokurei5_2Kbn1.TabIndex = 2
        Me.optKeigenTokurei5_2Kbn1.Text = "使用する"
        '
        'optKeigenTokurei5_2Kbn0
        '
        Me.optKeigenTokurei5_2Kbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_2Kbn0.Location = New System.Drawing.Point(93, -1)
        Me.optKeigenTokurei5_2Kbn0.Name = "optKeigenTokurei5_2Kbn0"
        Me.optKeigenTokurei5_2Kbn0.Size = New System.Drawing.Size(94, 21)
        Me.optKeigenTokurei5_2Kbn0.TabIndex = 3
        Me.optKeigenTokurei5_2Kbn0.Text = "使用しない"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexPanel2)
        Me.JalnorexPanel1.Controls.Add(Me.optKeigenTokurei5_1kbn1)
        Me.JalnorexPanel1.Controls.Add(Me.optKeigenTokurei5_1kbn0)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(642, 41)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(190, 29)
        Me.JalnorexPanel1.TabIndex = 0
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Location = New System.Drawing.Point(0, 36)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(190, 26)
        Me.JalnorexPanel2.TabIndex = 867
        '
        'optKeigenTokurei5_1kbn1
        '
        Me.optKeigenTokurei5_1kbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_1kbn1.Location = New System.Drawing.Point(5, 3)
        Me.optKeigenTokurei5_1kbn1.Name = "optKeigenTokurei5_1kbn1"
        Me.optKeigenTokurei5_1kbn1.Size = New System.Drawing.Size(82, 24)
        Me.optKeigenTokurei5_1kbn1.TabIndex = 0
        Me.optKeigenTokurei5_1kbn1.Text = "使用する"
        '
        'optKeigenTokurei5_1kbn0
        '
        Me.optKeigenTokurei5_1kbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_1kbn0.Location = New System.Drawing.Point(93, 5)
        Me.optKeigenTokurei5_1kbn0.Name = "optKeigenTokurei5_1kbn0"
        Me.optKeigenTokurei5_1kbn0.Size = New System.Drawing.Size(94, 20)
        Me.optKeigenTokurei5_1kbn0.TabIndex = 1
        Me.optKeigenTokurei5_1kbn0.Text = "使用しない"
        '
        'lblKeigenTokurei5_3Kbn
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_3Kbn.Appearance = Appearance15
        Me.lblKeigenTokurei5_3Kbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_3Kbn.Location = New System.Drawing.Point(39, 93)
        Me.lblKeigenTokurei5_3Kbn.Name = "lblKeigenTokurei5_3Kbn"
        Me.lblKeigenTokurei5_3Kbn.Size = New System.Drawing.Size(507, 19)
        Me.lblKeigenTokurei5_3Kbn.TabIndex = 860
        Me.lblKeigenTokurei5_3Kbn.Text = "課税仕入れ等の税額の計算表〔小売等軽減売上割合を使用する課税期間用〕"
        '
        'lblKeigenTokurei5_2Kbn
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_2Kbn.Appearance = Appearance14
        Me.lblKeigenTokurei5_2Kbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_2Kbn.Location = New System.Drawing.Point(39, 70)
        Me.lblKeigenTokurei5_2Kbn.Name = "lblKeigenTokurei5_2Kbn"
        Me.lblKeigenTokurei5_2Kbn.Size = New System.Drawing.Size(567, 22)
        Me.lblKeigenTokurei5_2Kbn.TabIndex = 859
        Me.lblKeigenTokurei5_2Kbn.Text = "課税資産の譲渡等の対価の額の計算表〔小売等軽減仕入割合を使用する課税期間用〕"
        '
        'lblKeigenTokurei5_1Kbn
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_1Kbn.Appearance = Appearance13
        Me.lblKeigenTokurei5_1Kbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_1Kbn.Location = New System.Drawing.Point(39, 46)
        Me.lblKeigenTokurei5_1Kbn.Name = "lblKeigenTokurei5_1Kbn"
        Me.lblKeigenTokurei5_1Kbn.Size = New System.Drawing.Size(585, 24)
        Me.lblKeigenTokurei5_1Kbn.TabIndex = 858
        Me.lblKeigenTokurei5_1Kbn.Text = "課税資産の譲渡等の対価の額の計算表〔軽減売上割合(10営業日)を使用する課税期間用〕"
        '
        'lblKeigenTokureiSelect
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKeigenTokureiSelect.Appearance = Appearance12
        Me.lblKeigenTokureiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokureiSelect.Location = New System.Drawing.Point(23, 26)
        Me.lblKeigenTokureiSelect.Name = "lblKeigenTokureiSelect"
        Me.lblKeigenTokureiSelect.Size = New System.Drawing.Size(538, 16)
        Me.lblKeigenTokureiSelect.TabIndex = 857
        Me.lblKeigenTokureiSelect.Text = "中小事業者の税額計算の特例を適用する場合、使用する計算表を選択してください。"
        '
        'lblShinkokushoYoshikiKbn
        '
        Me.lblShinkokushoYoshikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshikiKbn.Location = New System.Drawing.Point(226, 48)
        Me.lblShinkokushoYoshikiKbn.Name = "lblShinkokushoYoshikiKbn"
        Me.lblShinkokushoYoshikiKbn.Size = New System.Drawing.Size(262, 23)
        Me.lblShinkokushoYoshikiKbn.TabIndex = 1
        Me.lblShinkokushoYoshikiKbn.TabStop = True
        Me.lblShinkokushoYoshikiKbn.Text = "消費税申告書様式の選択方法について"
        Me.lblShinkokushoYoshikiKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboShinkokushoYoshikiKbn
        '
        Me.cboShinkokushoYoshikiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Double]
        Me.cboShinkokushoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokushoYoshikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShinkokushoYoshikiKbn.Location = New System.Drawing.Point(38, 48)
        Me.cboShinkokushoYoshikiKbn.Name = "cboShinkokushoYoshikiKbn"
        Me.cboShinkokushoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShinkokushoYoshikiKbn.Size = New System.Drawing.Size(182, 22)
        Me.cboShinkokushoYoshikiKbn.TabIndex = 0
        Me.cboShinkokushoYoshikiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.cboShinkokushoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboShinkokushoYoshikiKbn.Value = ""
        '
        'lblkushoFuhyoYoshikiSelect
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblkushoFuhyoYoshikiSelect.Appearance = Appearance11
        Me.lblkushoFuhyoYoshikiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkushoFuhyoYoshikiSelect.Location = New System.Drawing.Point(23, 26)
        Me.lblkushoFuhyoYoshikiSelect.Name = "lblkushoFuhyoYoshikiSelect"
        Me.lblkushoFuhyoYoshikiSelect.Size = New System.Drawing.Size(357, 16)
        Me.lblkushoFuhyoYoshikiSelect.TabIndex = 857
        Me.lblkushoFuhyoYoshikiSelect.Text = "消費税申告書及び付表の様式を選択してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblShinkokushoYoshiki
        '
        Me.lblShinkokushoYoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshiki.Location = New System.Drawing.Point(40, 86)
        Me.lblShinkokushoYoshiki.Name = "lblShinkokushoYoshiki"
        Me.lblShinkokushoYoshiki.Size = New System.Drawing.Size(385, 16)
        Me.lblShinkokushoYoshiki.TabIndex = 861
        Me.lblShinkokushoYoshiki.Text = "（平成26年3月31日以前に終了する課税期間の場合に使用）"
        '
        'lblYoshikiKbnChuki
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblYoshikiKbnChuki.Appearance = Appearance10
        Me.lblYoshikiKbnChuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoshikiKbnChuki.Location = New System.Drawing.Point(470, 20)
        Me.lblYoshikiKbnChuki.Name = "lblYoshikiKbnChuki"
        Me.lblYoshikiKbnChuki.Size = New System.Drawing.Size(421, 52)
        Me.lblYoshikiKbnChuki.TabIndex = 860
        Me.lblYoshikiKbnChuki.Text = "※平成27年改正様式と平成26年改正様式の申告書は同じ様式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　となりますが、" & _
            "平成27年4月1日以降の課税期間で電子申告を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　おこなう場合は、「平成27年4月改正様式」を選択してください。"
        '
        'uclJalnorexHeaderControl
        '
        Me.uclJalnorexHeaderControl.ActiveSubSystem = ""
        Me.uclJalnorexHeaderControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclJalnorexHeaderControl.BackColor = System.Drawing.Color.White
        Me.uclJalnorexHeaderControl.ColumnColor = System.Drawing.Color.White
        Me.uclJalnorexHeaderControl.IsKanendo = False
        Me.uclJalnorexHeaderControl.KanendoImage = Nothing
        Me.uclJalnorexHeaderControl.KomonKubun = CType(1, Short)
        Me.uclJalnorexHeaderControl.KomonName = ""
        Me.uclJalnorexHeaderControl.KomonNumber = ""
        Me.uclJalnorexHeaderControl.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclJalnorexHeaderControl.Location = New System.Drawing.Point(0, 0)
        Me.uclJalnorexHeaderControl.Name = "uclJalnorexHeaderControl"
        Me.uclJalnorexHeaderControl.NendoFrom = ""
        Me.uclJalnorexHeaderControl.NendoTo = ""
        Me.uclJalnorexHeaderControl.Size = New System.Drawing.Size(1016, 36)
        Me.uclJalnorexHeaderControl.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclJalnorexHeaderControl.TabIndex = 1
        Me.uclJalnorexHeaderControl.TabStop = False
        '
        'frmShzVR051YoshikiSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbTokuKazeiShiireKbn)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.uclJalnorexFunctionControl)
        Me.Controls.Add(Me.uclJalnorexStatusBar)
        Me.Controls.Add(Me.gpbYoshikiMessage)
        Me.Controls.Add(Me.gpbKanpuYoshikiSelect)
        Me.Controls.Add(Me.gpbShinkokushoFuhyoYoshikiSelect)
        Me.Controls.Add(Me.uclJalnorexHeaderControl)
        Me.Name = "frmShzVR051YoshikiSelect"
        Me.Text = "帳表様式選択"
        CType(Me.gpbTokuKazeiShiireKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokuKazeiShiireKbn.ResumeLayout(False)
        CType(Me.gpbYoshikiMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoshikiMessage.ResumeLayout(False)
        CType(Me.gpbKanpuYoshikiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanpuYoshikiSelect.ResumeLayout(False)
        CType(Me.gpbShinkokushoFuhyoYoshikiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokushoFuhyoYoshikiSelect.ResumeLayout(False)
        Me.pnlNiwaritokureiKbn.ResumeLayout(False)
        CType(Me.chkNiwaritokureiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChukiR02April.ResumeLayout(False)
        Me.pnlFuhyoYoshiki.ResumeLayout(False)
        CType(Me.gpbKeigenTokureiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeigenTokureiSelect.ResumeLayout(False)
        Me.JalnorexPanel4.ResumeLayout(False)
        Me.JalnorexPanel3.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.cboShinkokushoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uclJalnorexHeaderControl As Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
    Friend WithEvents gpbShinkokushoFuhyoYoshikiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlFuhyoYoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblFuhyoYoshiki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optFuhyoYoshikiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblFuhyoYoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optFuhyoYoshikiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblkushoFuhyoYoshikiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKanpuYoshikiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKanpuYoshiki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKanpuYoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optKanpuYoshikiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanpuYoshikiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKanpuYoshikiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbYoshikiMessage As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optYoshikiMessageKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYoshikiMessageKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblYoshikiMessage As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclJalnorexStatusBar As Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
    Friend WithEvents uclJalnorexFunctionControl As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents btnAffirmation As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblShinkokushoYoshikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLinkLabel
    Friend WithEvents cboShinkokushoYoshikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents gpbTokuKazeiShiireKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optTokuKazeiShiireKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTokuKazeiShiireKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblTokuKazeiShiireKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYoshikiKbnChuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokushoYoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKeigenTokureiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKeigenTokurei5_2Kbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenTokurei5_1Kbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenTokureiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenTokurei5_3Kbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optKeigenTokurei5_3Kbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_3Kbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_2Kbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_2Kbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_1kbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_1kbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexPanel4 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel3 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlChukiR02April As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblChukiR02April2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblChukiR02April1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKyuzeiritsuTorihikiAri As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKyuzeiritsuTorihikiNashi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents chkNiwaritokureiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlNiwaritokureiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblNiwaritokureiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

End Class
