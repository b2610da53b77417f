Partial Public Class frmShzHonsokuInputHojin
    Inherits frmShzTreeInputBase

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないで下さい。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Node1 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim Node2 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override2 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim Node3 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override3 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim Override4 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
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
        Me.uclBaseFunction.SF1KeyText = "分割表示"
        '
        'treBase
        '
        Node1.CheckedState = System.Windows.Forms.CheckState.Checked
        Node1.Key = "Fuhyo2"
        Override1.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        Node1.Override = Override1
        Node1.Tag = "frmShzFuhyo2,,"
        Node1.Text = "付表２"
        Node2.CheckedState = System.Windows.Forms.CheckState.Checked
        Node2.Key = "Shinkokusho"
        Override2.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        Node2.Override = Override2
        Node2.Tag = "frmShzShinkokushoIppan,,"
        Node2.Text = "消費税申告書（一般用）"
        Node3.CheckedState = System.Windows.Forms.CheckState.Checked
        Node3.Key = "Meisai"
        Override3.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
        Node3.Override = Override3
        Node3.Tag = "frmShzShireKojoMeisaiHojin,,"
        Node3.Text = "仕入控除税額に関する明細書（法人用）"
        Me.treBase.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {Node1, Node2, Node3})
        Override4.SelectionType = Infragistics.Win.UltraWinTree.SelectType.Single
        Me.treBase.Override = Override4
        '
        'frmShzHonsokuInputHojin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmShzHonsokuInputHojin"
        Me.Text = "消費税情報入力（本則課税）"
        Me.pnlBaseFixedArea.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
