Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' ShzVR030TeiOutBusinessLogic のプロキシクラス
''' </summary>
Public Class ShzVR030TeiOutBusinessLogicGW
	Inherits ServiceGatewayBase

	''' <summary>
	''' データを取得する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	Public Function GetData(ByVal userContext As UserContextData) As ShzVR030TeiOutResultData
		' Nothing passes the cast, and any other returned type raises InvalidCastException.
		Return DirectCast(Invoke(userContext, "GetData"), ShzVR030TeiOutResultData)
	End Function

       ''' <summary>
       ''' データを保存する
       ''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	''' <param name="data">保存データ</param>
	Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzVR030TeiOutResultData)
		' Unlike the V272 and VR051 output gateways, this one can also save. The name string
		' must match the server method exactly.
		Invoke(userContext, "SetData", data)
	End Sub

End Class
