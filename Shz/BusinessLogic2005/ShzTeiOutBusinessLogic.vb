' Fetches the result data for a user context by handing it to a new ShzTeiOutDac and returning
' whatever its SelectData gives back, adding no logic of its own.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
<ClassVersionAttribute("1.0.0")> Public Class ShzTeiOutBusinessLogic
    Inherits BusinessLogicBase

#Region "   Get   "

    Public Function GetData(ByVal userContext As UserContextData) As ShzTeiOutResultData
        Try
            Dim dac As New ShzTeiOutDac
            GetData = dac.SelectData(userContext)
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

End Class
