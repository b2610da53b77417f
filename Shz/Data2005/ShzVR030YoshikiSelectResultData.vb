''' <summary>
''' Holds a result object made of many independent data parts, each kept in a private field behind a
''' plain get/set property and built by its field initializer whenever an instance is constructed,
''' so no part starts out unassigned. The parts fall into groups by name prefix: none, Shz8per,
''' Shz6Shu, ShzV272, Shz10Per and ShzVR030. No getter or setter reads or changes any field but its
''' own, so the parts share no state and need no particular call order. To fill from stored data,
''' callers use MergeToShzVR030YoshikiSelectResultData, which makes a new instance and passes it
''' with a DataSet to CopyDataTableToResultData. Callers may also read or replace each part directly
''' through its property.
''' </summary>
Public Class ShzVR030YoshikiSelectResultData
Inherits ShzYoshikiSelectBaseResultData


    ''' <summary>付表２</summary>
    Private _ShzFhyo2Ippan As New ShzFhyo2IppanData
    '''<summary>付表２</summary>
    Public Property ShzFhyo2Ippan() As ShzFhyo2IppanData
        Get
            ' Returns the field directly. The initializer builds a ShzFhyo2IppanData when this
            ' object is constructed, so a get before any set yields that constructor-made instance
            ' rather than an unassigned value.
            Return _ShzFhyo2Ippan
        End Get
        Set(ByVal value As ShzFhyo2IppanData)
            ' Stores the passed value as given, with no check or conversion. The next get of
            ' ShzFhyo2Ippan returns it, and no other member of this class reads the field.
            _ShzFhyo2Ippan = value
        End Set
    End Property

    ''' <summary>付表５</summary>
    Private _ShzFhyo5Kani As New ShzFhyo5KaniData
    '''<summary>付表５</summary>
    Public Property ShzFhyo5Kani() As ShzFhyo5KaniData
        Get
            ' Reads only its own field, as every getter in this class does, so asking for
            ' ShzFhyo5Kani has no effect on any other part of the result.
            Return _ShzFhyo5Kani
        End Get
        Set(ByVal value As ShzFhyo5KaniData)
            ' Replacing this part leaves all other properties as they were. This class keeps no
            ' link between ShzFhyo5Kani and any other part, so keeping related parts consistent is
            ' up to the caller.
            _ShzFhyo5Kani = value
        End Set
    End Property

    ''' <summary>申告書一般</summary>
    Private _ShzShinkokushoIppan As New ShzShinkokushoIppanData
    '''<summary>申告書一般</summary>
    Public Property ShzShinkokushoIppan() As ShzShinkokushoIppanData
        Get
            ' The unprefixed group holds ShzShinkokushoIppan and ShzShinkokushoKani side by side.
            ' Both are constructed on every instance, whichever of the two a caller goes on to
            ' fill.
            Return _ShzShinkokushoIppan
        End Get
        Set(ByVal value As ShzShinkokushoIppanData)
            ' Assigning a new value here does not reset or touch ShzShinkokushoKani; the two slots
            ' are fully independent.
            _ShzShinkokushoIppan = value
        End Set
    End Property

    ''' <summary>申告書（簡易）</summary>
    Private _ShzShinkokushoKani As New ShzShinkokushoKaniData
    '''<summary>申告書（簡易）</summary>
    Public Property ShzShinkokushoKani() As ShzShinkokushoKaniData
        Get
            ' Follows the same pattern as ShzShinkokushoIppan: the constructor-made
            ' ShzShinkokushoKaniData is returned until a setter call replaces it.
            Return _ShzShinkokushoKani
        End Get
        Set(ByVal value As ShzShinkokushoKaniData)
            _ShzShinkokushoKani = value
        End Set
    End Property

    ''' <summary>課仕入額計算表</summary>
    Private _ShzKanpuShiireKingaku As New ShzKanpuShiireKingakuData
    '''<summary>課仕入額計算表</summary>
    Public Property ShzKanpuShiireKingaku() As ShzKanpuShiireKingakuData
        Get
            ' ShzKanpuShiireKingaku has no counterpart under the Shz8per, Shz6Shu, ShzV272,
            ' Shz10Per or ShzVR030 prefixes, so code that switches between groups has to handle
            ' this part on its own.
            Return _ShzKanpuShiireKingaku
        End Get
        Set(ByVal value As ShzKanpuShiireKingakuData)
            _ShzKanpuShiireKingaku = value
        End Set
    End Property

    ''' <summary>課税資産の譲渡等の対価の額の合計額の集計表（事業）</summary>
    Private _ShzJigyoKazei As New ShzJigyoKazeiData
    '''<summary>課税資産の譲渡等の対価の額の合計額の集計表（事業）</summary>
    Public Property ShzJigyoKazei() As ShzJigyoKazeiData
        Get
            ' The JigyoKazei, NogyoKazei and FudosanKazei trio recurs under Shz8per and ShzV272 in
            ' the same word order. Under Shz10Per it appears as KazeiJigyo, KazeiNogyo and
            ' KazeiFudosan, so a search for one spelling misses the other.
            Return _ShzJigyoKazei
        End Get
        Set(ByVal value As ShzJigyoKazeiData)
            _ShzJigyoKazei = value
        End Set
    End Property

    ''' <summary>課税資産の譲渡等の対価の額の合計額の集計表（農業）</summary>
    Private _ShzNogyoKazei As New ShzNogyoKazeiData
    '''<summary>課税資産の譲渡等の対価の額の合計額の集計表（農業）</summary>
    Public Property ShzNogyoKazei() As ShzNogyoKazeiData
        Get
            ' Independent of ShzJigyoKazei and ShzFudosanKazei: setting one member of the trio
            ' never fills or clears the others.
            Return _ShzNogyoKazei
        End Get
        Set(ByVal value As ShzNogyoKazeiData)
            _ShzNogyoKazei = value
        End Set
    End Property

    ''' <summary>課税資産の譲渡等の対価の額の合計額の集計表（不動産）</summary>
    Private _ShzFudosanKazei As New ShzFudosanKazeiData
    '''<summary>課税資産の譲渡等の対価の額の合計額の集計表（不動産）</summary>
    Public Property ShzFudosanKazei() As ShzFudosanKazeiData
        Get
            ' This is the last member of the unprefixed trio. Its field is created at construction
            ' like the rest, so the getter has an instance to return from the start.
            Return _ShzFudosanKazei
        End Get
        Set(ByVal value As ShzFudosanKazeiData)
            _ShzFudosanKazei = value
        End Set
    End Property

    ''' <summary>課税売上割合に準ずる割合の適用承認申請書の計算資料（売上げ）</summary>
    Private _ShzKazeiUriage As New ShzKazeiUriageData
    '''<summary>課税売上割合に準ずる割合の適用承認申請書の計算資料（売上げ）</summary>
    Public Property ShzKazeiUriage() As ShzKazeiUriageData
        Get
            ' ShzKazeiUriage and ShzKazeiShiire form a pair that the Shz8per, ShzV272 and Shz10Per
            ' groups repeat under their own prefixes; Shz6Shu and ShzVR030 have no such pair.
            Return _ShzKazeiUriage
        End Get
        Set(ByVal value As ShzKazeiUriageData)
            _ShzKazeiUriage = value
        End Set
    End Property

    ''' <summary>課税売上割合に準ずる割合の適用承認申請書の計算資料（仕入れ）</summary>
    Private _ShzKazeiShiire As New ShzKazeiShiireData
    '''<summary>課税売上割合に準ずる割合の適用承認申請書の計算資料（仕入れ）</summary>
    Public Property ShzKazeiShiire() As ShzKazeiShiireData
        Get
            ' This is the Shiire half of the pair. The class does nothing to keep it in step with
            ' ShzKazeiUriage, so a caller replacing one decides alone whether the other needs
            ' replacing too.
            Return _ShzKazeiShiire
        End Get
        Set(ByVal value As ShzKazeiShiireData)
            _ShzKazeiShiire = value
        End Set
    End Property

    ''' <summary>仕入控除税額の計算表</summary>
    Private _ShzShiireKojo As New ShzShiireKojoData
    '''<summary>仕入控除税額の計算表</summary>
    Public Property ShzShiireKojo() As ShzShiireKojoData
        Get
            ' ShzShiireKojo and ShzShiireKojoHojin are separate slots of separate types; neither
            ' getter falls back to the other, and neither has a counterpart under any prefix.
            Return _ShzShiireKojo
        End Get
        Set(ByVal value As ShzShiireKojoData)
            _ShzShiireKojo = value
        End Set
    End Property

    ''' <summary>仕入控除税額の計算表（中間納付用）</summary>
    Private _ShzShiireKojoHojin As New ShzShiireKojoHojinData
    '''<summary>仕入控除税額の計算表（中間納付用）</summary>
    Public Property ShzShiireKojoHojin() As ShzShiireKojoHojinData
        Get
            ' Returns the ShzShiireKojoHojinData currently held, which is the constructor-made one
            ' until the setter below runs.
            Return _ShzShiireKojoHojin
        End Get
        Set(ByVal value As ShzShiireKojoHojinData)
            ' Like every setter in this class, it changes nothing beyond this one field.
            _ShzShiireKojoHojin = value
        End Set
    End Property

    ''' <summary>旧頻度適用(付表二  税率別消費税額)</summary>
    Private _Shz8perFhyo2Ippan As New Shz8perFhyo2IppanData
    '''<summary>旧頻度適用(付表二  税率別消費税額)</summary>
    Public Property Shz8perFhyo2Ippan() As Shz8perFhyo2IppanData
        Get
            ' Opens the Shz8per group, whose type names repeat the unprefixed ones with the
            ' Shz8per prefix. These are distinct types, so a change to ShzFhyo2IppanData does not
            ' carry over to Shz8perFhyo2IppanData.
            Return _Shz8perFhyo2Ippan
        End Get
        Set(ByVal value As Shz8perFhyo2IppanData)
            _Shz8perFhyo2Ippan = value
        End Set
    End Property

    ''' <summary>旧頻度適用(付表二-2  課税標準額及び消費税額の計算明細書)</summary>
    Private _Shz8perFhyo22Ippan As New Shz8perFhyo2_2IppanData
    '''<summary>旧頻度適用(付表二-2  課税標準額及び消費税額の計算明細書)</summary>
    Public Property Shz8perFhyo22Ippan() As Shz8perFhyo2_2IppanData
        Get
            ' The field and property are spelled Shz8perFhyo22Ippan, while the type keeps the
            ' underscore as Shz8perFhyo2_2IppanData, so search for both spellings when tracing
            ' where this part is used.
            Return _Shz8perFhyo22Ippan
        End Get
        Set(ByVal value As Shz8perFhyo2_2IppanData)
            _Shz8perFhyo22Ippan = value
        End Set
    End Property

    ''' <summary>旧頻度適用(付表五  税率別消費税額計算表)</summary>
    Private _Shz8perFhyo5Kani As New Shz8perFhyo5KaniData
    '''<summary>旧頻度適用(付表五  税率別消費税額計算表)</summary>
    Public Property Shz8perFhyo5Kani() As Shz8perFhyo5KaniData
        Get
            ' Holds Shz8perFhyo5KaniData on its own. It is unrelated to ShzFhyo5Kani in the
            ' unprefixed group, even though the names differ only by prefix.
            Return _Shz8perFhyo5Kani
        End Get
        Set(ByVal value As Shz8perFhyo5KaniData)
            _Shz8perFhyo5Kani = value
        End Set
    End Property

    ''' <summary>旧頻度適用(付表五の二  課税売上割合・控除対象仕入税額等の計算表)</summary>
    Private _Shz8perFhyo52Kani As New Shz8perFhyo5_2KaniData
    '''<summary>旧頻度適用(付表五の二  課税売上割合・控除対象仕入税額等の計算表)</summary>
    Public Property Shz8perFhyo52Kani() As Shz8perFhyo5_2KaniData
        Get
            ' Returns the Shz8perFhyo5_2KaniData held in a field whose name drops that underscore,
            ' as with Shz8perFhyo22Ippan above.
            Return _Shz8perFhyo52Kani
        End Get
        Set(ByVal value As Shz8perFhyo5_2KaniData)
            _Shz8perFhyo52Kani = value
        End Set
    End Property

    ''' <summary>旧頻度適用(申告書(一般用))</summary>
    Private _Shz8perShinkokushoIppan As New Shz8perShinkokushoIppanData
    '''<summary>旧頻度適用(申告書(一般用))</summary>
    Public Property Shz8perShinkokushoIppan() As Shz8perShinkokushoIppanData
        Get
            ' The Shz8per group carries both Shz8perShinkokushoIppan and Shz8perShinkokushoKani,
            ' mirroring the unprefixed pair; each is constructed when an instance is created.
            Return _Shz8perShinkokushoIppan
        End Get
        Set(ByVal value As Shz8perShinkokushoIppanData)
            _Shz8perShinkokushoIppan = value
        End Set
    End Property

    ''' <summary>旧頻度適用(申告書（簡易課税用）)</summary>
    Private _Shz8perShinkokushoKani As New Shz8perShinkokushoKaniData
    '''<summary>旧頻度適用(申告書（簡易課税用）)</summary>
    Public Property Shz8perShinkokushoKani() As Shz8perShinkokushoKaniData
        Get
            Return _Shz8perShinkokushoKani
        End Get
        Set(ByVal value As Shz8perShinkokushoKaniData)
            _Shz8perShinkokushoKani = value
        End Set
    End Property

    ''' <summary>旧頻度適用(付表一  税率別消費税額)</summary>
    Private _Shz8perFhyo1Ippan As New Shz8perFhyo1IppanData
    '''<summary>旧頻度適用(付表一  税率別消費税額)</summary>
    Public Property Shz8perFhyo1Ippan() As Shz8perFhyo1IppanData
        Get
            ' Fhyo1 and Fhyo4 parts first appear in this group. The unprefixed group has neither,
            ' so code that handles only the unprefixed names never reaches them.
            Return _Shz8perFhyo1Ippan
        End Get
        Set(ByVal value As Shz8perFhyo1IppanData)
            _Shz8perFhyo1Ippan = value
        End Set
    End Property

    ''' <summary>旧頻度適用(付表四  税率別消費税額)</summary>
    Private _Shz8perFhyo4Kani As New Shz8perFhyo4KaniData
    '''<summary>旧頻度適用(付表四  税率別消費税額)</summary>
    Public Property Shz8perFhyo4Kani() As Shz8perFhyo4KaniData
        Get
            Return _Shz8perFhyo4Kani
        End Get
        Set(ByVal value As Shz8perFhyo4KaniData)
            _Shz8perFhyo4Kani = value
        End Set
    End Property

    ''' <summary>旧頻度適用(事業所得)</summary>
    Private _Shz8perJigyoKazei As New Shz8perJigyoKazeiData
    '''<summary>旧頻度適用(事業所得)</summary>
    Public Property Shz8perJigyoKazei() As Shz8perJigyoKazeiData
        Get
            ' The Shz8per trio keeps the JigyoKazei, NogyoKazei, FudosanKazei word order of the
            ' unprefixed group.
            Return _Shz8perJigyoKazei
        End Get
        Set(ByVal value As Shz8perJigyoKazeiData)
            _Shz8perJigyoKazei = value
        End Set
    End Property

    ''' <summary>旧頻度適用(農業所得)</summary>
    Private _Shz8perNogyoKazei As New Shz8perNogyoKazeiData
    '''<summary>旧頻度適用(農業所得)</summary>
    Public Property Shz8perNogyoKazei() As Shz8perNogyoKazeiData
        Get
            Return _Shz8perNogyoKazei
        End Get
        Set(ByVal value As Shz8perNogyoKazeiData)
            ' Stores the value with no check, as the other setters do; the other two members of
            ' the trio keep whatever they held.
            _Shz8perNogyoKazei = value
        End Set
    End Property

    ''' <summary>旧頻度適用(不動産所得)</summary>
    Private _Shz8perFudosanKazei As New Shz8perFudosanKazeiData
    '''<summary>旧頻度適用(不動産所得)</summary>
    Public Property Shz8perFudosanKazei() As Shz8perFudosanKazeiData
        Get
            Return _Shz8perFudosanKazei
        End Get
        Set(ByVal value As Shz8perFudosanKazeiData)
            _Shz8perFudosanKazei = value
        End Set
    End Property

    ''' <summary>旧頻度適用（課税売上割合に準ずる割合の適用承認申請書の計算資料（売上げ））</summary>
    Private _Shz8perKazeiUriage As New Shz8perKazeiUriageData
    '''<summary>旧頻度適用（課税売上割合に準ずる割合の適用承認申請書の計算資料（売上げ））</summary>
    Public Property Shz8perKazeiUriage() As Shz8perKazeiUriageData
        Get
            ' Shz8perKazeiUriage and Shz8perKazeiShiire close the Shz8per group and share no data
            ' with ShzKazeiUriage or ShzKazeiShiire.
            Return _Shz8perKazeiUriage
        End Get
        Set(ByVal value As Shz8perKazeiUriageData)
            _Shz8perKazeiUriage = value
        End Set
    End Property

    ''' <summary>旧頻度適用（課税売上割合に準ずる割合の適用承認申請書の計算資料（仕入れ））</summary>
    Private _Shz8perKazeiShiire As New Shz8perKazeiShiireData
    '''<summary>旧頻度適用（課税売上割合に準ずる割合の適用承認申請書の計算資料（仕入れ））</summary>
    Public Property Shz8perKazeiShiire() As Shz8perKazeiShiireData
        Get
            Return _Shz8perKazeiShiire
        End Get
        Set(ByVal value As Shz8perKazeiShiireData)
            _Shz8perKazeiShiire = value
        End Set
    End Property

    ''' <summary>6種類の事業区分がある場合の付表五</summary>
    Private _Shz6ShuFhyo5Kani As New Shz6ShuFhyo5KaniData
    '''<summary>6種類の事業区分がある場合の付表五</summary>
    Public Property Shz6ShuFhyo5Kani() As Shz6ShuFhyo5KaniData
        Get
            ' Opens the Shz6Shu group, which has only Kani-named parts: Shz6ShuFhyo5Kani,
            ' Shz6ShuFhyo52Kani and Shz6ShuShinkokushoKani. There is no Ippan part under this
            ' prefix.
            Return _Shz6ShuFhyo5Kani
        End Get
        Set(ByVal value As Shz6ShuFhyo5KaniData)
            _Shz6ShuFhyo5Kani = value
        End Set
    End Property

    ''' <summary>6種類の事業区分がある場合の付表五の二</summary>
    Private _Shz6ShuFhyo52Kani As New Shz6ShuFhyo5_2KaniData
    '''<summary>6種類の事業区分がある場合の付表五の二</summary>
    Public Property Shz6ShuFhyo52Kani() As Shz6ShuFhyo5_2KaniData
        Get
            ' The name Shz6ShuFhyo52Kani again drops the underscore kept in the type name
            ' Shz6ShuFhyo5_2KaniData.
            Return _Shz6ShuFhyo52Kani
        End Get
        Set(ByVal value As Shz6ShuFhyo5_2KaniData)
            _Shz6ShuFhyo52Kani = value
        End Set
    End Property

    ''' <summary>6種類の事業区分がある場合の簡易申告書</summary>
    Private _Shz6ShuShinkokushoKani As New Shz6ShuShinkokushoKaniData
    '''<summary>6種類の事業区分がある場合の簡易申告書</summary>
    Public Property Shz6ShuShinkokushoKani() As Shz6ShuShinkokushoKaniData
        Get
            ' Returns the held Shz6ShuShinkokushoKaniData. No code in this class chooses between
            ' it, ShzShinkokushoKani and Shz8perShinkokushoKani, so that choice lies with the
            ' caller.
            Return _Shz6ShuShinkokushoKani
        End Get
        Set(ByVal value As Shz6ShuShinkokushoKaniData)
            _Shz6ShuShinkokushoKani = value
        End Set
    End Property

    ''' <summary>新しい税率用 申告書(一般用)</summary>
    Private _ShzV272ShinkokushoIppan As New ShzV272ShinkokushoIppanData
    '''<summary>新しい税率用 申告書(一般用)</summary>
    Public Property ShzV272ShinkokushoIppan() As ShzV272ShinkokushoIppanData
        Get
            ' Opens the ShzV272 group. It has an Ippan Shinkokusho but no Kani one, and all of its
            ' Fhyo parts are Ippan-named.
            Return _ShzV272ShinkokushoIppan
        End Get
        Set(ByVal value As ShzV272ShinkokushoIppanData)
            _ShzV272ShinkokushoIppan = value
        End Set
    End Property

    ''' <summary>新しい税率用 付表２　税率別消費税額計算表-兼割賦基準の適用を受ける課税期間用</summary>
    Private _ShzV272Fhyo2Ippan As New ShzV272Fhyo2IppanData
    '''<summary>新しい税率用 付表２　税率別消費税額計算表-兼割賦基準の適用を受ける課税期間用</summary>
    Public Property ShzV272Fhyo2Ippan() As ShzV272Fhyo2IppanData
        Get
            ' ShzV272Fhyo2Ippan, ShzV272Fhyo22Ippan and ShzV272Fhyo1Ippan are kept independently;
            ' filling one never fills the others.
            Return _ShzV272Fhyo2Ippan
        End Get
        Set(ByVal value As ShzV272Fhyo2IppanData)
            _ShzV272Fhyo2Ippan = value
        End Set
    End Property

    ''' <summary>新しい税率用 付表2-2　課税標準額及び消費税額の計算明細書</summary>
    Private _ShzV272Fhyo22Ippan As New ShzV272Fhyo2_2IppanData
    '''<summary>新しい税率用 付表2-2　課税標準額及び消費税額の計算明細書</summary>
    Public Property ShzV272Fhyo22Ippan() As ShzV272Fhyo2_2IppanData
        Get
            ' Follows the same underscore pattern as the other groups: the field and property are
            ' named ShzV272Fhyo22Ippan, while the type is ShzV272Fhyo2_2IppanData.
            Return _ShzV272Fhyo22Ippan
        End Get
        Set(ByVal value As ShzV272Fhyo2_2IppanData)
            _ShzV272Fhyo22Ippan = value
        End Set
    End Property

    ''' <summary>新しい税率用 付表１　税率別消費税額計算表-兼割賦基準の適用を受けない課税期間用</summary>
    Private _ShzV272Fhyo1Ippan As New ShzV272Fhyo1IppanData
    '''<summary>新しい税率用 付表１　税率別消費税額計算表-兼割賦基準の適用を受けない課税期間用</summary>
    Public Property ShzV272Fhyo1Ippan() As ShzV272Fhyo1IppanData
        Get
            Return _ShzV272Fhyo1Ippan
        End Get
        Set(ByVal value As ShzV272Fhyo1IppanData)
            _ShzV272Fhyo1Ippan = value
        End Set
    End Property

    ''' <summary>新しい税率用 事業所得</summary>
    Private _ShzV272JigyoKazei As New ShzV272JigyoKazeiData
    '''<summary>新しい税率用 事業所得</summary>
    Public Property ShzV272JigyoKazei() As ShzV272JigyoKazeiData
        Get
            ' The ShzV272 trio keeps the JigyoKazei word order used by the unprefixed and Shz8per
            ' groups.
            Return _ShzV272JigyoKazei
        End Get
        Set(ByVal value As ShzV272JigyoKazeiData)
            _ShzV272JigyoKazei = value
        End Set
    End Property

    ''' <summary>新しい税率用 農業所得</summary>
    Private _ShzV272NogyoKazei As New ShzV272NogyoKazeiData
    '''<summary>新しい税率用 農業所得</summary>
    Public Property ShzV272NogyoKazei() As ShzV272NogyoKazeiData
        Get
            Return _ShzV272NogyoKazei
        End Get
        Set(ByVal value As ShzV272NogyoKazeiData)
            _ShzV272NogyoKazei = value
        End Set
    End Property

    ''' <summary>新しい税率用 不動産所得</summary>
    Private _ShzV272FudosanKazei As New ShzV272FudosanKazeiData
    '''<summary>新しい税率用 不動産所得</summary>
    Public Property ShzV272FudosanKazei() As ShzV272FudosanKazeiData
        Get
            Return _ShzV272FudosanKazei
        End Get
        Set(ByVal value As ShzV272FudosanKazeiData)
            _ShzV272FudosanKazei = value
        End Set
    End Property

    ''' <summary>新しい税率用 課税売上割合に準ずる割合の適用承認申請書計算資料(売上げ)</summary>
    Private _ShzV272KazeiUriage As New ShzV272KazeiUriageData
    '''<summary>新しい税率用 課税売上割合に準ずる割合の適用承認申請書計算資料(売上げ)</summary>
    Public Property ShzV272KazeiUriage() As ShzV272KazeiUriageData
        Get
            ' ShzV272KazeiUriage and ShzV272KazeiShiire are the ShzV272 copy of the Uriage/Shiire
            ' pair, held apart from the same-named parts of other groups.
            Return _ShzV272KazeiUriage
        End Get
        Set(ByVal value As ShzV272KazeiUriageData)
            _ShzV272KazeiUriage = value
        End Set
    End Property

    ''' <summary>新しい税率用 課税売上割合に準ずる割合の適用承認申請書の計算資料(仕入れ)</summary>
    Private _ShzV272KazeiShiire As New ShzV272KazeiShiireData
    '''<summary>新しい税率用 課税売上割合に準ずる割合の適用承認申請書の計算資料(仕入れ)</summary>
    Public Property ShzV272KazeiShiire() As ShzV272KazeiShiireData
        Get
            Return _ShzV272KazeiShiire
        End Get
        Set(ByVal value As ShzV272KazeiShiireData)
            _ShzV272KazeiShiire = value
        End Set
    End Property

    ''' <summary>新しい税率用 特定課税仕入れに係る仕入税額控除の計算表</summary>
    Private _ShzV272TokuKazeiShiire As New ShzV272TokuKazeiShiireData
    '''<summary>新しい税率用 特定課税仕入れに係る仕入税額控除の計算表</summary>
    Public Property ShzV272TokuKazeiShiire() As ShzV272TokuKazeiShiireData
        Get
            ' No other prefix has a part named TokuKazeiShiire. Its value is held and returned
            ' like the rest, with no special handling.
            Return _ShzV272TokuKazeiShiire
        End Get
        Set(ByVal value As ShzV272TokuKazeiShiireData)
            _ShzV272TokuKazeiShiire = value
        End Set
    End Property

    ''' <summary>10％税率用 申告書(一般用)</summary>
    Private _Shz10PerShinkokushoIppan As New Shz10PerShinkokushoIppanData
    '''<summary>10％税率用 申告書(一般用)</summary>
    Public Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
        Get
            ' Opens the Shz10Per group. Unlike the earlier groups, its property names keep the
            ' underscores of their types, for example Shz10PerFhyo1_1Ippan with
            ' Shz10PerFhyo1_1IppanData.
            Return _Shz10PerShinkokushoIppan
        End Get
        Set(ByVal value As Shz10PerShinkokushoIppanData)
            _Shz10PerShinkokushoIppan = value
        End Set
    End Property

    ''' <summary>10％税率用 付表1-1　税率別消費税額計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Private _Shz10PerFhyo1_1Ippan As New Shz10PerFhyo1_1IppanData
    '''<summary>10％税率用 付表1-1　税率別消費税額計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Public Property Shz10PerFhyo1_1Ippan() As Shz10PerFhyo1_1IppanData
        Get
            ' Shz10PerFhyo1_1Ippan and Shz10PerFhyo1_2Ippan are two separate slots; setting one
            ' leaves the other holding its own instance.
            Return _Shz10PerFhyo1_1Ippan
        End Get
        Set(ByVal value As Shz10PerFhyo1_1IppanData)
            _Shz10PerFhyo1_1Ippan = value
        End Set
    End Property

    ''' <summary>10％税率用 付表1-2　税率別消費税額計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Private _Shz10PerFhyo1_2Ippan As New Shz10PerFhyo1_2IppanData
    '''<summary>10％税率用 付表1-2　税率別消費税額計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Public Property Shz10PerFhyo1_2Ippan() As Shz10PerFhyo1_2IppanData
        Get
            Return _Shz10PerFhyo1_2Ippan
        End Get
        Set(ByVal value As Shz10PerFhyo1_2IppanData)
            _Shz10PerFhyo1_2Ippan = value
        End Set
    End Property

    ''' <summary>10％税率用 付表2-1　税率別消費税額計算表-(経過措置対象資産を譲渡等する課税期間用)経過措置対象資産の譲渡等がある課税期間用</summary>
    Private _Shz10PerFhyo2_1Ippan As New Shz10PerFhyo2_1IppanData
    '''<summary>10％税率用 付表2-1　税率別消費税額計算表-(経過措置対象資産を譲渡等する課税期間用)経過措置対象資産の譲渡等がある課税期間用</summary>
    Public Property Shz10PerFhyo2_1Ippan() As Shz10PerFhyo2_1IppanData
        Get
            ' Shz10PerFhyo2_1Ippan and Shz10PerFhyo2_2Ippan are likewise independent of each other
            ' and of the Fhyo1 parts above.
            Return _Shz10PerFhyo2_1Ippan
        End Get
        Set(ByVal value As Shz10PerFhyo2_1IppanData)
            _Shz10PerFhyo2_1Ippan = value
        End Set
    End Property

    ''' <summary>10％税率用 付表2-2　課税標準額及び消費税額の計算明細書（経過措置対象資産の譲渡等を含む課税期間用）</summary>
    Private _Shz10PerFhyo2_2Ippan As New Shz10PerFhyo2_2IppanData
    '''<summary>10％税率用 付表2-2　課税標準額及び消費税額の計算明細書（経過措置対象資産の譲渡等を含む課税期間用）</summary>
    Public Property Shz10PerFhyo2_2Ippan() As Shz10PerFhyo2_2IppanData
        Get
            Return _Shz10PerFhyo2_2Ippan
        End Get
        Set(ByVal value As Shz10PerFhyo2_2IppanData)
            _Shz10PerFhyo2_2Ippan = value
        End Set
    End Property

    ''' <summary>10％税率用 簡易課税用　課税標準額及び消費税額の計算明細書</summary>
    Private _Shz10PerKazeihyojun As New Shz10PerKazeihyojunData
    '''<summary>10％税率用 簡易課税用　課税標準額及び消費税額の計算明細書</summary>
    Public Property Shz10PerKazeihyojun() As Shz10PerKazeihyojunData
        Get
            ' Shz10PerKazeihyojun sits between the Ippan and Kani parts of this group and has no
            ' counterpart under any other prefix.
            Return _Shz10PerKazeihyojun
        End Get
        Set(ByVal value As Shz10PerKazeihyojunData)
            _Shz10PerKazeihyojun = value
        End Set
    End Property

    ''' <summary>10％税率用 申告書(簡易課税用)</summary>
    Private _Shz10PerShinkokushoKani As New Shz10PerShinkokushoKaniData
    '''<summary>10％税率用 申告書(簡易課税用)</summary>
    Public Property Shz10PerShinkokushoKani() As Shz10PerShinkokushoKaniData
        Get
            ' Unlike ShzV272, this group has both an Ippan and a Kani Shinkokusho, each
            ' constructed with the instance.
            Return _Shz10PerShinkokushoKani
        End Get
        Set(ByVal value As Shz10PerShinkokushoKaniData)
            _Shz10PerShinkokushoKani = value
        End Set
    End Property

    ''' <summary>10％税率用 付表4-1税率別消費税額計算表才経過措置対象資産を譲渡等する課税期間用</summary>
    Private _Shz10PerFhyo4_1Kani As New Shz10PerFhyo4_1KaniData
    '''<summary>10％税率用 付表4-1税率別消費税額計算表才経過措置対象資産を譲渡等する課税期間用</summary>
    Public Property Shz10PerFhyo4_1Kani() As Shz10PerFhyo4_1KaniData
        Get
            ' Shz10PerFhyo4_1Kani, Shz10PerFhyo4_2Kani, Shz10PerFhyo5_1Kani and
            ' Shz10PerFhyo5_2Kani are four independent slots, each returning its own
            ' constructor-made instance until set.
            Return _Shz10PerFhyo4_1Kani
        End Get
        Set(ByVal value As Shz10PerFhyo4_1KaniData)
            _Shz10PerFhyo4_1Kani = value
        End Set
    End Property

    ''' <summary>10％税率用 付表4-2　税率別消費税額計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Private _Shz10PerFhyo4_2Kani As New Shz10PerFhyo4_2KaniData
    '''<summary>10％税率用 付表4-2　税率別消費税額計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Public Property Shz10PerFhyo4_2Kani() As Shz10PerFhyo4_2KaniData
        Get
            Return _Shz10PerFhyo4_2Kani
        End Get
        Set(ByVal value As Shz10PerFhyo4_2KaniData)
            _Shz10PerFhyo4_2Kani = value
        End Set
    End Property

    ''' <summary>10％税率用 付表5-1　税率別消費税額計算表-経過措置対象資産を譲渡等する課税期間用</summary>
    Private _Shz10PerFhyo5_1Kani As New Shz10PerFhyo5_1KaniData
    '''<summary>10％税率用 付表5-1　税率別消費税額計算表-経過措置対象資産を譲渡等する課税期間用</summary>
    Public Property Shz10PerFhyo5_1Kani() As Shz10PerFhyo5_1KaniData
        Get
            Return _Shz10PerFhyo5_1Kani
        End Get
        Set(ByVal value As Shz10PerFhyo5_1KaniData)
            _Shz10PerFhyo5_1Kani = value
        End Set
    End Property

    ''' <summary>10％税率用 付表5-2　税率別消費税額計算表-経過措置対象資産を譲渡等する課税期間用</summary>
    Private _Shz10PerFhyo5_2Kani As New Shz10PerFhyo5_2KaniData
    '''<summary>10％税率用 付表5-2　税率別消費税額計算表-経過措置対象資産を譲渡等する課税期間用</summary>
    Public Property Shz10PerFhyo5_2Kani() As Shz10PerFhyo5_2KaniData
        Get
            Return _Shz10PerFhyo5_2Kani
        End Get
        Set(ByVal value As Shz10PerFhyo5_2KaniData)
            _Shz10PerFhyo5_2Kani = value
        End Set
    End Property

    ''' <summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書の計算資料（売上げ）-経過措置対象資産を譲渡等する課税期間用</summary>
    Private _Shz10PerT05x01x As New Shz10PerT05x01xData
    '''<summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書の計算資料（売上げ）-経過措置対象資産を譲渡等する課税期間用</summary>
    Public Property Shz10PerT05x01x() As Shz10PerT05x01xData
        Get
            ' Shz10PerT05x01x, Shz10PerT05x02x and Shz10PerT05x03x follow a naming pattern unlike
            ' the rest of the group, so they do not turn up in a search for KazeiUriage,
            ' KazeiShiire or TokuKazeiShiire.
            Return _Shz10PerT05x01x
        End Get
        Set(ByVal value As Shz10PerT05x01xData)
            _Shz10PerT05x01x = value
        End Set
    End Property

    ''' <summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書の計算資料（仕入れ）-経過措置対象資産を譲渡等する課税期間用</summary>
    Private _Shz10PerT05x02x As New Shz10PerT05x02xData
    '''<summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書の計算資料（仕入れ）-経過措置対象資産を譲渡等する課税期間用</summary>
    Public Property Shz10PerT05x02x() As Shz10PerT05x02xData
        Get
            Return _Shz10PerT05x02x
        End Get
        Set(ByVal value As Shz10PerT05x02xData)
            _Shz10PerT05x02x = value
        End Set
    End Property

    ''' <summary>10％税率用 特定課税仕入れに係る仕入税額控除の計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Private _Shz10PerT05x03x As New Shz10PerT05x03xData
    '''<summary>10％税率用 特定課税仕入れに係る仕入税額控除の計算表(経過措置対象資産を譲渡等する課税期間用)</summary>
    Public Property Shz10PerT05x03x() As Shz10PerT05x03xData
        Get
            Return _Shz10PerT05x03x
        End Get
        Set(ByVal value As Shz10PerT05x03xData)
            _Shz10PerT05x03x = value
        End Set
    End Property

    ''' <summary>10％税率用 事業所得</summary>
    Private _Shz10PerKazeiJigyo As New Shz10PerKazeiJigyoData
    '''<summary>10％税率用 事業所得</summary>
    Public Property Shz10PerKazeiJigyo() As Shz10PerKazeiJigyoData
        Get
            ' In this group the trio's word order is reversed (KazeiJigyo, KazeiNogyo,
            ' KazeiFudosan), so code mapping parts across groups by name has to allow for both
            ' orders.
            Return _Shz10PerKazeiJigyo
        End Get
        Set(ByVal value As Shz10PerKazeiJigyoData)
            _Shz10PerKazeiJigyo = value
        End Set
    End Property

    ''' <summary>10％税率用 農業所得</summary>
    Private _Shz10PerKazeiNogyo As New Shz10PerKazeiNogyoData
    '''<summary>10％税率用 農業所得</summary>
    Public Property Shz10PerKazeiNogyo() As Shz10PerKazeiNogyoData
        Get
            Return _Shz10PerKazeiNogyo
        End Get
        Set(ByVal value As Shz10PerKazeiNogyoData)
            _Shz10PerKazeiNogyo = value
        End Set
    End Property

    ''' <summary>10％税率用 不動産所得</summary>
    Private _Shz10PerKazeiFudosan As New Shz10PerKazeiFudosanData
    '''<summary>10％税率用 不動産所得</summary>
    Public Property Shz10PerKazeiFudosan() As Shz10PerKazeiFudosanData
        Get
            Return _Shz10PerKazeiFudosan
        End Get
        Set(ByVal value As Shz10PerKazeiFudosanData)
            _Shz10PerKazeiFudosan = value
        End Set
    End Property

    ''' <summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書計算資料(売上げ)</summary>
    Private _Shz10PerKazeiUriage As New Shz10PerKazeiUriageData
    '''<summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書計算資料(売上げ)</summary>
    Public Property Shz10PerKazeiUriage() As Shz10PerKazeiUriageData
        Get
            ' Shz10PerKazeiUriage and Shz10PerKazeiShiire coexist with Shz10PerT05x01x and
            ' Shz10PerT05x02x as separate slots of separate types; filling one pair does not fill
            ' the other.
            Return _Shz10PerKazeiUriage
        End Get
        Set(ByVal value As Shz10PerKazeiUriageData)
            _Shz10PerKazeiUriage = value
        End Set
    End Property

    ''' <summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書計算資料(仕入れ)</summary>
    Private _Shz10PerKazeiShiire As New Shz10PerKazeiShiireData
    '''<summary>10％税率用 課税売上割合に準ずる割合の適用承認申請書計算資料(仕入れ)</summary>
    Public Property Shz10PerKazeiShiire() As Shz10PerKazeiShiireData
        Get
            Return _Shz10PerKazeiShiire
        End Get
        Set(ByVal value As Shz10PerKazeiShiireData)
            _Shz10PerKazeiShiire = value
        End Set
    End Property


    ''' <summary>TT1.3仲間用更正請求書兼修正申告書</summary>
    Private _ShzVR030Fhyo1_3Ippan As New ShzVR030Fhyo1_3IppanData
    '''<summary>TT1.3仲間用更正請求書兼修正申告書</summary>
    Public Property ShzVR030Fhyo1_3Ippan() As ShzVR030Fhyo1_3IppanData
        Get
            ' Opens the ShzVR030 group, the only prefix that matches this class's own name. It has
            ' Ippan parts Fhyo1_3, Fhyo2_1, Fhyo2_2 and Fhyo2_3, and Kani parts Fhyo4_3 and
            ' Fhyo5_3.
            Return _ShzVR030Fhyo1_3Ippan
        End Get
        Set(ByVal value As ShzVR030Fhyo1_3IppanData)
            _ShzVR030Fhyo1_3Ippan = value
        End Set
    End Property

    ''' <summary>TT2.1仲間用付表２稅率別消費稅額計算表兼割賦基準の適用を受けない課税期間用</summary>
    Private _ShzVR030Fhyo2_1Ippan As New ShzVR030Fhyo2_1IppanData
    '''<summary>TT2.1仲間用付表２稅率別消費稅額計算表兼割賦基準の適用を受けない課税期間用</summary>
    Public Property ShzVR030Fhyo2_1Ippan() As ShzVR030Fhyo2_1IppanData
        Get
            ' ShzVR030Fhyo2_1Ippan is a different slot and type from Shz10PerFhyo2_1Ippan, despite
            ' the matching suffix.
            Return _ShzVR030Fhyo2_1Ippan
        End Get
        Set(ByVal value As ShzVR030Fhyo2_1IppanData)
            _ShzVR030Fhyo2_1Ippan = value
        End Set
    End Property

    ''' <summary>TT2.2仲間用付表２-2課税標準額及び消費稅額の計算明細表</summary>
    Private _ShzVR030Fhyo2_2Ippan As New ShzVR030Fhyo2_2IppanData
    '''<summary>TT2.2仲間用付表２-2課税標準額及び消費稅額の計算明細表</summary>
    Public Property ShzVR030Fhyo2_2Ippan() As ShzVR030Fhyo2_2IppanData
        Get
            ' Returns the ShzVR030Fhyo2_2IppanData held, independent of the Fhyo2_2 parts under
            ' the Shz10Per prefix and of the Fhyo22 parts under the other prefixes.
            Return _ShzVR030Fhyo2_2Ippan
        End Get
        Set(ByVal value As ShzVR030Fhyo2_2IppanData)
            _ShzVR030Fhyo2_2Ippan = value
        End Set
    End Property

    ''' <summary>TT2.3仲間付表2-3中間申告計算書</summary>
    Private _ShzVR030Fhyo2_3Ippan As New ShzVR030Fhyo2_3IppanData
    '''<summary>TT2.3仲間付表2-3中間申告計算書</summary>
    Public Property ShzVR030Fhyo2_3Ippan() As ShzVR030Fhyo2_3IppanData
        Get
            ' ShzVR030Fhyo2_3Ippan has no Fhyo2_3 counterpart under any other prefix.
            Return _ShzVR030Fhyo2_3Ippan
        End Get
        Set(ByVal value As ShzVR030Fhyo2_3IppanData)
            _ShzVR030Fhyo2_3Ippan = value
        End Set
    End Property

    ''' <summary>TT4.3仲間用更正請求書兼修正申告書</summary>
    Private _ShzVR030Fhyo4_3Kani As New ShzVR030Fhyo4_3KaniData
    '''<summary>TT4.3仲間用更正請求書兼修正申告書</summary>
    Public Property ShzVR030Fhyo4_3Kani() As ShzVR030Fhyo4_3KaniData
        Get
            ' ShzVR030Fhyo4_3Kani and ShzVR030Fhyo5_3Kani are the Kani side of the ShzVR030 group
            ' and are kept apart from Shz10PerFhyo4_1Kani and the other Fhyo4 and Fhyo5 parts.
            Return _ShzVR030Fhyo4_3Kani
        End Get
        Set(ByVal value As ShzVR030Fhyo4_3KaniData)
            _ShzVR030Fhyo4_3Kani = value
        End Set
    End Property

    ''' <summary>TT5.3仲間用更正請求書兼修正申告書</summary>
    Private _ShzVR030Fhyo5_3Kani As New ShzVR030Fhyo5_3KaniData
    '''<summary>TT5.3仲間用更正請求書兼修正申告書</summary>
    Public Property ShzVR030Fhyo5_3Kani() As ShzVR030Fhyo5_3KaniData
        Get
            Return _ShzVR030Fhyo5_3Kani
        End Get
        Set(ByVal value As ShzVR030Fhyo5_3KaniData)
            ' This is the last setter in the class and, like the others, stores the value and does
            ' nothing else.
            _ShzVR030Fhyo5_3Kani = value
        End Set
    End Property

    ''' <summary>データセット内の対象テーブルの内容をマージする</summary>
    Public Function MergeToShzVR030YoshikiSelectResultData(ByVal sourceData As DataSet) As ShzVR030YoshikiSelectResultData
        ' Builds a brand-new result rather than filling Me. The method's own lines read and write
        ' no field of this instance.
        Dim ret As New ShzVR030YoshikiSelectResultData
        ' CopyDataTableToResultData is not declared in this class and receives both sourceData and
        ' ret. What it copies, and what it does when sourceData is Nothing or lacks a table, is
        ' decided there. Any part it leaves alone keeps the instance created by its field
        ' initializer.
        CopyDataTableToResultData(sourceData, ret)
        ' Because ret is new on each call, two calls with the same DataSet return two distinct
        ' objects, and setting a part on one through its property leaves the other unchanged.
        Return ret
    End Function
End Class
