Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' ShzV272YoshikiSelectBusinessLogic のプロキシクラス
''' </summary>
Public Class ShzV272YoshikiSelectBusinessLogicGW
	Inherits ServiceGatewayBase

	''' <summary>
	''' システム動作を管理するデータを取得する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	''' <returns>ShzV272YoshikiSelectResultData</returns>
	Public Function GetData(ByVal userContext As UserContextData) As ShzV272YoshikiSelectResultData
		' Nothing passes the cast unchanged, and any other returned type raises
		' InvalidCastException.
		Return DirectCast(Invoke(userContext, "GetData"), ShzV272YoshikiSelectResultData)
	End Function

	''' <summary>
	''' 基本情報データを取得する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	''' <returns>DataSet</returns>
	''' <exception cref="System.Exception">システムで定義する例外</exception>
	Public Function GetBaseData(ByVal userContext As UserContextData) As DataSet
		' Base data comes back as an untyped DataSet, so only the DataSet cast is checked
		' here. Callers must know the table layout.
		Return DirectCast(Invoke(userContext, "GetBaseData"), DataSet)
	End Function

       ''' <summary>
       ''' システム動作を管理するデータを保存する
	''' </summary>
       ''' <param name="userContext">ユーザー情報</param>
	Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzV272YoshikiSelectResultData)
		' This call sends only the system data. Base data is saved separately through
		' SetBaseData.
		Invoke(userContext, "SetData", data)
	End Sub

	''' <summary>
       ''' 基本情報データを保存する
       ''' </summary>
       ''' <param name="userContext">ユーザー情報</param>
	Public Sub SetBaseData(ByVal userContext As UserContextData, ByVal data As DataSet)
		' This call sends only the base DataSet. It does not save the
		' ShzV272YoshikiSelectResultData.
		Invoke(userContext, "SetBaseData", data)
	End Sub

End Class
