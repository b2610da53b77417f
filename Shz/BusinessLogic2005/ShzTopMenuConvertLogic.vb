' Exposes one conversion step per version number, and each step forwards the caller's connection
' and transaction to the same-named method of a new ShzTopMenuConvertDac, always with
' TargetDataVersion.Vs2005. Because the caller owns con and trans, every step it runs inside one
' transaction shares that transaction, and the commit or rollback happens outside this class. No
' step opens, closes or commits anything, and none catches exceptions, so a failing step
' propagates straight to the caller. Which steps run, and in what order, is left to the caller.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

Public Class ShzTopMenuConvertLogic
    Inherits BusinessLogicBase

#Region "   ConvertTo"

    ''' <summary>
    ''' The DAC is created per call and keeps nothing between steps, so the connection and
    ''' transaction are the only link from one step to the next.
    ''' </summary>
    Public Sub ConvertTo24_0(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        ' Vs2005 is hard-coded in every step, so this class only drives conversion for that data
        ' version and never selects a different target.
        dac.ConvertTo24_0(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo26_0(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo26_0(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo27_0(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo27_0(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo27_1(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo27_1(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo27_2(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo27_2(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo29_1(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo29_1(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo31_1(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo31_1(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo31_2(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo31_2(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    ''' <summary>
    ''' Step numbers are not contiguous, for example 31_2 is followed by 32_0 and 33_1, so only the
    ''' versions that have a method here can be converted through this class.
    ''' </summary>
    Public Sub ConvertTo32_0(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo32_0(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo33_1(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo33_1(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo35_0(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo35_0(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo35_1(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo35_1(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo36_0(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        dac.ConvertTo36_0(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
    Public Sub ConvertTo38_0(ByVal userContext As UserContextData,
                         ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        Dim dac As New ShzTopMenuConvertDac
        ' Every step has the same shape, so a new version step would be another method that
        ' forwards the same three arguments plus Vs2005 to the matching DAC method.
        dac.ConvertTo38_0(userContext, con, trans, TargetDataVersion.Vs2005)

    End Sub
#End Region

End Class
