' Forwards GetData, SetData and three DataSet calculations to the inherited Invoke by operation
' name, with the user context first. Nothing is stored in the class, so each call stands alone and
' any order among the calculations is up to the caller.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税 簡易課税(一般用) ロジック処理
''' </summary>
<ClassVersion("1.0.0")>
Public Class ShzKaniInputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ShzCommonResultData
        Return CType(Me.Invoke(userContext, "GetData"), ShzCommonResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Me.Invoke(userContext, "SetData", data)
    End Sub

    Public Function CalcShinkokushoKani(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcShinkokushoKani", ds), DataSet)
    End Function

    Public Function CalcFuhyo5(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcFuhyo5", ds), DataSet)
    End Function

    ''' <summary>
    ''' As with the other Calc methods, ds is passed unchanged as one argument and the reply is cast
    ''' to DataSet.
    ''' </summary>
    Public Function CalcKaniAll(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcKaniAll", ds), DataSet)
    End Function

End Class
