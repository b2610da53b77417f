''' <summary>
''' ログイン中の事務所・ユーザー・サブシステム・選択中の顧問先を持つコンテキスト。
''' 画面・業務ロジック・データアクセスへ引き回す。
''' </summary>
<Serializable()> _
Public Class UserContextData

    ''' <summary>
    ''' The string IDs start as empty strings rather than Nothing.
    ''' </summary>
    Private m_JimushoID As String = ""
    Private m_SubSystemID As String = ""
    ''' <summary>
    ''' Stays 0 until a caller sets it.
    ''' </summary>
    Private m_SubSystemVersion As Integer
    ''' <summary>
    ''' User and Komonsaki are created with the context, so a new UserContextData never returns
    ''' Nothing for them unless a setter is given Nothing.
    ''' </summary>
    Private m_User As New UserData
    Private m_Komonsaki As New KomonsakiSelectData

    ''' <summary>事務所ID</summary>
    Public Property JimushoID() As String
        Get
            Return m_JimushoID
        End Get
        Set(ByVal value As String)
            m_JimushoID = value
        End Set
    End Property

    ''' <summary>サブシステムID（例："Shz"）</summary>
    Public Property SubSystemID() As String
        Get
            Return m_SubSystemID
        End Get
        Set(ByVal value As String)
            m_SubSystemID = value
        End Set
    End Property

    ''' <summary>サブシステムのデータバージョン（例：2005）</summary>
    Public Property SubSystemVersion() As Integer
        Get
            Return m_SubSystemVersion
        End Get
        Set(ByVal value As Integer)
            m_SubSystemVersion = value
        End Set
    End Property

    ''' <summary>ログインユーザー</summary>
    Public Property User() As UserData
        Get
            ' Returns the held object itself, so a change made through it is seen by every holder
            ' of this context.
            Return m_User
        End Get
        Set(ByVal value As UserData)
            m_User = value
        End Set
    End Property

    ''' <summary>選択中の顧問先</summary>
    Public Property Komonsaki() As KomonsakiSelectData
        Get
            Return m_Komonsaki
        End Get
        Set(ByVal value As KomonsakiSelectData)
            ' Replaces the whole selection at once. Code holding the previous object keeps the old
            ' values.
            m_Komonsaki = value
        End Set
    End Property

End Class

''' <summary>
''' ログインユーザーの情報。
''' </summary>
<Serializable()> _
Public Class UserData

    ''' <summary>
    ''' Both fields start as empty strings. As private fields of a Serializable class, they are
    ''' included whenever the object is serialized.
    ''' </summary>
    Private m_UserID As String = ""
    Private m_Password As String = ""

    ''' <summary>ユーザーID</summary>
    Public Property UserID() As String
        Get
            Return m_UserID
        End Get
        Set(ByVal value As String)
            m_UserID = value
        End Set
    End Property

    ''' <summary>パスワード</summary>
    Public Property Password() As String
        Get
            Return m_Password
        End Get
        Set(ByVal value As String)
            m_Password = value
        End Set
    End Property

End Class
