' Moves values between the numeric editors on this page and the first row of the
' Shz10PerFhyo1_2Ippan table. Initialize fills the editor lists, which ShowData and SetData then
' use, so it must run first. Each editor is matched to the column with the same name once "txt" is
' removed. Result editors not returned by GetSyudoResultEditors also keep an overwrite flag in a
' matching "Kbn" column.
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerFhyo1_2IppanData

Partial Public Class frmShz10PerFuhyo12
    Inherits frmShz8PerTreePageBase

    Protected Overrides Function PageCheck() As Boolean
        ' Returns True only when Validate fails.
        Return (Me.Validate = False)
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        ' Scrolls the panel back to the top-left each time the page is selected.
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = CommonDS.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        m_syudoResultNumericEditors = GetSyudoResultEditors(m_resultNumericEditors, table)
    End Sub

    Friend Overrides Sub ShowData()

        ' Only row 0 is used, so the table must already hold a row or this index throws.
        Dim drFhyo1_2Ippan As T_Shz10PerFhyo1_2IppanRow = CommonDS.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)

        Dim fieldName As String
        For Each numericEditor As Framework.UI.JalnorexResultNumericEditor In m_resultNumericEditors

            ' Every "txt" in the name is removed, so an editor named txtAbc maps to column Abc.
            fieldName = numericEditor.Name.Replace("txt", "")

            If (Me.m_syudoResultNumericEditors.Contains(numericEditor) = False) Then
                ' Field Abc passes column Abc twice plus its flag column AbcKbn.
                Me.m_overWriteControler.Add(numericEditor, _
                                            drFhyo1_2Ippan(fieldName), _
                                            drFhyo1_2Ippan(fieldName), _
                                            drFhyo1_2Ippan(String.Format("{0}Kbn", fieldName)))
            Else
                ShzUICommon.SetValue(numericEditor, drFhyo1_2Ippan(fieldName))
            End If
        Next

        For Each numericEditor As Framework.UI.JalnorexNumericEditor In m_numericEditors
            numericEditor.DBValue = drFhyo1_2Ippan(numericEditor.Name.Replace("txt", ""))
        Next
    End Sub

    Friend Overrides Sub SetData()

        Dim drFhyo1_2Ippan As T_Shz10PerFhyo1_2IppanRow = CommonDS.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)

        Dim fieldName As String
        For Each numericEditor As Framework.UI.JalnorexResultNumericEditor In Me.m_resultNumericEditors

            fieldName = numericEditor.Name.Replace("txt", "")
            ' The value is saved for every result editor, but the Kbn flag only for those ShowData
            ' registered with the overwrite controller.
            drFhyo1_2Ippan(fieldName) = numericEditor.DBValue
            If (Not Me.m_syudoResultNumericEditors.Contains(numericEditor)) Then
                drFhyo1_2Ippan(String.Format("{0}Kbn", fieldName)) = numericEditor.IsOverWrite
            End If
        Next

        For Each numericEditor As Framework.UI.JalnorexNumericEditor In Me.m_numericEditors
            ' Read-only editors are skipped, so their columns keep the values they had when
            ' loaded.
            If (numericEditor.ReadOnly = False) Then drFhyo1_2Ippan(numericEditor.Name.Replace("txt", "")) = numericEditor.DBValue
        Next
    End Sub

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        Me.m_overWriteControler = Nothing
        Me.m_numericEditors = Nothing
        Me.m_resultNumericEditors = Nothing
    End Sub
End Class
