' Moves values between the first row of one data table and the page's numeric editors. Initialize
' collects the editors bound to that table and the subset of result editors that
' GetSyudoResultEditors returns, and ShowData and SetData rely on those lists. ShowData hands each
' result editor outside that subset to the overwrite controller together with its "Kbn" flag
' column. SetData writes the values back, and on disposal the shared references are cleared.
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzVR030Fuhyo13
    Inherits frmShz8PerTreePageBase

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_syudoResultNumericEditors = Nothing
    End Sub

    Protected Overrides Function PageCheck() As Boolean

        ' Validate returns True when validation succeeds, so this returns True only when
        ' validation fails.
        Return Not Me.Validate()

    End Function

#Region " PageAfterSelect "

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Scrolls the main panel back to its top-left corner each time the page is selected.
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

#End Region

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = CommonDS.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        m_syudoResultNumericEditors = GetSyudoResultEditors(m_resultNumericEditors, table)
    End Sub

    Friend Overrides Sub ShowData()
        ' Only the first row is read or written, so the table must hold at least one row.
        Dim t_fhyo5row As Shz.Data2005.ShzVR030Fhyo1_3IppanData.T_ShzVR030Fhyo1_3IppanRow = CommonDS.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan.Item(0)

        Dim itemName As String = String.Empty
        Dim resultCtrl As JalnorexResultNumericEditor
        For Each resultCtrl In m_resultNumericEditors
            ' A column name is the control name without "txt": a control "txtAbc" reads column
            ' "Abc" and, unless it is in the GetSyudoResultEditors subset, flag column "AbcKbn".
            itemName = resultCtrl.Name.Replace("txt", "")

            If Not m_syudoResultNumericEditors.Contains(resultCtrl) Then
                m_overWriteControler.Add(resultCtrl _
                                         , t_fhyo5row.Item(itemName) _
                                         , t_fhyo5row.Item(itemName) _
                                         , t_fhyo5row.Item(String.Format("{0}Kbn", itemName)))
            Else
                ShzUICommon.SetValue(resultCtrl, t_fhyo5row.Item(itemName))
            End If
        Next

        Dim numCtrl As JalnorexNumericEditor
        For Each numCtrl In m_numericEditors
            numCtrl.DBValue = t_fhyo5row.Item(numCtrl.Name.Replace("txt", ""))
        Next
    End Sub

    Friend Overrides Sub SetData()
        Dim t_fhyo5row As Shz.Data2005.ShzVR030Fhyo1_3IppanData.T_ShzVR030Fhyo1_3IppanRow = CommonDS.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan.Item(0)

        Dim itemName As String = String.Empty
        Dim resultCtrl As JalnorexResultNumericEditor
        For Each resultCtrl In m_resultNumericEditors
            itemName = resultCtrl.Name.Replace("txt", "")
            t_fhyo5row.Item(itemName) = resultCtrl.DBValue
            If Not m_syudoResultNumericEditors.Contains(resultCtrl) Then
                ' Stores the overwrite state in the same flag column that ShowData read.
                t_fhyo5row.Item(String.Format("{0}Kbn", itemName)) = resultCtrl.IsOverWrite
            End If
        Next
        Dim numCtrl As JalnorexNumericEditor
        For Each numCtrl In m_numericEditors
            ' Read-only editors are skipped, so their columns keep the values they were loaded
            ' with.
            If Not numCtrl.ReadOnly Then
                t_fhyo5row.Item(numCtrl.Name.Replace("txt", "")) = numCtrl.DBValue
            End If
        Next
    End Sub

    Private Function IsNotResultEditor(ByVal ctrl As JalnorexNumericEditor) As Boolean
        Return Not Enumerable.Contains(Of Control)(m_resultNumericEditors, ctrl)
    End Function

End Class
