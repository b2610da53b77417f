''' <summary>
''' 選択された顧問先（内部ID・事業年度・区分）。
''' </summary>
<Serializable()> _
Public Class KomonsakiSelectData

    ''' <summary>
    ''' Defaults to 0 until it is set; nothing here checks that the ID exists.
    ''' </summary>
    Private m_NaibuID As Integer
    ''' <summary>
    ''' The four Date fields default to Date.MinValue, the Date default. No setter checks that a
    ''' From date is not after its To date.
    ''' </summary>
    Private m_FromJigyoNendo As Date
    Private m_ToJigyoNendo As Date
    Private m_FromBasicJigyoNendo As Date
    Private m_ToBasicJigyoNendo As Date
    ''' <summary>
    ''' Starts as an empty string rather than Nothing. The setter accepts any string, not only the
    ''' two values listed for this property.
    ''' </summary>
    Private m_BusinessKbn As String = ""
    ''' <summary>
    ''' A plain Integer. KomonsakiKubunSet.EnumValue defines 0 as OCR and 1 as 申告, but any other
    ''' number is stored as given.
    ''' </summary>
    Private m_Kubun As Integer
    ''' <summary>
    ''' Defaults to False until a caller sets it.
    ''' </summary>
    Private m_MultiSelect As Boolean

    ''' <summary>顧問先内部ID</summary>
    Public Property NaibuID() As Integer
        Get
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

    ''' <summary>業務区分（"K"：個人、"H"：法人）</summary>
    Public Property BusinessKbn() As String
        Get
            Return m_BusinessKbn
        End Get
        Set(ByVal value As String)
            m_BusinessKbn = value
        End Set
    End Property

    ''' <summary>顧問先区分（0：申告 など）</summary>
    Public Property Kubun() As Integer
        Get
            Return m_Kubun
        End Get
        Set(ByVal value As Integer)
            m_Kubun = value
        End Set
    End Property

    ''' <summary>複数選択で選ばれたか</summary>
    Public Property MultiSelect() As Boolean
        Get
            Return m_MultiSelect
        End Get
        Set(ByVal value As Boolean)
            m_MultiSelect = value
        End Set
    End Property

End Class
