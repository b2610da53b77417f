Imports System.Configuration
Imports System.Data.SqlClient

''' <summary>
''' データベース接続の生成。
''' </summary>
Public NotInheritable Class Connection

    Private Sub New()
    End Sub

    ''' <summary>
    ''' 構成ファイル（connectionStrings）の name の接続文字列で、開いていない接続を作る。
    ''' </summary>
    ''' <param name="name">接続文字列名（例："Pap05DB"）</param>
    Public Shared Function Create(ByVal name As String) As SqlConnection
        Return New SqlConnection(ConfigurationManager.ConnectionStrings(name).ConnectionString)
    End Function

End Class
