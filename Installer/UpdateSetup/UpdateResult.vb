''' <summary>
''' Outcome of UpdateCheck: rCode 0 for a completed or quietly skipped update, -3 for a refusal, and
''' msg for the text to show.
''' </summary>
Public Class UpdateResult
    Private m_rCode As Integer = 0

    Private m_msg As String = ""

    Public Property rCode() As Integer
        Get
            Return m_rCode
        End Get
        Set(ByVal value As Integer)
            m_rCode = value
        End Set
    End Property

    Public Property msg() As String
        Get
            Return m_msg
        End Get
        Set(ByVal value As String)
            m_msg = value
        End Set
    End Property

End Class
