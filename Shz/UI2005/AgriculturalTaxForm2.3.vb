' A tree page that shows the first row of the shared ShzVR060KazeiNogyo table in numeric and text
' editors and writes edits back to it. Initialize collects the editors into two arrays, hooks the
' focus handlers on the text editors and then calls ShowData. ShowData and SetData both walk those
' arrays, so they need Initialize to have run first. A text editor has IsEqualizeText off only
' while it has focus. Disposing the form drops both arrays.
Partial Public Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.m_numericEditors = Nothing
        Me.m_textEditors = Nothing
    End Sub
    Private Sub txtNogyoKazeiName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            DirectCast(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = False
        Catch ex As System.Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtNogyoKazeiName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            DirectCast(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = True
        Catch ex As System.Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    Protected Overrides Sub Initialize()

        ' The capacity is only a size hint. Editors are added from pnlInput1 first, then
        ' pnlInput2.
        Dim list As New System.Collections.Generic.List(Of Framework.UI.JalnorexNumericEditor)(Me.pnlMain.Controls.Count)
        list.AddRange(Linq.Enumerable.ToArray(Linq.Enumerable.OfType(Of Framework.UI.JalnorexNumericEditor)(Me.pnlInput1.Controls)))
        list.AddRange(Linq.Enumerable.ToArray(Linq.Enumerable.OfType(Of Framework.UI.JalnorexNumericEditor)(Me.pnlInput2.Controls)))
        m_numericEditors = list.ToArray

        ' Only pnlInput2 supplies text editors, so only those get the focus handlers below.
        m_textEditors = Linq.Enumerable.ToArray(Linq.Enumerable.OfType(Of Framework.UI.JalnorexTextEditor)(Me.pnlInput2.Controls).ToList)

        For Each item As Framework.UI.JalnorexTextEditor In m_textEditors
            AddHandler item.Enter, AddressOf txtNogyoKazeiName_Enter
            AddHandler item.Leave, AddressOf txtNogyoKazeiName_Leave
        Next

        Me.ShowData()
    End Sub

    Friend Overrides Sub ShowData()

        ' Index 0 means the table must already hold at least one row.
        Dim row As Data2005.ShzVR060KazeiNogyoData.T_ShzVR060KazeiNogyoRow = CommonDS.ShzVR060KazeiNogyo.T_ShzVR060KazeiNogyo(0)

        Me.ShowDataToJalnorexNumericEditor(row, m_numericEditors)

        Me.ShowDataToJalnorexTextEditor(row, m_textEditors)

        ' Turns equalized display back on after every load, as the Leave handler does.
        For Each item As Framework.UI.JalnorexTextEditor In m_textEditors
            item.IsEqualizeText = True
        Next
    End Sub

    Friend Overrides Sub SetData()

        Dim row As Data2005.ShzVR060KazeiNogyoData.T_ShzVR060KazeiNogyoRow = CommonDS.ShzVR060KazeiNogyo.T_ShzVR060KazeiNogyo(0)
        Me.SetDataFromJalnorexNumericEditor(row, m_numericEditors)

        Me.SetDataFromJalnorexTextEditor(row, m_textEditors)
    End Sub

    Protected Overrides Function PageCheck() As Boolean
        ' Returns True when the base validation fails.
        Return Not MyBase.Validate()
    End Function

    Protected Overloads Overrides Function PageBeforeSelect() As Boolean
        ' Moving focus to the button makes the active editor fire Leave before the page changes.
        If Not m_IsPageAfterSelecting Then Me.btnAffirmation.Focus()
        Return MyBase.PageBeforeSelect()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Each time the page is selected, the panel scrolls back to its top-left corner.
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    Friend Overrides Function PageClose() As Boolean
        ' Shifts focus so the active editor runs its Leave before the base close logic.
        Me.btnAffirmation.Focus()
        Return MyBase.PageClose
    End Function
End Class
