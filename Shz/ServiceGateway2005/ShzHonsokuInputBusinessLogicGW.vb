' Forwards each call to the inherited Invoke, naming the operation by a string literal and passing
' the user context first and any payload after it. GetData and SetData move a whole
' ShzCommonResultData, and each Calc method hands a DataSet over and returns the DataSet that
' comes back. The class keeps no state between calls, so the order in which the calculations run
' is left to the caller.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税 本則(一般用) ロジック処理
''' </summary>
<ClassVersion("1.0.0")>
Public Class ShzHonsokuInputBusinessLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' CType turns the Object from Invoke into ShzCommonResultData. Nothing comes through as
    ''' Nothing, and any other type raises InvalidCastException.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ShzCommonResultData
        Return CType(Me.Invoke(userContext, "GetData"), ShzCommonResultData)
    End Function

    ''' <summary>
    ''' The result of Invoke is discarded, so the caller learns nothing back except through an
    ''' exception, which propagates because nothing here catches it.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Me.Invoke(userContext, "SetData", data)
    End Sub

    ''' <summary>
    ''' The operation is chosen by the literal, not by this method's name, so renaming the method
    ''' leaves the call unchanged. The compiler does not check the literal, and the same holds for
    ''' each Calc method below.
    ''' </summary>
    Public Function CalcFuhyo2(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcFuhyo2", ds), DataSet)
    End Function

    Public Function CalcKazeiShire(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcKazeiShire", ds), DataSet)
    End Function

    Public Function CalcKazeiTorihikiF(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcKazeiTorihikiF", ds), DataSet)
    End Function

    Public Function CalcKazeiTorihikiJ(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcKazeiTorihikiJ", ds), DataSet)
    End Function

    Public Function CalcKazeiTorihikiN(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcKazeiTorihikiN", ds), DataSet)
    End Function

    Public Function CalcKazeiUriage(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcKazeiUriage", ds), DataSet)
    End Function

    Public Function CalcShinkokushoIppan(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcShinkokushoIppan", ds), DataSet)
    End Function

    Public Function CalcShireKojoMeisai(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcShireKojoMeisai", ds), DataSet)
    End Function

    ''' <summary>
    ''' ds is sent as a single argument, and the caller gets its result through the returned DataSet
    ''' cast by CType.
    ''' </summary>
    Public Function CalcIppanAll(ByVal userContext As UserContextData, ds As DataSet) As DataSet
        Return CType(Me.Invoke(userContext, "CalcIppanAll", ds), DataSet)
    End Function

End Class
