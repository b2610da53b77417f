' Reads and writes ShzNofushoInputResultData through the inherited Invoke. GetData casts the reply
' of "GetData" to that type, and SetData sends an instance under "SetData" and ignores whatever
' comes back.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ShzNofushoInputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ShzNofushoInputResultData
        Return CType(Me.Invoke(userContext, "GetData"), ShzNofushoInputResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzNofushoInputResultData)
        Me.Invoke(userContext, "SetData", data)
    End Sub
End Class
