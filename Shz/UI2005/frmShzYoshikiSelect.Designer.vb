<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzYoshikiSelect
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzFormBase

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

    Friend WithEvents btnAffirmation As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbYoshikiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKyuInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optShinYoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKyuYoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Friend WithEvents uclJalnorexHeaderControl As Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
    Friend WithEvents uclJalnorexFunctionControl As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
    Friend WithEvents uclJalnorexStatusBar As Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclJalnorexHeaderControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
        Me.uclJalnorexStatusBar = New Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
        Me.btnAffirmation = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.gpbYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblKyuInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optShinYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKyuYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclJalnorexFunctionControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
        CType(Me.gpbYoshikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoshikiSelect.SuspendLayout()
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
        Me.uclJalnorexHeaderControl.TabIndex = 0
        Me.uclJalnorexHeaderControl.TabStop = False
        '
        'uclJalnorexStatusBar
        '
        Me.uclJalnorexStatusBar.Location = New System.Drawing.Point(0, 674)
        Me.uclJalnorexStatusBar.Name = "uclJalnorexStatusBar"
        Me.uclJalnorexStatusBar.Size = New System.Drawing.Size(1016, 22)
        Me.uclJalnorexStatusBar.StatusPanelLoad = ""
        Me.uclJalnorexStatusBar.TabIndex = 855
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(910, 580)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(82, 32)
        Me.btnAffirmation.TabIndex = 1
        Me.btnAffirmation.Text = "確認"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclFixGuide.TabIndex = 856
        Me.uclFixGuide.TabStop = False
        '
        'gpbYoshikiSelect
        '
        Me.gpbYoshikiSelect.Controls.Add(Me.lblKyuInfo)
        Me.gpbYoshikiSelect.Controls.Add(Me.lblShinInfo)
        Me.gpbYoshikiSelect.Controls.Add(Me.optShinYoshiki)
        Me.gpbYoshikiSelect.Controls.Add(Me.optKyuYoshiki)
        Me.gpbYoshikiSelect.Controls.Add(Me.lblInfo)
        Me.gpbYoshikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoshikiSelect.HeaderAppearance = Appearance1
        Me.gpbYoshikiSelect.Location = New System.Drawing.Point(24, 56)
        Me.gpbYoshikiSelect.Name = "gpbYoshikiSelect"
        Me.gpbYoshikiSelect.Size = New System.Drawing.Size(504, 168)
        Me.gpbYoshikiSelect.SupportThemes = False
        Me.gpbYoshikiSelect.TabIndex = 0
        Me.gpbYoshikiSelect.Text = "還付申告に関する明細書の様式選択"
        '
        'lblKyuInfo
        '
        Me.lblKyuInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuInfo.Location = New System.Drawing.Point(104, 135)
        Me.lblKyuInfo.Name = "lblKyuInfo"
        Me.lblKyuInfo.Size = New System.Drawing.Size(384, 16)
        Me.lblKyuInfo.TabIndex = 859
        Me.lblKyuInfo.Text = "（提出日が、平成２４年３月３１日以前の場合に使用）"
        '
        'lblShinInfo
        '
        Me.lblShinInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinInfo.Location = New System.Drawing.Point(104, 80)
        Me.lblShinInfo.Name = "lblShinInfo"
        Me.lblShinInfo.Size = New System.Drawing.Size(384, 16)
        Me.lblShinInfo.TabIndex = 858
        Me.lblShinInfo.Text = "（提出日が、平成２４年４月１日以降の場合に使用）"
        '
        'optShinYoshiki
        '
        Me.optShinYoshiki.Checked = True
        Me.optShinYoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinYoshiki.Location = New System.Drawing.Point(27, 56)
        Me.optShinYoshiki.Name = "optShinYoshiki"
        Me.optShinYoshiki.Size = New System.Drawing.Size(461, 24)
        Me.optShinYoshiki.TabIndex = 0
        Me.optShinYoshiki.TabStop = True
        Me.optShinYoshiki.Text = "新様式　消費税の還付申告に関する明細書"
        '
        'optKyuYoshiki
        '
        Me.optKyuYoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKyuYoshiki.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optKyuYoshiki.Location = New System.Drawing.Point(27, 111)
        Me.optKyuYoshiki.Name = "optKyuYoshiki"
        Me.optKyuYoshiki.Size = New System.Drawing.Size(456, 24)
        Me.optKyuYoshiki.TabIndex = 1
        Me.optKyuYoshiki.Text = "旧様式　仕入控除税額に関する明細書"
        '
        'lblInfo
        '
        Me.lblInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(23, 26)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(457, 16)
        Me.lblInfo.TabIndex = 857
        Me.lblInfo.Text = "還付申告をおこなう場合、明細書の様式を選択してください。"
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
        Me.uclJalnorexFunctionControl.TabIndex = 0
        Me.uclJalnorexFunctionControl.TabStop = False
        '
        'frmShzYoshikiSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbYoshikiSelect)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.uclJalnorexFunctionControl)
        Me.Controls.Add(Me.uclJalnorexHeaderControl)
        Me.Controls.Add(Me.uclJalnorexStatusBar)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzYoshikiSelect"
        Me.Text = "帳表様式選択"
        CType(Me.gpbYoshikiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoshikiSelect.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
