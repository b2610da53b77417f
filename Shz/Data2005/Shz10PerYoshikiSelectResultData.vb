' Gathers the consumption-tax record sets from a form-selection query into one result object, with
' one typed data set in each of 59 slots. Callers fill or read the slots through properties.
' FindDataSet picks a slot by the simple name of its type. GetAllDataSet copies every slot's
' tables into one combined DataSet, and MergeToShz10PerYoshikiSelectResultData rebuilds a new
' instance from such a set by table name, so the two form a round trip. Dispose releases each slot
' that holds a set. All four methods list the same 59 slots in the same order, so adding a table
' means adding a property and touching all four.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' Slots are kept two ways: 40 have an explicit property over an m_ field, and 19 are
''' auto-implemented Shz10Per properties. Every method below treats the two kinds alike, so a caller
''' does not need to know which kind a slot is.
''' </summary>
Public Class Shz10PerYoshikiSelectResultData
    Inherits ResultData

#Region " プロパティ "

    ''' <summary>
    ''' 顧問先情報マスタ
    ''' </summary>
    Private m_ShzKomonsakiInfo As ShzKomonsakiInfoData
    ''' <summary>
    ''' 消費税Baseテーブル
    ''' </summary>
    Private m_ShzBase As ShzBaseData

    ''' <summary>
    ''' 消費税第二表Ippanテーブル
    ''' </summary>
    Private m_ShzFhyo2Ippan As ShzFhyo2IppanData
    ''' <summary>
    ''' 旧８％消費税第二表Ippanテーブル
    ''' </summary>
    Private m_Shz8perFhyo2Ippan As Shz8perFhyo2IppanData
    ''' <summary>
    ''' 旧８％消費税第二表2_Ippanテーブル
    ''' </summary>
    Private m_Shz8perFhyo22Ippan As Shz8perFhyo2_2IppanData
    ''' <summary>
    ''' 消費税第五表Kaniテーブル
    ''' </summary>
    Private m_ShzFhyo5Kani As ShzFhyo5KaniData
    ''' <summary>
    ''' 旧８％消費税第五表Kaniテーブル
    ''' </summary>
    Private m_Shz8perFhyo5Kani As Shz8perFhyo5KaniData
    ''' <summary>
    ''' 旧８％消費税第５の２表Kaniテーブル
    ''' </summary>
    Private m_Shz8perFhyo52Kani As Shz8perFhyo5_2KaniData
    ''' <summary>
    ''' 消費税申告書Ippanテーブル
    ''' </summary>
    Private m_ShzShinkokushoIppan As ShzShinkokushoIppanData
    ''' <summary>
    ''' 消費税_申告書Kaniテーブル
    ''' </summary>
    Private m_ShzShinkokushoKani As ShzShinkokushoKaniData
    ''' <summary>
    ''' 旧８％消費税申告書Ippanテーブル
    ''' </summary>
    Private m_Shz8perShinkokushoIppan As Shz8perShinkokushoIppanData
    ''' <summary>
    ''' 旧８％消費税申告書Kaniテーブル
    ''' </summary>
    Private m_Shz8perShinkokushoKani As Shz8perShinkokushoKaniData
    ''' <summary>
    ''' 消費税還付仕入金額テーブル
    ''' </summary>
    Private m_ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData
    ''' <summary>
    ''' 消費税事業別課税Kaniテーブル
    ''' </summary>
    Private m_ShzJigyoKazei As ShzJigyoKazeiData
    ''' <summary>
    ''' 消費税農業別課税Kaniテーブル
    ''' </summary>
    Private m_ShzNogyoKazei As ShzNogyoKazeiData
    ''' <summary>
    ''' 消費税不動産業別課税Kaniテーブル
    ''' </summary>
    Private m_ShzFudosanKazei As ShzFudosanKazeiData
    ''' <summary>
    ''' 消費税課税売上Kaniテーブル
    ''' </summary>
    Private m_ShzKazeiUriage As ShzKazeiUriageData
    ''' <summary>
    ''' 消費税課税仕入Kaniテーブル
    ''' </summary>
    Private m_ShzKazeiShiire As ShzKazeiShiireData
    ''' <summary>
    ''' 消費税仕入控除テーブル
    ''' </summary>
    Private m_ShzShiireKojo As ShzShiireKojoData
    ''' <summary>
    ''' 消費税仕入控除法人テーブル
    ''' </summary>
    Private m_ShzShiireKojoHojin As ShzShiireKojoHojinData
    ''' <summary>
    ''' 旧８％消費税第１表Ippanテーブル
    ''' </summary>
    Private m_Shz8perFhyo1Ippan As Shz8perFhyo1IppanData
    ''' <summary>
    ''' 旧８％消費税第４表Kaniテーブル
    ''' </summary>
    Private m_Shz8perFhyo4Kani As Shz8perFhyo4KaniData
    ''' <summary>
    ''' 旧８％消費税事業別課税Kaniテーブル
    ''' </summary>
    Private m_Shz8perJigyoKazei As Shz8perJigyoKazeiData
    ''' <summary>
    ''' 旧８％消費税農業別課税Kaniテーブル
    ''' </summary>
    Private m_Shz8perNogyoKazei As Shz8perNogyoKazeiData
    ''' <summary>
    ''' 旧８％消費税不動産業別課税Kaniテーブル
    ''' </summary>
    Private m_Shz8perFudosanKazei As Shz8perFudosanKazeiData
    ''' <summary>
    ''' 旧８％消費税課税売上Kaniテーブル
    ''' </summary>
    Private m_Shz8perKazeiUriage As Shz8perKazeiUriageData
    ''' <summary>
    ''' 旧８％消費税課税仕入Kaniテーブル
    ''' </summary>
    Private m_Shz8perKazeiShiire As Shz8perKazeiShiireData

    ''' <summary>
    ''' ６種対応消費税第５表Kaniテーブル
    ''' </summary>
    Private m_Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData
    ''' <summary>
    ''' ６種対応消費税第５の２表Kaniテーブル
    ''' </summary>
    Private m_Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData
    ''' <summary>
    ''' ６種対応消費税申告書Kaniテーブル
    ''' </summary>
    Private m_Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData

    ''' <summary>
    ''' 消費税申告書（一般分）レコードテーブル
    ''' </summary>
    Private m_ShzV272ShinkokushoIppan As ShzV272ShinkokushoIppanData
    ''' <summary>
    ''' 消費税第２表（一般分）レコードテーブル
    ''' </summary>
    Private m_ShzV272Fhyo2Ippan As ShzV272Fhyo2IppanData
    ''' <summary>
    ''' 消費税第２表＿２（一般分）レコードテーブル
    ''' </summary>
    Private m_ShzV272Fhyo22Ippan As ShzV272Fhyo2_2IppanData
    ''' <summary>
    ''' 消費税第１表（新：一般分）レコードテーブル
    ''' </summary>
    Private m_ShzV272Fhyo1Ippan As ShzV272Fhyo1IppanData
    ''' <summary>
    ''' 消費税事業別課税レコードテーブル
    ''' </summary>
    Private m_ShzV272JigyoKazei As ShzV272JigyoKazeiData
    ''' <summary>
    ''' 消費税農業別課税レコードテーブル
    ''' </summary>
    Private m_ShzV272NogyoKazei As ShzV272NogyoKazeiData
    ''' <summary>
    ''' 消費税不動産別課税レコードテーブル
    ''' </summary>
    Private m_ShzV272FudosanKazei As ShzV272FudosanKazeiData
    ''' <summary>
    ''' 消費税課税売上レコードテーブル
    ''' </summary>
    Private m_ShzV272KazeiUriage As ShzV272KazeiUriageData
    ''' <summary>
    ''' 消費税課税仕入レコードテーブル
    ''' </summary>
    Private m_ShzV272KazeiShiire As ShzV272KazeiShiireData
    ''' <summary>
    ''' 消費税特定課税仕入レコードテーブル
    ''' </summary>
    Private m_ShzV272TokuKazeiShiire As ShzV272TokuKazeiShiireData

    ''' <summary>
    ''' Each explicit property below is a plain get and set over its m_ field, with no checks and no
    ''' copying. Assigning a set makes this object share that same instance with the caller.
    ''' Assigning Nothing empties the slot: FindDataSet then returns Nothing for it and Dispose
    ''' skips it.
    ''' </summary>
    Public Property ShzKomonsakiInfo As ShzKomonsakiInfoData
        Get
            ' The getter returns the held object itself, so rows changed through it are what
            ' FindDataSet, GetAllDataSet and Dispose later see.
            Return m_ShzKomonsakiInfo
        End Get
        Set(value As ShzKomonsakiInfoData)
            ' Replacing a set here does not dispose the one it replaces. Only Dispose releases
            ' sets, and only the ones held when it runs.
            m_ShzKomonsakiInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The same slot is named differently by different methods. FindDataSet finds it under the key
    ''' "ShzBaseData", while MergeToShz10PerYoshikiSelectResultData fills it from the table
    ''' "T_ShzBase".
    ''' </summary>
    Public Property ShzBase As ShzBaseData
        Get
            Return m_ShzBase
        End Get
        Set(value As ShzBaseData)
            m_ShzBase = value
        End Set
    End Property

    ''' <summary>
    ''' The general Fhyo, Shinkokusho and Kazei slots, the 8per slots and the 6Shu slots each have
    ''' one matching Case in FindDataSet, one Merge in GetAllDataSet, one create-and-merge pair in
    ''' MergeToShz10PerYoshikiSelectResultData and one guarded Dispose.
    ''' </summary>
    Public Property ShzFhyo2Ippan As ShzFhyo2IppanData
        Get
            Return m_ShzFhyo2Ippan
        End Get
        Set(value As ShzFhyo2IppanData)
            m_ShzFhyo2Ippan = value
        End Set
    End Property

    Public Property Shz8perFhyo2Ippan As Shz8perFhyo2IppanData
        Get
            Return m_Shz8perFhyo2Ippan
        End Get
        Set(value As Shz8perFhyo2IppanData)
            m_Shz8perFhyo2Ippan = value
        End Set
    End Property

    ''' <summary>
    ''' The property and field names drop the underscore that the type name Shz8perFhyo2_2IppanData
    ''' keeps. So the FindDataSet key is "Shz8perFhyo2_2IppanData" and the table merged in is
    ''' "T_Shz8perFhyo2_2Ippan". Search by type name, not property name, when tracing this slot. The
    ''' 5_2 and 2_2 slots further down follow the same pattern.
    ''' </summary>
    Public Property Shz8perFhyo22Ippan As Shz8perFhyo2_2IppanData
        Get
            Return m_Shz8perFhyo22Ippan
        End Get
        Set(value As Shz8perFhyo2_2IppanData)
            m_Shz8perFhyo22Ippan = value
        End Set
    End Property

    Public Property ShzFhyo5Kani As ShzFhyo5KaniData
        Get
            Return m_ShzFhyo5Kani
        End Get
        Set(value As ShzFhyo5KaniData)
            m_ShzFhyo5Kani = value
        End Set
    End Property

    Public Property Shz8perFhyo5Kani As Shz8perFhyo5KaniData
        Get
            Return m_Shz8perFhyo5Kani
        End Get
        Set(value As Shz8perFhyo5KaniData)
            m_Shz8perFhyo5Kani = value
        End Set
    End Property

    Public Property Shz8perFhyo52Kani As Shz8perFhyo5_2KaniData
        Get
            Return m_Shz8perFhyo52Kani
        End Get
        Set(value As Shz8perFhyo5_2KaniData)
            m_Shz8perFhyo52Kani = value
        End Set
    End Property

    ''' <summary>
    ''' The Shinkokusho slots come in general and 8per pairs, each of both kinds, and each pair has
    ''' its own separate slots. Reading one never touches the other.
    ''' </summary>
    Public Property ShzShinkokushoIppan As ShzShinkokushoIppanData
        Get
            Return m_ShzShinkokushoIppan
        End Get
        Set(value As ShzShinkokushoIppanData)
            m_ShzShinkokushoIppan = value
        End Set
    End Property

    Public Property ShzShinkokushoKani As ShzShinkokushoKaniData
        Get
            Return m_ShzShinkokushoKani
        End Get
        Set(value As ShzShinkokushoKaniData)
            m_ShzShinkokushoKani = value
        End Set
    End Property

    Public Property Shz8perShinkokushoIppan As Shz8perShinkokushoIppanData
        Get
            Return m_Shz8perShinkokushoIppan
        End Get
        Set(value As Shz8perShinkokushoIppanData)
            m_Shz8perShinkokushoIppan = value
        End Set
    End Property

    Public Property Shz8perShinkokushoKani As Shz8perShinkokushoKaniData
        Get
            Return m_Shz8perShinkokushoKani
        End Get
        Set(value As Shz8perShinkokushoKaniData)
            m_Shz8perShinkokushoKani = value
        End Set
    End Property

    Public Property ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData
        Get
            Return m_ShzKanpuShiireKingaku
        End Get
        Set(value As ShzKanpuShiireKingakuData)
            m_ShzKanpuShiireKingaku = value
        End Set
    End Property

    ''' <summary>
    ''' The Jigyo, Nogyo, Fudosan, KazeiUriage and KazeiShiire group appears again with the 8per,
    ''' V272 and Shz10Per prefixes. Each prefix has its own type, its own table and its own slot.
    ''' </summary>
    Public Property ShzJigyoKazei As ShzJigyoKazeiData
        Get
            Return m_ShzJigyoKazei
        End Get
        Set(value As ShzJigyoKazeiData)
            m_ShzJigyoKazei = value
        End Set
    End Property

    Public Property ShzNogyoKazei As ShzNogyoKazeiData
        Get
            Return m_ShzNogyoKazei
        End Get
        Set(value As ShzNogyoKazeiData)
            m_ShzNogyoKazei = value
        End Set
    End Property

    Public Property ShzFudosanKazei As ShzFudosanKazeiData
        Get
            Return m_ShzFudosanKazei
        End Get
        Set(value As ShzFudosanKazeiData)
            m_ShzFudosanKazei = value
        End Set
    End Property

    Public Property ShzKazeiUriage As ShzKazeiUriageData
        Get
            Return m_ShzKazeiUriage
        End Get
        Set(value As ShzKazeiUriageData)
            m_ShzKazeiUriage = value
        End Set
    End Property

    Public Property ShzKazeiShiire As ShzKazeiShiireData
        Get
            Return m_ShzKazeiShiire
        End Get
        Set(value As ShzKazeiShiireData)
            m_ShzKazeiShiire = value
        End Set
    End Property

    Public Property ShzShiireKojo As ShzShiireKojoData
        Get
            Return m_ShzShiireKojo
        End Get
        Set(value As ShzShiireKojoData)
            m_ShzShiireKojo = value
        End Set
    End Property

    Public Property ShzShiireKojoHojin As ShzShiireKojoHojinData
        Get
            Return m_ShzShiireKojoHojin
        End Get
        Set(value As ShzShiireKojoHojinData)
            m_ShzShiireKojoHojin = value
        End Set
    End Property

    ''' <summary>
    ''' The 8per Fhyo1 and Fhyo4 slots sit after the ShiireKojo slots in every list. A new slot
    ''' should be added at the same relative place in all four methods, which keeps the lists easy
    ''' to compare.
    ''' </summary>
    Public Property Shz8perFhyo1Ippan As Shz8perFhyo1IppanData
        Get
            Return m_Shz8perFhyo1Ippan
        End Get
        Set(value As Shz8perFhyo1IppanData)
            m_Shz8perFhyo1Ippan = value
        End Set
    End Property

    Public Property Shz8perFhyo4Kani As Shz8perFhyo4KaniData
        Get
            Return m_Shz8perFhyo4Kani
        End Get
        Set(value As Shz8perFhyo4KaniData)
            m_Shz8perFhyo4Kani = value
        End Set
    End Property

    Public Property Shz8perJigyoKazei As Shz8perJigyoKazeiData
        Get
            Return m_Shz8perJigyoKazei
        End Get
        Set(value As Shz8perJigyoKazeiData)
            m_Shz8perJigyoKazei = value
        End Set
    End Property

    Public Property Shz8perNogyoKazei As Shz8perNogyoKazeiData
        Get
            Return m_Shz8perNogyoKazei
        End Get
        Set(value As Shz8perNogyoKazeiData)
            m_Shz8perNogyoKazei = value
        End Set
    End Property

    Public Property Shz8perFudosanKazei As Shz8perFudosanKazeiData
        Get
            Return m_Shz8perFudosanKazei
        End Get
        Set(value As Shz8perFudosanKazeiData)
            m_Shz8perFudosanKazei = value
        End Set
    End Property

    Public Property Shz8perKazeiUriage As Shz8perKazeiUriageData
        Get
            Return m_Shz8perKazeiUriage
        End Get
        Set(value As Shz8perKazeiUriageData)
            m_Shz8perKazeiUriage = value
        End Set
    End Property

    Public Property Shz8perKazeiShiire As Shz8perKazeiShiireData
        Get
            Return m_Shz8perKazeiShiire
        End Get
        Set(value As Shz8perKazeiShiireData)
            m_Shz8perKazeiShiire = value
        End Set
    End Property

    ''' <summary>
    ''' The three 6Shu slots hold Kani-side sets. In every method they close the first block of 30
    ''' slots, which comes before the V272 group.
    ''' </summary>
    Public Property Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData
        Get
            Return m_Shz6ShuFhyo5Kani
        End Get
        Set(value As Shz6ShuFhyo5KaniData)
            m_Shz6ShuFhyo5Kani = value
        End Set
    End Property

    Public Property Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData
        Get
            Return m_Shz6ShuFhyo52Kani
        End Get
        Set(value As Shz6ShuFhyo5_2KaniData)
            m_Shz6ShuFhyo52Kani = value
        End Set
    End Property

    Public Property Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData
        Get
            Return m_Shz6ShuShinkokushoKani
        End Get
        Set(value As Shz6ShuShinkokushoKaniData)
            m_Shz6ShuShinkokushoKani = value
        End Set
    End Property

    ''' <summary>
    ''' The ten ShzV272 slots from here on form their own block. Every method handles them together,
    ''' between the 6Shu slots and the auto-implemented Shz10Per slots.
    ''' </summary>
    Public Property ShzV272ShinkokushoIppan As ShzV272ShinkokushoIppanData
        Get
            Return m_ShzV272ShinkokushoIppan
        End Get
        Set(value As ShzV272ShinkokushoIppanData)
            m_ShzV272ShinkokushoIppan = value
        End Set
    End Property

    Public Property ShzV272Fhyo2Ippan As ShzV272Fhyo2IppanData
        Get
            Return m_ShzV272Fhyo2Ippan
        End Get
        Set(value As ShzV272Fhyo2IppanData)
            m_ShzV272Fhyo2Ippan = value
        End Set
    End Property

    Public Property ShzV272Fhyo22Ippan As ShzV272Fhyo2_2IppanData
        Get
            Return m_ShzV272Fhyo22Ippan
        End Get
        Set(value As ShzV272Fhyo2_2IppanData)
            m_ShzV272Fhyo22Ippan = value
        End Set
    End Property

    Public Property ShzV272Fhyo1Ippan As ShzV272Fhyo1IppanData
        Get
            Return m_ShzV272Fhyo1Ippan
        End Get
        Set(value As ShzV272Fhyo1IppanData)
            m_ShzV272Fhyo1Ippan = value
        End Set
    End Property

    Public Property ShzV272JigyoKazei As ShzV272JigyoKazeiData
        Get
            Return m_ShzV272JigyoKazei
        End Get
        Set(value As ShzV272JigyoKazeiData)
            m_ShzV272JigyoKazei = value
        End Set
    End Property

    Public Property ShzV272NogyoKazei As ShzV272NogyoKazeiData
        Get
            Return m_ShzV272NogyoKazei
        End Get
        Set(value As ShzV272NogyoKazeiData)
            m_ShzV272NogyoKazei = value
        End Set
    End Property

    Public Property ShzV272FudosanKazei As ShzV272FudosanKazeiData
        Get
            Return m_ShzV272FudosanKazei
        End Get
        Set(value As ShzV272FudosanKazeiData)
            m_ShzV272FudosanKazei = value
        End Set
    End Property

    Public Property ShzV272KazeiUriage As ShzV272KazeiUriageData
        Get
            Return m_ShzV272KazeiUriage
        End Get
        Set(value As ShzV272KazeiUriageData)
            m_ShzV272KazeiUriage = value
        End Set
    End Property

    Public Property ShzV272KazeiShiire As ShzV272KazeiShiireData
        Get
            Return m_ShzV272KazeiShiire
        End Get
        Set(value As ShzV272KazeiShiireData)
            m_ShzV272KazeiShiire = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last slot with an explicit backing field. The Shz10Per slots after it are
    ''' auto-implemented, so the methods reach them through the property rather than an m_ field,
    ''' with the same effect.
    ''' </summary>
    Public Property ShzV272TokuKazeiShiire As ShzV272TokuKazeiShiireData
        Get
            Return m_ShzV272TokuKazeiShiire
        End Get
        Set(value As ShzV272TokuKazeiShiireData)
            m_ShzV272TokuKazeiShiire = value
        End Set
    End Property


    ''' <summary>
    ''' 消費税申告書（一般分）
    ''' </summary>
    Public Property Shz10PerShinkokushoIppan As Shz10PerShinkokushoIppanData
    ''' <summary>
    ''' 消費税第１表＿１（一般分）
    ''' </summary>
    Public Property Shz10PerFhyo1_1Ippan As Shz10PerFhyo1_1IppanData
    ''' <summary>
    ''' 消費税第１表＿２（一般分）
    ''' </summary>
    Public Property Shz10PerFhyo1_2Ippan As Shz10PerFhyo1_2IppanData
    ''' <summary>
    ''' 消費税第２表＿１（一般分）
    ''' </summary>
    Public Property Shz10PerFhyo2_1Ippan As Shz10PerFhyo2_1IppanData
    ''' <summary>
    ''' 消費税第２表＿２（一般分）
    ''' </summary>
    Public Property Shz10PerFhyo2_2Ippan As Shz10PerFhyo2_2IppanData
    ''' <summary>
    ''' 消費税課税標準額
    ''' </summary>
    Public Property Shz10PerKazeihyojun As Shz10PerKazeihyojunData
    ''' <summary>
    ''' 消費税_申告書（簡易）
    ''' </summary>
    Public Property Shz10PerShinkokushoKani As Shz10PerShinkokushoKaniData
    ''' <summary>
    ''' 消費税_第４表＿１（簡易）
    ''' </summary>
    Public Property Shz10PerFhyo4_1Kani As Shz10PerFhyo4_1KaniData
    ''' <summary>
    ''' 消費税_第４表＿２（簡易）
    ''' </summary>
    Public Property Shz10PerFhyo4_2Kani As Shz10PerFhyo4_2KaniData
    ''' <summary>
    ''' 消費税第５表＿１（簡易）
    ''' </summary>
    Public Property Shz10PerFhyo5_1Kani As Shz10PerFhyo5_1KaniData
    ''' <summary>
    ''' 消費税_第５表＿２（簡易）
    ''' </summary>
    Public Property Shz10PerFhyo5_2Kani As Shz10PerFhyo5_2KaniData
    ''' <summary>
    ''' 消費税_作成年度別課税仕入れ　特例計算入力
    ''' </summary>
    Public Property Shz10PerT05x01x As Shz10PerT05x01xData
    ''' <summary>
    ''' 消費税_作成年度別課税仕入れ　原則計算入力
    ''' </summary>
    Public Property Shz10PerT05x02x As Shz10PerT05x02xData
    ''' <summary>
    ''' 消費税_仮払税額・控除過大調整額　入力
    ''' </summary>
    Public Property Shz10PerT05x03x As Shz10PerT05x03xData
    ''' <summary>
    ''' 消費税_事業別課税
    ''' </summary>
    Public Property Shz10PerKazeiJigyo As Shz10PerKazeiJigyoData = Nothing
    ''' <summary>
    ''' 消費税_農業別課税
    ''' </summary>
    Public Property Shz10PerKazeiNogyo As Shz10PerKazeiNogyoData = Nothing
    ''' <summary>
    ''' 消費税_不動産業別課税
    ''' </summary>
    Public Property Shz10PerKazeiFudosan As Shz10PerKazeiFudosanData = Nothing
    ''' <summary>
    ''' 消費税_課税売上
    ''' </summary>
    Public Property Shz10PerKazeiUriage As Shz10PerKazeiUriageData = Nothing
    ''' <summary>
    ''' 消費税_課税仕入れ
    ''' </summary>
    Public Property Shz10PerKazeiShiire As Shz10PerKazeiShiireData = Nothing

#End Region

    ''' <summary>
    ''' Returns the held set whose type's simple name equals typeDataSetId, so generic code can
    ''' choose a slot from a string. The keys come from NameOf, so they follow type renames at
    ''' compile time and carry no namespace. "ShzBaseData" returns the ShzBase slot, but a table
    ''' name such as "T_ShzBase" or a namespace-qualified type name falls through to Case Else and
    ''' gives Nothing. An empty slot also gives Nothing, so the result alone cannot tell an unknown
    ''' id from an unfilled slot.
    ''' </summary>
    Public Function FindDataSet(ByVal typeDataSetId As String) As System.Data.DataSet
        ' Each Case returns at once. The keys are distinct type names, so at most one Case can
        ' match, and the order of the cases does not change the result.
        Select Case typeDataSetId
            Case NameOf(ShzKomonsakiInfoData) : Return m_ShzKomonsakiInfo
            Case NameOf(ShzBaseData) : Return m_ShzBase
            Case NameOf(ShzFhyo2IppanData) : Return m_ShzFhyo2Ippan
            Case NameOf(Shz8perFhyo2IppanData) : Return m_Shz8perFhyo2Ippan
            ' Here the key and the field are spelled differently: "Shz8perFhyo2_2IppanData" maps
            ' to m_Shz8perFhyo22Ippan.
            Case NameOf(Shz8perFhyo2_2IppanData) : Return m_Shz8perFhyo22Ippan
            Case NameOf(ShzFhyo5KaniData) : Return m_ShzFhyo5Kani
            Case NameOf(Shz8perFhyo5KaniData) : Return m_Shz8perFhyo5Kani
            Case NameOf(Shz8perFhyo5_2KaniData) : Return m_Shz8perFhyo52Kani
            Case NameOf(ShzShinkokushoIppanData) : Return m_ShzShinkokushoIppan
            Case NameOf(ShzShinkokushoKaniData) : Return m_ShzShinkokushoKani
            Case NameOf(Shz8perShinkokushoIppanData) : Return m_Shz8perShinkokushoIppan
            Case NameOf(Shz8perShinkokushoKaniData) : Return m_Shz8perShinkokushoKani
            Case NameOf(ShzKanpuShiireKingakuData) : Return m_ShzKanpuShiireKingaku
            Case NameOf(ShzJigyoKazeiData) : Return m_ShzJigyoKazei
            Case NameOf(ShzNogyoKazeiData) : Return m_ShzNogyoKazei
            Case NameOf(ShzFudosanKazeiData) : Return m_ShzFudosanKazei
            Case NameOf(ShzKazeiUriageData) : Return m_ShzKazeiUriage
            Case NameOf(ShzKazeiShiireData) : Return m_ShzKazeiShiire
            Case NameOf(ShzShiireKojoData) : Return m_ShzShiireKojo
            Case NameOf(ShzShiireKojoHojinData) : Return m_ShzShiireKojoHojin
            Case NameOf(Shz8perFhyo1IppanData) : Return m_Shz8perFhyo1Ippan
            Case NameOf(Shz8perFhyo4KaniData) : Return m_Shz8perFhyo4Kani
            Case NameOf(Shz8perJigyoKazeiData) : Return m_Shz8perJigyoKazei
            Case NameOf(Shz8perNogyoKazeiData) : Return m_Shz8perNogyoKazei
            Case NameOf(Shz8perFudosanKazeiData) : Return m_Shz8perFudosanKazei
            Case NameOf(Shz8perKazeiUriageData) : Return m_Shz8perKazeiUriage
            Case NameOf(Shz8perKazeiShiireData) : Return m_Shz8perKazeiShiire
            Case NameOf(Shz6ShuFhyo5KaniData) : Return m_Shz6ShuFhyo5Kani
            Case NameOf(Shz6ShuFhyo5_2KaniData) : Return m_Shz6ShuFhyo52Kani
            Case NameOf(Shz6ShuShinkokushoKaniData) : Return m_Shz6ShuShinkokushoKani
            Case NameOf(ShzV272ShinkokushoIppanData) : Return m_ShzV272ShinkokushoIppan
            Case NameOf(ShzV272Fhyo2IppanData) : Return m_ShzV272Fhyo2Ippan
            Case NameOf(ShzV272Fhyo2_2IppanData) : Return m_ShzV272Fhyo22Ippan
            Case NameOf(ShzV272Fhyo1IppanData) : Return m_ShzV272Fhyo1Ippan
            Case NameOf(ShzV272JigyoKazeiData) : Return m_ShzV272JigyoKazei
            Case NameOf(ShzV272NogyoKazeiData) : Return m_ShzV272NogyoKazei
            Case NameOf(ShzV272FudosanKazeiData) : Return m_ShzV272FudosanKazei
            Case NameOf(ShzV272KazeiUriageData) : Return m_ShzV272KazeiUriage
            Case NameOf(ShzV272KazeiShiireData) : Return m_ShzV272KazeiShiire
            Case NameOf(ShzV272TokuKazeiShiireData) : Return m_ShzV272TokuKazeiShiire
            ' From here on the cases return the auto-implemented Shz10Per properties. Each can
            ' still be reached by its type name, just like the fields above.
            Case NameOf(Shz10PerShinkokushoIppanData) : Return Shz10PerShinkokushoIppan
            Case NameOf(Shz10PerFhyo1_1IppanData) : Return Shz10PerFhyo1_1Ippan
            Case NameOf(Shz10PerFhyo1_2IppanData) : Return Shz10PerFhyo1_2Ippan
            Case NameOf(Shz10PerFhyo2_1IppanData) : Return Shz10PerFhyo2_1Ippan
            Case NameOf(Shz10PerFhyo2_2IppanData) : Return Shz10PerFhyo2_2Ippan
            Case NameOf(Shz10PerKazeihyojunData) : Return Shz10PerKazeihyojun
            Case NameOf(Shz10PerShinkokushoKaniData) : Return Shz10PerShinkokushoKani
            Case NameOf(Shz10PerFhyo4_1KaniData) : Return Shz10PerFhyo4_1Kani
            Case NameOf(Shz10PerFhyo4_2KaniData) : Return Shz10PerFhyo4_2Kani
            Case NameOf(Shz10PerFhyo5_1KaniData) : Return Shz10PerFhyo5_1Kani
            Case NameOf(Shz10PerFhyo5_2KaniData) : Return Shz10PerFhyo5_2Kani
            Case NameOf(Shz10PerT05x01xData) : Return Shz10PerT05x01x
            Case NameOf(Shz10PerT05x02xData) : Return Shz10PerT05x02x
            Case NameOf(Shz10PerT05x03xData) : Return Shz10PerT05x03x
            Case NameOf(Shz10PerKazeiJigyoData) : Return Shz10PerKazeiJigyo
            Case NameOf(Shz10PerKazeiNogyoData) : Return Shz10PerKazeiNogyo
            Case NameOf(Shz10PerKazeiFudosanData) : Return Shz10PerKazeiFudosan
            Case NameOf(Shz10PerKazeiUriageData) : Return Shz10PerKazeiUriage
            Case NameOf(Shz10PerKazeiShiireData) : Return Shz10PerKazeiShiire

            ' An unknown id ends here with Nothing rather than an exception, so callers need to
            ' check the result before using it.
            Case Else : Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' すべてのテーブルを保持するDataSetを作成して返します
    ''' </summary>
    Public Function GetAllDataSet() As DataSet
        ' A new DataSet receives, through Merge, the tables and rows of each held set. The rows
        ' are copied into the result's own tables, so editing the result leaves the slots
        ' unchanged. Disposing this object later does not dispose the returned set.
        Dim result As New DataSet()

        ' The 59 merges run in the same slot order as FindDataSet and Dispose. Merge joins tables
        ' with the same name into one rather than adding a second. Table names therefore need to
        ' stay distinct across slots, so that splitting the set back by name gives each slot only
        ' its own rows.
        result.Merge(m_ShzKomonsakiInfo)
        result.Merge(m_ShzBase)
        result.Merge(m_ShzFhyo2Ippan)
        result.Merge(m_Shz8perFhyo2Ippan)
        result.Merge(m_Shz8perFhyo22Ippan)
        result.Merge(m_ShzFhyo5Kani)
        result.Merge(m_Shz8perFhyo5Kani)
        result.Merge(m_Shz8perFhyo52Kani)
        result.Merge(m_ShzShinkokushoIppan)
        result.Merge(m_ShzShinkokushoKani)
        result.Merge(m_Shz8perShinkokushoIppan)
        result.Merge(m_Shz8perShinkokushoKani)
        result.Merge(m_ShzKanpuShiireKingaku)
        result.Merge(m_ShzJigyoKazei)
        result.Merge(m_ShzNogyoKazei)
        result.Merge(m_ShzFudosanKazei)
        result.Merge(m_ShzKazeiUriage)
        result.Merge(m_ShzKazeiShiire)
        result.Merge(m_ShzShiireKojo)
        result.Merge(m_ShzShiireKojoHojin)
        result.Merge(m_Shz8perFhyo1Ippan)
        result.Merge(m_Shz8perFhyo4Kani)
        result.Merge(m_Shz8perJigyoKazei)
        result.Merge(m_Shz8perNogyoKazei)
        result.Merge(m_Shz8perFudosanKazei)
        result.Merge(m_Shz8perKazeiUriage)
        result.Merge(m_Shz8perKazeiShiire)
        ' The 6Shu sets close the first block of 30 merges, the ones that come from m_ fields.
        result.Merge(m_Shz6ShuFhyo5Kani)
        result.Merge(m_Shz6ShuFhyo52Kani)
        result.Merge(m_Shz6ShuShinkokushoKani)

        ' The ten V272 sets follow as a block, in the order their fields are declared.
        result.Merge(m_ShzV272ShinkokushoIppan)
        result.Merge(m_ShzV272Fhyo2Ippan)
        result.Merge(m_ShzV272Fhyo22Ippan)
        result.Merge(m_ShzV272Fhyo1Ippan)
        result.Merge(m_ShzV272JigyoKazei)
        result.Merge(m_ShzV272NogyoKazei)
        result.Merge(m_ShzV272FudosanKazei)
        result.Merge(m_ShzV272KazeiUriage)
        result.Merge(m_ShzV272KazeiShiire)
        result.Merge(m_ShzV272TokuKazeiShiire)

        ' The 19 Shz10Per sets are read through their auto-implemented properties and merged in
        ' the same way as the fields above.
        result.Merge(Shz10PerShinkokushoIppan)
        result.Merge(Shz10PerFhyo1_1Ippan)
        result.Merge(Shz10PerFhyo1_2Ippan)
        result.Merge(Shz10PerFhyo2_1Ippan)
        result.Merge(Shz10PerFhyo2_2Ippan)
        result.Merge(Shz10PerKazeihyojun)
        result.Merge(Shz10PerShinkokushoKani)
        result.Merge(Shz10PerFhyo4_1Kani)
        result.Merge(Shz10PerFhyo4_2Kani)
        result.Merge(Shz10PerFhyo5_1Kani)
        result.Merge(Shz10PerFhyo5_2Kani)
        result.Merge(Shz10PerT05x01x)
        result.Merge(Shz10PerT05x02x)
        result.Merge(Shz10PerT05x03x)
        ' The five Shz10Per Kazei sets come last here. Dispose also handles them last, through its
        ' array loop.
        result.Merge(Shz10PerKazeiJigyo)
        result.Merge(Shz10PerKazeiNogyo)
        result.Merge(Shz10PerKazeiFudosan)
        result.Merge(Shz10PerKazeiUriage)
        result.Merge(Shz10PerKazeiShiire)


        ' The combined set holds the tables of every slot under their own names, and
        ' MergeToShz10PerYoshikiSelectResultData looks those names up to split the set back into
        ' slots.
        Return result
    End Function

    ''' <summary>
    ''' 複数のDataSet(Shz10PerYoshikiSelectResultDataで作成されたもの限定)を引数(data)に受け取り、
    ''' マージして、Shz10PerYoshikiSelectResultDataオブジェクトを作成して返します
    ''' </summary>
    Public Function MergeToShz10PerYoshikiSelectResultData(ByVal data As DataSet) As Shz10PerYoshikiSelectResultData

        ' Builds a new instance instead of filling this one, and reads nothing from the current
        ' object, so it can be called on any instance, even an empty one. Each slot gets a newly
        ' created typed set, which then receives the rows of one table looked up by name in data.
        ' For example, the table "T_ShzBase" in data ends up in result.ShzBase, and a table in
        ' data whose name is not listed below is not copied at all.
        Dim result = New Shz10PerYoshikiSelectResultData()

        ' The client-info table is the only one whose name does not follow the pattern of T_ plus
        ' the type name without Data: it is read from "M_CmmKomonsakiInfo". Every other lookup
        ' below follows that pattern.
        result.ShzKomonsakiInfo = New ShzKomonsakiInfoData()
        ' Merging into a new typed set, rather than taking the table object itself, keeps the
        ' typed schema and copies the rows. The result therefore shares no DataTable objects with
        ' data.
        result.ShzKomonsakiInfo.Merge(data.Tables("M_CmmKomonsakiInfo"))

        result.ShzBase = New ShzBaseData()
        result.ShzBase.Merge(data.Tables("T_ShzBase"))

        result.ShzFhyo2Ippan = New ShzFhyo2IppanData()
        result.ShzFhyo2Ippan.Merge(data.Tables("T_ShzFhyo2Ippan"))
        result.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData()
        result.Shz8perFhyo2Ippan.Merge(data.Tables("T_Shz8perFhyo2Ippan"))
        ' As in FindDataSet, the underscore in the type and table names is dropped only from the
        ' property name.
        result.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData()
        result.Shz8perFhyo22Ippan.Merge(data.Tables("T_Shz8perFhyo2_2Ippan"))
        result.ShzFhyo5Kani = New ShzFhyo5KaniData()
        result.ShzFhyo5Kani.Merge(data.Tables("T_ShzFhyo5Kani"))
        result.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData()
        result.Shz8perFhyo5Kani.Merge(data.Tables("T_Shz8perFhyo5Kani"))
        result.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData()
        result.Shz8perFhyo52Kani.Merge(data.Tables("T_Shz8perFhyo5_2Kani"))
        result.ShzShinkokushoIppan = New ShzShinkokushoIppanData()
        result.ShzShinkokushoIppan.Merge(data.Tables("T_ShzShinkokushoIppan"))
        result.ShzShinkokushoKani = New ShzShinkokushoKaniData()
        result.ShzShinkokushoKani.Merge(data.Tables("T_ShzShinkokushoKani"))
        result.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData()
        result.Shz8perShinkokushoIppan.Merge(data.Tables("T_Shz8perShinkokushoIppan"))
        result.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData()
        result.Shz8perShinkokushoKani.Merge(data.Tables("T_Shz8perShinkokushoKani"))
        result.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData()
        result.ShzKanpuShiireKingaku.Merge(data.Tables("T_ShzKanpuShiireKingaku"))
        result.ShzJigyoKazei = New ShzJigyoKazeiData()
        result.ShzJigyoKazei.Merge(data.Tables("T_ShzJigyoKazei"))
        result.ShzNogyoKazei = New ShzNogyoKazeiData()
        result.ShzNogyoKazei.Merge(data.Tables("T_ShzNogyoKazei"))
        result.ShzFudosanKazei = New ShzFudosanKazeiData()
        result.ShzFudosanKazei.Merge(data.Tables("T_ShzFudosanKazei"))
        result.ShzKazeiUriage = New ShzKazeiUriageData()
        result.ShzKazeiUriage.Merge(data.Tables("T_ShzKazeiUriage"))
        result.ShzKazeiShiire = New ShzKazeiShiireData()
        result.ShzKazeiShiire.Merge(data.Tables("T_ShzKazeiShiire"))
        result.ShzShiireKojo = New ShzShiireKojoData()
        result.ShzShiireKojo.Merge(data.Tables("T_ShzShiireKojo"))
        result.ShzShiireKojoHojin = New ShzShiireKojoHojinData()
        result.ShzShiireKojoHojin.Merge(data.Tables("T_ShzShiireKojoHojin"))
        ' The 8per Fhyo1 and Fhyo4 slots keep the same relative place they have in FindDataSet and
        ' GetAllDataSet. This keeps the four lists comparable line by line.
        result.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData()
        result.Shz8perFhyo1Ippan.Merge(data.Tables("T_Shz8perFhyo1Ippan"))
        result.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData()
        result.Shz8perFhyo4Kani.Merge(data.Tables("T_Shz8perFhyo4Kani"))
        result.Shz8perJigyoKazei = New Shz8perJigyoKazeiData()
        result.Shz8perJigyoKazei.Merge(data.Tables("T_Shz8perJigyoKazei"))
        result.Shz8perNogyoKazei = New Shz8perNogyoKazeiData()
        result.Shz8perNogyoKazei.Merge(data.Tables("T_Shz8perNogyoKazei"))
        result.Shz8perFudosanKazei = New Shz8perFudosanKazeiData()
        result.Shz8perFudosanKazei.Merge(data.Tables("T_Shz8perFudosanKazei"))
        result.Shz8perKazeiUriage = New Shz8perKazeiUriageData()
        result.Shz8perKazeiUriage.Merge(data.Tables("T_Shz8perKazeiUriage"))
        result.Shz8perKazeiShiire = New Shz8perKazeiShiireData()
        result.Shz8perKazeiShiire.Merge(data.Tables("T_Shz8perKazeiShiire"))
        result.Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData()
        result.Shz6ShuFhyo5Kani.Merge(data.Tables("T_Shz6ShuFhyo5Kani"))
        result.Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData()
        result.Shz6ShuFhyo52Kani.Merge(data.Tables("T_Shz6ShuFhyo5_2Kani"))
        result.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData()
        result.Shz6ShuShinkokushoKani.Merge(data.Tables("T_Shz6ShuShinkokushoKani"))
        ' The V272 block starts here. Its table names follow the general pattern, including
        ' "T_ShzV272Fhyo2_2Ippan" for the property ShzV272Fhyo22Ippan.
        result.ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData()
        result.ShzV272ShinkokushoIppan.Merge(data.Tables("T_ShzV272ShinkokushoIppan"))
        result.ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData()
        result.ShzV272Fhyo2Ippan.Merge(data.Tables("T_ShzV272Fhyo2Ippan"))
        result.ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData()
        result.ShzV272Fhyo22Ippan.Merge(data.Tables("T_ShzV272Fhyo2_2Ippan"))
        result.ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData()
        result.ShzV272Fhyo1Ippan.Merge(data.Tables("T_ShzV272Fhyo1Ippan"))
        result.ShzV272JigyoKazei = New ShzV272JigyoKazeiData()
        result.ShzV272JigyoKazei.Merge(data.Tables("T_ShzV272JigyoKazei"))
        result.ShzV272NogyoKazei = New ShzV272NogyoKazeiData()
        result.ShzV272NogyoKazei.Merge(data.Tables("T_ShzV272NogyoKazei"))
        result.ShzV272FudosanKazei = New ShzV272FudosanKazeiData()
        result.ShzV272FudosanKazei.Merge(data.Tables("T_ShzV272FudosanKazei"))
        result.ShzV272KazeiUriage = New ShzV272KazeiUriageData()
        result.ShzV272KazeiUriage.Merge(data.Tables("T_ShzV272KazeiUriage"))
        result.ShzV272KazeiShiire = New ShzV272KazeiShiireData()
        result.ShzV272KazeiShiire.Merge(data.Tables("T_ShzV272KazeiShiire"))
        result.ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData()
        result.ShzV272TokuKazeiShiire.Merge(data.Tables("T_ShzV272TokuKazeiShiire"))
        ' The Shz10Per slots are set through their auto-implemented properties and follow the same
        ' create-then-merge pattern, one table each.
        result.Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData()
        result.Shz10PerShinkokushoIppan.Merge(data.Tables("T_Shz10PerShinkokushoIppan"))
        result.Shz10PerFhyo1_1Ippan = New Shz10PerFhyo1_1IppanData()
        result.Shz10PerFhyo1_1Ippan.Merge(data.Tables("T_Shz10PerFhyo1_1Ippan"))
        result.Shz10PerFhyo1_2Ippan = New Shz10PerFhyo1_2IppanData()
        result.Shz10PerFhyo1_2Ippan.Merge(data.Tables("T_Shz10PerFhyo1_2Ippan"))
        result.Shz10PerFhyo2_1Ippan = New Shz10PerFhyo2_1IppanData()
        result.Shz10PerFhyo2_1Ippan.Merge(data.Tables("T_Shz10PerFhyo2_1Ippan"))
        result.Shz10PerFhyo2_2Ippan = New Shz10PerFhyo2_2IppanData()
        result.Shz10PerFhyo2_2Ippan.Merge(data.Tables("T_Shz10PerFhyo2_2Ippan"))
        result.Shz10PerKazeihyojun = New Shz10PerKazeihyojunData()
        result.Shz10PerKazeihyojun.Merge(data.Tables("T_Shz10PerKazeihyojun"))
        result.Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData()
        result.Shz10PerShinkokushoKani.Merge(data.Tables("T_Shz10PerShinkokushoKani"))
        result.Shz10PerFhyo4_1Kani = New Shz10PerFhyo4_1KaniData()
        result.Shz10PerFhyo4_1Kani.Merge(data.Tables("T_Shz10PerFhyo4_1Kani"))
        result.Shz10PerFhyo4_2Kani = New Shz10PerFhyo4_2KaniData()
        result.Shz10PerFhyo4_2Kani.Merge(data.Tables("T_Shz10PerFhyo4_2Kani"))
        result.Shz10PerFhyo5_1Kani = New Shz10PerFhyo5_1KaniData()
        result.Shz10PerFhyo5_1Kani.Merge(data.Tables("T_Shz10PerFhyo5_1Kani"))
        result.Shz10PerFhyo5_2Kani = New Shz10PerFhyo5_2KaniData()
        result.Shz10PerFhyo5_2Kani.Merge(data.Tables("T_Shz10PerFhyo5_2Kani"))
        ' The three T05x slots use the names as they stand, mapping for example to the tables
        ' "T_Shz10PerT05x01x" through "T_Shz10PerT05x03x".
        result.Shz10PerT05x01x = New Shz10PerT05x01xData()
        result.Shz10PerT05x01x.Merge(data.Tables("T_Shz10PerT05x01x"))
        result.Shz10PerT05x02x = New Shz10PerT05x02xData()
        result.Shz10PerT05x02x.Merge(data.Tables("T_Shz10PerT05x02x"))
        result.Shz10PerT05x03x = New Shz10PerT05x03xData()
        result.Shz10PerT05x03x.Merge(data.Tables("T_Shz10PerT05x03x"))
        ' The five Kazei slots replace the Nothing set as each property's default with a new,
        ' filled set.
        result.Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData()
        result.Shz10PerKazeiJigyo.Merge(data.Tables("T_Shz10PerKazeiJigyo"))
        result.Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData()
        result.Shz10PerKazeiNogyo.Merge(data.Tables("T_Shz10PerKazeiNogyo"))
        result.Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData()
        result.Shz10PerKazeiFudosan.Merge(data.Tables("T_Shz10PerKazeiFudosan"))
        result.Shz10PerKazeiUriage = New Shz10PerKazeiUriageData()
        result.Shz10PerKazeiUriage.Merge(data.Tables("T_Shz10PerKazeiUriage"))
        result.Shz10PerKazeiShiire = New Shz10PerKazeiShiireData()
        result.Shz10PerKazeiShiire.Merge(data.Tables("T_Shz10PerKazeiShiire"))
        ' Every slot of the returned object holds a new set, even one whose table held no rows.
        ' These sets belong to the new object and are released by calling Dispose on it,
        ' separately from data and from the instance this was called on.
        Return result
    End Function

    ''' <summary>
    ''' Releases each held set that is not Nothing, across all 59 slots. It is declared Overloads
    ''' rather than Overrides, so only a call made through this class's type runs this code. The
    ''' fields are not reset afterwards, so the getters still return the same, now disposed,
    ''' objects.
    ''' </summary>
    Public Overloads Sub Dispose()
        ' Each Nothing check lets Dispose run on a partly filled instance, such as one created
        ' with New and given only a few sets.
        If m_ShzKomonsakiInfo IsNot Nothing Then
            m_ShzKomonsakiInfo.Dispose()
        End If
        If m_ShzBase IsNot Nothing Then
            m_ShzBase.Dispose()
        End If

        If m_ShzFhyo2Ippan IsNot Nothing Then
            m_ShzFhyo2Ippan.Dispose()
        End If
        If m_Shz8perFhyo2Ippan IsNot Nothing Then
            m_Shz8perFhyo2Ippan.Dispose()
        End If
        If m_Shz8perFhyo22Ippan IsNot Nothing Then
            m_Shz8perFhyo22Ippan.Dispose()
        End If
        If m_ShzFhyo5Kani IsNot Nothing Then
            m_ShzFhyo5Kani.Dispose()
        End If
        If m_Shz8perFhyo5Kani IsNot Nothing Then
            m_Shz8perFhyo5Kani.Dispose()
        End If
        If m_Shz8perFhyo52Kani IsNot Nothing Then
            m_Shz8perFhyo52Kani.Dispose()
        End If
        If m_ShzShinkokushoIppan IsNot Nothing Then
            m_ShzShinkokushoIppan.Dispose()
        End If
        If m_ShzShinkokushoKani IsNot Nothing Then
            m_ShzShinkokushoKani.Dispose()
        End If
        ' The 8per Shinkokusho pair is released in the same order it is declared, so each guard
        ' can be matched against its field above.
        If m_Shz8perShinkokushoIppan IsNot Nothing Then
            m_Shz8perShinkokushoIppan.Dispose()
        End If
        If m_Shz8perShinkokushoKani IsNot Nothing Then
            m_Shz8perShinkokushoKani.Dispose()
        End If
        If m_ShzKanpuShiireKingaku IsNot Nothing Then
            m_ShzKanpuShiireKingaku.Dispose()
        End If
        If m_ShzJigyoKazei IsNot Nothing Then
            m_ShzJigyoKazei.Dispose()
        End If
        If m_ShzNogyoKazei IsNot Nothing Then
            m_ShzNogyoKazei.Dispose()
        End If
        If m_ShzFudosanKazei IsNot Nothing Then
            m_ShzFudosanKazei.Dispose()
        End If
        If m_ShzKazeiUriage IsNot Nothing Then
            m_ShzKazeiUriage.Dispose()
        End If
        If m_ShzKazeiShiire IsNot Nothing Then
            m_ShzKazeiShiire.Dispose()
        End If
        If m_ShzShiireKojo IsNot Nothing Then
            m_ShzShiireKojo.Dispose()
        End If
        If m_ShzShiireKojoHojin IsNot Nothing Then
            m_ShzShiireKojoHojin.Dispose()
        End If
        If m_Shz8perFhyo1Ippan IsNot Nothing Then
            m_Shz8perFhyo1Ippan.Dispose()
        End If
        If m_Shz8perFhyo4Kani IsNot Nothing Then
            m_Shz8perFhyo4Kani.Dispose()
        End If
        If m_Shz8perJigyoKazei IsNot Nothing Then
            m_Shz8perJigyoKazei.Dispose()
        End If
        If m_Shz8perNogyoKazei IsNot Nothing Then
            m_Shz8perNogyoKazei.Dispose()
        End If
        If m_Shz8perFudosanKazei IsNot Nothing Then
            m_Shz8perFudosanKazei.Dispose()
        End If
        If m_Shz8perKazeiUriage IsNot Nothing Then
            m_Shz8perKazeiUriage.Dispose()
        End If
        If m_Shz8perKazeiShiire IsNot Nothing Then
            m_Shz8perKazeiShiire.Dispose()
        End If
        ' The three 6Shu guards finish the first 30 field slots.
        If m_Shz6ShuFhyo5Kani IsNot Nothing Then
            m_Shz6ShuFhyo5Kani.Dispose()
        End If
        If m_Shz6ShuFhyo52Kani IsNot Nothing Then
            m_Shz6ShuFhyo52Kani.Dispose()
        End If
        If m_Shz6ShuShinkokushoKani IsNot Nothing Then
            m_Shz6ShuShinkokushoKani.Dispose()
        End If

        ' The ten V272 fields are released as a block, mirroring their merges in GetAllDataSet.
        If m_ShzV272ShinkokushoIppan IsNot Nothing Then
            m_ShzV272ShinkokushoIppan.Dispose()
        End If
        If m_ShzV272Fhyo2Ippan IsNot Nothing Then
            m_ShzV272Fhyo2Ippan.Dispose()
        End If
        If m_ShzV272Fhyo22Ippan IsNot Nothing Then
            m_ShzV272Fhyo22Ippan.Dispose()
        End If
        If m_ShzV272Fhyo1Ippan IsNot Nothing Then
            m_ShzV272Fhyo1Ippan.Dispose()
        End If
        If m_ShzV272JigyoKazei IsNot Nothing Then
            m_ShzV272JigyoKazei.Dispose()
        End If
        If m_ShzV272NogyoKazei IsNot Nothing Then
            m_ShzV272NogyoKazei.Dispose()
        End If
        If m_ShzV272FudosanKazei IsNot Nothing Then
            m_ShzV272FudosanKazei.Dispose()
        End If
        If m_ShzV272KazeiUriage IsNot Nothing Then
            m_ShzV272KazeiUriage.Dispose()
        End If
        If m_ShzV272KazeiShiire IsNot Nothing Then
            m_ShzV272KazeiShiire.Dispose()
        End If
        If m_ShzV272TokuKazeiShiire IsNot Nothing Then
            m_ShzV272TokuKazeiShiire.Dispose()
        End If

        ' The auto-implemented Shz10Per slots are reached through their properties. Each gets the
        ' same guard as the fields above.
        If Shz10PerShinkokushoIppan IsNot Nothing Then
            Shz10PerShinkokushoIppan.Dispose()
        End If
        If Shz10PerFhyo1_1Ippan IsNot Nothing Then
            Shz10PerFhyo1_1Ippan.Dispose()
        End If
        If Shz10PerFhyo1_2Ippan IsNot Nothing Then
            Shz10PerFhyo1_2Ippan.Dispose()
        End If
        If Shz10PerFhyo2_1Ippan IsNot Nothing Then
            Shz10PerFhyo2_1Ippan.Dispose()
        End If
        If Shz10PerFhyo2_2Ippan IsNot Nothing Then
            Shz10PerFhyo2_2Ippan.Dispose()
        End If
        If Shz10PerKazeihyojun IsNot Nothing Then
            Shz10PerKazeihyojun.Dispose()
        End If
        If Shz10PerShinkokushoKani IsNot Nothing Then
            Shz10PerShinkokushoKani.Dispose()
        End If
        If Shz10PerFhyo4_1Kani IsNot Nothing Then
            Shz10PerFhyo4_1Kani.Dispose()
        End If
        If Shz10PerFhyo4_2Kani IsNot Nothing Then
            Shz10PerFhyo4_2Kani.Dispose()
        End If
        If Shz10PerFhyo5_1Kani IsNot Nothing Then
            Shz10PerFhyo5_1Kani.Dispose()
        End If
        If Shz10PerFhyo5_2Kani IsNot Nothing Then
            Shz10PerFhyo5_2Kani.Dispose()
        End If
        ' The three T05x slots are released one at a time before the loop that handles the five
        ' Kazei slots.
        If Shz10PerT05x01x IsNot Nothing Then
            Shz10PerT05x01x.Dispose()
        End If
        If Shz10PerT05x02x IsNot Nothing Then
            Shz10PerT05x02x.Dispose()
        End If
        If Shz10PerT05x03x IsNot Nothing Then
            Shz10PerT05x03x.Dispose()
        End If

        ' The last five slots are released by a loop over a temporary array instead of separate If
        ' blocks. The effect is the same: one Dispose for each slot that holds a set.
        Dim ds As DataSet
        ' The array captures the five current references at this moment. It is built anew on each
        ' call and is not kept after the loop.
        For Each ds In New DataSet() {Shz10PerKazeiJigyo, Shz10PerKazeiNogyo, Shz10PerKazeiFudosan, Shz10PerKazeiUriage, Shz10PerKazeiShiire}
            ' As above, a slot left as Nothing is skipped rather than disposed.
            If ds IsNot Nothing Then
                ds.Dispose()
            End If
        Next
    End Sub


End Class
