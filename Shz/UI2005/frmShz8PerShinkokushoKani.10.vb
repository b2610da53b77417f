' Reads the first row of the shared dataset's T_Shz8perShinkokushoKani table and passes it to
' Set8PerShinkokushoKaniData to fill the form's detail fields.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region " フォームロード処理 "
    ''' <summary>
    ''' 各画面の明細部Set処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()
        Try
            Dim drData As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow    '共通データクラス
            ' Only row 0 is used, so the table must already hold at least one row; an empty table
            ' throws here.
            drData = CommonDS.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0)

            '画面に各項目をSet
            Set8PerShinkokushoKaniData(drData)
        Catch ex As Exception
            ' Any failure goes to the caller.
            Throw ex
        End Try
    End Sub
#End Region

End Class
