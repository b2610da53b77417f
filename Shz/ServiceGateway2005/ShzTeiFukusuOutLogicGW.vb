' Makes two calls through the inherited Invoke. GetData casts its reply to
' ShzTeiFukusuOutResultData. GetShinkokushoYoshikiKbn sends a list of user contexts and casts the
' reply to Dictionary(Of Integer, String), which CType accepts only for that type, a subclass of
' it, or Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ShzTeiFukusuOutLogicGW
	Inherits ServiceGatewayBase

	Public Function GetData(ByVal userContext As UserContextData) As ShzTeiFukusuOutResultData
		Return CType(Me.Invoke(userContext, "GetData"), ShzTeiFukusuOutResultData)
	End Function

	Public Function GetShinkokushoYoshikiKbn(ByVal userContext As UserContextData, ByVal userContextList As List(Of UserContextData)) As Dictionary(Of Integer, String)
		Return CType(Me.Invoke(userContext, "GetShinkokushoYoshikiKbn", userContextList), Dictionary(Of Integer, String))
	End Function
End Class
