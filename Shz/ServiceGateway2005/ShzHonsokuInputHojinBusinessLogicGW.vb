' Passes the user context to the inherited Invoke under the operation names "GetData" and
' "SetData", with SetData also sending the ShzCommonResultData. GetData casts the reply back to
' ShzCommonResultData, while SetData discards it.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税 本則(法人用) ロジック処理
''' </summary>
<ClassVersion("1.0.0")>
Public Class ShzHonsokuInputHojinBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ShzCommonResultData
        Return CType(Me.Invoke(userContext, "GetData"), ShzCommonResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Me.Invoke(userContext, "SetData", data)
    End Sub

End Class
