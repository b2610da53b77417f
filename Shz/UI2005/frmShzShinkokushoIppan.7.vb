' Copies the form's displayed values into the shared dataset's general tax-return table, and lets
' callers move focus to the optZengakuKojo option. SetData makes sure a row exists before
' SetshinkokushoIppanData fills it, so that method always receives a row that is already in the
' table.
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexFunctions
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzFields
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzShinkokushoIppanData
Imports Jalnorex.Ixvorio.Shz.UI2005.SS_DEF_SHZTEMPLATE

Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase
    ''' <summary>
    ''' 申告書データ領域に表示データ領域からコピーします
    ''' </summary>
    Friend Overloads Overrides Sub SetData()
        Try
            Dim shzShinkokushoIppanDr As T_ShzShinkokushoIppanRow

            ' When the table is empty, a new row is created, keyed by the user's JimushoID and the
            ' client's NaibuID, and added before filling.
            If m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan.Count = 0 Then
                shzShinkokushoIppanDr = m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow()
                shzShinkokushoIppanDr.JimushoID = m_UserContext.JimushoID
                shzShinkokushoIppanDr.NaibuID = m_UserContext.Komonsaki.NaibuID
                m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan.AddT_ShzShinkokushoIppanRow(shzShinkokushoIppanDr)
            Else
                ' Otherwise only the first row is filled, and any later rows are left unchanged.
                shzShinkokushoIppanDr = CType(m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan(0), T_ShzShinkokushoIppanRow)
            End If

            shzShinkokushoIppanDr = Me.SetshinkokushoIppanData(shzShinkokushoIppanDr)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    Friend Sub SetFocusOptZengakuKojo()
        Me.optZengakuKojo.Focus()
    End Sub

End Class
