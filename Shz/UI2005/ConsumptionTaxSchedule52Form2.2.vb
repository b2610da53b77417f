' Sets up the form through designer initialization followed by DefineForm, and frees its
' components container on disposal.
Imports Jalnorex.Ixvorio.Shz.UI2005.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data


Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase
    Public Sub New()

        ' この呼び出しはデザイナによって必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call DefineForm()
    End Sub

    ''' <summary>
    ''' dispose override
    ''' </summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal, and the Nothing check covers a form that
        ' has no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class's disposal runs whether or not disposing is set.
        MyBase.Dispose(disposing)
    End Sub

End Class
