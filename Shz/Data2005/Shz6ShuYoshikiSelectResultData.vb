' Holds the typed result sets of one 60条様式 retrieval and moves them between separate properties
' and a single DataSet. Each private field backs one property and is reached by three members that
' must be kept in step: FindDataSet by the set's type name, GetAllDataSet in field declaration
' order, and MergeToShz6ShuYoshikiSelectResultData by the table name given in the property's
' summary. GetAllDataSet flattens every field into one new DataSet.
' MergeToShz6ShuYoshikiSelectResultData goes the other way, building a fresh instance whose sets
' are each filled from one named table. Dispose releases whichever fields are set, and only the
' property setters ever change a field.
Option Strict On

Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 60条様式取得結果データ
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("10.2.1")> _
Public Class Shz6ShuYoshikiSelectResultData

    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    ''' M_CmmKomonsakiInfo
    ''' </summary>
    Private m_ShzKomonsakiInfo As ShzKomonsakiInfoData
    ''' <summary>
    ''' M_CmmKomonsakiInfo
    ''' </summary>
    Public Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
        Get
            ' The getter returns the stored reference, which is Nothing until a value is assigned.
            ' FindDataSet finds this set under "ShzKomonsakiInfoData", while
            ' MergeToShz6ShuYoshikiSelectResultData fills it from "M_CmmKomonsakiInfo", the only
            ' table read there whose name does not start with T_.
            Return m_ShzKomonsakiInfo
        End Get
        Set(ByVal Value As ShzKomonsakiInfoData)
            ' The setter keeps the given reference as it is. The previous set is dropped without
            ' Dispose being called on it, and assigning Nothing is allowed, which Dispose
            ' tolerates.
            m_ShzKomonsakiInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzBase
    ''' </summary>
    Private m_ShzBase As ShzBaseData
    ''' <summary>
    ''' T_ShzBase
    ''' </summary>
    Public Property ShzBase() As ShzBaseData
        Get
            ' For every other set, the FindDataSet key is the type name and the table name is T_
            ' plus that type name without its Data suffix. For example, ShzBaseData gives the key
            ' "ShzBaseData" and the table "T_ShzBase".
            Return m_ShzBase
        End Get
        Set(ByVal Value As ShzBaseData)
            m_ShzBase = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzFhyo2Ippan
    ''' </summary>
    Private m_ShzFhyo2Ippan As ShzFhyo2IppanData
    ''' <summary>
    ''' T_ShzFhyo2Ippan
    ''' </summary>
    Public Property ShzFhyo2Ippan() As ShzFhyo2IppanData
        Get
            ' This set is the third merged in GetAllDataSet, and it is filled from
            ' "T_ShzFhyo2Ippan".
            Return m_ShzFhyo2Ippan
        End Get
        Set(ByVal Value As ShzFhyo2IppanData)
            m_ShzFhyo2Ippan = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perFhyo2Ippan
    ''' </summary>
    Private m_Shz8perFhyo2Ippan As Shz8perFhyo2IppanData
    ''' <summary>
    ''' T_Shz8perFhyo2Ippan
    ''' </summary>
    Public Property Shz8perFhyo2Ippan() As Shz8perFhyo2IppanData
        Get
            ' The key is "Shz8perFhyo2IppanData" and the table is "T_Shz8perFhyo2Ippan". Keep this
            ' set distinct from the 2_2 set below, whose key differs only by the "_2".
            Return m_Shz8perFhyo2Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo2IppanData)
            m_Shz8perFhyo2Ippan = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perFhyo2_2Ippan
    ''' </summary>
    Private m_Shz8perFhyo22Ippan As Shz8perFhyo2_2IppanData
    ''' <summary>
    ''' T_Shz8perFhyo2_2Ippan
    ''' </summary>
    Public Property Shz8perFhyo22Ippan() As Shz8perFhyo2_2IppanData
        Get
            ' The field and property drop the underscore of Shz8perFhyo2_2IppanData, but
            ' FindDataSet and MergeToShz6ShuYoshikiSelectResultData both keep it: the key is
            ' "Shz8perFhyo2_2IppanData" and the table is "T_Shz8perFhyo2_2Ippan".
            Return m_Shz8perFhyo22Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo2_2IppanData)
            m_Shz8perFhyo22Ippan = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzFhyo5Kani
    ''' </summary>
    Private m_ShzFhyo5Kani As ShzFhyo5KaniData
    ''' <summary>
    ''' T_ShzFhyo5Kani
    ''' </summary>
    Public Property ShzFhyo5Kani() As ShzFhyo5KaniData
        Get
            Return m_ShzFhyo5Kani
        End Get
        Set(ByVal Value As ShzFhyo5KaniData)
            m_ShzFhyo5Kani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perFhyo5Kani
    ''' </summary>
    Private m_Shz8perFhyo5Kani As Shz8perFhyo5KaniData
    ''' <summary>
    ''' T_Shz8perFhyo5Kani
    ''' </summary>
    Public Property Shz8perFhyo5Kani() As Shz8perFhyo5KaniData
        Get
            Return m_Shz8perFhyo5Kani
        End Get
        Set(ByVal Value As Shz8perFhyo5KaniData)
            m_Shz8perFhyo5Kani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perFhyo5_2Kani
    ''' </summary>
    Private m_Shz8perFhyo52Kani As Shz8perFhyo5_2KaniData
    ''' <summary>
    ''' T_Shz8perFhyo5_2Kani
    ''' </summary>
    Public Property Shz8perFhyo52Kani() As Shz8perFhyo5_2KaniData
        Get
            ' The underscore is dropped here as well. FindDataSet answers
            ' "Shz8perFhyo5_2KaniData", and the table read is "T_Shz8perFhyo5_2Kani".
            Return m_Shz8perFhyo52Kani
        End Get
        Set(ByVal Value As Shz8perFhyo5_2KaniData)
            m_Shz8perFhyo52Kani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzShinkokushoIppan
    ''' </summary>
    Private m_ShzShinkokushoIppan As ShzShinkokushoIppanData
    ''' <summary>
    ''' T_ShzShinkokushoIppan
    ''' </summary>
    Public Property ShzShinkokushoIppan() As ShzShinkokushoIppanData
        Get
            ' The key is "ShzShinkokushoIppanData" and the table is "T_ShzShinkokushoIppan". The
            ' Kani set below follows the same pattern with Kani in place of Ippan.
            Return m_ShzShinkokushoIppan
        End Get
        Set(ByVal Value As ShzShinkokushoIppanData)
            m_ShzShinkokushoIppan = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzShinkokushoKani
    ''' </summary>
    Private m_ShzShinkokushoKani As ShzShinkokushoKaniData
    ''' <summary>
    ''' T_ShzShinkokushoKani
    ''' </summary>
    Public Property ShzShinkokushoKani() As ShzShinkokushoKaniData
        Get
            Return m_ShzShinkokushoKani
        End Get
        Set(ByVal Value As ShzShinkokushoKaniData)
            m_ShzShinkokushoKani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perShinkokushoIppan
    ''' </summary>
    Private m_Shz8perShinkokushoIppan As Shz8perShinkokushoIppanData
    ''' <summary>
    ''' T_Shz8perShinkokushoIppan
    ''' </summary>
    Public Property Shz8perShinkokushoIppan() As Shz8perShinkokushoIppanData
        Get
            Return m_Shz8perShinkokushoIppan
        End Get
        Set(ByVal Value As Shz8perShinkokushoIppanData)
            m_Shz8perShinkokushoIppan = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perShinkokushoKani
    ''' </summary>
    Private m_Shz8perShinkokushoKani As Shz8perShinkokushoKaniData
    ''' <summary>
    ''' T_Shz8perShinkokushoKani
    ''' </summary>
    Public Property Shz8perShinkokushoKani() As Shz8perShinkokushoKaniData
        Get
            Return m_Shz8perShinkokushoKani
        End Get
        Set(ByVal Value As Shz8perShinkokushoKaniData)
            m_Shz8perShinkokushoKani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzKanpuShiireKingaku
    ''' </summary>
    Private m_ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData
    ''' <summary>
    ''' T_ShzKanpuShiireKingaku
    ''' </summary>
    Public Property ShzKanpuShiireKingaku() As ShzKanpuShiireKingakuData
        Get
            ' This set is found under "ShzKanpuShiireKingakuData" and filled from
            ' "T_ShzKanpuShiireKingaku".
            Return m_ShzKanpuShiireKingaku
        End Get
        Set(ByVal Value As ShzKanpuShiireKingakuData)
            m_ShzKanpuShiireKingaku = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzJigyoKazei
    ''' </summary>
    Private m_ShzJigyoKazei As ShzJigyoKazeiData
    ''' <summary>
    ''' T_ShzJigyoKazei
    ''' </summary>
    Public Property ShzJigyoKazei() As ShzJigyoKazeiData
        Get
            Return m_ShzJigyoKazei
        End Get
        Set(ByVal Value As ShzJigyoKazeiData)
            m_ShzJigyoKazei = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzNogyoKazei
    ''' </summary>
    Private m_ShzNogyoKazei As ShzNogyoKazeiData
    ''' <summary>
    ''' T_ShzNogyoKazei
    ''' </summary>
    Public Property ShzNogyoKazei() As ShzNogyoKazeiData
        Get
            Return m_ShzNogyoKazei
        End Get
        Set(ByVal Value As ShzNogyoKazeiData)
            m_ShzNogyoKazei = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzFudosanKazei
    ''' </summary>
    Private m_ShzFudosanKazei As ShzFudosanKazeiData
    ''' <summary>
    ''' T_ShzFudosanKazei
    ''' </summary>
    Public Property ShzFudosanKazei() As ShzFudosanKazeiData
        Get
            Return m_ShzFudosanKazei
        End Get
        Set(ByVal Value As ShzFudosanKazeiData)
            m_ShzFudosanKazei = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzKazeiUriage
    ''' </summary>
    Private m_ShzKazeiUriage As ShzKazeiUriageData
    ''' <summary>
    ''' T_ShzKazeiUriage
    ''' </summary>
    Public Property ShzKazeiUriage() As ShzKazeiUriageData
        Get
            Return m_ShzKazeiUriage
        End Get
        Set(ByVal Value As ShzKazeiUriageData)
            m_ShzKazeiUriage = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzKazeiShiire
    ''' </summary>
    Private m_ShzKazeiShiire As ShzKazeiShiireData
    ''' <summary>
    ''' T_ShzKazeiShiire
    ''' </summary>
    Public Property ShzKazeiShiire() As ShzKazeiShiireData
        Get
            Return m_ShzKazeiShiire
        End Get
        Set(ByVal Value As ShzKazeiShiireData)
            m_ShzKazeiShiire = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzShiireKojo
    ''' </summary>
    Private m_ShzShiireKojo As ShzShiireKojoData
    ''' <summary>
    ''' T_ShzShiireKojo
    ''' </summary>
    Public Property ShzShiireKojo() As ShzShiireKojoData
        Get
            Return m_ShzShiireKojo
        End Get
        Set(ByVal Value As ShzShiireKojoData)
            m_ShzShiireKojo = Value
        End Set
    End Property
    ''' <summary>
    ''' T_ShzShiireKojoHojin
    ''' </summary>
    Private m_ShzShiireKojoHojin As ShzShiireKojoHojinData
    ''' <summary>
    ''' T_ShzShiireKojoHojin
    ''' </summary>
    Public Property ShzShiireKojoHojin() As ShzShiireKojoHojinData
        Get
            ' The key is "ShzShiireKojoHojinData". Because Select Case compares whole strings,
            ' this key and "ShzShiireKojoData" never match each other.
            Return m_ShzShiireKojoHojin
        End Get
        Set(ByVal Value As ShzShiireKojoHojinData)
            m_ShzShiireKojoHojin = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perFhyo1Ippan
    ''' </summary>
    Private m_Shz8perFhyo1Ippan As Shz8perFhyo1IppanData
    ''' <summary>
    ''' T_Shz8perFhyo1Ippan
    ''' </summary>
    Public Property Shz8perFhyo1Ippan() As Shz8perFhyo1IppanData
        Get
            Return m_Shz8perFhyo1Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo1IppanData)
            m_Shz8perFhyo1Ippan = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perFhyo4Kani
    ''' </summary>
    Private m_Shz8perFhyo4Kani As Shz8perFhyo4KaniData
    ''' <summary>
    ''' T_Shz8perFhyo4Kani
    ''' </summary>
    Public Property Shz8perFhyo4Kani() As Shz8perFhyo4KaniData
        Get
            ' This set is found under "Shz8perFhyo4KaniData" and filled from "T_Shz8perFhyo4Kani".
            Return m_Shz8perFhyo4Kani
        End Get
        Set(ByVal Value As Shz8perFhyo4KaniData)
            m_Shz8perFhyo4Kani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perJigyoKazei
    ''' </summary>
    Private m_Shz8perJigyoKazei As Shz8perJigyoKazeiData
    ''' <summary>
    ''' T_Shz8perJigyoKazei
    ''' </summary>
    Public Property Shz8perJigyoKazei() As Shz8perJigyoKazeiData
        Get
            Return m_Shz8perJigyoKazei
        End Get
        Set(ByVal Value As Shz8perJigyoKazeiData)
            m_Shz8perJigyoKazei = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perNogyoKazei
    ''' </summary>
    Private m_Shz8perNogyoKazei As Shz8perNogyoKazeiData
    ''' <summary>
    ''' T_Shz8perNogyoKazei
    ''' </summary>
    Public Property Shz8perNogyoKazei() As Shz8perNogyoKazeiData
        Get
            Return m_Shz8perNogyoKazei
        End Get
        Set(ByVal Value As Shz8perNogyoKazeiData)
            m_Shz8perNogyoKazei = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perFudosanKazei
    ''' </summary>
    Private m_Shz8perFudosanKazei As Shz8perFudosanKazeiData
    ''' <summary>
    ''' T_Shz8perFudosanKazei
    ''' </summary>
    Public Property Shz8perFudosanKazei() As Shz8perFudosanKazeiData
        Get
            Return m_Shz8perFudosanKazei
        End Get
        Set(ByVal Value As Shz8perFudosanKazeiData)
            m_Shz8perFudosanKazei = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perKazeiUriage
    ''' </summary>
    Private m_Shz8perKazeiUriage As Shz8perKazeiUriageData
    ''' <summary>
    ''' T_Shz8perKazeiUriage
    ''' </summary>
    Public Property Shz8perKazeiUriage() As Shz8perKazeiUriageData
        Get
            Return m_Shz8perKazeiUriage
        End Get
        Set(ByVal Value As Shz8perKazeiUriageData)
            m_Shz8perKazeiUriage = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz8perKazeiShiire
    ''' </summary>
    Private m_Shz8perKazeiShiire As Shz8perKazeiShiireData
    ''' <summary>
    ''' T_Shz8perKazeiShiire
    ''' </summary>
    Public Property Shz8perKazeiShiire() As Shz8perKazeiShiireData
        Get
            Return m_Shz8perKazeiShiire
        End Get
        Set(ByVal Value As Shz8perKazeiShiireData)
            m_Shz8perKazeiShiire = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz6ShuFhyo5Kani
    ''' </summary>
    Private m_Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData
    ''' <summary>
    ''' T_Shz6ShuFhyo5Kani
    ''' </summary>
    Public Property Shz6ShuFhyo5Kani() As Shz6ShuFhyo5KaniData
        Get
            ' The 6Shu sets are the last three fields, so they are merged last in GetAllDataSet
            ' and filled last in MergeToShz6ShuYoshikiSelectResultData.
            Return m_Shz6ShuFhyo5Kani
        End Get
        Set(ByVal Value As Shz6ShuFhyo5KaniData)
            m_Shz6ShuFhyo5Kani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz6ShuFhyo5_2Kani
    ''' </summary>
    Private m_Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData
    ''' <summary>
    ''' T_Shz6ShuFhyo5_2Kani
    ''' </summary>
    Public Property Shz6ShuFhyo52Kani() As Shz6ShuFhyo5_2KaniData
        Get
            ' The underscore is dropped again: the key is "Shz6ShuFhyo5_2KaniData" and the table
            ' is "T_Shz6ShuFhyo5_2Kani".
            Return m_Shz6ShuFhyo52Kani
        End Get
        Set(ByVal Value As Shz6ShuFhyo5_2KaniData)
            m_Shz6ShuFhyo52Kani = Value
        End Set
    End Property
    ''' <summary>
    ''' T_Shz6ShuShinkokushoKani
    ''' </summary>
    Private m_Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData
    ''' <summary>
    ''' T_Shz6ShuShinkokushoKani
    ''' </summary>
    Public Property Shz6ShuShinkokushoKani() As Shz6ShuShinkokushoKaniData
        Get
            ' This is the last field. Any new set has to be added to FindDataSet, GetAllDataSet,
            ' MergeToShz6ShuYoshikiSelectResultData and Dispose alike.
            Return m_Shz6ShuShinkokushoKani
        End Get
        Set(ByVal Value As Shz6ShuShinkokushoKaniData)
            m_Shz6ShuShinkokushoKani = Value
        End Set
    End Property

#End Region

#Region "機能"
    ''' <summary>
    ''' 引数のテーブル名をもつDataSetを返す。
    ''' </summary>
    ''' <param name="typeDataSetId">テーブル名</param>
    ''' <returns>テーブル名に対応したDataSet</returns>
    ''' <remarks></remarks>
    Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet

        ' The argument is matched against type names such as "ShzBaseData", not table names:
        ' FindDataSet("ShzBaseData") returns m_ShzBase, while "T_ShzBase" matches no case. Each
        ' field is returned as DataSet directly. Under Option Strict On that compiles only because
        ' each typed set widens to DataSet, so the caller receives the field's own reference, and
        ' changes made through it show in the property.
        Select Case typeDataSetId
            Case "ShzKomonsakiInfoData"
                Return m_ShzKomonsakiInfo
            Case "ShzBaseData"
                Return m_ShzBase
            Case "ShzFhyo2IppanData"
                Return m_ShzFhyo2Ippan
            Case "Shz8perFhyo2IppanData"
                Return m_Shz8perFhyo2Ippan
            Case "Shz8perFhyo2_2IppanData"
                Return m_Shz8perFhyo22Ippan
            Case "ShzFhyo5KaniData"
                Return m_ShzFhyo5Kani
            Case "Shz8perFhyo5KaniData"
                Return m_Shz8perFhyo5Kani
            Case "Shz8perFhyo5_2KaniData"
                Return m_Shz8perFhyo52Kani
            Case "ShzShinkokushoIppanData"
                Return m_ShzShinkokushoIppan
            Case "ShzShinkokushoKaniData"
                Return m_ShzShinkokushoKani
            Case "Shz8perShinkokushoIppanData"
                Return m_Shz8perShinkokushoIppan
            Case "Shz8perShinkokushoKaniData"
                Return m_Shz8perShinkokushoKani
            Case "ShzKanpuShiireKingakuData"
                Return m_ShzKanpuShiireKingaku
            Case "ShzJigyoKazeiData"
                Return m_ShzJigyoKazei
            Case "ShzNogyoKazeiData"
                Return m_ShzNogyoKazei
            Case "ShzFudosanKazeiData"
                Return m_ShzFudosanKazei
            Case "ShzKazeiUriageData"
                Return m_ShzKazeiUriage
            Case "ShzKazeiShiireData"
                Return m_ShzKazeiShiire
            Case "ShzShiireKojoData"
                Return m_ShzShiireKojo
            Case "ShzShiireKojoHojinData"
                Return m_ShzShiireKojoHojin
            Case "Shz8perFhyo1IppanData"
                Return m_Shz8perFhyo1Ippan
            Case "Shz8perFhyo4KaniData"
                Return m_Shz8perFhyo4Kani
            Case "Shz8perJigyoKazeiData"
                Return m_Shz8perJigyoKazei
            Case "Shz8perNogyoKazeiData"
                Return m_Shz8perNogyoKazei
            Case "Shz8perFudosanKazeiData"
                Return m_Shz8perFudosanKazei
            Case "Shz8perKazeiUriageData"
                Return m_Shz8perKazeiUriage
            Case "Shz8perKazeiShiireData"
                Return m_Shz8perKazeiShiire
            Case "Shz6ShuFhyo5KaniData"
                Return m_Shz6ShuFhyo5Kani
            Case "Shz6ShuFhyo5_2KaniData"
                Return m_Shz6ShuFhyo52Kani
            Case "Shz6ShuShinkokushoKaniData"
                Return m_Shz6ShuShinkokushoKani
            ' This branch handles any unknown key, including Nothing. A known key whose field was
            ' never set also returns Nothing, so a Nothing result does not tell the caller which
            ' case occurred.
            Case Else
                Return Nothing
        End Select

    End Function
    ''' <summary>
    ''' 60条様式取得の結果をまとめて１つのDataSetにして返す。
    ''' </summary>
    ''' <returns>60条様式取得の結果即ちテーブル名及び設定値を持つDataSet</returns>
    ''' <remarks></remarks>
    Public Function GetAllDataSet() As DataSet

        ' A new DataSet is built on every call, and Merge copies the schema and rows of each
        ' source into it. The caller therefore owns ds apart from the fields.
        Dim ds As New DataSet
        ' Fields are passed as they stand, without the Nothing checks that Dispose makes, so every
        ' property needs to be set before this is called. They are merged in declaration order,
        ' which fixes the order of ds.Tables. If two sets share a table name, their rows are
        ' combined into one table instead of being added twice.
        ds.Merge(m_ShzKomonsakiInfo)
        ds.Merge(m_ShzBase)
        ds.Merge(m_ShzFhyo2Ippan)
        ds.Merge(m_Shz8perFhyo2Ippan)
        ds.Merge(m_Shz8perFhyo22Ippan)
        ds.Merge(m_ShzFhyo5Kani)
        ds.Merge(m_Shz8perFhyo5Kani)
        ds.Merge(m_Shz8perFhyo52Kani)
        ds.Merge(m_ShzShinkokushoIppan)
        ds.Merge(m_ShzShinkokushoKani)
        ds.Merge(m_Shz8perShinkokushoIppan)
        ds.Merge(m_Shz8perShinkokushoKani)
        ds.Merge(m_ShzKanpuShiireKingaku)
        ds.Merge(m_ShzJigyoKazei)
        ds.Merge(m_ShzNogyoKazei)
        ds.Merge(m_ShzFudosanKazei)
        ds.Merge(m_ShzKazeiUriage)
        ds.Merge(m_ShzKazeiShiire)
        ds.Merge(m_ShzShiireKojo)
        ds.Merge(m_ShzShiireKojoHojin)
        ds.Merge(m_Shz8perFhyo1Ippan)
        ds.Merge(m_Shz8perFhyo4Kani)
        ds.Merge(m_Shz8perJigyoKazei)
        ds.Merge(m_Shz8perNogyoKazei)
        ds.Merge(m_Shz8perFudosanKazei)
        ds.Merge(m_Shz8perKazeiUriage)
        ds.Merge(m_Shz8perKazeiShiire)
        ds.Merge(m_Shz6ShuFhyo5Kani)
        ds.Merge(m_Shz6ShuFhyo52Kani)
        ds.Merge(m_Shz6ShuShinkokushoKani)

        ' The tables in ds keep the names the typed sets give them.
        ' MergeToShz6ShuYoshikiSelectResultData can rebuild an instance from ds only if those
        ' names are the ones it looks up, such as "T_ShzBase".
        Return ds

    End Function

    ''' <summary>
    ''' DataSetにより設定されている値をプロパティに代入する。
    ''' </summary>
    ''' <param name="data">60条様式取得結果が格納されたDataSet</param>
    ''' <remarks></remarks>
    Public Function MergeToShz6ShuYoshikiSelectResultData(ByVal data As DataSet) As Shz6ShuYoshikiSelectResultData

        ' Nothing is read from Me: the method builds and returns a separate instance. Calling it
        ' leaves this instance's properties unchanged, and the caller ends up holding both.
        Dim result As New Shz6ShuYoshikiSelectResultData

        ' Each property receives a fresh typed set before its Merge, so no set in result is shared
        ' with this instance. The same assign-then-merge pair repeats for every property in
        ' declaration order.
        result.ShzKomonsakiInfo = New ShzKomonsakiInfoData
        ' data.Tables is read without a check, so data itself is dereferenced on the first lookup.
        ' A lookup by name yields Nothing when data has no table of that name, so data needs to
        ' carry every table named below. These names are table names, unlike FindDataSet's
        ' type-name keys.
        result.ShzKomonsakiInfo.Merge(data.Tables("M_CmmKomonsakiInfo"))
        result.ShzBase = New ShzBaseData
        ' Merge(DataTable) copies the rows of the named table into the typed set. If the set has
        ' no table of that name yet, the table is added to its schema, which is the default for
        ' this overload.
        result.ShzBase.Merge(data.Tables("T_ShzBase"))
        result.ShzFhyo2Ippan = New ShzFhyo2IppanData
        result.ShzFhyo2Ippan.Merge(data.Tables("T_ShzFhyo2Ippan"))
        result.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
        result.Shz8perFhyo2Ippan.Merge(data.Tables("T_Shz8perFhyo2Ippan"))
        result.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
        ' The table name keeps the underscore that the property name drops.
        result.Shz8perFhyo22Ippan.Merge(data.Tables("T_Shz8perFhyo2_2Ippan"))
        result.ShzFhyo5Kani = New ShzFhyo5KaniData
        result.ShzFhyo5Kani.Merge(data.Tables("T_ShzFhyo5Kani"))
        result.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
        result.Shz8perFhyo5Kani.Merge(data.Tables("T_Shz8perFhyo5Kani"))
        result.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
        result.Shz8perFhyo52Kani.Merge(data.Tables("T_Shz8perFhyo5_2Kani"))
        result.ShzShinkokushoIppan = New ShzShinkokushoIppanData
        result.ShzShinkokushoIppan.Merge(data.Tables("T_ShzShinkokushoIppan"))
        result.ShzShinkokushoKani = New ShzShinkokushoKaniData
        result.ShzShinkokushoKani.Merge(data.Tables("T_ShzShinkokushoKani"))
        result.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
        result.Shz8perShinkokushoIppan.Merge(data.Tables("T_Shz8perShinkokushoIppan"))
        result.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
        result.Shz8perShinkokushoKani.Merge(data.Tables("T_Shz8perShinkokushoKani"))
        result.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
        result.ShzKanpuShiireKingaku.Merge(data.Tables("T_ShzKanpuShiireKingaku"))
        result.ShzJigyoKazei = New ShzJigyoKazeiData
        result.ShzJigyoKazei.Merge(data.Tables("T_ShzJigyoKazei"))
        result.ShzNogyoKazei = New ShzNogyoKazeiData
        result.ShzNogyoKazei.Merge(data.Tables("T_ShzNogyoKazei"))
        result.ShzFudosanKazei = New ShzFudosanKazeiData
        result.ShzFudosanKazei.Merge(data.Tables("T_ShzFudosanKazei"))
        result.ShzKazeiUriage = New ShzKazeiUriageData
        result.ShzKazeiUriage.Merge(data.Tables("T_ShzKazeiUriage"))
        result.ShzKazeiShiire = New ShzKazeiShiireData
        result.ShzKazeiShiire.Merge(data.Tables("T_ShzKazeiShiire"))
        result.ShzShiireKojo = New ShzShiireKojoData
        result.ShzShiireKojo.Merge(data.Tables("T_ShzShiireKojo"))
        result.ShzShiireKojoHojin = New ShzShiireKojoHojinData
        result.ShzShiireKojoHojin.Merge(data.Tables("T_ShzShiireKojoHojin"))
        result.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
        result.Shz8perFhyo1Ippan.Merge(data.Tables("T_Shz8perFhyo1Ippan"))
        result.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
        result.Shz8perFhyo4Kani.Merge(data.Tables("T_Shz8perFhyo4Kani"))
        result.Shz8perJigyoKazei = New Shz8perJigyoKazeiData
        result.Shz8perJigyoKazei.Merge(data.Tables("T_Shz8perJigyoKazei"))
        result.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
        result.Shz8perNogyoKazei.Merge(data.Tables("T_Shz8perNogyoKazei"))
        result.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
        result.Shz8perFudosanKazei.Merge(data.Tables("T_Shz8perFudosanKazei"))
        result.Shz8perKazeiUriage = New Shz8perKazeiUriageData
        result.Shz8perKazeiUriage.Merge(data.Tables("T_Shz8perKazeiUriage"))
        result.Shz8perKazeiShiire = New Shz8perKazeiShiireData
        result.Shz8perKazeiShiire.Merge(data.Tables("T_Shz8perKazeiShiire"))
        result.Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
        ' The 6Shu tables are read last, matching their place in GetAllDataSet.
        result.Shz6ShuFhyo5Kani.Merge(data.Tables("T_Shz6ShuFhyo5Kani"))
        result.Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
        result.Shz6ShuFhyo52Kani.Merge(data.Tables("T_Shz6ShuFhyo5_2Kani"))
        result.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
        result.Shz6ShuShinkokushoKani.Merge(data.Tables("T_Shz6ShuShinkokushoKani"))

        ' For example, with ds = A.GetAllDataSet(), A.MergeToShz6ShuYoshikiSelectResultData(ds)
        ' returns B. B.ShzBase then holds the rows of ds's "T_ShzBase" table, provided the
        ' ShzBaseData set names its table that way.
        Return result

    End Function

    ''' <summary>
    ''' 管理している複数のDataSetのリソースを開放する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose()

        ' Each field is checked for Nothing before Dispose is called, so an instance with only
        ' some properties set, or none, can still be disposed. The fields keep their references
        ' afterwards, so the getters and FindDataSet still return the disposed sets.
        If (Not m_ShzKomonsakiInfo Is Nothing) Then
            m_ShzKomonsakiInfo.Dispose()
        End If
        If (Not m_ShzBase Is Nothing) Then
            m_ShzBase.Dispose()
        End If
        If (Not m_ShzFhyo2Ippan Is Nothing) Then
            m_ShzFhyo2Ippan.Dispose()
        End If
        If (Not m_Shz8perFhyo2Ippan Is Nothing) Then
            m_Shz8perFhyo2Ippan.Dispose()
        End If
        If (Not m_Shz8perFhyo22Ippan Is Nothing) Then
            m_Shz8perFhyo22Ippan.Dispose()
        End If
        If (Not m_ShzFhyo5Kani Is Nothing) Then
            m_ShzFhyo5Kani.Dispose()
        End If
        If (Not m_Shz8perFhyo5Kani Is Nothing) Then
            m_Shz8perFhyo5Kani.Dispose()
        End If
        If (Not m_Shz8perFhyo52Kani Is Nothing) Then
            m_Shz8perFhyo52Kani.Dispose()
        End If
        If (Not m_ShzShinkokushoIppan Is Nothing) Then
            m_ShzShinkokushoIppan.Dispose()
        End If
        If (Not m_ShzShinkokushoKani Is Nothing) Then
            m_ShzShinkokushoKani.Dispose()
        End If
        If (Not m_Shz8perShinkokushoIppan Is Nothing) Then
            m_Shz8perShinkokushoIppan.Dispose()
        End If
        If (Not m_Shz8perShinkokushoKani Is Nothing) Then
            m_Shz8perShinkokushoKani.Dispose()
        End If
        If (Not m_ShzKanpuShiireKingaku Is Nothing) Then
            m_ShzKanpuShiireKingaku.Dispose()
        End If
        If (Not m_ShzJigyoKazei Is Nothing) Then
            m_ShzJigyoKazei.Dispose()
        End If
        If (Not m_ShzNogyoKazei Is Nothing) Then
            m_ShzNogyoKazei.Dispose()
        End If
        If (Not m_ShzFudosanKazei Is Nothing) Then
            m_ShzFudosanKazei.Dispose()
        End If
        If (Not m_ShzKazeiUriage Is Nothing) Then
            m_ShzKazeiUriage.Dispose()
        End If
        If (Not m_ShzKazeiShiire Is Nothing) Then
            m_ShzKazeiShiire.Dispose()
        End If
        If (Not m_ShzShiireKojo Is Nothing) Then
            m_ShzShiireKojo.Dispose()
        End If
        If (Not m_ShzShiireKojoHojin Is Nothing) Then
            m_ShzShiireKojoHojin.Dispose()
        End If
        If (Not m_Shz8perFhyo1Ippan Is Nothing) Then
            m_Shz8perFhyo1Ippan.Dispose()
        End If
        If (Not m_Shz8perFhyo4Kani Is Nothing) Then
            m_Shz8perFhyo4Kani.Dispose()
        End If
        If (Not m_Shz8perJigyoKazei Is Nothing) Then
            m_Shz8perJigyoKazei.Dispose()
        End If
        If (Not m_Shz8perNogyoKazei Is Nothing) Then
            m_Shz8perNogyoKazei.Dispose()
        End If
        If (Not m_Shz8perFudosanKazei Is Nothing) Then
            m_Shz8perFudosanKazei.Dispose()
        End If
        If (Not m_Shz8perKazeiUriage Is Nothing) Then
            m_Shz8perKazeiUriage.Dispose()
        End If
        If (Not m_Shz8perKazeiShiire Is Nothing) Then
            m_Shz8perKazeiShiire.Dispose()
        End If
        If (Not m_Shz6ShuFhyo5Kani Is Nothing) Then
            m_Shz6ShuFhyo5Kani.Dispose()
        End If
        If (Not m_Shz6ShuFhyo52Kani Is Nothing) Then
            m_Shz6ShuFhyo52Kani.Dispose()
        End If
        ' Only the fields of this instance are released here. A DataSet returned by GetAllDataSet,
        ' or an instance returned by MergeToShz6ShuYoshikiSelectResultData, is not held in these
        ' fields and must be disposed by whoever received it.
        If (Not m_Shz6ShuShinkokushoKani Is Nothing) Then
            m_Shz6ShuShinkokushoKani.Dispose()
        End If

    End Sub

#End Region

End Class
