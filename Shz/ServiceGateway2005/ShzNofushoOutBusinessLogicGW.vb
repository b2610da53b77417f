' Makes one "GetData" call through the inherited Invoke with the user context and casts the reply
' to ShzNofushoOutResultData.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ShzNofushoOutBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ShzNofushoOutResultData
        Return CType(Me.Invoke(userContext, "GetData"), ShzNofushoOutResultData)
    End Function


End Class
