<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzV272YoshikiSelect
    Inherits frmShzFormBase

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzV272YoshikiSelect))
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclJalnorexHeaderControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl()
        Me.gpbShinkokushoFuhyoYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblYoshikiKbnChuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoYoshikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLinkLabel()
        Me.cboShinkokushoYoshikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.pnlFuhyoYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFuhyoYoshikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblFuhyoYoshiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optFuhyoYoshikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblFuhyoYoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblkushoFuhyoYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKanpuYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKanpuYoshiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKanpuYoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optKanpuYoshikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKanpuYoshikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKanpuYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbYoshikiMessage = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optYoshikiMessageKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optYoshikiMessageKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblYoshikiMessage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclJalnorexStatusBar = New Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar()
        Me.uclJalnorexFunctionControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.btnAffirmation = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.gpbTokuKazeiShiireKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optTokuKazeiShiireKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTokuKazeiShiireKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblTokuKazeiShiireKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbShinkokushoFuhyoYoshikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokushoFuhyoYoshikiSelect.SuspendLayout()
        CType(Me.cboShinkokushoYoshikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFuhyoYoshiki.SuspendLayout()
        CType(Me.gpbKanpuYoshikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanpuYoshikiSelect.SuspendLayout()
        CType(Me.gpbYoshikiMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoshikiMessage.SuspendLayout()
        CType(Me.gpbTokuKazeiShiireKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokuKazeiShiireKbn.SuspendLayout()
        Me.SuspendLayout()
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
        'gpbShinkokushoFuhyoYoshikiSelect
        '
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblYoshikiKbnChuki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblShinkokushoYoshikiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.cboShinkokushoYoshikiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.pnlFuhyoYoshiki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblkushoFuhyoYoshikiSelect)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblShinkokushoYoshiki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance36.ForeColor = System.Drawing.Color.Blue
        Me.gpbShinkokushoFuhyoYoshikiSelect.HeaderAppearance = Appearance36
        Me.gpbShinkokushoFuhyoYoshikiSelect.Location = New System.Drawing.Point(24, 48)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Name = "gpbShinkokushoFuhyoYoshikiSelect"
        Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New System.Drawing.Size(897, 214)
        Me.gpbShinkokushoFuhyoYoshikiSelect.TabIndex = 0
        Me.gpbShinkokushoFuhyoYoshikiSelect.Text = "消費税申告書及び付表の様式選択"
        '
        'lblYoshikiKbnChuki
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblYoshikiKbnChuki.Appearance = Appearance26
        Me.lblYoshikiKbnChuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoshikiKbnChuki.Location = New System.Drawing.Point(418, 26)
        Me.lblYoshikiKbnChuki.Name = "lblYoshikiKbnChuki"
        Me.lblYoshikiKbnChuki.Size = New System.Drawing.Size(429, 50)
        Me.lblYoshikiKbnChuki.TabIndex = 860
        Me.lblYoshikiKbnChuki.Text = "※平成27年改正様式と平成26年改正様式の申告書は同じ様式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　となりますが、平成27年4月1日以降の" & _
            "課税期間で電子申告を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　おこなう場合は、「平成27年4月改正様式」を選択してください。"
        '
        'lblShinkokushoYoshikiKbn
        '
        Me.lblShinkokushoYoshikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshikiKbn.Location = New System.Drawing.Point(38, 178)
        Me.lblShinkokushoYoshikiKbn.Name = "lblShinkokushoYoshikiKbn"
        Me.lblShinkokushoYoshikiKbn.Size = New System.Drawing.Size(269, 23)
        Me.lblShinkokushoYoshikiKbn.TabIndex = 2
        Me.lblShinkokushoYoshikiKbn.TabStop = True
        Me.lblShinkokushoYoshikiKbn.Text = "消費税申告書様式の選択方法について"
        Me.lblShinkokushoYoshikiKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboShinkokushoYoshikiKbn
        '
        Me.cboShinkokushoYoshikiKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboShinkokushoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokushoYoshikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShinkokushoYoshikiKbn.Location = New System.Drawing.Point(38, 48)
        Me.cboShinkokushoYoshikiKbn.Name = "cboShinkokushoYoshikiKbn"
        Me.cboShinkokushoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboShinkokushoYoshikiKbn.Size = New System.Drawing.Size(182, 22)
        Me.cboShinkokushoYoshikiKbn.TabIndex = 0
        Me.cboShinkokushoYoshikiKbn.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.cboShinkokushoYoshikiKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboShinkokushoYoshikiKbn.Value = ""
        '
        'pnlFuhyoYoshiki
        '
        Me.pnlFuhyoYoshiki.Controls.Add(Me.optFuhyoYoshikiKbn0)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblFuhyoYoshiki2)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.optFuhyoYoshikiKbn1)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblFuhyoYoshiki1)
        Me.pnlFuhyoYoshiki.Location = New System.Drawing.Point(64, 78)
        Me.pnlFuhyoYoshiki.Name = "pnlFuhyoYoshiki"
        Me.pnlFuhyoYoshiki.Size = New System.Drawing.Size(710, 96)
        Me.pnlFuhyoYoshiki.TabIndex = 1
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
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblFuhyoYoshiki2.Appearance = Appearance27
        Me.lblFuhyoYoshiki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFuhyoYoshiki2.Location = New System.Drawing.Point(24, 76)
        Me.lblFuhyoYoshiki2.Name = "lblFuhyoYoshiki2"
        Me.lblFuhyoYoshiki2.Size = New System.Drawing.Size(683, 16)
        Me.lblFuhyoYoshiki2.TabIndex = 862
        Me.lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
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
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblFuhyoYoshiki1.Appearance = Appearance28
        Me.lblFuhyoYoshiki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFuhyoYoshiki1.Location = New System.Drawing.Point(24, 28)
        Me.lblFuhyoYoshiki1.Name = "lblFuhyoYoshiki1"
        Me.lblFuhyoYoshiki1.Size = New System.Drawing.Size(683, 16)
        Me.lblFuhyoYoshiki1.TabIndex = 860
        Me.lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
        '
        'lblkushoFuhyoYoshikiSelect
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblkushoFuhyoYoshikiSelect.Appearance = Appearance7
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
        'gpbKanpuYoshikiSelect
        '
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshiki2)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshiki1)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.optKanpuYoshikiKbn1)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.optKanpuYoshikiKbn0)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshikiSelect)
        Me.gpbKanpuYoshikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance29.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanpuYoshikiSelect.HeaderAppearance = Appearance29
        Me.gpbKanpuYoshikiSelect.Location = New System.Drawing.Point(24, 339)
        Me.gpbKanpuYoshikiSelect.Name = "gpbKanpuYoshikiSelect"
        Me.gpbKanpuYoshikiSelect.Size = New System.Drawing.Size(570, 144)
        Me.gpbKanpuYoshikiSelect.TabIndex = 2
        Me.gpbKanpuYoshikiSelect.Text = "還付申告に関する明細書の様式選択"
        '
        'lblKanpuYoshiki2
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshiki2.Appearance = Appearance30
        Me.lblKanpuYoshiki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshiki2.Location = New System.Drawing.Point(104, 114)
        Me.lblKanpuYoshiki2.Name = "lblKanpuYoshiki2"
        Me.lblKanpuYoshiki2.Size = New System.Drawing.Size(384, 16)
        Me.lblKanpuYoshiki2.TabIndex = 859
        Me.lblKanpuYoshiki2.Text = "（提出日が、平成24年3月31日以前の場合に使用）"
        '
        'lblKanpuYoshiki1
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshiki1.Appearance = Appearance31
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
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshikiSelect.Appearance = Appearance6
        Me.lblKanpuYoshikiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshikiSelect.Location = New System.Drawing.Point(23, 26)
        Me.lblKanpuYoshikiSelect.Name = "lblKanpuYoshikiSelect"
        Me.lblKanpuYoshikiSelect.Size = New System.Drawing.Size(457, 16)
        Me.lblKanpuYoshikiSelect.TabIndex = 857
        Me.lblKanpuYoshikiSelect.Text = "還付申告をおこなう場合、明細書の様式を選択してください。"
        '
        'gpbYoshikiMessage
        '
        Me.gpbYoshikiMessage.Controls.Add(Me.optYoshikiMessageKbn0)
        Me.gpbYoshikiMessage.Controls.Add(Me.optYoshikiMessageKbn1)
        Me.gpbYoshikiMessage.Controls.Add(Me.lblYoshikiMessage)
        Me.gpbYoshikiMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoshikiMessage.HeaderAppearance = Appearance2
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
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblYoshikiMessage.Appearance = Appearance3
        Me.lblYoshikiMessage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoshikiMessage.Location = New System.Drawing.Point(23, 26)
        Me.lblYoshikiMessage.Name = "lblYoshikiMessage"
        Me.lblYoshikiMessage.Size = New System.Drawing.Size(305, 16)
        Me.lblYoshikiMessage.TabIndex = 858
        Me.lblYoshikiMessage.Text = "消費税申告書及び付表の様式確認メッセージ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'uclJalnorexStatusBar
        '
        Me.uclJalnorexStatusBar.Location = New System.Drawing.Point(0, 674)
        Me.uclJalnorexStatusBar.Name = "uclJalnorexStatusBar"
        Me.uclJalnorexStatusBar.Size = New System.Drawing.Size(1016, 22)
        Me.uclJalnorexStatusBar.StatusPanelLoad = ""
        Me.uclJalnorexStatusBar.TabIndex = 857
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
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(910, 580)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(82, 32)
        Me.btnAffirmation.TabIndex = 4
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbTokuKazeiShiireKbn
        '
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.optTokuKazeiShiireKbn0)
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.optTokuKazeiShiireKbn1)
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.lblTokuKazeiShiireKbn)
        Me.gpbTokuKazeiShiireKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokuKazeiShiireKbn.HeaderAppearance = Appearance4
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
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokuKazeiShiireKbn.Appearance = Appearance5
        Me.lblTokuKazeiShiireKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuKazeiShiireKbn.Location = New System.Drawing.Point(23, 26)
        Me.lblTokuKazeiShiireKbn.Name = "lblTokuKazeiShiireKbn"
        Me.lblTokuKazeiShiireKbn.Size = New System.Drawing.Size(353, 16)
        Me.lblTokuKazeiShiireKbn.TabIndex = 858
        Me.lblTokuKazeiShiireKbn.Text = "特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'frmShzV272YoshikiSelect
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
        Me.Name = "frmShzV272YoshikiSelect"
        Me.Text = "帳表様式選択"
        CType(Me.gpbShinkokushoFuhyoYoshikiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokushoFuhyoYoshikiSelect.ResumeLayout(False)
        CType(Me.cboShinkokushoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFuhyoYoshiki.ResumeLayout(False)
        CType(Me.gpbKanpuYoshikiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanpuYoshikiSelect.ResumeLayout(False)
        CType(Me.gpbYoshikiMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoshikiMessage.ResumeLayout(False)
        CType(Me.gpbTokuKazeiShiireKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokuKazeiShiireKbn.ResumeLayout(False)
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
End Class
