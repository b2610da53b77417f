' Forwards three calls to the inherited Invoke with the user context. GetData returns the reply
' cast to ShzCommonResultData, while SetData and Set8PerData send the same data type under
' different operation names and discard the reply.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税 簡易課税(法人用) ロジック処理
''' </summary>
<ClassVersion("1.0.0")>
Public Class ShzKaniInputHojinBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ShzCommonResultData
        Return CType(Me.Invoke(userContext, "GetData"), ShzCommonResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Me.Invoke(userContext, "SetData", data)
    End Sub

    Public Sub Set8PerData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Me.Invoke(userContext, "Set8PerData", data)
    End Sub

End Class
