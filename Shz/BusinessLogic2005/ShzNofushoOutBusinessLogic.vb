' Reads payment slip output data for one user context by creating a ShzNofushoOutDac and returning
' its SelectData result unchanged. It has no save method and keeps no state between calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Exceptions.Dac
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

''' <summary>
''' 納付書出力のビジネスロジック
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzNofushoOutBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 取得実行
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ShzNofushoOutResultData

        Dim result As ShzNofushoOutResultData
        Dim dac As ShzNofushoOutDac

        Try
            dac = New ShzNofushoOutDac()
            result = dac.SelectData(userContext)
        Catch ex As Exception
            ' Any exception from the DAC is thrown again to the caller.
            Throw ex
        End Try

        Return result

    End Function

End Class
