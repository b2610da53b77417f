' Sends a single "GetData" request with the user context through the inherited Invoke and casts
' the reply to DataSet, raising InvalidCastException for any other non-Nothing type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class ShzIkkatsuPrintOutLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As System.Data.DataSet
        Return CType(Me.Invoke(UserContext, "GetData"), DataSet)
    End Function


End Class
