' Designer-side half of the form: the constructor marks loading as unfinished before building the
' controls, and disposal releases the designer's components before the base form.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Util
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Util
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    Public Sub New()

        ' Set before InitializeComponent, so the flag reads False for the whole of designer
        ' initialization.
        isFinishedLoading = False

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, and it is released only on an explicit Dispose, not from a
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
