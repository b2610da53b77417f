Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005


''' <summary>
''' 消費税確定申告管理メニュー　ビジネスロジック処理GatewayClass
''' </summary>
Public Class ShzMenuBusinessLogicGW
    Inherits ServiceGatewayBase

#Region "Method"
    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <param name="userContext">コンテキストデータ</param>
    ''' <returns>汎用ワークデータリスト（戻り値の型の配列) </returns>
    Public Function GetData(ByVal userContext As UserContextData) As ShzMenuResultData
        ' The result must be ShzMenuResultData or CType throws InvalidCastException.
        Return CType(Me.Invoke(userContext, "GetData"), ShzMenuResultData)
    End Function

    ''' <summary>
    ''' データ保存処理
    ''' </summary>
    ''' <param name="userContext">コンテキストデータ</param>
    ''' <param name="data">申告書共通データ</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzBaseData)
        ' Takes ShzBaseData here, not a screen-specific result type. Anything returned by Invoke
        ' is discarded.
        Me.Invoke(userContext, "SetData", data)
    End Sub
#End Region

End Class
