' Sends the first user context as the call's own context and the second as the argument of
' "GetShohizeigaku", then casts the reply to DataSet.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ShzShohizeigakuInyoBusinessLogicGW
	Inherits ServiceGatewayBase

	Public Function GetShohizeigaku(ByVal userContext As UserContextData, ByVal userContext2 As UserContextData) As DataSet
		Return CType(Me.Invoke(userContext, "GetShohizeigaku", userContext2), DataSet)
	End Function

End Class
