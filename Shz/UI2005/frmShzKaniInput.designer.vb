Partial Class frmShzKaniInput
    Inherits frmShzTreeInputBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode3 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim TreeNode1 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override2 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim TreeNode2 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override3 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim TreeNode4 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override4 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim TreeNode5 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override5 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim TreeNode6 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override6 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim TreeNode7 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override7 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim Override8 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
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
        TreeNode3.CheckedState = System.Windows.Forms.CheckState.Checked
        TreeNode3.Key = "KazeiTorihikiJ"
        Override1.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        TreeNode3.Override = Override1
        TreeNode3.Tag = "frmShzKazeiTorihikiJ,,"
        TreeNode3.Text = "[事業]課税取引金額計算表"
        TreeNode1.CheckedState = System.Windows.Forms.CheckState.Checked
        TreeNode1.Key = "KazeiTorihikiN"
        Override2.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        TreeNode1.Override = Override2
        TreeNode1.Tag = "frmShzKazeiTorihikiN,,"
        TreeNode1.Text = "[農業]課税取引金額計算表"
        TreeNode2.CheckedState = System.Windows.Forms.CheckState.Checked
        TreeNode2.Key = "KazeiTorihikiF"
        Override3.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        TreeNode2.Override = Override3
        TreeNode2.Tag = "frmShzKazeiTorihikiF,,"
        TreeNode2.Text = "[不動産]課税取引金額計算表"
        TreeNode4.CheckedState = System.Windows.Forms.CheckState.Checked
        TreeNode4.Key = "KazeiUriage"
        Override4.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        TreeNode4.Override = Override4
        TreeNode4.Tag = "frmShzKazeiUriage,,txtEigyo1"
        TreeNode4.Text = "課税売上高計算表"
        TreeNode5.CheckedState = System.Windows.Forms.CheckState.Checked
        TreeNode5.Key = "KazeiShire"
        Override5.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        TreeNode5.Override = Override5
        TreeNode5.Tag = "frmShzKazeiShire,,txtSEigyo1"
        TreeNode5.Text = "課税仕入高計算表"
        TreeNode6.CheckedState = System.Windows.Forms.CheckState.Checked
        TreeNode6.Key = "Fuhyo5"
        Override6.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        TreeNode6.Override = Override6
        TreeNode6.Tag = "frmShzFuhyo5,,txtKingaku1"
        TreeNode6.Text = "付表５"
        TreeNode7.CheckedState = System.Windows.Forms.CheckState.Checked
        TreeNode7.Key = "ShinkokushoKani"
        Override7.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        TreeNode7.Override = Override7
        TreeNode7.Tag = "frmShzShinkokushoKani,,"
        TreeNode7.Text = "消費税申告書(簡易課税用）"
        Me.treBase.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {TreeNode3, TreeNode1, TreeNode2, TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Override8.SelectionType = Infragistics.Win.UltraWinTree.SelectType.Single
        Me.treBase.Override = Override8
        '
        'frmShzKaniInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmShzKaniInput"
        Me.Text = "消費税情報入力（簡易課税）"
        Me.pnlBaseFixedArea.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
