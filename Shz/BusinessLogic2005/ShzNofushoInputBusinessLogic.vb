' Handles payment slip input by passing each call to a new ShzNofushoInputDac, with no state kept
' between calls. GetData returns SelectData's result for the user context, and SetData sends the
' given result data back through DeleteInsertData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Exceptions.Dac
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

''' <summary>
''' 納付書入力のビジネスロジック
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzNofushoInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' The value returned is exactly what the DAC gives back; nothing is checked or changed here.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ShzNofushoInputResultData

        Dim result As ShzNofushoInputResultData
        Dim dac As ShzNofushoInputDac

        Try
            dac = New ShzNofushoInputDac()
            result = dac.SelectData(userContext)
        Catch ex As Exception
            Throw ex
        End Try

        Return result

    End Function

    ''' <summary>
    ''' The same result data type that GetData returns is the one accepted for saving.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, _
                       ByVal data As ShzNofushoInputResultData)

        Dim dac As ShzNofushoInputDac

        Try
            dac = New ShzNofushoInputDac()
            dac.DeleteInsertData(userContext, data)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

End Class
