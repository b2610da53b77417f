' Bundles a fixed group of typed data sets into one ResultData object, each held behind a
' read-write property. Nothing here creates them, so each stays Nothing until a caller assigns it.
' FindDataSet maps a type-name string to one holder and returns it as a DataSet. GetAllDataSet
' merges every holder into one new DataSet, and Dispose disposes each holder that is set. All
' three methods walk the same 34 holders, so a new holder must be added to each of them, or it
' will be missing from lookup, merge or disposal.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' --------------------------------------------------------------------------------
''' <summary>
''' Shz8PerTeiOutResultDataクラス
''' </summary>
''' <remarks></remarks>
''' --------------------------------------------------------------------------------
<ClassVersionAttribute("11.1.0")> Public Class Shz8PerTeiOutResultData
    Inherits ResultData


    ''' --------------------------------------------------------------------------------
#Region "インナーデータセット"

    ''' <summary>
    ''' Starts as Nothing. FindDataSet hands it out under the key "ShzKomonsakiInfoData", and it is
    ''' the first set merged and the first disposed.
    ''' </summary>
    Private m_ShzKomonsakiInfo As ShzKomonsakiInfoData              '顧問先情報データ
    ''' <summary>ShzKomonsakiInfo</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKomonsakiInfo() As ShzKomonsakiInfoData      '顧問先情報
        Get
            ' Hands back the stored reference itself, so edits made through it are seen later by
            ' FindDataSet, GetAllDataSet and Dispose.
            Return Me.m_ShzKomonsakiInfo
        End Get
        Set(ByVal Value As ShzKomonsakiInfoData)
            ' Replaces the reference without disposing the set held before, so Dispose only
            ' reaches whichever set is stored when it runs. Assigning Nothing makes FindDataSet
            ' return Nothing for this key.
            Me.m_ShzKomonsakiInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' The field name drops "Data" and the property name adds "Info", but FindDataSet matches
    ''' neither; its key is the type name "ShzKomonsakiKeiriTantoshaData".
    ''' </summary>
    Private m_ShzKomonsakiKeiriTantosha As ShzKomonsakiKeiriTantoshaData              '顧問先経理担当者データ
    ''' <summary>ShzKomonsakiKeiriTantoshaInfo</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKomonsakiKeiriTantoshaInfo() As ShzKomonsakiKeiriTantoshaData      '顧問先経理担当者情報
        Get
            Return Me.m_ShzKomonsakiKeiriTantosha
        End Get
        Set(ByVal Value As ShzKomonsakiKeiriTantoshaData)
            ' Same plain replacement as the other setters: the previous set is left as it was, not
            ' disposed.
            Me.m_ShzKomonsakiKeiriTantosha = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzBaseData". It is merged third, right after the two client sets, whereas later
    ''' holders are merged in an order that differs from their declaration order here.
    ''' </summary>
    Private m_ShzBase As ShzBaseData
    ''' <summary>ShzBase</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzBase() As ShzBaseData
        Get
            Return Me.m_ShzBase
        End Get
        Set(ByVal Value As ShzBaseData)
            Me.m_ShzBase = Value
        End Set
    End Property


    ''' <summary>
    ''' Key "Shz8perFhyo1IppanData". In GetAllDataSet it is merged after the two Shz8perShinkokusho
    ''' sets, not before them as declared.
    ''' </summary>
    Private m_Shz8perFhyo1Ippan As Shz8perFhyo1IppanData     '税率別消費税額計算表（１）(一般用)
    ''' <summary>Shz8perFhyo1Ippan</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo1Ippan() As Shz8perFhyo1IppanData          '税率別消費税額計算表（１）(一般用)
        Get
            Return Me.m_Shz8perFhyo1Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo1IppanData)
            Me.m_Shz8perFhyo1Ippan = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "Shz8perFhyo2IppanData". Like every holder it may stay Nothing, which FindDataSet and
    ''' Dispose handle and GetAllDataSet does not check.
    ''' </summary>
    Private m_Shz8perFhyo2Ippan As Shz8perFhyo2IppanData     '税率別消費税額計算表（２）(一般用)
    ''' <summary>Shz8perFhyo2Ippan</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo2Ippan() As Shz8perFhyo2IppanData          '税率別消費税額計算表（２）(一般用)
        Get
            Return Me.m_Shz8perFhyo2Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo2IppanData)
            Me.m_Shz8perFhyo2Ippan = Value
        End Set
    End Property

    ''' <summary>
    ''' The key keeps the underscore of the type name, "Shz8perFhyo2_2IppanData", while the field
    ''' and property names drop it. A lookup by the property name "Shz8perFhyo22Ippan" therefore
    ''' falls through to Nothing.
    ''' </summary>
    Private m_Shz8perFhyo22Ippan As Shz8perFhyo2_2IppanData     '税率別消費税額計算(２の２表)(一般用)
    ''' <summary>Shz8perFhyo22Ippan</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo22Ippan() As Shz8perFhyo2_2IppanData          '税率別消費税額計算(２の２表)(一般用)
        Get
            Return Me.m_Shz8perFhyo22Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo2_2IppanData)
            Me.m_Shz8perFhyo22Ippan = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "Shz8perFhyo4KaniData". It is merged and disposed between the 2_2 set and the two Fhyo5
    ''' sets, matching the declaration order within the Fhyo group.
    ''' </summary>
    Private m_Shz8perFhyo4Kani As Shz8perFhyo4KaniData     '税率別消費税額計算表（４）(簡易課税用)
    ''' <summary>Shz8perFhyo4Kani</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo4Kani() As Shz8perFhyo4KaniData          '税率別消費税額計算表（４）(簡易課税用)
        Get
            Return Me.m_Shz8perFhyo4Kani
        End Get
        Set(ByVal Value As Shz8perFhyo4KaniData)
            Me.m_Shz8perFhyo4Kani = Value
        End Set
    End Property


    ''' <summary>
    ''' Key "Shz8perFhyo5KaniData". It is a separate holder from the 5_2 set below; each has its own
    ''' type and key.
    ''' </summary>
    Private m_Shz8perFhyo5Kani As Shz8perFhyo5KaniData     '税率別消費税額計算表（５）(簡易課税用)
    ''' <summary>Shz8perFhyo5Kani</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo5Kani() As Shz8perFhyo5KaniData          '税率別消費税額計算表（５）(簡易課税用)
        Get
            Return Me.m_Shz8perFhyo5Kani
        End Get
        Set(ByVal Value As Shz8perFhyo5KaniData)
            Me.m_Shz8perFhyo5Kani = Value
        End Set
    End Property


    ''' <summary>
    ''' Same underscore rule as the 2_2 set: the key is "Shz8perFhyo5_2KaniData", not the property
    ''' name "Shz8perFhyo52Kani".
    ''' </summary>
    Private m_Shz8perFhyo52Kani As Shz8perFhyo5_2KaniData     '税率別消費税額計算表（５の２）(簡易課税用)
    ''' <summary>Shz8perFhyo52Kani</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo52Kani() As Shz8perFhyo5_2KaniData          '税率別消費税額計算表（５の２）(簡易課税用)
        Get
            Return Me.m_Shz8perFhyo52Kani
        End Get
        Set(ByVal Value As Shz8perFhyo5_2KaniData)
            Me.m_Shz8perFhyo52Kani = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "Shz8perShinkokushoIppanData". It is distinct from ShzShinkokushoIppan further down,
    ''' which has its own type and a key without "8per".
    ''' </summary>
    Private m_Shz8perShinkokushoIppan As Shz8perShinkokushoIppanData     '税率別申告書(一般用)
    ''' <summary>Shz8perShinkokushoIppan</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perShinkokushoIppan() As Shz8perShinkokushoIppanData          '税率別申告書(一般用)
        Get
            Return Me.m_Shz8perShinkokushoIppan
        End Get
        Set(ByVal Value As Shz8perShinkokushoIppanData)
            Me.m_Shz8perShinkokushoIppan = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "Shz8perShinkokushoKaniData". It is merged second among the Shz8per sets, right after
    ''' the Ippan one, ahead of all Fhyo sets.
    ''' </summary>
    Private m_Shz8perShinkokushoKani As Shz8perShinkokushoKaniData     '税率別申告書(簡易課税用)
    ''' <summary>Shz8perShinkokushoKani</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perShinkokushoKani() As Shz8perShinkokushoKaniData          '税率別申告書(簡易課税用)
        Get
            Return Me.m_Shz8perShinkokushoKani
        End Get
        Set(ByVal Value As Shz8perShinkokushoKaniData)
            Me.m_Shz8perShinkokushoKani = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzKanpuMeisaishoData". The four ShzKanpu holders sit next to each other in lookup,
    ''' merge and disposal alike.
    ''' </summary>
    Private m_ShzKanpuMeisaisho As ShzKanpuMeisaishoData     '還付申告に関する明細書
    ''' <summary>ShzKanpuMeisaisho</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKanpuMeisaisho() As ShzKanpuMeisaishoData          '還付申告に関する明細書
        Get
            Return Me.m_ShzKanpuMeisaisho
        End Get
        Set(ByVal Value As ShzKanpuMeisaishoData)
            Me.m_ShzKanpuMeisaisho = Value
        End Set
    End Property


    ''' <summary>
    ''' Key "ShzKanpuShisanData". Like the two holders that follow, it has no trailing comment and
    ''' is found only by its type name.
    ''' </summary>
    Private m_ShzKanpuShisan As ShzKanpuShisanData
    ''' <summary>ShzKanpuShisan</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKanpuShisan() As ShzKanpuShisanData
        Get
            Return Me.m_ShzKanpuShisan
        End Get
        Set(ByVal Value As ShzKanpuShisanData)
            Me.m_ShzKanpuShisan = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzKanpuShiireKingakuData". It is merged and disposed between ShzKanpuShisan and
    ''' ShzKanpuYushutsu.
    ''' </summary>
    Private m_ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData
    ''' <summary>ShzKanpuShiireKingaku</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKanpuShiireKingaku() As ShzKanpuShiireKingakuData
        Get
            Return Me.m_ShzKanpuShiireKingaku
        End Get
        Set(ByVal Value As ShzKanpuShiireKingakuData)
            Me.m_ShzKanpuShiireKingaku = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzKanpuYushutsuData". It is the last ShzKanpu holder before the Kazei group.
    ''' </summary>
    Private m_ShzKanpuYushutsu As ShzKanpuYushutsuData
    ''' <summary>ShzKanpuYushutsu</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKanpuYushutsu() As ShzKanpuYushutsuData
        Get
            Return Me.m_ShzKanpuYushutsu
        End Get
        Set(ByVal Value As ShzKanpuYushutsuData)
            Me.m_ShzKanpuYushutsu = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzJigyoKazeiData". A Shz8per holder and a ShzV272 holder with the same stem sit
    ''' further down, each with its own type and key, so lookup never mixes the three.
    ''' </summary>
    Private m_ShzJigyoKazei As ShzJigyoKazeiData
    ''' <summary>ShzJigyoKazei</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzJigyoKazei() As ShzJigyoKazeiData
        Get
            Return Me.m_ShzJigyoKazei
        End Get
        Set(ByVal Value As ShzJigyoKazeiData)
            Me.m_ShzJigyoKazei = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzNogyoKazeiData". It follows the same three-way pattern as the Jigyo holder, with
    ''' Shz8per and ShzV272 counterparts below.
    ''' </summary>
    Private m_ShzNogyoKazei As ShzNogyoKazeiData
    ''' <summary>ShzNogyoKazei</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzNogyoKazei() As ShzNogyoKazeiData
        Get
            Return Me.m_ShzNogyoKazei
        End Get
        Set(ByVal Value As ShzNogyoKazeiData)
            Me.m_ShzNogyoKazei = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzFudosanKazeiData". It also has Shz8per and ShzV272 counterparts with separate keys.
    ''' </summary>
    Private m_ShzFudosanKazei As ShzFudosanKazeiData
    ''' <summary>ShzFudosanKazei</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzFudosanKazei() As ShzFudosanKazeiData
        Get
            Return Me.m_ShzFudosanKazei
        End Get
        Set(ByVal Value As ShzFudosanKazeiData)
            Me.m_ShzFudosanKazei = Value
        End Set
    End Property

    ''' <summary>
    ''' It shares its trailing comment with Shz8perKazeiUriage, but the two have different types and
    ''' keys; this one is "ShzKazeiUriageData".
    ''' </summary>
    Private m_ShzKazeiUriage As ShzKazeiUriageData     '課税売上
    ''' <summary>ShzKazeiUriage</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKazeiUriage() As ShzKazeiUriageData          '課税売上
        Get
            Return Me.m_ShzKazeiUriage
        End Get
        Set(ByVal Value As ShzKazeiUriageData)
            Me.m_ShzKazeiUriage = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzKazeiShiireData". Its Shz8per and ShzV272 namesakes are separate holders.
    ''' </summary>
    Private m_ShzKazeiShiire As ShzKazeiShiireData     '課税仕入
    ''' <summary>ShzKazeiShiire</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKazeiShiire() As ShzKazeiShiireData          '課税仕入
        Get
            Return Me.m_ShzKazeiShiire
        End Get
        Set(ByVal Value As ShzKazeiShiireData)
            Me.m_ShzKazeiShiire = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzShiireKojoData". The Hojin variant below is a separate holder with its own key.
    ''' </summary>
    Private m_ShzShiireKojo As ShzShiireKojoData
    ''' <summary>ShzShiireKojo</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzShiireKojo() As ShzShiireKojoData
        Get
            Return Me.m_ShzShiireKojo
        End Get
        Set(ByVal Value As ShzShiireKojoData)
            Me.m_ShzShiireKojo = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzShiireKojoHojinData". It is merged and disposed right after ShzShiireKojo.
    ''' </summary>
    Private m_ShzShiireKojoHojin As ShzShiireKojoHojinData
    ''' <summary>ShzShiireKojoHojin</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzShiireKojoHojin() As ShzShiireKojoHojinData
        Get
            Return Me.m_ShzShiireKojoHojin
        End Get
        Set(ByVal Value As ShzShiireKojoHojinData)
            Me.m_ShzShiireKojoHojin = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "ShzShisanJokyoData". It has no trailing comment, so its role shows only through its
    ''' type.
    ''' </summary>
    Private m_ShzShisanJokyo As ShzShisanJokyoData
    ''' <summary>ShzShisanJokyo</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzShisanJokyo() As ShzShisanJokyoData
        Get
            Return Me.m_ShzShisanJokyo
        End Get
        Set(ByVal Value As ShzShisanJokyoData)
            Me.m_ShzShisanJokyo = Value
        End Set
    End Property


    ''' <summary>
    ''' Key "ShzShinkokushoIppanData". It is the last of the plain Shz holders in lookup, merge and
    ''' disposal, before the Shz8per Kazei group.
    ''' </summary>
    Private m_ShzShinkokushoIppan As ShzShinkokushoIppanData
    ''' <summary>ShzShinkokushoIppan</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzShinkokushoIppan() As ShzShinkokushoIppanData
        Get
            Return Me.m_ShzShinkokushoIppan
        End Get
        Set(ByVal Value As ShzShinkokushoIppanData)
            Me.m_ShzShinkokushoIppan = Value
        End Set
    End Property
    ''' <summary>
    ''' The field spells "Per" with a capital P while its type and key use lower case,
    ''' "Shz8perJigyoKazeiData". FindDataSet compares the key string, not the member name.
    ''' </summary>
    Private m_Shz8PerJigyoKazei As Shz8perJigyoKazeiData
    ''' <summary>Shz8PerJigyoKazei</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8PerJigyoKazei() As Shz8perJigyoKazeiData
        Get
            Return Me.m_Shz8PerJigyoKazei
        End Get
        Set(ByVal Value As Shz8perJigyoKazeiData)
            Me.m_Shz8PerJigyoKazei = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "Shz8perNogyoKazeiData". It is distinct from ShzNogyoKazei and ShzV272NogyoKazei.
    ''' </summary>
    Private m_Shz8perNogyoKazei As Shz8perNogyoKazeiData
    ''' <summary>Shz8perNogyoKazei</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perNogyoKazei() As Shz8perNogyoKazeiData
        Get
            Return Me.m_Shz8perNogyoKazei
        End Get
        Set(ByVal Value As Shz8perNogyoKazeiData)
            Me.m_Shz8perNogyoKazei = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "Shz8perFudosanKazeiData". It is merged after the Nogyo holder of the same prefix.
    ''' </summary>
    Private m_Shz8perFudosanKazei As Shz8perFudosanKazeiData
    ''' <summary>Shz8perFudosanKazei</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFudosanKazei() As Shz8perFudosanKazeiData
        Get
            Return Me.m_Shz8perFudosanKazei
        End Get
        Set(ByVal Value As Shz8perFudosanKazeiData)
            Me.m_Shz8perFudosanKazei = Value
        End Set
    End Property

    ''' <summary>
    ''' Key "Shz8perKazeiUriageData". Its trailing comment is the same as the one on ShzKazeiUriage,
    ''' so tell them apart by type.
    ''' </summary>
    Private m_Shz8perKazeiUriage As Shz8perKazeiUriageData     '課税売上
    ''' <summary>Shz8perKazeiUriage</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perKazeiUriage() As Shz8perKazeiUriageData          '課税売上
        Get
            Return Me.m_Shz8perKazeiUriage
        End Get
        Set(ByVal Value As Shz8perKazeiUriageData)
            Me.m_Shz8perKazeiUriage = Value
        End Set
    End Property

    ''' <summary>
    ''' Last holder with an explicit backing field. The ShzV272 holders that follow are
    ''' auto-implemented and start as Nothing from their initializers.
    ''' </summary>
    Private m_Shz8perKazeiShiire As Shz8perKazeiShiireData     '課税仕入
    ''' <summary>Shz8perKazeiShiire</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perKazeiShiire() As Shz8perKazeiShiireData          '課税仕入
        Get
            Return Me.m_Shz8perKazeiShiire
        End Get
        Set(ByVal Value As Shz8perKazeiShiireData)
            Me.m_Shz8perKazeiShiire = Value
        End Set
    End Property

    ''' <summary>ShzV272JigyoKazei</summary>
    Public Property ShzV272JigyoKazei As ShzV272JigyoKazeiData = Nothing
    ''' <summary>ShzV272NogyoKazei</summary>
    Public Property ShzV272NogyoKazei As ShzV272NogyoKazeiData = Nothing
    ''' <summary>ShzV272FudosanKazei</summary>
    Public Property ShzV272FudosanKazei As ShzV272FudosanKazeiData = Nothing
    ''' <summary>ShzV272KazeiUriage</summary>
    Public Property ShzV272KazeiUriage As ShzV272KazeiUriageData = Nothing
    ''' <summary>ShzV272KazeiShiire</summary>
    Public Property ShzV272KazeiShiire As ShzV272KazeiShiireData = Nothing


#End Region 'インナーデータセット
    ''' --------------------------------------------------------------------------------

    ''' --------------------------------------------------------------------------------
#Region "クラス Shz8PerTeiOutResultDataのメソッド"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 引数のテーブル名に一致するデータテーブルを返す
    ''' </summary>
    ''' <param name="typeDataSetId">テーブル名</param>
    ''' <returns>データセット　（該当する名前がなければNothing）</returns>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet
        ' Compares the argument with each type name as a whole string. For example,
        ' "Shz8perFhyo4KaniData" returns m_Shz8perFhyo4Kani, while "Shz8perFhyo4Kani" reaches Case
        ' Else.
        Select Case typeDataSetId
            Case "ShzKomonsakiInfoData"
                ' A known key whose holder was never assigned also yields Nothing, so callers
                ' cannot tell an unknown name from an unset holder by the result alone.
                Return Me.m_ShzKomonsakiInfo
            Case "ShzKomonsakiKeiriTantoshaData"
                Return Me.m_ShzKomonsakiKeiriTantosha
            Case "ShzBaseData"
                Return Me.m_ShzBase
            Case "Shz8perFhyo1IppanData"
                Return Me.m_Shz8perFhyo1Ippan
            Case "Shz8perFhyo2IppanData"
                Return Me.m_Shz8perFhyo2Ippan
            Case "Shz8perFhyo2_2IppanData"
                Return Me.m_Shz8perFhyo22Ippan
            Case "Shz8perFhyo4KaniData"
                Return Me.m_Shz8perFhyo4Kani
            Case "Shz8perFhyo5KaniData"
                Return Me.m_Shz8perFhyo5Kani
            Case "Shz8perFhyo5_2KaniData"
                Return Me.m_Shz8perFhyo52Kani
            Case "Shz8perShinkokushoIppanData"
                Return Me.m_Shz8perShinkokushoIppan
            Case "Shz8perShinkokushoKaniData"
                Return Me.m_Shz8perShinkokushoKani
            Case "ShzKanpuMeisaishoData"
                Return Me.m_ShzKanpuMeisaisho
            Case "ShzKanpuShisanData"
                Return Me.m_ShzKanpuShisan
            Case "ShzKanpuShiireKingakuData"
                Return Me.m_ShzKanpuShiireKingaku
            Case "ShzKanpuYushutsuData"
                Return Me.m_ShzKanpuYushutsu
            Case "ShzJigyoKazeiData"
                Return Me.m_ShzJigyoKazei
            Case "ShzNogyoKazeiData"
                Return Me.m_ShzNogyoKazei
            Case "ShzFudosanKazeiData"
                Return Me.m_ShzFudosanKazei
            Case "ShzKazeiUriageData"
                Return Me.m_ShzKazeiUriage
            Case "ShzKazeiShiireData"
                Return Me.m_ShzKazeiShiire
            Case "ShzShiireKojoData"
                Return Me.m_ShzShiireKojo
            Case "ShzShiireKojoHojinData"
                Return Me.m_ShzShiireKojoHojin
            Case "ShzShisanJokyoData"
                Return Me.m_ShzShisanJokyo
            Case "ShzShinkokushoIppanData"
                Return Me.m_ShzShinkokushoIppan
            Case "Shz8perJigyoKazeiData"
                Return Me.m_Shz8PerJigyoKazei
            Case "Shz8perNogyoKazeiData"
                Return Me.m_Shz8perNogyoKazei
            Case "Shz8perFudosanKazeiData"
                Return Me.m_Shz8perFudosanKazei
            Case "Shz8perKazeiUriageData"
                Return Me.m_Shz8perKazeiUriage
            Case "Shz8perKazeiShiireData"
                Return Me.m_Shz8perKazeiShiire
            Case "ShzV272JigyoKazeiData"
                ' Auto-implemented holders are read through their properties, since they have no
                ' named backing field.
                Return Me.ShzV272JigyoKazei
            Case "ShzV272NogyoKazeiData"
                Return Me.ShzV272NogyoKazei
            Case "ShzV272FudosanKazeiData"
                Return Me.ShzV272FudosanKazei
            Case "ShzV272KazeiUriageData"
                Return Me.ShzV272KazeiUriage
            Case "ShzV272KazeiShiireData"
                Return Me.ShzV272KazeiShiire
            Case Else
                ' Any string that is not one of the 34 type names ends here, including an empty
                ' string.
                Return Nothing
        End Select
    End Function


    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 全てのデータテーブルが格納されているデータセットを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Public Function GetAllDataSet() As DataSet
        ' Builds a fresh DataSet on every call. Merge copies the schema and rows of each holder
        ' into it, so the result belongs to the caller and edits to it do not reach the holders.
        Dim dataSet As New DataSet
        ' Unlike FindDataSet and Dispose, no holder is tested for Nothing before Merge, so this
        ' path relies on every one of the 34 being assigned.
        dataSet.Merge(Me.m_ShzKomonsakiInfo)
        dataSet.Merge(Me.m_ShzKomonsakiKeiriTantosha)
        dataSet.Merge(Me.m_ShzBase)
        ' Merge order differs from declaration order here: the two Shz8perShinkokusho sets come
        ' before the Fhyo sets. Order matters when two holders carry tables of the same name,
        ' because their rows land in one table, and for rows with equal primary keys the later
        ' merge overwrites the earlier values.
        dataSet.Merge(Me.m_Shz8perShinkokushoIppan)
        dataSet.Merge(Me.m_Shz8perShinkokushoKani)
        dataSet.Merge(Me.m_Shz8perFhyo1Ippan)
        dataSet.Merge(Me.m_Shz8perFhyo2Ippan)
        dataSet.Merge(Me.m_Shz8perFhyo22Ippan)
        dataSet.Merge(Me.m_Shz8perFhyo4Kani)
        dataSet.Merge(Me.m_Shz8perFhyo5Kani)
        dataSet.Merge(Me.m_Shz8perFhyo52Kani)
        dataSet.Merge(Me.m_ShzKanpuMeisaisho)
        dataSet.Merge(Me.m_ShzKanpuShisan)
        dataSet.Merge(Me.m_ShzKanpuShiireKingaku)
        dataSet.Merge(Me.m_ShzKanpuYushutsu)
        dataSet.Merge(Me.m_ShzJigyoKazei)
        dataSet.Merge(Me.m_ShzNogyoKazei)
        dataSet.Merge(Me.m_ShzFudosanKazei)
        dataSet.Merge(Me.m_ShzKazeiUriage)
        dataSet.Merge(Me.m_ShzKazeiShiire)
        dataSet.Merge(Me.m_ShzShiireKojo)
        dataSet.Merge(Me.m_ShzShiireKojoHojin)
        dataSet.Merge(Me.m_ShzShisanJokyo)
        dataSet.Merge(Me.m_ShzShinkokushoIppan)
        dataSet.Merge(Me.m_Shz8PerJigyoKazei)
        dataSet.Merge(Me.m_Shz8perNogyoKazei)
        dataSet.Merge(Me.m_Shz8perFudosanKazei)
        dataSet.Merge(Me.m_Shz8perKazeiUriage)
        dataSet.Merge(Me.m_Shz8perKazeiShiire)
        ' The ShzV272 holders are merged last, so on a shared table name their rows are applied
        ' after all others.
        dataSet.Merge(Me.ShzV272JigyoKazei)
        dataSet.Merge(Me.ShzV272NogyoKazei)
        dataSet.Merge(Me.ShzV272FudosanKazei)
        dataSet.Merge(Me.ShzV272KazeiUriage)
        dataSet.Merge(Me.ShzV272KazeiShiire)
        ' The merged set is not kept by this object, so its own Dispose method never touches it.
        Return dataSet
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' クラス内データセットオブジェクトのDispose
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Public Sub Dispose()
        ' Each holder is disposed only when it is set, so a partly filled result can still be
        ' disposed. The fields keep their references afterwards, and the properties go on
        ' returning the disposed sets.
        If (Not Me.m_ShzKomonsakiInfo Is Nothing) Then Me.m_ShzKomonsakiInfo.Dispose()
        If (Not Me.m_ShzKomonsakiKeiriTantosha Is Nothing) Then Me.m_ShzKomonsakiKeiriTantosha.Dispose()
        If (Not Me.m_ShzBase Is Nothing) Then Me.m_ShzBase.Dispose()
        If (Not Me.m_Shz8perFhyo1Ippan Is Nothing) Then Me.m_Shz8perFhyo1Ippan.Dispose()
        If (Not Me.m_Shz8perFhyo2Ippan Is Nothing) Then Me.m_Shz8perFhyo2Ippan.Dispose()
        If (Not Me.m_Shz8perFhyo22Ippan Is Nothing) Then Me.m_Shz8perFhyo22Ippan.Dispose()
        If (Not Me.m_Shz8perFhyo4Kani Is Nothing) Then Me.m_Shz8perFhyo4Kani.Dispose()
        If (Not Me.m_Shz8perFhyo5Kani Is Nothing) Then Me.m_Shz8perFhyo5Kani.Dispose()
        If (Not Me.m_Shz8perFhyo52Kani Is Nothing) Then Me.m_Shz8perFhyo52Kani.Dispose()
        If (Not Me.m_Shz8perShinkokushoIppan Is Nothing) Then Me.m_Shz8perShinkokushoIppan.Dispose()
        If (Not Me.m_Shz8perShinkokushoKani Is Nothing) Then Me.m_Shz8perShinkokushoKani.Dispose()
        If (Not Me.m_ShzKanpuMeisaisho Is Nothing) Then Me.m_ShzKanpuMeisaisho.Dispose()
        If (Not Me.m_ShzKanpuShisan Is Nothing) Then Me.m_ShzKanpuShisan.Dispose()
        If (Not Me.m_ShzKanpuShiireKingaku Is Nothing) Then Me.m_ShzKanpuShiireKingaku.Dispose()
        If (Not Me.m_ShzKanpuYushutsu Is Nothing) Then Me.m_ShzKanpuYushutsu.Dispose()
        If (Not Me.m_ShzJigyoKazei Is Nothing) Then Me.m_ShzJigyoKazei.Dispose()
        If (Not Me.m_ShzNogyoKazei Is Nothing) Then Me.m_ShzNogyoKazei.Dispose()
        If (Not Me.m_ShzFudosanKazei Is Nothing) Then Me.m_ShzFudosanKazei.Dispose()
        If (Not Me.m_ShzKazeiUriage Is Nothing) Then Me.m_ShzKazeiUriage.Dispose()
        If (Not Me.m_ShzKazeiShiire Is Nothing) Then Me.m_ShzKazeiShiire.Dispose()
        If (Not Me.m_ShzShiireKojo Is Nothing) Then Me.m_ShzShiireKojo.Dispose()
        If (Not Me.m_ShzShiireKojoHojin Is Nothing) Then Me.m_ShzShiireKojoHojin.Dispose()
        If (Not Me.m_ShzShisanJokyo Is Nothing) Then Me.m_ShzShisanJokyo.Dispose()
        If (Not Me.m_ShzShinkokushoIppan Is Nothing) Then Me.m_ShzShinkokushoIppan.Dispose()
        If (Not Me.m_Shz8PerJigyoKazei Is Nothing) Then Me.m_Shz8PerJigyoKazei.Dispose()
        If (Not Me.m_Shz8perNogyoKazei Is Nothing) Then Me.m_Shz8perNogyoKazei.Dispose()
        If (Not Me.m_Shz8perFudosanKazei Is Nothing) Then Me.m_Shz8perFudosanKazei.Dispose()
        If (Not Me.m_Shz8perKazeiUriage Is Nothing) Then Me.m_Shz8perKazeiUriage.Dispose()
        If (Not Me.m_Shz8perKazeiShiire Is Nothing) Then Me.m_Shz8perKazeiShiire.Dispose()
        ' The ShzV272 holders are reached through their properties, in the same order as in lookup
        ' and merge.
        If (Not Me.ShzV272JigyoKazei Is Nothing) Then Me.ShzV272JigyoKazei.Dispose()
        If (Not Me.ShzV272NogyoKazei Is Nothing) Then Me.ShzV272NogyoKazei.Dispose()
        If (Not Me.ShzV272FudosanKazei Is Nothing) Then Me.ShzV272FudosanKazei.Dispose()
        If (Not Me.ShzV272KazeiUriage Is Nothing) Then Me.ShzV272KazeiUriage.Dispose()
        If (Not Me.ShzV272KazeiShiire Is Nothing) Then Me.ShzV272KazeiShiire.Dispose()
    End Sub


#End Region 'クラス Shz8PerTeiOutResultDataのメソッド
    ''' --------------------------------------------------------------------------------

End Class
