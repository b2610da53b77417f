' Builds the form through designer setup and then DefineForm, and frees designer components when
' disposed.
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz8PerFuhyo4
    Inherits frmShz8PerTreePageBase

    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' 初期化を InitializeComponent() 呼び出しの後で追加します。
        DefineForm()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, and only when the designer
        ' created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
