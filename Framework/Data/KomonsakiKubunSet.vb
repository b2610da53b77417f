''' <summary>
''' 顧問先区分（KomonsakiSelectData.Kubun）
''' </summary>
Public NotInheritable Class KomonsakiKubunSet

    Private Sub New()
    End Sub

    Public Enum EnumValue As Integer
        ''' <summary>OCR の顧問先</summary>
        OCR = 0
        ''' <summary>申告の顧問先</summary>
        申告 = 1
    End Enum

End Class
