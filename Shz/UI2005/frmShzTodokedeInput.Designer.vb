<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzTodokedeInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents uclFunctionControl As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
    Friend WithEvents JalnorexStatusBar1 As Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
    Friend WithEvents JalnorexHeaderControl1 As Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
    Friend WithEvents btnAffirmation As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents dgdTodokedeInput As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdHonnendoInfo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdYokunendoInfo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblTodokedeInput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokunendoInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHonnendoInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtHonnendoInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexSheet
    Friend WithEvents shtYokunendoInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexSheet
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents pnlNendoInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzTodokedeInput))
        Me.uclFunctionControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
        Me.JalnorexStatusBar1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
        Me.JalnorexHeaderControl1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
        Me.lblTodokedeInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnAffirmation = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.lblYokunendoInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHonnendoInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.dgdTodokedeInput = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtTodokedeInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheet
        Me.dgdHonnendoInfo = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtHonnendoInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheet
        Me.dgdYokunendoInfo = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtYokunendoInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheet
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlNendoInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.dgdTodokedeInput.SuspendLayout()
        CType(Me.shtTodokedeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdHonnendoInfo.SuspendLayout()
        CType(Me.shtHonnendoInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdYokunendoInfo.SuspendLayout()
        CType(Me.shtYokunendoInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNendoInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclFunctionControl
        '
        Me.uclFunctionControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclFunctionControl.F10KeyText = "確認へ"
        Me.uclFunctionControl.F10ToolTipText = Nothing
        Me.uclFunctionControl.F11Enabled = False
        Me.uclFunctionControl.F11ToolTipText = Nothing
        Me.uclFunctionControl.F12KeyText = "終了"
        Me.uclFunctionControl.F12ToolTipText = Nothing
        Me.uclFunctionControl.F1ToolTipText = Nothing
        Me.uclFunctionControl.F2Enabled = False
        Me.uclFunctionControl.F2ToolTipText = Nothing
        Me.uclFunctionControl.F3Enabled = False
        Me.uclFunctionControl.F3ToolTipText = Nothing
        Me.uclFunctionControl.F4Enabled = True
        Me.uclFunctionControl.F4ToolTipText = Nothing
        Me.uclFunctionControl.F5Enabled = False
        Me.uclFunctionControl.F5ToolTipText = Nothing
        Me.uclFunctionControl.F6Enabled = False
        Me.uclFunctionControl.F6ToolTipText = Nothing
        Me.uclFunctionControl.F7Enabled = False
        Me.uclFunctionControl.F7ToolTipText = Nothing
        Me.uclFunctionControl.F8Enabled = False
        Me.uclFunctionControl.F8ToolTipText = Nothing
        Me.uclFunctionControl.F9Enabled = False
        Me.uclFunctionControl.F9ToolTipText = Nothing
        Me.uclFunctionControl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFunctionControl.Location = New System.Drawing.Point(0, 636)
        Me.uclFunctionControl.Name = "uclFunctionControl"
        Me.uclFunctionControl.SF10Enabled = False
        Me.uclFunctionControl.SF11Enabled = False
        Me.uclFunctionControl.SF12KeyText = "全終了"
        Me.uclFunctionControl.SF1Enabled = False
        Me.uclFunctionControl.SF2Enabled = False
        Me.uclFunctionControl.SF3Enabled = False
        Me.uclFunctionControl.SF5Enabled = False
        Me.uclFunctionControl.SF6Enabled = False
        Me.uclFunctionControl.SF7Enabled = False
        Me.uclFunctionControl.SF8Enabled = False
        Me.uclFunctionControl.SF9Enabled = False
        Me.uclFunctionControl.Size = New System.Drawing.Size(1016, 38)
        Me.uclFunctionControl.TabIndex = 0
        Me.uclFunctionControl.TabStop = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 22)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 1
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
        Me.JalnorexHeaderControl1.TabIndex = 2
        Me.JalnorexHeaderControl1.TabStop = False
        '
        'lblTodokedeInput
        '
        appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance1.TextHAlignAsString = "Left"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTodokedeInput.Appearance = appearance1
        Me.lblTodokedeInput.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTodokedeInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokedeInput.Location = New System.Drawing.Point(8, 40)
        Me.lblTodokedeInput.Name = "lblTodokedeInput"
        Me.lblTodokedeInput.Size = New System.Drawing.Size(160, 24)
        Me.lblTodokedeInput.TabIndex = 369
        Me.lblTodokedeInput.Text = "消費税届出情報"
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(907, 582)
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 3
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblYokunendoInfo
        '
        appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance2.TextHAlignAsString = "Left"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblYokunendoInfo.Appearance = appearance2
        Me.lblYokunendoInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblYokunendoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokunendoInfo.Location = New System.Drawing.Point(2, 97)
        Me.lblYokunendoInfo.Name = "lblYokunendoInfo"
        Me.lblYokunendoInfo.Size = New System.Drawing.Size(96, 24)
        Me.lblYokunendoInfo.TabIndex = 0
        Me.lblYokunendoInfo.Text = "翌年度情報"
        '
        'lblHonnendoInfo
        '
        appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance3.TextHAlignAsString = "Left"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblHonnendoInfo.Appearance = appearance3
        Me.lblHonnendoInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHonnendoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHonnendoInfo.Location = New System.Drawing.Point(2, 3)
        Me.lblHonnendoInfo.Name = "lblHonnendoInfo"
        Me.lblHonnendoInfo.Size = New System.Drawing.Size(96, 24)
        Me.lblHonnendoInfo.TabIndex = 0
        Me.lblHonnendoInfo.Text = "本年度情報"
        '
        'dgdTodokedeInput
        '
        Me.dgdTodokedeInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdTodokedeInput.Controls.Add(Me.shtTodokedeInput)
        Me.dgdTodokedeInput.KeepHighlighted = False
        Me.dgdTodokedeInput.Location = New System.Drawing.Point(7, 62)
        Me.dgdTodokedeInput.Name = "dgdTodokedeInput"
        Me.dgdTodokedeInput.ScrollOnThumbTrack = GrapeCity.Win.ElTabelle.ScrollOnThumbTrack.Both
        Me.dgdTodokedeInput.ShowTabs = False
        Me.dgdTodokedeInput.Size = New System.Drawing.Size(1002, 273)
        Me.dgdTodokedeInput.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdTodokedeInput.TabIndex = 0
        '
        'shtTodokedeInput
        '
        Me.shtTodokedeInput.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTodokedeInput.Data = CType(resources.GetObject("shtTodokedeInput.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTodokedeInput.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTodokedeInput.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTodokedeInput.Location = New System.Drawing.Point(2, 2)
        Me.shtTodokedeInput.Name = "shtTodokedeInput"
        Me.shtTodokedeInput.Size = New System.Drawing.Size(981, 252)
        Me.shtTodokedeInput.TabIndex = 0
        '
        'dgdHonnendoInfo
        '
        Me.dgdHonnendoInfo.Controls.Add(Me.shtHonnendoInfo)
        Me.dgdHonnendoInfo.Location = New System.Drawing.Point(1, 23)
        Me.dgdHonnendoInfo.Name = "dgdHonnendoInfo"
        Me.dgdHonnendoInfo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHonnendoInfo.ShowTabs = False
        Me.dgdHonnendoInfo.Size = New System.Drawing.Size(602, 59)
        Me.dgdHonnendoInfo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdHonnendoInfo.TabIndex = 0
        '
        'shtHonnendoInfo
        '
        Me.shtHonnendoInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtHonnendoInfo.Data = CType(resources.GetObject("shtHonnendoInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtHonnendoInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtHonnendoInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtHonnendoInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtHonnendoInfo.Name = "shtHonnendoInfo"
        Me.shtHonnendoInfo.Size = New System.Drawing.Size(598, 55)
        Me.shtHonnendoInfo.TabIndex = 0
        Me.shtHonnendoInfo.TabStop = False
        '
        'dgdYokunendoInfo
        '
        Me.dgdYokunendoInfo.Controls.Add(Me.shtYokunendoInfo)
        Me.dgdYokunendoInfo.Location = New System.Drawing.Point(1, 118)
        Me.dgdYokunendoInfo.Name = "dgdYokunendoInfo"
        Me.dgdYokunendoInfo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdYokunendoInfo.ShowTabs = False
        Me.dgdYokunendoInfo.Size = New System.Drawing.Size(602, 59)
        Me.dgdYokunendoInfo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdYokunendoInfo.TabIndex = 1
        '
        'shtYokunendoInfo
        '
        Me.shtYokunendoInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtYokunendoInfo.Data = CType(resources.GetObject("shtYokunendoInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtYokunendoInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtYokunendoInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtYokunendoInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtYokunendoInfo.Name = "shtYokunendoInfo"
        Me.shtYokunendoInfo.Size = New System.Drawing.Size(598, 55)
        Me.shtYokunendoInfo.TabIndex = 0
        Me.shtYokunendoInfo.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclFixGuide.TabIndex = 403
        Me.uclFixGuide.TabStop = False
        '
        'pnlNendoInfo
        '
        Me.pnlNendoInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlNendoInfo.Controls.Add(Me.dgdHonnendoInfo)
        Me.pnlNendoInfo.Controls.Add(Me.dgdYokunendoInfo)
        Me.pnlNendoInfo.Controls.Add(Me.lblHonnendoInfo)
        Me.pnlNendoInfo.Controls.Add(Me.lblYokunendoInfo)
        Me.pnlNendoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlNendoInfo.Location = New System.Drawing.Point(7, 347)
        Me.pnlNendoInfo.Name = "pnlNendoInfo"
        Me.pnlNendoInfo.Size = New System.Drawing.Size(608, 178)
        Me.pnlNendoInfo.TabIndex = 1
        '
        'frmShzTodokedeInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.JalnorexHeaderControl1)
        Me.Controls.Add(Me.pnlNendoInfo)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.dgdTodokedeInput)
        Me.Controls.Add(Me.lblTodokedeInput)
        Me.Controls.Add(Me.uclFunctionControl)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Name = "frmShzTodokedeInput"
        Me.Text = "届出情報入力"
        Me.dgdTodokedeInput.ResumeLayout(False)
        CType(Me.shtTodokedeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdHonnendoInfo.ResumeLayout(False)
        CType(Me.shtHonnendoInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdYokunendoInfo.ResumeLayout(False)
        CType(Me.shtYokunendoInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNendoInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents shtTodokedeInput As Jalnorex.Ixvorio.Framework.UI.JalnorexSheet

End Class
