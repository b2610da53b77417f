' Tree-page form that holds line controls and an overwrite controller bound to itself, builds its
' controls in the constructor and releases its component container on disposal.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Partial Public Class frmShzKanpuMeisaiKojin
    Inherits frmShzTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexLine3 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

    ''' <summary>上書き制御</summary>
    Private ShzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' Field initializers run before this body, so ShzOverWriteControler has already been built
    ''' with this form before InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose and only when it exists; a
        ' finalizer pass sends False and skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path so the base form still cleans up its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
