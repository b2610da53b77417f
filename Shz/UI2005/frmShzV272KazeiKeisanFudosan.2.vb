' Shows and edits the first row of the T_ShzV272FudosanKazei table in CommonDS on one tree page.
' Initialize collects the numeric and text editors on pnlKazeiTorihikiN and hooks focus handlers
' to the text editors before the first ShowData. ShowData copies the row into the editors, and
' SetData writes them back the same way. A text editor has IsEqualizeText off while it holds focus
' and on again after it leaves.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.PublicDS

Partial Public Class frmShzV272KazeiKeisanFudosan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "プロパティ"
#End Region

#Region " Form処理(初期化～終了) "

    Protected Overrides Sub Initialize()
        ' Only direct children of the panel are collected, so editors inside nested containers are
        ' not in either list.
        m_numericEditors = pnlKazeiTorihikiN.Controls.OfType(Of JalnorexNumericEditor)().ToList()
        m_textEditors = pnlKazeiTorihikiN.Controls.OfType(Of JalnorexTextEditor)().ToList()
        For Each ed As JalnorexTextEditor In m_textEditors
            AddHandler ed.Enter, AddressOf txtFudosanKazeiName_Enter
            AddHandler ed.Leave, AddressOf txtFudosanKazeiName_Leave
        Next
        ' This call must come after the lists are filled, because ShowData uses both of them.
        ShowData()
    End Sub

#End Region

#Region " Form処理(起動・終了以外) "

    Protected Overrides Function PageCheck() As Boolean
        ' The base result is negated, so True here means validation did not pass.
        Return Not MyBase.Validate()
    End Function

    Protected Overrides Function PageBeforeSelect() As Boolean
        If Not m_IsPageAfterSelecting Then
            ' If a text editor holds focus, moving focus away raises its Leave handler, which
            ' turns IsEqualizeText back on before the selection changes.
            btnAffirmation.Focus()
        End If
        Return MyBase.PageBeforeSelect()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        Me.pnlKazeiTorihikiN.AutoScrollPosition = New Point(0, 0)
    End Sub

    Friend Overrides Function PageClose() As Boolean
        btnAffirmation.Focus()
        Return MyBase.PageClose()
    End Function

#End Region

#Region " データ取得・反映 "

    Friend Overrides Sub ShowData()
        ' Only index 0 is used, so the table must hold at least one row.
        Dim row As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow = CommonDS.ShzV272FudosanKazei.T_ShzV272FudosanKazei(0)
        ShowDataToJalnorexNumericEditor(row, m_numericEditors.ToArray)
        txtFudosanKazeiName3.DBValue = row.NFudosanKazeiName3
        txtFudosanKazeiName12.DBValue = row.NFudosanKazeiName12
        If m_IsInitialized Then
            ' The flag is cleared after the first pass, so later calls keep each editor's current
            ' IsEqualizeText.
            If m_IsEqualizeTextFirstSet Then
                For Each ed As JalnorexTextEditor In m_textEditors
                    ed.IsEqualizeText = True
                Next
                m_IsEqualizeTextFirstSet = False
            End If
        End If
    End Sub

    Friend Overrides Sub SetData()
        Dim row As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow = CommonDS.ShzV272FudosanKazei.T_ShzV272FudosanKazei(0)
        row.NFudosanKazeiName3 = txtFudosanKazeiName3.DBValue
        row.NFudosanKazeiName12 = txtFudosanKazeiName12.DBValue
        SetDataFromJalnorexNumericEditor(row, m_numericEditors.ToArray)
    End Sub

#End Region

#Region "イベント"
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_numericEditors.Clear()
        m_numericEditors = Nothing
        m_textEditors.Clear()
        m_textEditors = Nothing
    End Sub

    Private Sub txtFudosanKazeiName_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' The cast fails for any sender that is not a JalnorexTextEditor. The error is shown
            ' to the user instead of leaving the handler.
            CType(sender, JalnorexTextEditor).IsEqualizeText = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtFudosanKazeiName_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CType(sender, JalnorexTextEditor).IsEqualizeText = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
