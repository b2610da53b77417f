<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzHonsokuInput
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreeInputBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim KazeiTorihikiJ_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim KazeiTorihikiJ_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim KazeiTorihikiN_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim KazeiTorihikiN_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim KazeiTorihikiF_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim KazeiTorihikiF_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim KazeiUriage_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim KazeiUriage_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim KazeiShire_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim KazeiShire_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim Fuhyo2_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Fuhyo2_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim ShinkokushoIppan_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim ShinkokushoIppan_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim ShireKojoMeisai_TreeNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim ShireKojoMeisai_Override As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Me.pnlBaseFixedArea.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseTree.SuspendLayout()
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.ContentPadding.Bottom = 3
        Me.JalnorexGroupBox1.ContentPadding.Left = 3
        Me.JalnorexGroupBox1.ContentPadding.Right = 3
        Me.JalnorexGroupBox1.ContentPadding.Top = 3
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F9Enabled = False
        Me.uclBaseFunction.SF1KeyText = "分割表示"
        '
        'treBase
        '
        KazeiTorihikiJ_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        KazeiTorihikiJ_TreeNode.Key = "KazeiTorihikiJ"
        KazeiTorihikiJ_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        KazeiTorihikiJ_TreeNode.Override = KazeiTorihikiJ_Override
        KazeiTorihikiJ_TreeNode.Tag = "frmShzKazeiTorihikiJ,,"
        KazeiTorihikiJ_TreeNode.Text = "[事業]課税取引金額計算表"
        KazeiTorihikiN_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        KazeiTorihikiN_TreeNode.Key = "KazeiTorihikiN"
        KazeiTorihikiN_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        KazeiTorihikiN_TreeNode.Override = KazeiTorihikiN_Override
        KazeiTorihikiN_TreeNode.Tag = "frmShzKazeiTorihikiN,,"
        KazeiTorihikiN_TreeNode.Text = "[農業]課税取引金額計算表"
        KazeiTorihikiF_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        KazeiTorihikiF_TreeNode.Key = "KazeiTorihikiF"
        KazeiTorihikiF_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        KazeiTorihikiF_TreeNode.Override = KazeiTorihikiF_Override
        KazeiTorihikiF_TreeNode.Tag = "frmShzKazeiTorihikiF,,"
        KazeiTorihikiF_TreeNode.Text = "[不動産]課税取引金額計算表"
        KazeiUriage_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        KazeiUriage_TreeNode.Key = "KazeiUriage"
        KazeiUriage_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        KazeiUriage_TreeNode.Override = KazeiUriage_Override
        KazeiUriage_TreeNode.Tag = "frmShzKazeiUriage,,txtEigyo1"
        KazeiUriage_TreeNode.Text = "課税売上高計算表"
        KazeiShire_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        KazeiShire_TreeNode.Key = "KazeiShire"
        KazeiShire_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        KazeiShire_TreeNode.Override = KazeiShire_Override
        KazeiShire_TreeNode.Tag = "frmShzKazeiShire,,txtSEigyo1"
        KazeiShire_TreeNode.Text = "課税仕入高計算表"
        Fuhyo2_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        Fuhyo2_TreeNode.Key = "Fuhyo2"
        Fuhyo2_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        Fuhyo2_TreeNode.Override = Fuhyo2_Override
        Fuhyo2_TreeNode.Tag = "frmShzFuhyo2,,txtKingaku1"
        Fuhyo2_TreeNode.Text = "付表２"
        ShinkokushoIppan_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        ShinkokushoIppan_TreeNode.Key = "ShinkokushoIppan"
        ShinkokushoIppan_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        ShinkokushoIppan_TreeNode.Override = ShinkokushoIppan_Override
        ShinkokushoIppan_TreeNode.Tag = "frmShzShinkokushoIppan,,"
        ShinkokushoIppan_TreeNode.Text = "消費税申告書(一般用）"
        ShireKojoMeisai_TreeNode.CheckedState = System.Windows.Forms.CheckState.Checked
        ShireKojoMeisai_TreeNode.Key = "ShireKojoMeisai"
        ShireKojoMeisai_Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        ShireKojoMeisai_TreeNode.Override = ShireKojoMeisai_Override
        ShireKojoMeisai_TreeNode.Tag = "frmShzShireKojoMeisai,,txtKessan1"
        ShireKojoMeisai_TreeNode.Text = "仕入控除税額に関する明細書(個人事業者用)"
        Me.treBase.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {KazeiTorihikiJ_TreeNode, KazeiTorihikiN_TreeNode, KazeiTorihikiF_TreeNode, KazeiUriage_TreeNode, KazeiShire_TreeNode, Fuhyo2_TreeNode, ShinkokushoIppan_TreeNode, ShireKojoMeisai_TreeNode})
        Override1.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treBase.Override = Override1
        '
        'frmShzHonsokuInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmShzHonsokuInput"
        Me.Text = "消費税情報入力（本則課税）"
        Me.pnlBaseFixedArea.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
