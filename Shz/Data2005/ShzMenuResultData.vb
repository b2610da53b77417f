' Carries the data returned for a menu request: four data objects, each held in a private field
' and exposed by a read/write property that stores and returns the reference as given. Callers can
' also fetch two of them by id string through FindDataSet, and Dispose releases whichever have
' been assigned.
Option Strict Off
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.7.0")> _
Public Class ShzMenuResultData
Inherits ResultData

Private m_ShzKomonsakiInfo As ShzKomonsakiInfoData
Private m_ShzBase As ShzBaseData
Private m_Shz10PerShinkokushoIppanData As Shz10PerShinkokushoIppanData
Private m_Shz10PerShinkokushoKaniData As Shz10PerShinkokushoKaniData

Public Sub New()

End Sub

Public Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
    Get
        Return Me.m_ShzKomonsakiInfo
    End Get
    Set(ByVal Value As ShzKomonsakiInfoData)
        Me.m_ShzKomonsakiInfo = Value
    End Set
End Property

Public Property ShzBase() As ShzBaseData
    Get
        Return Me.m_ShzBase
    End Get
    Set(ByVal Value As ShzBaseData)
        Me.m_ShzBase = Value
    End Set
End Property

Public Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
    Get
        Return Me.m_Shz10PerShinkokushoIppanData
    End Get
    Set(ByVal Value As Shz10PerShinkokushoIppanData)
        Me.m_Shz10PerShinkokushoIppanData = Value
    End Set
End Property

Public Property Shz10PerShinkokushoKani() As Shz10PerShinkokushoKaniData
    Get
        Return Me.m_Shz10PerShinkokushoKaniData
    End Get
    Set(ByVal Value As Shz10PerShinkokushoKaniData)
        Me.m_Shz10PerShinkokushoKaniData = Value
    End Set
End Property

''' <summary>
''' Only the komonsaki info and base ids are matched, so the two Shinkokusho ids, or any other
''' string, fall through and return Nothing, the function's default result.
''' </summary>
Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet
    Select Case typeDataSetId
        'データセット
        Case "ShzKomonsakiInfoData"
            Return Me.m_ShzKomonsakiInfo
        Case "ShzBaseData"
            Return Me.m_ShzBase
    End Select
End Function

'デストラクタ
Public Sub Dispose()
    ' Each field is checked first because its property may never have been set, or may have been
    ' set to Nothing.
    If Not Me.m_ShzKomonsakiInfo Is Nothing Then
        Me.m_ShzKomonsakiInfo.Dispose()
    End If
    If Not Me.m_ShzBase Is Nothing Then
        Me.m_ShzBase.Dispose()
    End If
    If Not Me.m_Shz10PerShinkokushoIppanData Is Nothing Then
        Me.m_Shz10PerShinkokushoIppanData.Dispose()
    End If
    If Not Me.m_Shz10PerShinkokushoKaniData Is Nothing Then
        Me.m_Shz10PerShinkokushoKaniData.Dispose()
    End If
End Sub

End Class
