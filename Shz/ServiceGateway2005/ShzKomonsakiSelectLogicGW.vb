' Fetches the list shown for client selection. The user context alone goes to the inherited Invoke
' as "GetKomonsakiList", and the reply is cast to ShzKomonsakiSelectResultData, with Nothing
' passing through unchanged.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税 顧問先選択検索処理
''' </summary>
<ClassVersion("1.0.0")>
Public Class ShzKomonsakiSelectLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' データ取得イベント(一覧表示用)
    ''' </summary>
    ''' <param name="userContext">コンテキスト</param>
    ''' <returns>取得データ</returns>
    Public Function GetKomonsakiList(ByVal userContext As UserContextData) As ShzKomonsakiSelectResultData
        Return CType(Me.Invoke(userContext, "GetKomonsakiList"), ShzKomonsakiSelectResultData)
    End Function

End Class
