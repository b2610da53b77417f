Partial Class frmShzVR030Fuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Public Sub New()
        InitializeComponent()
    End Sub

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private m_syudoResultNumericEditors As List(Of Framework.UI.JalnorexResultNumericEditor) = New List(Of Framework.UI.JalnorexResultNumericEditor)

    Private m_disabledNumericEditors As List(Of Framework.UI.JalnorexNumericEditor) = New List(Of Framework.UI.JalnorexNumericEditor)

End Class
