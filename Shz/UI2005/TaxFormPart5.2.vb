' Sets up the form by clearing the error-check flag, building the designer controls, then calling
' DefineForm; disposal frees the designer components before the base form.
Partial Public Class frmShz8PerFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Public Sub New()
        MyBase.New()

        m_IsErrorChecked = False

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        DefineForm()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
