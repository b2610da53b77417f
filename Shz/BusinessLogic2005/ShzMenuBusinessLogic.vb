' Passes menu reads and writes straight to a new ShzMenuDac on each call, and keeps no state of
' its own. GetData returns the DAC's SelectData result for the user context, and SetData hands the
' data to DeleteInsertData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Exceptions.Dac
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

''' <summary>
''' メニューのビジネスロジック
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class ShzMenuBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ShzMenuResultData

        Dim result As ShzMenuResultData
        Dim dac As ShzMenuDac

        Try
            dac = New ShzMenuDac()
            result = dac.SelectData(userContext)
        Catch ex As Exception
            ' The catch adds no handling, so any DAC exception reaches the caller.
            Throw ex
        End Try

        Return result

    End Function

    ''' <summary>
    ''' データ登録
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, _
    ByVal data As ShzBaseData)

        Dim dac As ShzMenuDac

        dac = New ShzMenuDac()
        ' Unlike GetData, this call has no Try block, and any exception passes up directly.
        dac.DeleteInsertData(userContext, data)

    End Sub

End Class
