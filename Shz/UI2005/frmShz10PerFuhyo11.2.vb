' Moves values between this page's numeric editors and row 0 of the T_Shz10PerFhyo1_1Ippan table.
' Initialize gathers the editors bound to that table, ShowData loads the row into them, and
' SetData writes them back. Result editors outside m_syudoResultNumericEditors also go through
' m_overWriteControler and keep their IsOverWrite flag in a matching "Kbn" column.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerFuhyo11
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "フィールド"

#End Region

#Region "override"

    Protected Overrides Function PageCheck() As Boolean
        ' Returns True when Validate fails, so the result is inverted relative to Validate.
        Return Not Me.Validate()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Scrolls the panel back to the top-left each time the page is selected.
        Me.pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub
    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        m_syudoResultNumericEditors = GetSyudoResultEditors(m_resultNumericEditors, table)
    End Sub

    Friend Overrides Sub ShowData()

        Dim data As Shz10PerFhyo1_1IppanData.T_Shz10PerFhyo1_1IppanRow = CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)
        For Each resultKS As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            ' The column name is the control name with every "txt" removed, for example txtAbc
            ' maps to column Abc.
            Dim KSName As String = resultKS.Name.Replace("txt", "")
            If Not Me.m_syudoResultNumericEditors.Contains(resultKS) Then
                ' Registration reads the flag from the column named by adding "Kbn", for example
                ' AbcKbn.
                Me.m_overWriteControler.Add(resultKS, data(KSName), data(KSName), data(String.Format("{0}Kbn", KSName)))
            Else
                ShzUICommon.SetValue(resultKS, data(KSName))
            End If
        Next
        For Each ks As JalnorexNumericEditor In Me.m_numericEditors
            ks.DBValue = data(ks.Name.Replace("txt", ""))
        Next
    End Sub

    Friend Overrides Sub SetData()

        Dim data As Shz10PerFhyo1_1IppanData.T_Shz10PerFhyo1_1IppanRow = CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)
        For Each resultKS As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            Dim KSName As String = resultKS.Name.Replace("txt", "")
            ' Every result editor's value is stored, but only non-listed editors also store the
            ' overwrite flag.
            data(KSName) = resultKS.DBValue
            If Not Me.m_syudoResultNumericEditors.Contains(resultKS) Then
                data(String.Format("{0}Kbn", KSName)) = resultKS.IsOverWrite
            End If
        Next
        For Each ks As JalnorexNumericEditor In Me.m_numericEditors
            ' Read-only editors are skipped, so their row values stay as they were.
            If Not ks.ReadOnly Then
                data(ks.Name.Replace("txt", "")) = ks.DBValue
            End If
        Next

    End Sub
#End Region

#Region "Private"

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.m_overWriteControler = Nothing
        Me.m_numericEditors = Nothing
        Me.m_resultNumericEditors = Nothing
    End Sub
#End Region

End Class
