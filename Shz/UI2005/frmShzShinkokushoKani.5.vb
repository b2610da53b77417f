' Fills the form's one T_ShzShinkokushoKani row in the shared dataset, first creating it for the
' current JimushoID and NaibuID if the table is empty.
Option Strict Off

Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzShinkokushoKani
	Inherits frmShzTreePageBase

       Friend Overrides Sub SetData()
           Try
               Dim _row As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow = Nothing

               ' An empty table gets a new row, so SetShinkokushoKaniData always receives a row.
               If m_CommonDS.ShzShinkokushoKaniData.T_ShzShinkokushoKani.Count = 0 Then

                   _row = m_CommonDS.ShzShinkokushoKaniData.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow

                   _row.JimushoID = m_UserContext.JimushoID
                   _row.NaibuID = m_UserContext.Komonsaki.NaibuID

                   m_CommonDS.ShzShinkokushoKaniData.T_ShzShinkokushoKani.AddT_ShzShinkokushoKaniRow(_row)

               Else

                   ' Only the first row is used; any later rows are left untouched.
                   _row = m_CommonDS.ShzShinkokushoKaniData.T_ShzShinkokushoKani(0)

               End If


               ' A new row was added to the table before this call, so the values set here end up
               ' in the dataset.
               _row = Me.SetShinkokushoKaniData(_row)


           Catch ex As Exception
               Throw ex

           End Try
       End Sub
   End Class
