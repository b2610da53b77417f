''' <summary>
''' ヘルプの表示先（ヘルプファイルと索引）。
''' </summary>
<Serializable()> _
Public Class HelpData

    ''' <summary>
    ''' Both fields start as Nothing rather than an empty string. The setters store whatever they
    ''' are given without any check.
    ''' </summary>
    Private m_HelpNamespace As String
    Private m_Helpcontext As String

    ''' <summary>ヘルプファイル</summary>
    Public Property HelpNamespace() As String
        Get
            Return m_HelpNamespace
        End Get
        Set(ByVal value As String)
            m_HelpNamespace = value
        End Set
    End Property

    ''' <summary>ヘルプの索引</summary>
    Public Property Helpcontext() As String
        Get
            Return m_Helpcontext
        End Get
        Set(ByVal value As String)
            m_Helpcontext = value
        End Set
    End Property

End Class
