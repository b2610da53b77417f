''' <summary>
''' 消費税サブシステムで使う列挙の集まり。
''' </summary>
Public Class ShzEnumSet

    ''' <summary>
    ''' 顧問先区分（UserContextData.Komonsaki.Kubun の値）。
    ''' </summary>
    Public Class ShzKomonsakiKubun
        Public Enum EnumValue
            ''' <summary>OCR の顧問先</summary>
            OCR = 0
            ''' <summary>申告の顧問先</summary>
            申告 = 1
        End Enum
    End Class

End Class
