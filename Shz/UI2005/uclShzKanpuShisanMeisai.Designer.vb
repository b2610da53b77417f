<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uclShzKanpuShisanMeisai
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdKanpuShisan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents shtKanpuShisan As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CustomToolTipInfo1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uclShzKanpuShisanMeisai))
        Me.dgdKanpuShisan = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKanpuShisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.dgdKanpuShisan.SuspendLayout()
        CType(Me.shtKanpuShisan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdKanpuShisan
        '
        Me.dgdKanpuShisan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKanpuShisan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdKanpuShisan.Controls.Add(Me.shtKanpuShisan)
        Me.dgdKanpuShisan.KeepHighlighted = False
        Me.dgdKanpuShisan.Location = New System.Drawing.Point(1, 1)
        Me.dgdKanpuShisan.Name = "dgdKanpuShisan"
        Me.dgdKanpuShisan.ShowTabs = False
        Me.dgdKanpuShisan.Size = New System.Drawing.Size(823, 243)
        Me.dgdKanpuShisan.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKanpuShisan.TabIndex = 1567
        '
        'shtKanpuShisan
        '
        Me.shtKanpuShisan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKanpuShisan.CustomToolTipInfo = CustomToolTipInfo1
        Me.shtKanpuShisan.Data = CType(resources.GetObject("shtKanpuShisan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKanpuShisan.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ContorolTip
        Me.shtKanpuShisan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKanpuShisan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKanpuShisan.Location = New System.Drawing.Point(1, 1)
        Me.shtKanpuShisan.Name = "shtKanpuShisan"
        Me.shtKanpuShisan.Size = New System.Drawing.Size(804, 224)
        Me.shtKanpuShisan.TabIndex = 25
        Me.shtKanpuShisan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Others
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(825, 245)
        Me.JalnorexLine2.TabIndex = 1566
        Me.JalnorexLine2.TabStop = False
        '
        'uclShzKanpuShisanMeisai
        '
        Me.Controls.Add(Me.dgdKanpuShisan)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Name = "uclShzKanpuShisanMeisai"
        Me.Size = New System.Drawing.Size(828, 248)
        Me.dgdKanpuShisan.ResumeLayout(False)
        CType(Me.shtKanpuShisan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
