Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' ShzVR030YoshikiSelectBusinessLogic のプロキシクラス
''' </summary>
Public Class ShzVR030YoshikiSelectBusinessLogicGW
	Inherits ServiceGatewayBase

	''' <summary>
	''' データを取得する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	Public Function GetData(ByVal userContext As UserContextData) As ShzVR030YoshikiSelectResultData
		' Nothing passes the cast, and any other returned type raises InvalidCastException.
		Return DirectCast(Invoke(userContext, "GetData"), ShzVR030YoshikiSelectResultData)
	End Function

	''' <summary>
	''' データを保存する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	''' <param name="data">保存データ</param>
	Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzVR030YoshikiSelectResultData)
		' This call sends only the form selection data. Base data is saved separately through
		' SetBaseData.
		Invoke(userContext, "SetData", data)
	End Sub

	''' <summary>
	''' 基本情報データを取得する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	Public Function GetBaseData(ByVal userContext As UserContextData) As DataSet
		' Base data comes back as an untyped DataSet, so only the DataSet cast is checked
		' here.
		Return DirectCast(Invoke(userContext, "GetBaseData"), DataSet)
	End Function

	''' <summary>
	''' 基本情報データを保存する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	Public Sub SetBaseData(ByVal userContext As UserContextData, ByVal data As DataSet)
		' This call sends only the base DataSet, independent of SetData.
		Invoke(userContext, "SetBaseData", data)
	End Sub

End Class
