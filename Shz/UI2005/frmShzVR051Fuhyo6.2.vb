' Binds the page's numeric editors to the single row of T_ShzVR051Fhyo6x by matching each editor's
' name, with "txt" removed, to a column. Initialize gathers the bound plain editors and result
' editors, plus a subset of result editors from GetSyudoResultEditors. ShowData copies row values
' into the editors and SetData copies them back, both reading only row 0. Result editors outside
' the subset are also tracked by the overwrite controller through a companion "Kbn" column.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzVR051Fuhyo6
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Private ReadOnly Property ShzVR051Fhyo6() As ShzVR051Fhyo6xData
        Get
            Return Me.CommonDS.ShzVR051Fhyo6
        End Get
    End Property
    '================================================
    'Fields
    '================================================

    Private Sub MyDisposed(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_syudoResultNumericEditors = Nothing
        m_disabledNumericEditors = Nothing
    End Sub

    '================================================
    'Method
    '================================================
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Resets the scroll to the top-left each time the page is selected.
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = ShzVR051Fhyo6.T_ShzVR051Fhyo6x
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        ' AddRange appends to an existing list, so it must already exist, and calling Initialize
        ' again would add duplicates.
        m_syudoResultNumericEditors.AddRange(GetSyudoResultEditors(m_resultNumericEditors, table))
    End Sub

    Friend Overrides Sub ShowData()
        Dim ShzVR051Fhyo6Row As ShzVR051Fhyo6xData.T_ShzVR051Fhyo6xRow = Me.ShzVR051Fhyo6.T_ShzVR051Fhyo6x(0)
        Dim name As String
        For Each resultNumericEditor As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            ' Replace removes every "txt", not just a prefix; for example, "txtAbc" maps to column
            ' "Abc".
            name = resultNumericEditor.Name.Replace("txt", "")
            If Me.m_syudoResultNumericEditors.Contains(resultNumericEditor) = False Then
                ' The column value is passed twice, with the overwrite flag read from the matching
                ' Kbn column, for example "AbcKbn".
                Me.m_overWriteControler.Add(resultNumericEditor _
                                            , ShzVR051Fhyo6Row(name) _
                                            , ShzVR051Fhyo6Row(name) _
                                            , ShzVR051Fhyo6Row(String.Format("{0}Kbn", name)))
            Else
                ' Editors in the subset only receive the value, with no overwrite tracking.
                ShzUICommon.SetValue(resultNumericEditor, ShzVR051Fhyo6Row(name))
            End If

        Next

        For Each numericEditor As JalnorexNumericEditor In Me.m_numericEditors
            numericEditor.DBValue = ShzVR051Fhyo6Row(numericEditor.Name.Replace("txt", ""))
        Next
    End Sub

    Friend Overrides Sub SetData()
        Dim ShzVR051Fhyo6Row As ShzVR051Fhyo6xData.T_ShzVR051Fhyo6xRow = Me.ShzVR051Fhyo6.T_ShzVR051Fhyo6x(0)
        Dim name As String
        For Each resultNumericEditor As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            name = resultNumericEditor.Name.Replace("txt", "")
            ShzVR051Fhyo6Row(name) = resultNumericEditor.DBValue
            If Me.m_syudoResultNumericEditors.Contains(resultNumericEditor) = False Then
                ' Only tracked editors write back their IsOverWrite state.
                ShzVR051Fhyo6Row(String.Format("{0}Kbn", name)) = resultNumericEditor.IsOverWrite
            End If
        Next

        For Each numericEditor As JalnorexNumericEditor In Me.m_numericEditors
            ' Read-only editors are skipped unless they are listed in m_disabledNumericEditors.
            If numericEditor.ReadOnly = False _
                        OrElse Me.m_disabledNumericEditors.Contains(numericEditor) Then
                ShzVR051Fhyo6Row(numericEditor.Name.Replace("txt", "")) = numericEditor.DBValue
            End If
        Next
    End Sub

End Class
