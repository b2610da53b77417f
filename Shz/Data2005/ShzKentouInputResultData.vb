' Bundles five data objects into one result built on ResultData, each reachable through a typed
' property or by its type name via FindDataset. Every field starts with a fresh instance, so
' callers can read or fill them without null checks until a setter replaces one. FindDataset and
' Dispose act on whatever object each field holds when they are called, including objects assigned
' through the setters.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data


''' <summary>
''' ShzKentouInputResultData
''' </summary>
<ClassVersion("1.0.0")>
Public Class ShzKentouInputResultData
    Inherits ResultData

    ''' <summary>
    ''' The fields are created eagerly when the result is constructed, and FindDataset and Dispose
    ''' read these same fields, so replacing one through its setter changes what both of them later
    ''' reach.
    ''' </summary>
    Private m_ShzKomonsakiInfoData As ShzKomonsakiInfoData = New ShzKomonsakiInfoData()
    Private m_ShzKomonsakiEigyoSeisekiData As ShzKomonsakiEigyoSeisekiData = New ShzKomonsakiEigyoSeisekiData()
    Private m_ShzKomonsakiShohizeiTodokeInfoData As ShzKomonsakiShohizeiTodokeInfoData = New ShzKomonsakiShohizeiTodokeInfoData()
    Private m_ShzShokuinInfoData As ShzShokuinInfoData = New ShzShokuinInfoData()
    Private m_ShzKentoInfoData As ShzKentoInfoData = New ShzKentoInfoData()

    ''' プロパティ----------------------------------------------------
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>ShzKomonsakiInfoData</summary>
    Public Property ShzKomonsakiInfoData() As ShzKomonsakiInfoData
        Get
            Return m_ShzKomonsakiInfoData
        End Get
        Set(ByVal Value As ShzKomonsakiInfoData)
            ' The previous object is dropped here without being disposed, so whoever replaces it
            ' stays responsible for the old one.
            m_ShzKomonsakiInfoData = Value
        End Set
    End Property
    Public Property ShzKomonsakiEigyoSeisekiData() As ShzKomonsakiEigyoSeisekiData
        Get
            Return m_ShzKomonsakiEigyoSeisekiData
        End Get
        Set(ByVal Value As ShzKomonsakiEigyoSeisekiData)
            m_ShzKomonsakiEigyoSeisekiData = Value
        End Set
    End Property
    Public Property ShzKomonsakiShohizeiTodokeInfoData() As ShzKomonsakiShohizeiTodokeInfoData
        Get
            Return m_ShzKomonsakiShohizeiTodokeInfoData
        End Get
        Set(ByVal Value As ShzKomonsakiShohizeiTodokeInfoData)
            m_ShzKomonsakiShohizeiTodokeInfoData = Value
        End Set
    End Property
    Public Property ShzShokuinInfoData() As ShzShokuinInfoData
        Get
            Return m_ShzShokuinInfoData
        End Get
        Set(ByVal Value As ShzShokuinInfoData)
            m_ShzShokuinInfoData = Value
        End Set
    End Property
    Public Property ShzKentoInfoData() As ShzKentoInfoData
        Get
            Return m_ShzKentoInfoData
        End Get
        Set(ByVal Value As ShzKentoInfoData)
            m_ShzKentoInfoData = Value
        End Set
    End Property

    ''' <summary>データセット検索処理</summary>
    ''' <param name="TypeDataSetId">対象のクラスID</param>
    ''' <returns>該当のデータセット</returns>
    Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        ' The key is the type name as a string; for example, "ShzKentoInfoData" yields the same
        ' object as the ShzKentoInfoData property. Any other text, including an empty string,
        ' falls to Case Else.
        Select Case TypeDataSetId
            Case "ShzKomonsakiInfoData" : Return m_ShzKomonsakiInfoData
            Case "ShzKomonsakiEigyoSeisekiData" : Return m_ShzKomonsakiEigyoSeisekiData
            Case "ShzKomonsakiShohizeiTodokeInfoData" : Return m_ShzKomonsakiShohizeiTodokeInfoData
            Case "ShzShokuinInfoData" : Return m_ShzShokuinInfoData
            Case "ShzKentoInfoData" : Return m_ShzKentoInfoData
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>Disposeメソッド</summary>
    Public Sub Dispose()
        ' All five are disposed in field order with no null check, so every property must still
        ' hold an object when this runs.
        m_ShzKomonsakiInfoData.Dispose()
        m_ShzKomonsakiEigyoSeisekiData.Dispose()
        m_ShzKomonsakiShohizeiTodokeInfoData.Dispose()
        m_ShzShokuinInfoData.Dispose()
        m_ShzKentoInfoData.Dispose()
    End Sub

End Class
