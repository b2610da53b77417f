''' <summary>
''' ガイド（選択一覧）の内容と絞込み一覧。
''' </summary>
<Serializable()> _
Public Class GuideResultData
    Inherits ResultData

    ''' <summary>
    ''' Starts as an empty DataSet, so GuideView is not Nothing until a caller assigns Nothing
    ''' through the setter.
    ''' </summary>
    Private m_GuideView As New DataSet
    ''' <summary>
    ''' Also starts as an empty DataSet, but the setter accepts Nothing, so readers must check for
    ''' Nothing as well as for an empty set.
    ''' </summary>
    Private m_NarrowList As New DataSet

    ''' <summary>ガイド一覧（"View" テーブル）</summary>
    Public Property GuideView() As DataSet
        Get
            Return m_GuideView
        End Get
        Set(ByVal value As DataSet)
            m_GuideView = value
        End Set
    End Property

    ''' <summary>絞込み一覧（"Narrow" テーブル、絞込みなしは Nothing）</summary>
    Public Property NarrowList() As DataSet
        Get
            Return m_NarrowList
        End Get
        Set(ByVal value As DataSet)
            m_NarrowList = value
        End Set
    End Property

End Class
