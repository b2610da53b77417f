' Designer part of a tree-page form based on frmShz8PerTreePageBase; it holds a component
' container, an overwrite-save controller bound to this form and an overwrite flag, builds its
' controls on construction, and frees the container before base disposal.
Imports Jalnorex.Ixvorio.Framework.Library

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Framework.Library.Attribute.ClassVersionAttribute("11.1.2")>
Partial Public Class frmShzV272Fuhyo2
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#Region "メンバー"
    ''' <summary>上書き保存制御クラス</summary>
    Private m_shzOverWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>上書き可否フラグ</summary>
    Private overWriteKbn As Boolean

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, not on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
