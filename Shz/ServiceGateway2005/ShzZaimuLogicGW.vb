Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' ShzZaimuLogic のプロキシクラス
''' </summary>
Public Class ShzZaimuLogicGW
	Inherits ServiceGatewayBase

	''' <summary>
	''' 一般ファイルのデータテーブルを取得する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	''' <returns>DataSet</returns>
	Public Function GetShzTableIppan(ByVal userContext As UserContextData) As DataSet
		' Only the Ippan and Kani tables can be read back through this class. The rate and
		' form variants have setters only.
		Return DirectCast(Invoke(userContext, "GetShzTableIppan"), DataSet)
	End Function

	''' <summary>
	''' 簡易ファイルのデータテーブルを取得する
	''' </summary>
	''' <param name="userContext">ユーザ情報</param>
	''' <returns>DataSet</returns>
	Public Function GetShzTableKani(ByVal userContext As UserContextData) As DataSet
		' Nothing passes the cast, and any other returned type raises InvalidCastException.
		Return DirectCast(Invoke(userContext, "GetShzTableKani"), DataSet)
	End Function

	''' <summary>
	''' 一般ファイルのデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShzTableIppan(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' Each table has its own server method name, and the string must match it exactly.
		Invoke(userContext, "SetShzTableIppan", ds)
	End Sub

	''' <summary>
	''' 簡易ファイルのデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShzTableKani(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' This saves only the Kani table. The Ippan table is sent by a separate call.
		Invoke(userContext, "SetShzTableKani", ds)
	End Sub

	''' <summary>
	''' 一般ファイル（８％）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShz8PerTableIppan(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' There is no matching getter in this class for the 8% Ippan table.
		Invoke(userContext, "SetShz8PerTableIppan", ds)
	End Sub

	''' <summary>
	''' 簡易ファイル（８％）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShz8PerTableKani(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' There is no matching getter in this class for the 8% Kani table.
		Invoke(userContext, "SetShz8PerTableKani", ds)
	End Sub

	''' <summary>
	''' 簡易ファイル（６％第３種）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShz6ShuTableKani(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' This class has only a Kani setter for 6Shu and no Ippan counterpart.
		Invoke(userContext, "SetShz6ShuTableKani", ds)
	End Sub

	''' <summary>
	''' 一般ファイル（27.2）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShzV272TableIppan(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' This class has only an Ippan setter for V272 and no Kani counterpart.
		Invoke(userContext, "SetShzV272TableIppan", ds)
	End Sub

	''' <summary>
	''' 一般ファイル（１０％）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShz10PerTableIppan(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' There is no matching getter in this class for the 10% Ippan table.
		Invoke(userContext, "SetShz10PerTableIppan", ds)
	End Sub

	''' <summary>
	''' 簡易ファイル（１０％）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShz10PerTableKani(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' There is no matching getter in this class for the 10% Kani table.
		Invoke(userContext, "SetShz10PerTableKani", ds)
	End Sub

	''' <summary>
	''' 一般ファイル（30.２２）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShzVR030TableIppan(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' VR030 has both Ippan and Kani setters, and each one is sent as a separate call.
		Invoke(userContext, "SetShzVR030TableIppan", ds)
	End Sub

	''' <summary>
	''' 簡易ファイル（30.２２）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShzVR030TableKani(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' This saves only the VR030 Kani table, independent of the Ippan call.
		Invoke(userContext, "SetShzVR030TableKani", ds)
	End Sub

	''' <summary>
	''' 一般ファイル（５．１）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShzVR051TableIppan(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' VR051 has both Ippan and Kani setters, and each one is sent as a separate call.
		Invoke(userContext, "SetShzVR051TableIppan", ds)
	End Sub

	''' <summary>
	''' 簡易ファイル（５．１）のデータテーブルを保存する
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="ds">DataSet</param>
	Public Sub SetShzVR051TableKani(ByVal userContext As UserContextData, ByVal ds As DataSet)
		' This saves only the VR051 Kani table. The name string must match the server method
		' exactly.
		Invoke(userContext, "SetShzVR051TableKani", ds)
	End Sub
End Class
