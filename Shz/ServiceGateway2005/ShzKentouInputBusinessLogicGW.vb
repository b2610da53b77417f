Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCommon
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

<ClassVersion("1.1.0")>
Public Class ShzKentouInputBusinessLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    '''   顧問先データ取得
    ''' </summary>
    ''' <param name="userContext">The user context.</param>
    ''' <returns>The Data.</returns>
    Public Function GetKomonsakiData(ByVal userContext As UserContextData) As ShzKentouInputResultData
        Return CType(Me.Invoke(userContext, "GetKomonsakiData"), ShzKentouInputResultData)
    End Function

    ''' <summary>
    '''   顧問先営業成績算出期数データ取得(一般用)
    ''' </summary>
    ''' <param name="userContext">The user context.</param>
    ''' <returns>The Data.</returns>
    Public Function GetKomonsakiEigyoSeisekiData(ByVal userContext As UserContextData) As ShzKomonsakiEigyoSeisekiData
        ' Unlike the other getters here, this one returns ShzKomonsakiEigyoSeisekiData rather
        ' than ShzKentouInputResultData. The cast must match what the server returns.
        Return CType(Me.Invoke(userContext, "GetKomonsakiEigyoSeisekiData"), ShzKomonsakiEigyoSeisekiData)
    End Function

    ''' <summary>
    '''   顧問先営業成績算出期数データ取得
    ''' </summary>
    ''' <param name="userContext">The user context.</param>
    ''' <param name="kisu">The kisu.</param>
    ''' <returns>The Data.</returns>
    Public Function GetKomonsakiEigyoSeisekiKisuData(ByVal userContext As UserContextData, ByVal kisu As Integer) As ShzKentouInputResultData
        ' kisu is sent as an Integer in the first slot after the context. The server method
        ' must accept it there.
        Return CType(Me.Invoke(userContext, "GetKomonsakiEigyoSeisekiKisuData", kisu), ShzKentouInputResultData)
    End Function

    ''' <summary>
    '''   顧問先営業成績算出期間データ取得
    ''' </summary>
    ''' <param name="userContext">The user context.</param>
    ''' <param name="fromJigyoNendo">From jigyo nendo.</param>
    ''' <returns>The Data.</returns>
    Public Function GetKomonsakiEigyoSeisekiKikanData(ByVal userContext As UserContextData, ByVal fromJigyoNendo As DateTime) As ShzKentouInputResultData
        ' fromJigyoNendo is sent as a DateTime value, not a formatted string.
        Return CType(Me.Invoke(userContext, "GetKomonsakiEigyoSeisekiKikanData", fromJigyoNendo), ShzKentouInputResultData)
    End Function

    ''' <summary>
    '''   届出書データ取得
    ''' </summary>
    ''' <param name="userContext">The user context.</param>
    ''' <param name="toJigyoNendo">To jigyo nendo.</param>
    ''' <param name="todokedeName1">The todokede name1.</param>
    ''' <param name="todokedeName2">The todokede name2.</param>
    ''' <returns>The Data.</returns>
    Public Function GetTodokedeshoData(ByVal userContext As UserContextData, ByVal toJigyoNendo As DateTime, ByVal todokedeName1 As String, ByVal todokedeName2 As String) As ShzKentouInputResultData
        Return CType(Me.Invoke(userContext, "GetTodokedeshoData", toJigyoNendo, todokedeName1, todokedeName2), ShzKentouInputResultData)
    End Function

    ''' <summary>
    '''   職員データ取得
    ''' </summary>
    ''' <param name="userContext">The user context.</param>
    ''' <returns>The Data.</returns>
    Public Function GetShokuinData(ByVal userContext As UserContextData) As ShzKentouInputResultData
        Return CType(Me.Invoke(userContext, "GetShokuinData"), ShzKentouInputResultData)
    End Function

    ''' <summary>
    '''   検討情報取得
    ''' </summary>
    ''' <param name="userContext">The user context.</param>
    ''' <returns>The Data.</returns>
    Public Function GetKentoInfoData(ByVal userContext As UserContextData) As ShzKentouInputResultData
        Return CType(Me.Invoke(userContext, "GetKentoInfoData"), ShzKentouInputResultData)
    End Function

    ''' <summary>
    ''' Saves the ShzKentouInputResultData. Anything returned by Invoke is discarded.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzKentouInputResultData)
        Me.Invoke(userContext, "SetData", data)
    End Sub

End Class
