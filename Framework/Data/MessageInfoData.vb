''' <summary>
''' メッセージ情報
''' </summary>
<Serializable()> _
Public Class MessageInfoData

    ''' <summary>
    ''' All three fields start as String.Empty. Because of this, MessageKind can call Split on
    ''' m_MessageID without a Nothing check while no ID has been set.
    ''' </summary>
    Private m_MessageID As String = String.Empty
    Private m_MessageContents As String = String.Empty
    Private m_MessageTitle As String = String.Empty

    ''' <summary>メッセージID</summary>
    Public Property MessageID() As String
        Get
            Return m_MessageID
        End Get
        Set(ByVal value As String)
            m_MessageID = value
        End Set
    End Property

    ''' <summary>メッセージ内容（置換済み）</summary>
    Public Property MessageContents() As String
        Get
            Return m_MessageContents
        End Get
        Set(ByVal value As String)
            m_MessageContents = value
        End Set
    End Property

    ''' <summary>メッセージタイトル</summary>
    Public Property MessageTitle() As String
        Get
            Return m_MessageTitle
        End Get
        Set(ByVal value As String)
            m_MessageTitle = value
        End Set
    End Property

    ''' <summary>
    ''' メッセージ種別（IDの2番目の区切り: Con=確認, Err=エラー, War=警告, Inf=情報）
    ''' </summary>
    Public ReadOnly Property MessageKind() As String
        Get
            ' Splits on every underscore. For example, "A_Err_01" gives three parts and returns
            ' "Err", while an ID with no "_" gives a single part.
            Dim parts As String() = m_MessageID.Split("_"c)
            ' With fewer than two parts there is no second segment, so an empty kind is returned
            ' instead of an index error.
            If parts.Length < 2 Then
                Return String.Empty
            End If
            Return parts(1)
        End Get
    End Property

End Class
