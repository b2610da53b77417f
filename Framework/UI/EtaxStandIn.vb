' Stand-in for the e-Tax program (電子申告). The e-Tax program that takes over from the menus' e-Tax button
' (JalnorexDssMenu) is not part of this program. This does that program's part on the subsystem's side and no
' more: it creates the subsystem's IEtaxDataControl class by name (<SubSystemID>EtaxDataControl, found as
' FormController finds forms), asks it the interface's questions and has it make the e-Tax data for the
' screen's user context (EtaxDataMake), which the report stand-in writes to files and lists. Nothing is sent.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' e-Tax プログラムの代わり（サブシステムに電子申告データを作成させます）
''' </summary>
Friend NotInheritable Class EtaxStandIn

    Private Sub New()
    End Sub

    ''' <summary>
    ''' ユーザーコンテキストの顧問先の電子申告データを、サブシステムの IEtaxDataControl に作成させます。
    ''' </summary>
    Public Shared Sub Run(ByVal userContext As UserContextData)
        Dim dataControl As IEtaxDataControl = DirectCast(Activator.CreateInstance( _
            FormController.FindType(userContext.SubSystemID & "EtaxDataControl", GetType(IEtaxDataControl))), IEtaxDataControl)
        ' 期限延長・申告書様式区分2・口座同意区分（e-Tax プログラムが自分の様式に使う）
        dataControl.JudgeNewCoronaKigenEncho(userContext)
        dataControl.GetShinkokushoYoshiki2Kbn(userContext)
        dataControl.GetKozaDoiKbn(userContext)
        dataControl.EtaxDataMake(userContext)
    End Sub

End Class
