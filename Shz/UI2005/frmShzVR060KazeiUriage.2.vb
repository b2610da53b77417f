' Copies values between the first row of T_ShzVR060KazeiUriage and the page's bound editors, which
' are grouped into result-numeric, numeric and text arrays. Initialize fills those arrays, so it
' must run before ShowData or SetData; disposal drops them.
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzVR060KazeiUriage
    Inherits frmShz8PerTreePageBase


    Protected Overrides Function PageCheck() As Boolean
        ' Returns the negation of the base Validate, so this is True only when Validate returns
        ' False.
        Return Not MyBase.Validate
    End Function

    Protected Overrides Sub PageAfterSelect()
        ' Scrolls the panel back to its top-left before the base handling runs.
        pnlBase.AutoScrollPosition = New Point(0, 0)
        MyBase.PageAfterSelect()
    End Sub


    Private Function GetTargetData() As DataRow
        ' Always takes row 0, and fails if the table has no rows.
        Dim r = CommonDS.ShzVR060KazeiUriage.T_ShzVR060KazeiUriage(0)
        Return r
    End Function

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = GetTargetData().Table
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        ' Editors picked by GetSyudoResultEditors are removed here and appended to the numeric set
        ' on the next line, so they are shown and stored as plain numeric editors.
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        m_textEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)(table)
    End Sub

    Friend Overrides Sub ShowData()
        Dim r As DataRow = GetTargetData()
        ' Only the result editors are given the overwrite controller.
        ShowDataToJalnorexResultNumericEditor(r, m_resultNumericEditors, m_overWriteControler)
        ShowDataToJalnorexNumericEditor(r, m_numericEditors)
        ShowDataToJalnorexTextEditor(r, m_textEditors)
    End Sub

    Friend Overrides Sub SetData()
        Dim r As DataRow = GetTargetData()
        SetDataFromJalnorexResultNumericEditor(r, m_resultNumericEditors)
        SetDataFromJalnorexNumericEditor(r, m_numericEditors)
        SetDataFromJalnorexTextEditor(r, m_textEditors)
    End Sub

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_resultNumericEditors = Nothing
        m_numericEditors = Nothing
        m_textEditors = Nothing

    End Sub

End Class
