' Moves values between the first row of the ShzVR030Fhyo4_3Kani table and the numeric editors
' bound to it. Initialize sorts the bound editors into two arrays: plain editors, and result
' editors paired with an overwrite flag. Result editors picked by GetSyudoResultEditors go into
' the plain array instead. ShowData fills the editors from the row and SetData writes them back,
' so Initialize must run first.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzVR030Fuhyo43
    Inherits frmShz8PerTreePageBase

#Region "変数"

#End Region

#Region "初期処理"

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
    End Sub

    Private Function IsNotResultEditor(ByVal editor As JalnorexNumericEditor) As Boolean
        ' True for any editor not held in the result-editor array.
        Return Not Enumerable.Contains(Of Control)(m_resultNumericEditors, editor)
    End Function
#End Region

#Region "画面遷移"

    Protected Overrides Function PageCheck() As Boolean
        ' Form.Validate returns False when validation fails, so this reports True exactly in that
        ' case.
        Return Not Me.Validate()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        ' Each time the page is selected, the table body scrolls back to its top-left corner.
        pnlTableBody.AutoScrollPosition = New Point(0, 0)

    End Sub
#End Region

#Region "画面表示"

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        ' Removing the picked editors here keeps each bound result editor in only one of the two
        ' arrays.
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
    End Sub

    Friend Overrides Sub ShowData()
        Dim table As ShzVR030Fhyo4_3KaniData.T_ShzVR030Fhyo4_3KaniRow
        table = CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0)

        Dim itemName As String
        For Each resultNumericEditor As JalnorexResultNumericEditor In m_resultNumericEditors
            itemName = resultNumericEditor.Name.Replace("txt", "")

            ' A control named txtAbc maps to column Abc, and its overwrite flag to column AbcKbn.
            m_overWriteControler.Add(resultNumericEditor, table(itemName), table(itemName), table(String.Format("{0}Kbn", itemName)))
        Next

        For Each numericEditor As JalnorexNumericEditor In m_numericEditors
            ' Replace removes every "txt" in the control name, not only a leading one.
            numericEditor.DBValue = table(numericEditor.Name.Replace("txt", ""))
        Next

    End Sub

    Friend Overrides Sub SetData()
        Dim table As ShzVR030Fhyo4_3KaniData.T_ShzVR030Fhyo4_3KaniRow
        table = CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0)

        Dim itemName As String
        For Each resultNumericEditor As JalnorexResultNumericEditor In m_resultNumericEditors
            itemName = resultNumericEditor.Name.Replace("txt", "")

            table(itemName) = resultNumericEditor.DBValue
            table(String.Format("{0}Kbn", itemName)) = resultNumericEditor.IsOverWrite
        Next

        For Each numericEditor As JalnorexNumericEditor In m_numericEditors
            ' Read-only editors are skipped, so their row columns keep whatever value they already
            ' hold.
            If Not numericEditor.ReadOnly Then
                table(numericEditor.Name.Replace("txt", "")) = numericEditor.DBValue
            End If
        Next
    End Sub

#End Region

End Class
