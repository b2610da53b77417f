''' <summary>
''' Base result with a code, "00" on success, and a message.
''' </summary>
Public Class ResultModel
    '正常:00, 異常:00以外
    Public Property ReturnCode As String = "00"
    '異常時のメッセージ
    Public Property ReturnMessage As String = String.Empty
End Class
