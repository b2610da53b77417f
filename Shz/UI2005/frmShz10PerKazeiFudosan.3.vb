Partial Public Class frmShz10PerKazeiFudosan
    Inherits frmShz8PerTreePageBase

#Region "プライベートメソッド定義"
    ''' <summary>
    ''' 破棄
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyDisposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Only the list references are dropped here; the editors held in the lists are not
        ' disposed by this method. Any code that runs after the page is disposed must expect this
        ' field to be Nothing.
        Me.m_numericEditors = Nothing
        ' Same rule as the numeric editor list. Neither step reads the other list, so the two
        ' lines can run in either order.
        Me.m_textEditors = Nothing
    End Sub

#End Region

End Class
