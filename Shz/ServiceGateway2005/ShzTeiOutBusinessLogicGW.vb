' Makes a single "GetData" request through the inherited Invoke with the user context and returns
' the reply cast to ShzTeiOutResultData.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ShzTeiOutBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ShzTeiOutResultData
        Return CType(Me.Invoke(userContext, "GetData"), ShzTeiOutResultData)
    End Function


End Class
