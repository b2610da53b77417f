' Requests the client list for selection by calling the inherited Invoke with only the user
' context under "GetKomonsakiList". The reply is cast to ShzKomonsakiSelectKojResultData, and a
' reply of another type raises InvalidCastException.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税 顧問先選択（個人用）検索処理
''' </summary>
<ClassVersion("1.0.0")>
Public Class ShzKomonsakiSelectKojLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' データ取得イベント(一覧表示用)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetKomonsakiList(ByVal userContext As UserContextData) As ShzKomonsakiSelectKojResultData
        Return CType(Me.Invoke(userContext, "GetKomonsakiList"), ShzKomonsakiSelectKojResultData)
    End Function

End Class
