' Holds the consumption tax DataSet objects for a payment-slip input result and lets callers fetch
' any of them by a string id. There is one object for each return form variant, plus the base
' data, the client data and the payment-slip data. Each backing field starts as a new, empty
' instance, so a getter returns a usable object unless a caller has assigned Nothing through its
' setter. FindDataset maps an id to the matching property, so the properties and its Select Case
' must be kept in step when a form is added.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' -----------------------------------------------------------------------------
''' Project	 : Shz.DataClass2005
''' Class	 : ShzNofushoInputResultData
''' -----------------------------------------------------------------------------
''' <summary>
''' 消費税納付書情報用結果データ
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
<ClassVersionAttribute("11.1.0")> Public Class ShzNofushoInputResultData
    Inherits Framework.Data.ResultData

#Region " プロパティ "
    '消費税納付書基本情報
    Private m_ShzNofushoData As New ShzNofushoData
    Public Property ShzNofushoData() As ShzNofushoData
        Get
            Return m_ShzNofushoData
        End Get
        Set(ByVal Value As ShzNofushoData)
            ' Replaces the held object rather than filling the existing one, so a reference a
            ' caller kept to the old instance no longer belongs to this result.
            m_ShzNofushoData = Value
        End Set
    End Property

    '消費税の確定申告書（一般用）
    Private m_ShzShinkokushoIppanData As New ShzShinkokushoIppanData
    Public Property ShzShinkokushoIppanData() As ShzShinkokushoIppanData
        Get
            Return m_ShzShinkokushoIppanData
        End Get
        Set(ByVal Value As ShzShinkokushoIppanData)
            m_ShzShinkokushoIppanData = Value
        End Set
    End Property

    '消費税の確定申告書（簡易用）
    Private m_ShzShinkokushoKaniData As New ShzShinkokushoKaniData
    Public Property ShzShinkokushoKaniData() As ShzShinkokushoKaniData
        Get
            Return m_ShzShinkokushoKaniData
        End Get
        Set(ByVal Value As ShzShinkokushoKaniData)
            m_ShzShinkokushoKaniData = Value
        End Set
    End Property

    '附表；消費税の納税義務者の異動に関する事項
    Private m_ShzKomonsakiInfoData As New ShzKomonsakiInfoData
    Public Property ShzKomonsakiInfoData() As ShzKomonsakiInfoData
        Get
            Return m_ShzKomonsakiInfoData
        End Get
        Set(ByVal Value As ShzKomonsakiInfoData)
            m_ShzKomonsakiInfoData = Value
        End Set
    End Property

    '消費税データ（消費税情報）
    Private m_ShzBase As New ShzBaseData
    Public Property ShzBaseData() As ShzBaseData
        Get
            Return m_ShzBase
        End Get
        Set(ByVal Value As ShzBaseData)
            m_ShzBase = Value
        End Set
    End Property

    '消費税法施行規則第22条様式第二号（八）（平成8年4月1日から平成16年3月31日までの間に開始する課
    Private m_Shz8perShinkokushoIppan As New Shz8perShinkokushoIppanData
    Public Property Shz8perShinkokushoIppanData() As Shz8perShinkokushoIppanData
        Get
            Return m_Shz8perShinkokushoIppan
        End Get
        Set(ByVal Value As Shz8perShinkokushoIppanData)
            m_Shz8perShinkokushoIppan = Value
        End Set
    End Property

    '消費税法施行規則第22条様式第二号（八・ニ）（平成8年4月1日から平成16年3月31日までの間に開始する
    Private m_Shz8perShinkokushoKani As New Shz8perShinkokushoKaniData
    Public Property Shz8perShinkokushoKaniData() As Shz8perShinkokushoKaniData
        Get
            Return m_Shz8perShinkokushoKani
        End Get
        Set(ByVal Value As Shz8perShinkokushoKaniData)
            m_Shz8perShinkokushoKani = Value
        End Set
    End Property

    '消費税法施行規則第22条様式第二号（九）（平成8年4月1日から平成16年3月31日までの間に開始する課税
    Private m_Shz6ShuShinkokushoKani As New Shz6ShuShinkokushoKaniData
    Public Property Shz6ShuShinkokushoKaniData() As Shz6ShuShinkokushoKaniData
        Get
            Return m_Shz6ShuShinkokushoKani
        End Get
        Set(ByVal Value As Shz6ShuShinkokushoKaniData)
            m_Shz6ShuShinkokushoKani = Value
        End Set
    End Property

    'ＶＲ０４－０５－０２内部取引控除対象外消費税額等があるものに係る計算式（様式第二号（２））
    Private m_ShzV272ShinkokushoIppan As New ShzV272ShinkokushoIppanData
    Public Property ShzV272ShinkokushoIppanData() As ShzV272ShinkokushoIppanData
        Get
            Return m_ShzV272ShinkokushoIppan
        End Get
        Set(ByVal Value As ShzV272ShinkokushoIppanData)
            m_ShzV272ShinkokushoIppan = Value
        End Set
    End Property

    '消費税法施行規則第22条様式第二号（八）（10パーセント）
    Private m_Shz10PerShinkokushoIppan As New Shz10PerShinkokushoIppanData
    Public Property Shz10PerShinkokushoIppanData() As Shz10PerShinkokushoIppanData
        Get
            Return m_Shz10PerShinkokushoIppan
        End Get
        Set(ByVal Value As Shz10PerShinkokushoIppanData)
            m_Shz10PerShinkokushoIppan = Value
        End Set
    End Property

    '消費税法施行規則第22条様式第二号（八・ニ）（10パーセント）
    Private m_Shz10PerShinkokushoKani As New Shz10PerShinkokushoKaniData
    Public Property Shz10PerShinkokushoKaniData() As Shz10PerShinkokushoKaniData
        Get
            Return m_Shz10PerShinkokushoKani
        End Get
        Set(ByVal Value As Shz10PerShinkokushoKaniData)
            m_Shz10PerShinkokushoKani = Value
        End Set
    End Property

    '消費税の確定申告書（一般用）別表２ ひな形（21特定・19VRS準拠対応分）
    Private m_ShzVR051ShinkokushoIppan As New ShzVR051ShinkokushoIppanData
    Public Property ShzVR051ShinkokushoIppanData() As ShzVR051ShinkokushoIppanData
        Get
            Return m_ShzVR051ShinkokushoIppan
        End Get
        Set(ByVal Value As ShzVR051ShinkokushoIppanData)
            m_ShzVR051ShinkokushoIppan = Value
        End Set
    End Property

    '消費税の確定申告書（簡易用）別表２ ひな形（21特定・19VRS準拠対応分）
    Private m_ShzVR051ShinkokushoKani As New ShzVR051ShinkokushoKaniData
    Public Property ShzVR051ShinkokushoKaniData() As ShzVR051ShinkokushoKaniData
        Get
            Return m_ShzVR051ShinkokushoKani
        End Get
        Set(ByVal Value As ShzVR051ShinkokushoKaniData)
            m_ShzVR051ShinkokushoKani = Value
        End Set
    End Property

#End Region

#Region " パブリックメソッド "
    ''' <summary>
    '''   統合クラス(BaseCls)からデータセットを検索
    ''' </summary>
    ''' <param name="TypeDataSetId">データセット識別</param>
    ''' <returns>System.Data.DataSet</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        ' Used only by the fallback branch; the matched branches return the property directly.
        Dim wkDs As DataSet
        ' Each id equals the name of the property it returns, e.g. "Shz10PerShinkokushoKaniData"
        ' gives the Shz10PerShinkokushoKaniData object. The text must match a listed id as
        ' written, and a new form property needs its own Case here or it cannot be found by id.
        Select Case TypeDataSetId
            Case "ShzNofushoData"
                ' Returns whatever the property currently holds, so after a setter has been given
                ' Nothing this yields Nothing, just as an unknown id does.
                Return Me.ShzNofushoData
            Case "ShzShinkokushoIppanData"
                Return Me.ShzShinkokushoIppanData
            Case "ShzShinkokushoKaniData"
                Return Me.ShzShinkokushoKaniData
            Case "ShzKomonsakiInfoData"
                Return Me.ShzKomonsakiInfoData
            Case "ShzBaseData"
                Return Me.ShzBaseData
            Case "Shz8perShinkokushoIppanData"
                Return Me.Shz8perShinkokushoIppanData
            Case "Shz8perShinkokushoKaniData"
                Return Me.Shz8perShinkokushoKaniData
            Case "Shz6ShuShinkokushoKaniData"
                Return Me.Shz6ShuShinkokushoKaniData
            Case "ShzV272ShinkokushoIppanData"
                Return Me.ShzV272ShinkokushoIppanData
            Case "Shz10PerShinkokushoIppanData"
                Return Me.Shz10PerShinkokushoIppanData
            Case "Shz10PerShinkokushoKaniData"
                Return Me.Shz10PerShinkokushoKaniData
            Case "ShzVR051ShinkokushoIppanData"
                Return Me.ShzVR051ShinkokushoIppanData
            Case "ShzVR051ShinkokushoKaniData"
                Return Me.ShzVR051ShinkokushoKaniData
            Case Else
                ' An id not in the list gives Nothing rather than raising an exception, so callers
                ' must check the result before using it.
                wkDs = Nothing
                Return wkDs
        End Select
    End Function
#End Region

End Class
