''' <summary>
''' サブシステム側で見つかった顧問先（内部ID・事業年度）。
''' </summary>
<Serializable()> _
Public Class SubSystemKomonSearchData

    ''' <summary>
    ''' Holds the same ID and year fields as KomonsakiSelectData, but without BusinessKbn, Kubun and
    ''' MultiSelect. Nothing here copies values between the two types.
    ''' </summary>
    Private m_NaibuID As Integer
    ''' <summary>
    ''' The four Date fields default to Date.MinValue until set. The setters do not check that each
    ''' From date is not after its To date, or that the basic year range relates to the business
    ''' year range.
    ''' </summary>
    Private m_FromJigyoNendo As Date
    Private m_ToJigyoNendo As Date
    Private m_FromBasicJigyoNendo As Date
    Private m_ToBasicJigyoNendo As Date

    ''' <summary>顧問先内部ID</summary>
    Public Property NaibuID() As Integer
        Get
            ' Defaults to 0 when the search has not filled it in.
            Return m_NaibuID
        End Get
        Set(ByVal value As Integer)
            m_NaibuID = value
        End Set
    End Property

    ''' <summary>事業年度（自）</summary>
    Public Property FromJigyoNendo() As Date
        Get
            Return m_FromJigyoNendo
        End Get
        Set(ByVal value As Date)
            m_FromJigyoNendo = value
        End Set
    End Property

    ''' <summary>事業年度（至）</summary>
    Public Property ToJigyoNendo() As Date
        Get
            Return m_ToJigyoNendo
        End Get
        Set(ByVal value As Date)
            m_ToJigyoNendo = value
        End Set
    End Property

    ''' <summary>基本事業年度（自）</summary>
    Public Property FromBasicJigyoNendo() As Date
        Get
            Return m_FromBasicJigyoNendo
        End Get
        Set(ByVal value As Date)
            m_FromBasicJigyoNendo = value
        End Set
    End Property

    ''' <summary>基本事業年度（至）</summary>
    Public Property ToBasicJigyoNendo() As Date
        Get
            Return m_ToBasicJigyoNendo
        End Get
        Set(ByVal value As Date)
            m_ToBasicJigyoNendo = value
        End Set
    End Property

End Class
