''' <summary>
''' Holds the sender, recipient, CC, subject and body of a mail.
''' </summary>
Public Class MailModel

    Public Property MailFrom As String

    Public Property MailTo As String

    Public Property MailCC As String

    Public Property Subject As String

    Public Property Content As String

End Class
