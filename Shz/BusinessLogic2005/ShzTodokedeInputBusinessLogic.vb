' Passes reads and writes of ShzTodokedeInputResultData straight through to a fresh
' ShzTodokedeInputDac on each call: GetData returns the result of SelectData, and SetData hands
' the whole data object to DeleteInsertData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> Public Class ShzTodokedeInputBusinessLogic

#Region "   Get   "

    Public Function GetData(ByVal userContext As UserContextData) As ShzTodokedeInputResultData
        Try
            Dim dac As New ShzTodokedeInputDac
            GetData = dac.SelectData(userContext)
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region
#Region "   Set   "

    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ShzTodokedeInputResultData)
        Try
            Dim dac As New ShzTodokedeInputDac

            ' Only the user context and the data go down; this layer supplies no connection or
            ' transaction, so the data access class decides how the delete and insert are grouped.
            dac.DeleteInsertData(userContext, data)

        Catch ex As Exception
            Throw ex

        End Try

    End Sub

#End Region
End Class
