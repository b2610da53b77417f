' Sets up the designer-built form marked as not yet finished loading, and releases the designer's
' component container before the base form disposes itself.
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Library.Enum
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

#Region "イベント"

    Public Sub New()

        ' Cleared before InitializeComponent, so the flag already reads False while the designer
        ' controls are being built.
        m_IsFinishedLoading = False

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, and only when the designer
        ' container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "API"

#End Region

End Class
