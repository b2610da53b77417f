''' <summary>
''' 税理士署名情報エンティティクラス
''' </summary>
Public Class ShzZeirishiShomeiData
    ''' <summary>事務所名</summary>
    Private m_JimushoName As String = String.Empty
    ''' <summary>税理士氏名</summary>
    Private m_ZeirishiName As String = String.Empty
    ''' <summary>税理士電話番号</summary>
    Private m_ZeirishiTel As String = String.Empty
    ''' <summary>税理士氏名(代替）</summary>
    Private m_ZeirishiNameObj As String = String.Empty
    ''' <summary>税理士電話番号(代替）</summary>
    Private m_ZeirishiTelObj As String = String.Empty

    ''' <summary>事務所名</summary>
    Public Property JimushoName() As String
        Set(ByVal value As String)
            ' Each field starts as String.Empty, so a getter returns an empty string until set;
            ' setters store the value as given, Nothing included, with no checks.
            m_JimushoName = value
        End Set
        Get
            Return m_JimushoName
        End Get
    End Property

    ''' <summary>税理士氏名</summary>
    Public Property ZeirishiName() As String
        Set(ByVal value As String)
            m_ZeirishiName = value
        End Set
        Get
            Return m_ZeirishiName
        End Get
    End Property

    ''' <summary>税理士電話番号</summary>
    Public Property ZeirishiTel() As String
        Set(ByVal value As String)
            m_ZeirishiTel = value
        End Set
        Get
            Return m_ZeirishiTel
        End Get
    End Property
    ''' <summary>税理士氏名(代替）</summary>
    Public Property ZeirishiNameObj() As String
        Set(ByVal value As String)
            ' The alternate name is held apart from ZeirishiName; nothing here copies or falls
            ' back between the two.
            m_ZeirishiNameObj = value
        End Set
        Get
            Return m_ZeirishiNameObj
        End Get
    End Property

    ''' <summary>税理士電話番号(代替）</summary>
    Public Property ZeirishiTelObj() As String
        Set(ByVal value As String)
            ' The alternate phone is likewise stored apart from ZeirishiTel, and no member here
            ' chooses between them.
            m_ZeirishiTelObj = value
        End Set
        Get
            Return m_ZeirishiTelObj
        End Get
    End Property
End Class
