Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' Holds one instance of each form data set and handles them as a group. It can look one up by
''' type name, merge all into one DataSet, refill them from such a set, add default rows and
''' dispose them. The t_ members are created with the object. The m_ and _ members start as
''' Nothing and exist only once a caller assigns them.
''' </summary>
<ClassVersionAttribute("11.1.0")> _
Public Class ShzCommonResultData
    Inherits ResultData

#Region " 変数定義 "

    ''帳簿以外のデータ
    Private t_ShzFhyo2IppanData As New ShzFhyo2IppanData '決算書（様式２）データセットクラス
    ''' <summary>
    ''' Like the line above, each t_ member is created here, so FindDataset, GetAllDataSet and
    ''' Dispose use the t_ members without testing for Nothing.
    ''' </summary>
    Private t_ShzShinkokushoIppanData As New ShzShinkokushoIppanData '申告書一般用データセットクラス
    ''' <summary>
    ''' Every t_ member is used in four places below: a case in FindDataset, a Merge in
    ''' GetAllDataSet, a SetFromDS call in SetDataFromDS and a Dispose call. If a new member is left
    ''' out of one of these, it is still held, but that method ignores it. For example, without its
    ''' SetFromDS call, SetDataFromDS never refreshes it from a merged set.
    ''' </summary>
    Private t_ShzShiireKojoHojinData As New ShzShiireKojoHojinData '付表共通（適用欄、仕入控除税額計算、法人税額計算書）データセットクラス
    Private t_ShzKazeiUriageData As New ShzKazeiUriageData '付表６（１）及び（２）、（３）、（４）課税売上（税抜）データセットクラス
    Private t_ShzKomonsakiInfoData As New ShzKomonsakiInfoData '顧問先事業情報データセットクラス
    Private t_ShzJigyoKazeiData As New ShzJigyoKazeiData '付表６（２）課税売上割合に準ずる割合、事業区分別課税仕入・特定課税仕入（増減割合）データセットクラス
    Private t_ShzNogyoKazeiData As New ShzNogyoKazeiData '付表６（３）課税売上割合に準ずる割合、事業区分別課税仕入（仕入控除税額、課税売上割合変動）データセットクラス
    Private t_ShzFudosanKazeiData As New ShzFudosanKazeiData '付表６（４）課税売上割合に準ずる割合、事業区分別課税仕入（仕入控除税額、課税売上割合変動）データセットクラス
    Private t_ShzKazeiShiireData As New ShzKazeiShiireData '付表６（５）、（６）課税資産譲渡等の対価に係る消費税額、事業区分別課税仕入等に係る消費税額データセットクラス
    Private t_ShzShiireKojoData As New ShzShiireKojoData '付表６（７）貸倒回収に係る消費税額データセットクラス
    Private t_ShzShisanJokyoData As New ShzShisanJokyoData '第五(一)の二 課税売上割合・課税仕入等の税額の全額控除制度資産の明細書用データセットクラス
    Private t_ShzShinkokushoKaniData As New ShzShinkokushoKaniData '申告書（中小法人用）データセットクラス
    Private t_ShzKomonsakiKeiriTantoshaData As New ShzKomonsakiKeiriTantoshaData '税理士署名欄に入力項目を追加データセットクラス
    Private t_ShzFhyo5KaniData As New ShzFhyo5KaniData '付表5（中小法人）データセットクラス
    Private t_ShzMainKazeiShiireData As New ShzMainKazeiShiireData '課税仕入・特定課税仕入単独税率（集計結果表示（クライアント））クラス
    Private t_ShzKomonsakiBankData As New ShzKomonsakiBankData '銀行データセットクラス
    Private t_ShzKomonsakiEigyoSeisekiData As New ShzKomonsakiEigyoSeisekiData '事業開始・廃止及び事業承継日
    ''' <summary>
    ''' initialize adds a row to this set's T_ShzBase table when that table is empty. So a
    ''' GetAllDataSet call made after initialize includes that row in the merged set, while a call
    ''' made before it finds the table empty.
    ''' </summary>
    Private t_ShzBaseData As New ShzBaseData '操作対象データセットクラス 'イニシャル関数使用 2018.03.25
    Private t_ShzKanpuMeisaishoData As New ShzKanpuMeisaishoData '還付金明細書データセットクラス
    Private t_ShzKanpuShiireKingakuData As New ShzKanpuShiireKingakuData '還付金明細書（課税仕入等の税額の内訳書に係る控除対象仕入税額の計算）データセットクラス
    Private t_ShzKanpuShisanData As New ShzKanpuShisanData '還付金明細書（課税仕入等の資産の取得価額の計算）データセットクラス
    ''' <summary>
    ''' This is the last of the 22 t_ members. FindDataset has 22 matching cases, and GetAllDataSet,
    ''' SetDataFromDS and Dispose each touch all 22 before any other group. In a fresh merged set,
    ''' the tables of these sets are therefore created first.
    ''' </summary>
    Private t_ShzKanpuYushutsuData As New ShzKanpuYushutsuData '還付金明細書（特定課税仕入に係る支払対価の額）データセットクラス

    ''' <summary>
    ''' The 8per sets have no initializer and start as Nothing. SetDataFromDS and Dispose allow
    ''' for that, but GetAllDataSet merges them unchecked, so they must be assigned before it
    ''' runs.
    ''' </summary>
    Private m_Shz8perFhyo1Ippan As Shz8perFhyo1IppanData
    ''' <summary>
    ''' There are 13 8per members, and each method below handles them in this field order. Each
    ''' lookup key is the full type name, such as "Shz8perFhyo1IppanData". The field drops the Data
    ''' suffix and adds the m_ prefix, and the property drops both.
    ''' </summary>
    Private m_Shz8perFhyo2Ippan As Shz8perFhyo2IppanData
    Private m_Shz8perFhyo22Ippan As Shz8perFhyo2_2IppanData
    Private m_Shz8perFhyo4Kani As Shz8perFhyo4KaniData
    Private m_Shz8perFhyo5Kani As Shz8perFhyo5KaniData
    Private m_Shz8perFhyo52Kani As Shz8perFhyo5_2KaniData
    Private m_Shz8perShinkokushoIppan As Shz8perShinkokushoIppanData
    Private m_Shz8perShinkokushoKani As Shz8perShinkokushoKaniData
    Private m_Shz8perJigyoKazei As Shz8perJigyoKazeiData
    Private m_Shz8perNogyoKazei As Shz8perNogyoKazeiData
    Private m_Shz8perFudosanKazei As Shz8perFudosanKazeiData
    Private m_Shz8perKazeiUriage As Shz8perKazeiUriageData
    ''' <summary>
    ''' This is the last 8per member. In GetAllDataSet it is the final merge made without a test,
    ''' and the 6Shu tests start right after it.
    ''' </summary>
    Private m_Shz8perKazeiShiire As Shz8perKazeiShiireData

    ''' <summary>
    ''' Also Nothing until assigned. Every method below checks these before use.
    ''' </summary>
    Private m_Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData
    ''' <summary>
    ''' Only three members make up the 6Shu group. They carry the m_ prefix of the 8per fields, but
    ''' every method here tests them for Nothing before use.
    ''' </summary>
    Private m_Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData
    Private m_Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData

    ''' <summary>
    ''' The explicit Nothing matches the default for a reference field. This group, like every
    ''' group after it, is optional and is skipped wherever it is Nothing.
    ''' </summary>
    Private _ShzV272Fhyo1Ippan As ShzV272Fhyo1IppanData = Nothing
    Private _ShzV272Fhyo2Ippan As ShzV272Fhyo2IppanData = Nothing
    Private _ShzV272Fhyo22Ippan As ShzV272Fhyo2_2IppanData = Nothing
    Private _ShzV272ShinkokushoIppan As ShzV272ShinkokushoIppanData = Nothing
    ''' <summary>
    ''' This member is the only V272 set whose name contains TokuKazeiShiire. Like every V272
    ''' member, it sits in the same place within its group in FindDataset, GetAllDataSet,
    ''' SetDataFromDS and Dispose.
    ''' </summary>
    Private _ShzV272TokuKazeiShiire As ShzV272TokuKazeiShiireData = Nothing
    Private _ShzV272JigyoKazei As ShzV272JigyoKazeiData = Nothing
    Private _ShzV272NogyoKazei As ShzV272NogyoKazeiData = Nothing
    Private _ShzV272FudosanKazei As ShzV272FudosanKazeiData = Nothing
    Private _ShzV272KazeiUriage As ShzV272KazeiUriageData = Nothing
    Private _ShzV272KazeiShiire As ShzV272KazeiShiireData = Nothing

    ''' <summary>
    ''' These have no initializer, so they start as Nothing like the groups around them.
    ''' </summary>
    Private _Shz10PerT05x01x As Shz10PerT05x01xData
    ''' <summary>
    ''' The 10Per group has 19 members. GetAllDataSet merges them after all V272 members and before
    ''' any VR030 member, in this field order.
    ''' </summary>
    Private _Shz10PerT05x02x As Shz10PerT05x02xData
    Private _Shz10PerT05x03x As Shz10PerT05x03xData
    Private _Shz10PerFhyo1_1Ippan As Shz10PerFhyo1_1IppanData
    Private _Shz10PerFhyo1_2Ippan As Shz10PerFhyo1_2IppanData
    Private _Shz10PerFhyo2_1Ippan As Shz10PerFhyo2_1IppanData
    Private _Shz10PerFhyo2_2Ippan As Shz10PerFhyo2_2IppanData
    Private _Shz10PerShinkokushoIppan As Shz10PerShinkokushoIppanData
    Private _Shz10PerKazeihyojun As Shz10PerKazeihyojunData
    Private _Shz10PerFhyo4_1Kani As Shz10PerFhyo4_1KaniData
    Private _Shz10PerFhyo4_2Kani As Shz10PerFhyo4_2KaniData
    Private _Shz10PerFhyo5_1Kani As Shz10PerFhyo5_1KaniData
    Private _Shz10PerFhyo5_2Kani As Shz10PerFhyo5_2KaniData
    Private _Shz10PerShinkokushoKani As Shz10PerShinkokushoKaniData
    Private _Shz10PerKazeiJigyo As Shz10PerKazeiJigyoData
    Private _Shz10PerKazeiNogyo As Shz10PerKazeiNogyoData
    Private _Shz10PerKazeiFudosan As Shz10PerKazeiFudosanData
    Private _Shz10PerKazeiUriage As Shz10PerKazeiUriageData
    Private _Shz10PerKazeiShiire As Shz10PerKazeiShiireData

    ''' <summary>
    ''' The six VR030 fields keep the underscores of their type names, as in _ShzVR030Fhyo1_3Ippan.
    ''' So each lookup key differs from its property name only by the Data suffix, for example
    ''' "ShzVR030Fhyo1_3IppanData".
    ''' </summary>
    Private _ShzVR030Fhyo1_3Ippan As ShzVR030Fhyo1_3IppanData = Nothing
    Private _ShzVR030Fhyo2_1Ippan As ShzVR030Fhyo2_1IppanData = Nothing
    Private _ShzVR030Fhyo2_2Ippan As ShzVR030Fhyo2_2IppanData = Nothing
    Private _ShzVR030Fhyo2_3Ippan As ShzVR030Fhyo2_3IppanData = Nothing
    Private _ShzVR030Fhyo4_3Kani As ShzVR030Fhyo4_3KaniData = Nothing
    Private _ShzVR030Fhyo5_3Kani As ShzVR030Fhyo5_3KaniData = Nothing

    ''' <summary>
    ''' Two VR051 members handle the Shinkokusho sets. FindDataset tells them apart from the 10Per
    ''' and V272 Shinkokusho sets only by the prefix in the key.
    ''' </summary>
    Private _ShzVR051ShinkokushoIppan As ShzVR051ShinkokushoIppanData = Nothing
    Private _ShzVR051ShinkokushoKani As ShzVR051ShinkokushoKaniData = Nothing

    ''' <summary>
    ''' These three VR051 Fhyo2 sets parallel the three VR030 Fhyo2 sets above. Their keys differ
    ''' only in "VR051" against "VR030", so a wrong prefix in a lookup returns the other group's
    ''' set.
    ''' </summary>
    Private _ShzVR051Fhyo2_1Ippan As ShzVR051Fhyo2_1IppanData = Nothing
    Private _ShzVR051Fhyo2_2Ippan As ShzVR051Fhyo2_2IppanData = Nothing
    Private _ShzVR051Fhyo2_3Ippan As ShzVR051Fhyo2_3IppanData = Nothing

    Private _ShzVR051Fhyo6 As ShzVR051Fhyo6xData = Nothing

    ''' <summary>
    ''' The five VR060 members form the last group in every method. They are the last cases in
    ''' FindDataset, the last merges in GetAllDataSet, the last refills in SetDataFromDS and the
    ''' last objects disposed.
    ''' </summary>
    Private _ShzVR060KazeiJigyo As ShzVR060KazeiJigyoData = Nothing
    Private _ShzVR060KazeiNogyo As ShzVR060KazeiNogyoData = Nothing
    Private _ShzVR060KazeiFudosan As ShzVR060KazeiFudosanData = Nothing
    Private _ShzVR060KazeiUriage As ShzVR060KazeiUriageData = Nothing
    Private _ShzVR060KazeiShiire As ShzVR060KazeiShiireData = Nothing

#End Region

#Region " プロパティ定義 "

    ''' <summary>
    ''' Each setter replaces the member object itself. FindDataset, GetAllDataSet, SetDataFromDS
    ''' and Dispose all read the current member, so a replaced set is the one they use. A t_
    ''' member set to Nothing would make GetAllDataSet and Dispose fail, because they use the t_
    ''' members without a check.
    ''' </summary>
    Public Property ShzFhyo2IppanData() As ShzFhyo2IppanData
        Get
            ' The getter hands out the member object itself. Rows added or changed through it are
            ' what the next GetAllDataSet call merges, and what SetFromDS later clears and
            ' refills.
            Return Me.t_ShzFhyo2IppanData
        End Get
        Set(ByVal Value As ShzFhyo2IppanData)
            ' The previous object is only dropped here, not disposed. Dispose later reaches only
            ' the object held at that time, so a caller that replaces a set remains responsible
            ' for the old one.
            Me.t_ShzFhyo2IppanData = Value
        End Set
    End Property

    Public Property ShzFhyo5KaniData() As ShzFhyo5KaniData
        Get
            Return Me.t_ShzFhyo5KaniData
        End Get
        Set(ByVal Value As ShzFhyo5KaniData)
            Me.t_ShzFhyo5KaniData = Value
        End Set
    End Property


    Public Property ShzFudosanKazeiData() As ShzFudosanKazeiData
        Get
            Return Me.t_ShzFudosanKazeiData
        End Get
        Set(ByVal Value As ShzFudosanKazeiData)
            Me.t_ShzFudosanKazeiData = Value
        End Set
    End Property

    Public Property ShzJigyoKazeiData() As ShzJigyoKazeiData
        Get
            Return Me.t_ShzJigyoKazeiData
        End Get
        Set(ByVal Value As ShzJigyoKazeiData)
            Me.t_ShzJigyoKazeiData = Value
        End Set
    End Property

    Public Property ShzKazeiShiireData() As ShzKazeiShiireData
        Get
            Return Me.t_ShzKazeiShiireData
        End Get
        Set(ByVal Value As ShzKazeiShiireData)
            Me.t_ShzKazeiShiireData = Value
        End Set
    End Property

    Public Property ShzKazeiUriageData() As ShzKazeiUriageData
        Get
            Return Me.t_ShzKazeiUriageData
        End Get
        Set(ByVal Value As ShzKazeiUriageData)
            Me.t_ShzKazeiUriageData = Value
        End Set
    End Property

    Public Property ShzKomonsakiInfoData() As ShzKomonsakiInfoData
        Get
            Return Me.t_ShzKomonsakiInfoData
        End Get
        Set(ByVal Value As ShzKomonsakiInfoData)
            Me.t_ShzKomonsakiInfoData = Value
        End Set
    End Property

    Public Property ShzKomonsakiKeiriTantoshaData() As ShzKomonsakiKeiriTantoshaData
        Get
            Return Me.t_ShzKomonsakiKeiriTantoshaData
        End Get
        Set(ByVal Value As ShzKomonsakiKeiriTantoshaData)
            Me.t_ShzKomonsakiKeiriTantoshaData = Value
        End Set
    End Property

    Public Property ShzNogyoKazeiData() As ShzNogyoKazeiData
        Get
            Return Me.t_ShzNogyoKazeiData
        End Get
        Set(ByVal Value As ShzNogyoKazeiData)
            Me.t_ShzNogyoKazeiData = Value
        End Set
    End Property

    Public Property ShzShiireKojoData() As ShzShiireKojoData
        Get
            Return Me.t_ShzShiireKojoData
        End Get
        Set(ByVal Value As ShzShiireKojoData)
            Me.t_ShzShiireKojoData = Value
        End Set
    End Property

    ''' <summary>
    ''' initialize also adds a default row to this set when its table is empty, using the same
    ''' ids as the base row.
    ''' </summary>
    Public Property ShzShiireKojoHojinData() As ShzShiireKojoHojinData
        Get
            Return Me.t_ShzShiireKojoHojinData
        End Get
        Set(ByVal Value As ShzShiireKojoHojinData)
            ' If the assigned set's T_ShzShiireKojoHojin table already has rows, a later
            ' initialize call adds nothing to it, because initialize tests only that table's
            ' Count.
            Me.t_ShzShiireKojoHojinData = Value
        End Set
    End Property

    Public Property ShzShinkokushoIppanData() As ShzShinkokushoIppanData
        Get
            Return Me.t_ShzShinkokushoIppanData
        End Get
        Set(ByVal Value As ShzShinkokushoIppanData)
            Me.t_ShzShinkokushoIppanData = Value
        End Set
    End Property

    Public Property ShzShinkokushoKaniData() As ShzShinkokushoKaniData
        Get
            Return Me.t_ShzShinkokushoKaniData
        End Get
        Set(ByVal Value As ShzShinkokushoKaniData)
            Me.t_ShzShinkokushoKaniData = Value
        End Set
    End Property


    Public Property ShzShisanJokyoData() As ShzShisanJokyoData
        Get
            Return Me.t_ShzShisanJokyoData
        End Get
        Set(ByVal Value As ShzShisanJokyoData)
            Me.t_ShzShisanJokyoData = Value
        End Set
    End Property


    Public Property ShzMainKazeiShiireData() As ShzMainKazeiShiireData
        Get
            Return Me.t_ShzMainKazeiShiireData
        End Get
        Set(ByVal Value As ShzMainKazeiShiireData)
            Me.t_ShzMainKazeiShiireData = Value
        End Set
    End Property


    Public Property ShzKomonsakiBankData() As ShzKomonsakiBankData
        Get
            Return Me.t_ShzKomonsakiBankData
        End Get
        Set(ByVal Value As ShzKomonsakiBankData)
            Me.t_ShzKomonsakiBankData = Value
        End Set
    End Property

    Public Property ShzKomonsakiEigyoSeisekiData() As ShzKomonsakiEigyoSeisekiData
        Get
            Return Me.t_ShzKomonsakiEigyoSeisekiData
        End Get
        Set(ByVal Value As ShzKomonsakiEigyoSeisekiData)
            Me.t_ShzKomonsakiEigyoSeisekiData = Value
        End Set
    End Property


    ''' <summary>
    ''' initialize adds a default row to this set when its table is empty. A set assigned here
    ''' after that call gets no such row unless initialize runs again.
    ''' </summary>
    Public Property ShzBaseData() As ShzBaseData
        Get
            Return Me.t_ShzBaseData
        End Get
        Set(ByVal Value As ShzBaseData)
            ' The same applies here. Assigning a set whose T_ShzBase table has rows makes
            ' initialize leave it alone, including the KanpuYoshikiKbn value it would otherwise
            ' set.
            Me.t_ShzBaseData = Value
        End Set
    End Property

    Public Property ShzKanpuMeisaishoData() As ShzKanpuMeisaishoData
        Get
            Return Me.t_ShzKanpuMeisaishoData
        End Get
        Set(ByVal Value As ShzKanpuMeisaishoData)
            Me.t_ShzKanpuMeisaishoData = Value
        End Set
    End Property

    Public Property ShzKanpuShiireKingakuData() As ShzKanpuShiireKingakuData
        Get
            Return Me.t_ShzKanpuShiireKingakuData
        End Get
        Set(ByVal Value As ShzKanpuShiireKingakuData)
            Me.t_ShzKanpuShiireKingakuData = Value
        End Set
    End Property

    Public Property ShzKanpuShisanData() As ShzKanpuShisanData
        Get
            Return Me.t_ShzKanpuShisanData
        End Get
        Set(ByVal Value As ShzKanpuShisanData)
            Me.t_ShzKanpuShisanData = Value
        End Set
    End Property

    Public Property ShzKanpuYushutsuData() As ShzKanpuYushutsuData
        Get
            Return Me.t_ShzKanpuYushutsuData
        End Get
        Set(ByVal Value As ShzKanpuYushutsuData)
            Me.t_ShzKanpuYushutsuData = Value
        End Set
    End Property

    ''' <summary>
    ''' For FindDataset and SetDataFromDS, the 8per properties may be left Nothing.
    ''' GetAllDataSet needs all of them assigned.
    ''' </summary>
    Public Property Shz8perFhyo1Ippan() As Shz8perFhyo1IppanData
        Get
            ' Until the setter runs, this returns Nothing. A caller that reads typed tables
            ' through it must test for Nothing first.
            Return Me.m_Shz8perFhyo1Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo1IppanData)
            ' Assigning here also makes the set visible to FindDataset under
            ' "Shz8perFhyo1IppanData", because that case returns this same field.
            Me.m_Shz8perFhyo1Ippan = Value
        End Set
    End Property
    Public Property Shz8perFhyo2Ippan() As Shz8perFhyo2IppanData
        Get
            Return Me.m_Shz8perFhyo2Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo2IppanData)
            Me.m_Shz8perFhyo2Ippan = Value
        End Set
    End Property
    Public Property Shz8perFhyo22Ippan() As Shz8perFhyo2_2IppanData
        Get
            Return Me.m_Shz8perFhyo22Ippan
        End Get
        Set(ByVal Value As Shz8perFhyo2_2IppanData)
            Me.m_Shz8perFhyo22Ippan = Value
        End Set
    End Property

    Public Property Shz8perFhyo4Kani() As Shz8perFhyo4KaniData
        Get
            Return Me.m_Shz8perFhyo4Kani
        End Get
        Set(ByVal value As Shz8perFhyo4KaniData)
            Me.m_Shz8perFhyo4Kani = value
        End Set
    End Property
    Public Property Shz8perFhyo5Kani() As Shz8perFhyo5KaniData
        Get
            Return Me.m_Shz8perFhyo5Kani
        End Get
        Set(ByVal value As Shz8perFhyo5KaniData)
            Me.m_Shz8perFhyo5Kani = value
        End Set
    End Property
    Public Property Shz8perFhyo52Kani() As Shz8perFhyo5_2KaniData
        Get
            Return Me.m_Shz8perFhyo52Kani
        End Get
        Set(ByVal value As Shz8perFhyo5_2KaniData)
            Me.m_Shz8perFhyo52Kani = value
        End Set
    End Property

    Public Property Shz8perShinkokushoIppan() As Shz8perShinkokushoIppanData
        Get
            Return Me.m_Shz8perShinkokushoIppan
        End Get
        Set(ByVal Value As Shz8perShinkokushoIppanData)
            Me.m_Shz8perShinkokushoIppan = Value
        End Set
    End Property
    Public Property Shz8perShinkokushoKani() As Shz8perShinkokushoKaniData
        Get
            Return Me.m_Shz8perShinkokushoKani
        End Get
        Set(ByVal value As Shz8perShinkokushoKaniData)
            Me.m_Shz8perShinkokushoKani = value
        End Set
    End Property

    Public Property Shz8perJigyoKazei() As Shz8perJigyoKazeiData
        Get
            Return Me.m_Shz8perJigyoKazei
        End Get
        Set(ByVal Value As Shz8perJigyoKazeiData)
            Me.m_Shz8perJigyoKazei = Value
        End Set
    End Property

    Public Property Shz8perNogyoKazei() As Shz8perNogyoKazeiData
        Get
            Return Me.m_Shz8perNogyoKazei
        End Get
        Set(ByVal Value As Shz8perNogyoKazeiData)
            Me.m_Shz8perNogyoKazei = Value
        End Set
    End Property

    Public Property Shz8perFudosanKazei() As Shz8perFudosanKazeiData
        Get
            Return Me.m_Shz8perFudosanKazei
        End Get
        Set(ByVal Value As Shz8perFudosanKazeiData)
            Me.m_Shz8perFudosanKazei = Value
        End Set
    End Property

    Public Property Shz8perKazeiUriage() As Shz8perKazeiUriageData
        Get
            Return Me.m_Shz8perKazeiUriage
        End Get
        Set(ByVal Value As Shz8perKazeiUriageData)
            Me.m_Shz8perKazeiUriage = Value
        End Set
    End Property

    Public Property Shz8perKazeiShiire() As Shz8perKazeiShiireData
        Get
            Return Me.m_Shz8perKazeiShiire
        End Get
        Set(ByVal Value As Shz8perKazeiShiireData)
            Me.m_Shz8perKazeiShiire = Value
        End Set
    End Property

    ''' <summary>
    ''' The 6Shu and all later properties may stay Nothing. Every method in this class skips
    ''' them in that case.
    ''' </summary>
    Public Property Shz6ShuFhyo5Kani() As Shz6ShuFhyo5KaniData
        Get
            ' Like the 8per getters, this reads the m_ field directly. It stays Nothing until the
            ' setter runs, and FindDataset returns that Nothing for "Shz6ShuFhyo5KaniData".
            Return Me.m_Shz6ShuFhyo5Kani
        End Get
        Set(ByVal value As Shz6ShuFhyo5KaniData)
            Me.m_Shz6ShuFhyo5Kani = value
        End Set
    End Property
    Public Property Shz6ShuFhyo52Kani() As Shz6ShuFhyo5_2KaniData
        Get
            Return Me.m_Shz6ShuFhyo52Kani
        End Get
        Set(ByVal value As Shz6ShuFhyo5_2KaniData)
            Me.m_Shz6ShuFhyo52Kani = value
        End Set
    End Property
    Public Property Shz6ShuShinkokushoKani() As Shz6ShuShinkokushoKaniData
        Get
            Return Me.m_Shz6ShuShinkokushoKani
        End Get
        Set(ByVal value As Shz6ShuShinkokushoKaniData)
            Me.m_Shz6ShuShinkokushoKani = value
        End Set
    End Property

    Public Property ShzV272Fhyo1Ippan() As ShzV272Fhyo1IppanData
        Get
            ' From this group on, FindDataset, GetAllDataSet, SetDataFromDS and Dispose reach the
            ' member through these properties rather than the field. If a getter did more than
            ' return its field, all four methods would be affected.
            Return _ShzV272Fhyo1Ippan
        End Get
        Set(ByVal Value As ShzV272Fhyo1IppanData)
            _ShzV272Fhyo1Ippan = Value
        End Set
    End Property

    Public Property ShzV272Fhyo2Ippan() As ShzV272Fhyo2IppanData
        Get
            Return _ShzV272Fhyo2Ippan
        End Get
        Set(ByVal Value As ShzV272Fhyo2IppanData)
            _ShzV272Fhyo2Ippan = Value
        End Set
    End Property

    Public Property ShzV272Fhyo22Ippan() As ShzV272Fhyo2_2IppanData
        Get
            Return _ShzV272Fhyo22Ippan
        End Get
        Set(ByVal Value As ShzV272Fhyo2_2IppanData)
            _ShzV272Fhyo22Ippan = Value
        End Set
    End Property

    Public Property ShzV272ShinkokushoIppan() As ShzV272ShinkokushoIppanData
        Get
            Return _ShzV272ShinkokushoIppan
        End Get
        Set(ByVal Value As ShzV272ShinkokushoIppanData)
            _ShzV272ShinkokushoIppan = Value
        End Set
    End Property

    Public Property ShzV272TokuKazeiShiire() As ShzV272TokuKazeiShiireData
        Get
            Return _ShzV272TokuKazeiShiire
        End Get
        Set(value As ShzV272TokuKazeiShiireData)
            ' This setter omits ByVal, but in Visual Basic a parameter without a modifier is still
            ' passed by value. It behaves exactly like the ByVal setters around it.
            _ShzV272TokuKazeiShiire = value
        End Set
    End Property

    Public Property ShzV272JigyoKazei() As ShzV272JigyoKazeiData
        Get
            Return _ShzV272JigyoKazei
        End Get
        Set(ByVal Value As ShzV272JigyoKazeiData)
            _ShzV272JigyoKazei = Value
        End Set
    End Property

    Public Property ShzV272NogyoKazei() As ShzV272NogyoKazeiData
        Get
            Return _ShzV272NogyoKazei
        End Get
        Set(ByVal Value As ShzV272NogyoKazeiData)
            _ShzV272NogyoKazei = Value
        End Set
    End Property

    Public Property ShzV272FudosanKazei() As ShzV272FudosanKazeiData
        Get
            Return _ShzV272FudosanKazei
        End Get
        Set(ByVal Value As ShzV272FudosanKazeiData)
            _ShzV272FudosanKazei = Value
        End Set
    End Property

    Public Property ShzV272KazeiUriage() As ShzV272KazeiUriageData
        Get
            Return _ShzV272KazeiUriage
        End Get
        Set(ByVal Value As ShzV272KazeiUriageData)
            _ShzV272KazeiUriage = Value
        End Set
    End Property

    Public Property ShzV272KazeiShiire() As ShzV272KazeiShiireData
        Get
            Return _ShzV272KazeiShiire
        End Get
        Set(ByVal Value As ShzV272KazeiShiireData)
            _ShzV272KazeiShiire = Value
        End Set
    End Property


    Public Property Shz10PerT05x01x() As Shz10PerT05x01xData
        Get
            ' FindDataset returns this getter's result for the key "Shz10PerT05x01xData". The key,
            ' the property and the field differ only in suffix or prefix, and all three reach the
            ' same object.
            Return _Shz10PerT05x01x
        End Get
        Set(ByVal Value As Shz10PerT05x01xData)
            _Shz10PerT05x01x = Value
        End Set
    End Property
    Public Property Shz10PerT05x02x() As Shz10PerT05x02xData
        Get
            Return _Shz10PerT05x02x
        End Get
        Set(ByVal Value As Shz10PerT05x02xData)
            _Shz10PerT05x02x = Value
        End Set
    End Property
    Public Property Shz10PerT05x03x() As Shz10PerT05x03xData
        Get
            Return _Shz10PerT05x03x
        End Get
        Set(ByVal Value As Shz10PerT05x03xData)
            _Shz10PerT05x03x = Value
        End Set
    End Property
    Public Property Shz10PerFhyo1_1Ippan() As Shz10PerFhyo1_1IppanData
        Get
            Return _Shz10PerFhyo1_1Ippan
        End Get
        Set(ByVal Value As Shz10PerFhyo1_1IppanData)
            _Shz10PerFhyo1_1Ippan = Value
        End Set
    End Property
    Public Property Shz10PerFhyo1_2Ippan() As Shz10PerFhyo1_2IppanData
        Get
            Return _Shz10PerFhyo1_2Ippan
        End Get
        Set(ByVal Value As Shz10PerFhyo1_2IppanData)
            _Shz10PerFhyo1_2Ippan = Value
        End Set
    End Property
    Public Property Shz10PerFhyo2_1Ippan() As Shz10PerFhyo2_1IppanData
        Get
            Return _Shz10PerFhyo2_1Ippan
        End Get
        Set(ByVal Value As Shz10PerFhyo2_1IppanData)
            _Shz10PerFhyo2_1Ippan = Value
        End Set
    End Property
    Public Property Shz10PerFhyo2_2Ippan() As Shz10PerFhyo2_2IppanData
        Get
            Return _Shz10PerFhyo2_2Ippan
        End Get
        Set(ByVal Value As Shz10PerFhyo2_2IppanData)
            _Shz10PerFhyo2_2Ippan = Value
        End Set
    End Property
    Public Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
        Get
            Return _Shz10PerShinkokushoIppan
        End Get
        Set(ByVal Value As Shz10PerShinkokushoIppanData)
            _Shz10PerShinkokushoIppan = Value
        End Set
    End Property
    Public Property Shz10PerKazeihyojun() As Shz10PerKazeihyojunData
        Get
            Return _Shz10PerKazeihyojun
        End Get
        Set(ByVal Value As Shz10PerKazeihyojunData)
            _Shz10PerKazeihyojun = Value
        End Set
    End Property
    Public Property Shz10PerFhyo4_1Kani() As Shz10PerFhyo4_1KaniData
        Get
            Return _Shz10PerFhyo4_1Kani
        End Get
        Set(ByVal Value As Shz10PerFhyo4_1KaniData)
            _Shz10PerFhyo4_1Kani = Value
        End Set
    End Property
    Public Property Shz10PerFhyo4_2Kani() As Shz10PerFhyo4_2KaniData
        Get
            Return _Shz10PerFhyo4_2Kani
        End Get
        Set(ByVal Value As Shz10PerFhyo4_2KaniData)
            _Shz10PerFhyo4_2Kani = Value
        End Set
    End Property
    Public Property Shz10PerFhyo5_1Kani() As Shz10PerFhyo5_1KaniData
        Get
            Return _Shz10PerFhyo5_1Kani
        End Get
        Set(ByVal Value As Shz10PerFhyo5_1KaniData)
            _Shz10PerFhyo5_1Kani = Value
        End Set
    End Property
    Public Property Shz10PerFhyo5_2Kani() As Shz10PerFhyo5_2KaniData
        Get
            Return _Shz10PerFhyo5_2Kani
        End Get
        Set(ByVal Value As Shz10PerFhyo5_2KaniData)
            _Shz10PerFhyo5_2Kani = Value
        End Set
    End Property
    Public Property Shz10PerShinkokushoKani() As Shz10PerShinkokushoKaniData
        Get
            Return _Shz10PerShinkokushoKani
        End Get
        Set(ByVal Value As Shz10PerShinkokushoKaniData)
            _Shz10PerShinkokushoKani = Value
        End Set
    End Property
    Public Property Shz10PerKazeiJigyo() As Shz10PerKazeiJigyoData
        Get
            Return _Shz10PerKazeiJigyo
        End Get
        Set(ByVal Value As Shz10PerKazeiJigyoData)
            _Shz10PerKazeiJigyo = Value
        End Set
    End Property
    Public Property Shz10PerKazeiNogyo() As Shz10PerKazeiNogyoData
        Get
            Return _Shz10PerKazeiNogyo
        End Get
        Set(ByVal Value As Shz10PerKazeiNogyoData)
            _Shz10PerKazeiNogyo = Value
        End Set
    End Property
    Public Property Shz10PerKazeiFudosan() As Shz10PerKazeiFudosanData
        Get
            Return _Shz10PerKazeiFudosan
        End Get
        Set(ByVal Value As Shz10PerKazeiFudosanData)
            _Shz10PerKazeiFudosan = Value
        End Set
    End Property
    Public Property Shz10PerKazeiUriage() As Shz10PerKazeiUriageData
        Get
            Return _Shz10PerKazeiUriage
        End Get
        Set(ByVal Value As Shz10PerKazeiUriageData)
            _Shz10PerKazeiUriage = Value
        End Set
    End Property
    Public Property Shz10PerKazeiShiire() As Shz10PerKazeiShiireData
        Get
            Return _Shz10PerKazeiShiire
        End Get
        Set(ByVal Value As Shz10PerKazeiShiireData)
            _Shz10PerKazeiShiire = Value
        End Set
    End Property

    Public Property ShzVR030Fhyo1_3Ippan() As ShzVR030Fhyo1_3IppanData
        Get
            Return _ShzVR030Fhyo1_3Ippan
        End Get
        Set(value As ShzVR030Fhyo1_3IppanData)
            ' Each GetAllDataSet call builds a new set. If this is assigned before that call, its
            ' tables are in the merged set. If it is assigned after, a merged set already returned
            ' stays without them.
            _ShzVR030Fhyo1_3Ippan = value
        End Set
    End Property

    Public Property ShzVR030Fhyo2_1Ippan() As ShzVR030Fhyo2_1IppanData
        Get
            Return _ShzVR030Fhyo2_1Ippan
        End Get
        Set(value As ShzVR030Fhyo2_1IppanData)
            _ShzVR030Fhyo2_1Ippan = value
        End Set
    End Property

    Public Property ShzVR030Fhyo2_2Ippan() As ShzVR030Fhyo2_2IppanData
        Get
            Return _ShzVR030Fhyo2_2Ippan
        End Get
        Set(value As ShzVR030Fhyo2_2IppanData)
            _ShzVR030Fhyo2_2Ippan = value
        End Set
    End Property

    Public Property ShzVR030Fhyo2_3Ippan() As ShzVR030Fhyo2_3IppanData
        Get
            Return _ShzVR030Fhyo2_3Ippan
        End Get
        Set(value As ShzVR030Fhyo2_3IppanData)
            _ShzVR030Fhyo2_3Ippan = value
        End Set
    End Property

    Public Property ShzVR030Fhyo4_3Kani() As ShzVR030Fhyo4_3KaniData
        Get
            Return _ShzVR030Fhyo4_3Kani
        End Get
        Set(value As ShzVR030Fhyo4_3KaniData)
            _ShzVR030Fhyo4_3Kani = value
        End Set
    End Property

    Public Property ShzVR030Fhyo5_3Kani() As ShzVR030Fhyo5_3KaniData
        Get
            Return _ShzVR030Fhyo5_3Kani
        End Get
        Set(ByVal value As ShzVR030Fhyo5_3KaniData)
            _ShzVR030Fhyo5_3Kani = value
        End Set
    End Property

    Public Property ShzVR051ShinkokushoIppan() As ShzVR051ShinkokushoIppanData
        Get
            Return _ShzVR051ShinkokushoIppan
        End Get
        Set(value As ShzVR051ShinkokushoIppanData)
            _ShzVR051ShinkokushoIppan = value
        End Set
    End Property

    Public Property ShzVR051ShinkokushoKani() As ShzVR051ShinkokushoKaniData
        Get
            Return _ShzVR051ShinkokushoKani
        End Get
        Set(value As ShzVR051ShinkokushoKaniData)
            _ShzVR051ShinkokushoKani = value
        End Set
    End Property

    Public Property ShzVR051Fhyo2_1Ippan() As ShzVR051Fhyo2_1IppanData
        Get
            Return _ShzVR051Fhyo2_1Ippan
        End Get
        Set(value As ShzVR051Fhyo2_1IppanData)
            _ShzVR051Fhyo2_1Ippan = value
        End Set
    End Property

    Public Property ShzVR051Fhyo2_2Ippan() As ShzVR051Fhyo2_2IppanData
        Get
            Return _ShzVR051Fhyo2_2Ippan
        End Get
        Set(value As ShzVR051Fhyo2_2IppanData)
            _ShzVR051Fhyo2_2Ippan = value
        End Set
    End Property

    Public Property ShzVR051Fhyo2_3Ippan() As ShzVR051Fhyo2_3IppanData
        Get
            Return _ShzVR051Fhyo2_3Ippan
        End Get
        Set(value As ShzVR051Fhyo2_3IppanData)
            _ShzVR051Fhyo2_3Ippan = value
        End Set
    End Property

    Public Property ShzVR051Fhyo6() As ShzVR051Fhyo6xData
        Get
            Return _ShzVR051Fhyo6
        End Get
        Set(value As ShzVR051Fhyo6xData)
            _ShzVR051Fhyo6 = value
        End Set
    End Property

    Public Property ShzVR060KazeiJigyo() As ShzVR060KazeiJigyoData
        Get
            Return _ShzVR060KazeiJigyo
        End Get
        Set(value As ShzVR060KazeiJigyoData)
            _ShzVR060KazeiJigyo = value
        End Set
    End Property

    Public Property ShzVR060KazeiNogyo() As ShzVR060KazeiNogyoData
        Get
            Return _ShzVR060KazeiNogyo
        End Get
        Set(value As ShzVR060KazeiNogyoData)
            _ShzVR060KazeiNogyo = value
        End Set
    End Property

    Public Property ShzVR060KazeiFudosan() As ShzVR060KazeiFudosanData
        Get
            Return _ShzVR060KazeiFudosan
        End Get
        Set(value As ShzVR060KazeiFudosanData)
            _ShzVR060KazeiFudosan = value
        End Set
    End Property

    Public Property ShzVR060KazeiUriage() As ShzVR060KazeiUriageData
        Get
            Return _ShzVR060KazeiUriage
        End Get
        Set(value As ShzVR060KazeiUriageData)
            _ShzVR060KazeiUriage = value
        End Set
    End Property

    Public Property ShzVR060KazeiShiire() As ShzVR060KazeiShiireData
        Get
            ' Like the other getters in these groups, this one returns the field as it is. Dispose
            ' reads it through this property, so the object it returns at that moment is the one
            ' disposed.
            Return _ShzVR060KazeiShiire
        End Get
        Set(value As ShzVR060KazeiShiireData)
            _ShzVR060KazeiShiire = value
        End Set
    End Property

#End Region

#Region " "

    ''' <summary>
    ''' データセット検索
    ''' </summary>
    ''' <param name="typeDataSetId">データセット名(型名)</param>
    ''' <returns>データセット</returns>
    Public Function FindDataset(ByVal typeDataSetId As String) As System.Data.DataSet

        ' The keys are type names, not property names. For example, "Shz8perFhyo2_2IppanData"
        ' reaches Shz8perFhyo22Ippan and "ShzVR051Fhyo6xData" reaches ShzVR051Fhyo6. Renaming
        ' a data set type means changing its string here too, or lookups for it fall through
        ' to Nothing.
        Select Case typeDataSetId
            ' Select Case compares the whole string and returns at the first matching case. A key
            ' must therefore match exactly, and "ShzFhyo2Ippan" without the Data suffix matches
            ' nothing. The result is the member itself, typed as DataSet, so a caller uses CType
            ' to reach its typed tables.
            Case "ShzFhyo2IppanData"
                Return Me.t_ShzFhyo2IppanData
            Case "ShzShinkokushoIppanData"
                Return Me.t_ShzShinkokushoIppanData
            Case "ShzShiireKojoHojinData"
                Return Me.t_ShzShiireKojoHojinData
            Case "ShzKazeiUriageData"
                Return Me.t_ShzKazeiUriageData
            Case "ShzKomonsakiInfoData"
                Return Me.t_ShzKomonsakiInfoData
            Case "ShzJigyoKazeiData"
                Return Me.t_ShzJigyoKazeiData
            Case "ShzNogyoKazeiData"
                Return Me.t_ShzNogyoKazeiData
            Case "ShzFudosanKazeiData"
                Return Me.t_ShzFudosanKazeiData
            Case "ShzKazeiShiireData"
                Return Me.t_ShzKazeiShiireData
            Case "ShzShiireKojoData"
                Return Me.t_ShzShiireKojoData
            Case "ShzShisanJokyoData"
                Return Me.t_ShzShisanJokyoData
            Case "ShzShinkokushoKaniData"
                Return Me.t_ShzShinkokushoKaniData
            Case "ShzKomonsakiKeiriTantoshaData"
                Return Me.t_ShzKomonsakiKeiriTantoshaData
            Case "ShzFhyo5KaniData"
                Return Me.t_ShzFhyo5KaniData
            Case "ShzMainKazeiShiireData"
                Return Me.t_ShzMainKazeiShiireData
            Case "ShzKomonsakiBankData"
                Return Me.t_ShzKomonsakiBankData
            Case "ShzKomonsakiEigyoSeisekiData"
                Return Me.t_ShzKomonsakiEigyoSeisekiData
            ' Suppose initialize runs with naibuId 7 on a new object.
            ' CType(FindDataset("ShzBaseData"), ShzBaseData).T_ShzBase then holds one row, whose
            ' NaibuID is 7 and whose KanpuYoshikiKbn is "1".
            Case "ShzBaseData"
                Return Me.t_ShzBaseData
            Case "ShzKanpuMeisaishoData"
                Return Me.t_ShzKanpuMeisaishoData
            Case "ShzKanpuShiireKingakuData"
                Return Me.t_ShzKanpuShiireKingakuData
            Case "ShzKanpuShisanData"
                Return Me.t_ShzKanpuShisanData
            Case "ShzKanpuYushutsuData"
                Return Me.t_ShzKanpuYushutsuData
            ' From this case on, the members start as Nothing. A recognised name can therefore
            ' still return Nothing until that set has been assigned.
            Case "Shz8perFhyo1IppanData"
                ' Each 8per key returns its field directly. For example, "Shz8perFhyo4KaniData"
                ' gives m_Shz8perFhyo4Kani, the same object that GetAllDataSet merges and Dispose
                ' releases.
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
            Case "Shz8perJigyoKazeiData"
                Return Me.m_Shz8perJigyoKazei
            Case "Shz8perNogyoKazeiData"
                Return Me.m_Shz8perNogyoKazei
            Case "Shz8perFudosanKazeiData"
                Return Me.m_Shz8perFudosanKazei
            Case "Shz8perKazeiUriageData"
                Return Me.m_Shz8perKazeiUriage
            Case "Shz8perKazeiShiireData"
                Return Me.m_Shz8perKazeiShiire
            Case "Shz6ShuFhyo5KaniData"
                Return Me.m_Shz6ShuFhyo5Kani
            Case "Shz6ShuFhyo5_2KaniData"
                Return Me.m_Shz6ShuFhyo52Kani
            Case "Shz6ShuShinkokushoKaniData"
                Return Me.m_Shz6ShuShinkokushoKani
            Case "ShzV272Fhyo1IppanData"
                ' From this case on, the result is read through the property instead of the field.
                ' Each getter only returns its field, so the value is the same either way.
                Return Me.ShzV272Fhyo1Ippan
            Case "ShzV272Fhyo2IppanData"
                Return Me.ShzV272Fhyo2Ippan
            Case "ShzV272Fhyo2_2IppanData"
                Return Me.ShzV272Fhyo22Ippan
            Case "ShzV272ShinkokushoIppanData"
                Return Me.ShzV272ShinkokushoIppan
            Case "ShzV272TokuKazeiShiireData"
                Return Me.ShzV272TokuKazeiShiire
            Case "ShzV272JigyoKazeiData"
                Return Me.ShzV272JigyoKazei
            Case "ShzV272NogyoKazeiData"
                Return Me.ShzV272NogyoKazei
            Case "ShzV272FudosanKazeiData"
                Return Me.ShzV272FudosanKazei
            Case "ShzV272KazeiUriageData"
                Return Me.ShzV272KazeiUriage
            Case "ShzV272KazeiShiireData"
                Return Me.ShzV272KazeiShiire

            ' The 10Per cases follow the order of the 10Per fields, with 19 cases for 19 members.
            Case "Shz10PerT05x01xData"
                Return Me.Shz10PerT05x01x
            Case "Shz10PerT05x02xData"
                Return Me.Shz10PerT05x02x
            Case "Shz10PerT05x03xData"
                Return Me.Shz10PerT05x03x
            Case "Shz10PerFhyo1_1IppanData"
                Return Me.Shz10PerFhyo1_1Ippan
            Case "Shz10PerFhyo1_2IppanData"
                Return Me.Shz10PerFhyo1_2Ippan
            Case "Shz10PerFhyo2_1IppanData"
                Return Me.Shz10PerFhyo2_1Ippan
            Case "Shz10PerFhyo2_2IppanData"
                Return Me.Shz10PerFhyo2_2Ippan
            Case "Shz10PerShinkokushoIppanData"
                Return Me.Shz10PerShinkokushoIppan
            Case "Shz10PerKazeihyojunData"
                Return Me.Shz10PerKazeihyojun
            Case "Shz10PerFhyo4_1KaniData"
                Return Me.Shz10PerFhyo4_1Kani
            Case "Shz10PerFhyo4_2KaniData"
                Return Me.Shz10PerFhyo4_2Kani
            Case "Shz10PerFhyo5_1KaniData"
                Return Me.Shz10PerFhyo5_1Kani
            Case "Shz10PerFhyo5_2KaniData"
                Return Me.Shz10PerFhyo5_2Kani
            Case "Shz10PerShinkokushoKaniData"
                Return Me.Shz10PerShinkokushoKani
            Case "Shz10PerKazeiJigyoData"
                Return Me.Shz10PerKazeiJigyo
            Case "Shz10PerKazeiNogyoData"
                Return Me.Shz10PerKazeiNogyo
            Case "Shz10PerKazeiFudosanData"
                Return Me.Shz10PerKazeiFudosan
            Case "Shz10PerKazeiUriageData"
                Return Me.Shz10PerKazeiUriage
            Case "Shz10PerKazeiShiireData"
                Return Me.Shz10PerKazeiShiire

            ' The VR030 keys keep the underscore of the type name, as in
            ' "ShzVR030Fhyo2_1IppanData". The matching properties keep it too.
            Case "ShzVR030Fhyo1_3IppanData"
                Return Me.ShzVR030Fhyo1_3Ippan
            Case "ShzVR030Fhyo2_1IppanData"
                Return Me.ShzVR030Fhyo2_1Ippan
            Case "ShzVR030Fhyo2_2IppanData"
                Return Me.ShzVR030Fhyo2_2Ippan
            Case "ShzVR030Fhyo2_3IppanData"
                Return Me.ShzVR030Fhyo2_3Ippan
            Case "ShzVR030Fhyo4_3KaniData"
                Return Me.ShzVR030Fhyo4_3Kani
            Case "ShzVR030Fhyo5_3KaniData"
                Return Me.ShzVR030Fhyo5_3Kani

            Case "ShzVR051ShinkokushoIppanData"
                Return Me.ShzVR051ShinkokushoIppan
            Case "ShzVR051ShinkokushoKaniData"
                Return Me.ShzVR051ShinkokushoKani

            Case "ShzVR051Fhyo2_1IppanData"
                Return Me.ShzVR051Fhyo2_1Ippan
            Case "ShzVR051Fhyo2_2IppanData"
                Return Me.ShzVR051Fhyo2_2Ippan
            Case "ShzVR051Fhyo2_3IppanData"
                Return Me.ShzVR051Fhyo2_3Ippan

            Case "ShzVR051Fhyo6xData"
                Return Me.ShzVR051Fhyo6
            ' The VR060 keys share stems with keys of other groups. "ShzVR060KazeiJigyoData" and
            ' "Shz10PerKazeiJigyoData" differ only by prefix, so a caller with the wrong prefix
            ' gets the other group's set, or Nothing if that set is unassigned.
            Case "ShzVR060KazeiJigyoData"
                Return Me.ShzVR060KazeiJigyo
            Case "ShzVR060KazeiNogyoData"
                Return Me.ShzVR060KazeiNogyo
            Case "ShzVR060KazeiFudosanData"
                Return Me.ShzVR060KazeiFudosan
            Case "ShzVR060KazeiUriageData"
                Return Me.ShzVR060KazeiUriage
            Case "ShzVR060KazeiShiireData"
                Return Me.ShzVR060KazeiShiire

        End Select
        ' Unknown names end here. A caller cannot tell this result apart from a known set that
        ' is still Nothing, so it must check for Nothing either way.
        Return Nothing
    End Function

    ''' <summary>
    ''' データセット設定
    ''' </summary>
    ''' <returns>全データセット</returns>
    Public Function GetAllDataSet() As DataSet
        ' A new DataSet is built on every call and its rows are merged in from the members.
        ' Edits made to the result reach the members only when it is passed back through
        ' SetDataFromDS.
        Dim allDS As New System.Data.DataSet

        '帳簿以外のデータ
        allDS.Merge(CType(Me.t_ShzFhyo2IppanData, System.Data.DataSet))
        ' Merge adds a table to allDS the first time its name appears. A later member with a table
        ' of the same name merges its rows into that existing table, matching rows by primary key
        ' where one is defined and appending them otherwise. For example, two sets that each hold
        ' a two-row table of one name, with no key, would give one four-row table here.
        allDS.Merge(CType(Me.t_ShzShinkokushoIppanData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzShiireKojoHojinData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKazeiUriageData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKomonsakiInfoData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzJigyoKazeiData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzNogyoKazeiData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzFudosanKazeiData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKazeiShiireData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzShiireKojoData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzShisanJokyoData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzShinkokushoKaniData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKomonsakiKeiriTantoshaData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzFhyo5KaniData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzMainKazeiShiireData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKomonsakiBankData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKomonsakiEigyoSeisekiData, System.Data.DataSet))
        ' t_ShzBaseData is merged in the first group. If initialize ran before this call, the row
        ' it added is already in allDS.
        allDS.Merge(CType(Me.t_ShzBaseData, System.Data.DataSet))

        ' The four Kanpu sets finish the t_ group. Like the lines above, they are merged with no
        ' test, because each is created with the object.
        allDS.Merge(CType(Me.t_ShzKanpuMeisaishoData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKanpuShiireKingakuData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKanpuShisanData, System.Data.DataSet))
        allDS.Merge(CType(Me.t_ShzKanpuYushutsuData, System.Data.DataSet))

        ' The 8per group is merged without a Nothing check, unlike the groups after it. These
        ' members must be assigned before this method is called, because they have no
        ' initializer.
        allDS.Merge(CType(Me.m_Shz8perFhyo1Ippan, System.Data.DataSet))
        ' If any of these merges throws, the method ends before allDS is returned. The caller then
        ' receives nothing, not a partly built set.
        allDS.Merge(CType(Me.m_Shz8perFhyo2Ippan, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perFhyo22Ippan, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perFhyo4Kani, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perFhyo5Kani, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perFhyo52Kani, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perShinkokushoIppan, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perShinkokushoKani, System.Data.DataSet))

        ' The five 8per Kazei sets follow the eight 8per form sets, in the same order as their
        ' fields.
        allDS.Merge(CType(Me.m_Shz8perJigyoKazei, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perNogyoKazei, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perFudosanKazei, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perKazeiUriage, System.Data.DataSet))
        allDS.Merge(CType(Me.m_Shz8perKazeiShiire, System.Data.DataSet))

        ' From here on, each member is merged only when assigned. The result may therefore
        ' lack those tables entirely, and SetDataFromDS then leaves the matching members
        ' unchanged.
        If Me.m_Shz6ShuFhyo5Kani IsNot Nothing Then
            ' An unassigned 6Shu set leaves allDS without its table. If that member is assigned
            ' between this call and a SetDataFromDS call with this allDS, it is still not
            ' refilled, because allDS carries no table for it.
            allDS.Merge(CType(Me.m_Shz6ShuFhyo5Kani, System.Data.DataSet))
        End If
        If Me.m_Shz6ShuFhyo52Kani IsNot Nothing Then
            allDS.Merge(CType(Me.m_Shz6ShuFhyo52Kani, System.Data.DataSet))
        End If
        If Me.m_Shz6ShuShinkokushoKani IsNot Nothing Then
            allDS.Merge(CType(Me.m_Shz6ShuShinkokushoKani, System.Data.DataSet))
        End If

        ' In Visual Basic, Is and = have the same precedence and are evaluated left to right. This
        ' test therefore reads as (ShzV272Fhyo1Ippan Is Nothing) = False, which matches the IsNot
        ' Nothing tests of the 6Shu group.
        If Me.ShzV272Fhyo1Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272Fhyo1Ippan, System.Data.DataSet))
        End If
        If Me.ShzV272Fhyo2Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272Fhyo2Ippan, System.Data.DataSet))
        End If
        If Me.ShzV272Fhyo22Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272Fhyo22Ippan, System.Data.DataSet))
        End If
        If Me.ShzV272ShinkokushoIppan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272ShinkokushoIppan, System.Data.DataSet))
        End If
        If Me.ShzV272TokuKazeiShiire Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272TokuKazeiShiire, System.Data.DataSet))
        End If
        If Me.ShzV272JigyoKazei Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272JigyoKazei, System.Data.DataSet))
        End If
        If Me.ShzV272NogyoKazei Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272NogyoKazei, System.Data.DataSet))
        End If
        If Me.ShzV272FudosanKazei Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272FudosanKazei, System.Data.DataSet))
        End If
        If Me.ShzV272KazeiUriage Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272KazeiUriage, System.Data.DataSet))
        End If
        If Me.ShzV272KazeiShiire Is Nothing = False Then
            allDS.Merge(CType(Me.ShzV272KazeiShiire, System.Data.DataSet))
        End If

        ' The three T05 sets are merged before the Fhyo sets of the 10Per group, in field order.
        If Me.Shz10PerT05x01x Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerT05x01x, System.Data.DataSet))
        End If
        If Me.Shz10PerT05x02x Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerT05x02x, System.Data.DataSet))
        End If
        If Me.Shz10PerT05x03x Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerT05x03x, System.Data.DataSet))
        End If

        If Me.Shz10PerFhyo1_1Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo1_1Ippan, System.Data.DataSet))
        End If
        If Me.Shz10PerFhyo1_2Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo1_2Ippan, System.Data.DataSet))
        End If
        If Me.Shz10PerFhyo2_1Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo2_1Ippan, System.Data.DataSet))
        End If
        If Me.Shz10PerFhyo2_2Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo2_2Ippan, System.Data.DataSet))
        End If
        If Me.Shz10PerShinkokushoIppan Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerShinkokushoIppan, System.Data.DataSet))
        End If
        If Me.Shz10PerKazeihyojun Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerKazeihyojun, System.Data.DataSet))
        End If

        If Me.Shz10PerFhyo4_1Kani Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo4_1Kani, System.Data.DataSet))
        End If
        If Me.Shz10PerFhyo4_2Kani Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo4_2Kani, System.Data.DataSet))
        End If
        If Me.Shz10PerFhyo5_1Kani Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo5_1Kani, System.Data.DataSet))
        End If
        If Me.Shz10PerFhyo5_2Kani Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerFhyo5_2Kani, System.Data.DataSet))
        End If
        If Me.Shz10PerShinkokushoKani Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerShinkokushoKani, System.Data.DataSet))
        End If

        If Me.Shz10PerKazeiJigyo Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerKazeiJigyo, System.Data.DataSet))
        End If
        If Me.Shz10PerKazeiNogyo Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerKazeiNogyo, System.Data.DataSet))
        End If
        If Me.Shz10PerKazeiFudosan Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerKazeiFudosan, System.Data.DataSet))
        End If
        If Me.Shz10PerKazeiUriage Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerKazeiUriage, System.Data.DataSet))
        End If
        If Me.Shz10PerKazeiShiire Is Nothing = False Then
            allDS.Merge(CType(Me.Shz10PerKazeiShiire, System.Data.DataSet))
        End If

        ' Each of the six VR030 sets is merged only when assigned, as with the groups before it.
        If Me.ShzVR030Fhyo1_3Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR030Fhyo1_3Ippan, System.Data.DataSet))
        End If
        If Me.ShzVR030Fhyo2_1Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR030Fhyo2_1Ippan, System.Data.DataSet))
        End If
        If Me.ShzVR030Fhyo2_2Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR030Fhyo2_2Ippan, System.Data.DataSet))
        End If
        If Me.ShzVR030Fhyo2_3Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR030Fhyo2_3Ippan, System.Data.DataSet))
        End If
        If Me.ShzVR030Fhyo4_3Kani Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR030Fhyo4_3Kani, System.Data.DataSet))
        End If
        If Me.ShzVR030Fhyo5_3Kani Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR030Fhyo5_3Kani, System.Data.DataSet))
        End If

        If Me.ShzVR051ShinkokushoIppan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR051ShinkokushoIppan, System.Data.DataSet))
        End If
        If Me.ShzVR051ShinkokushoKani Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR051ShinkokushoKani, System.Data.DataSet))
        End If

        If Me.ShzVR051Fhyo2_1Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR051Fhyo2_1Ippan, System.Data.DataSet))
        End If
        If Me.ShzVR051Fhyo2_2Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR051Fhyo2_2Ippan, System.Data.DataSet))
        End If
        If Me.ShzVR051Fhyo2_3Ippan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR051Fhyo2_3Ippan, System.Data.DataSet))
        End If


        ' ShzVR051Fhyo6 is merged after the VR051 Fhyo2 sets and before the VR060 group.
        If Me.ShzVR051Fhyo6 Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR051Fhyo6, System.Data.DataSet))
        End If
        If Me.ShzVR060KazeiJigyo Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR060KazeiJigyo, System.Data.DataSet))
        End If
        If Me.ShzVR060KazeiNogyo Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR060KazeiNogyo, System.Data.DataSet))
        End If
        If Me.ShzVR060KazeiFudosan Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR060KazeiFudosan, System.Data.DataSet))
        End If
        If Me.ShzVR060KazeiUriage Is Nothing = False Then
            allDS.Merge(CType(Me.ShzVR060KazeiUriage, System.Data.DataSet))
        End If
        If Me.ShzVR060KazeiShiire Is Nothing = False Then
            ' If every optional member is Nothing, allDS holds only the tables of the 22 t_
            ' members and the 13 8per members.
            allDS.Merge(CType(Me.ShzVR060KazeiShiire, System.Data.DataSet))
        End If

        ' The caller owns the returned set. Disposing this object does not release it.
        Return allDS
    End Function

    ''' <summary>
    ''' データセット設定
    ''' </summary>
    ''' <param name="allDS">データセット(操作元)</param>
    Public Sub SetDataFromDS(ByVal allDS As System.Data.DataSet)
        '帳簿以外のデータ
        SetFromDS(allDS, Me.t_ShzFhyo2IppanData)
        ' Each member reads from allDS on its own, and allDS is never modified here, so the
        ' order of these calls does not change the result. Members that are Nothing stay
        ' Nothing.
        SetFromDS(allDS, Me.t_ShzShinkokushoIppanData)
        ' Each call passes the current member, and SetFromDS receives the same object reference.
        ' Its Clear and Merge therefore change the member in place, and this method never
        ' reassigns a field.
        SetFromDS(allDS, Me.t_ShzShiireKojoHojinData)
        SetFromDS(allDS, Me.t_ShzKazeiUriageData)
        SetFromDS(allDS, Me.t_ShzKomonsakiInfoData)
        SetFromDS(allDS, Me.t_ShzJigyoKazeiData)
        SetFromDS(allDS, Me.t_ShzNogyoKazeiData)
        SetFromDS(allDS, Me.t_ShzFudosanKazeiData)
        SetFromDS(allDS, Me.t_ShzKazeiShiireData)
        SetFromDS(allDS, Me.t_ShzShiireKojoData)
        SetFromDS(allDS, Me.t_ShzShisanJokyoData)
        SetFromDS(allDS, Me.t_ShzShinkokushoKaniData)
        SetFromDS(allDS, Me.t_ShzKomonsakiKeiriTantoshaData)
        SetFromDS(allDS, Me.t_ShzFhyo5KaniData)
        SetFromDS(allDS, Me.t_ShzMainKazeiShiireData)
        SetFromDS(allDS, Me.t_ShzKomonsakiBankData)
        SetFromDS(allDS, Me.t_ShzKomonsakiEigyoSeisekiData)
        ' If allDS carries the base table, the row initialize added is replaced by whatever rows
        ' allDS holds for that table. A round trip through GetAllDataSet keeps the row, while an
        ' allDS without it drops it.
        SetFromDS(allDS, Me.t_ShzBaseData)

        SetFromDS(allDS, Me.t_ShzKanpuMeisaishoData)
        SetFromDS(allDS, Me.t_ShzKanpuShiireKingakuData)
        SetFromDS(allDS, Me.t_ShzKanpuShisanData)
        SetFromDS(allDS, Me.t_ShzKanpuYushutsuData)

        ' Unassigned 8per members are fine here, unlike in GetAllDataSet. So an object that cannot
        ' produce a merged set can still be refilled from one.
        SetFromDS(allDS, Me.m_Shz8perFhyo1Ippan)
        SetFromDS(allDS, Me.m_Shz8perFhyo2Ippan)
        SetFromDS(allDS, Me.m_Shz8perFhyo22Ippan)
        SetFromDS(allDS, Me.m_Shz8perFhyo4Kani)
        SetFromDS(allDS, Me.m_Shz8perFhyo5Kani)
        SetFromDS(allDS, Me.m_Shz8perFhyo52Kani)
        SetFromDS(allDS, Me.m_Shz8perShinkokushoIppan)
        SetFromDS(allDS, Me.m_Shz8perShinkokushoKani)
        SetFromDS(allDS, Me.m_Shz8perJigyoKazei)
        SetFromDS(allDS, Me.m_Shz8perNogyoKazei)
        SetFromDS(allDS, Me.m_Shz8perFudosanKazei)
        SetFromDS(allDS, Me.m_Shz8perKazeiUriage)
        SetFromDS(allDS, Me.m_Shz8perKazeiShiire)

        ' From here on, members that are Nothing are skipped inside SetFromDS. This also
        ' applies to the 8per group above.
        SetFromDS(allDS, Me.m_Shz6ShuFhyo5Kani)
        SetFromDS(allDS, Me.m_Shz6ShuFhyo52Kani)
        SetFromDS(allDS, Me.m_Shz6ShuShinkokushoKani)

        ' allDS need not come from GetAllDataSet. Any DataSet with a table whose name matches a
        ' member's first table refills that member, and tables that match no member are ignored.
        SetFromDS(allDS, Me.ShzV272Fhyo1Ippan)
        SetFromDS(allDS, Me.ShzV272Fhyo2Ippan)
        SetFromDS(allDS, Me.ShzV272Fhyo22Ippan)
        SetFromDS(allDS, Me.ShzV272ShinkokushoIppan)
        SetFromDS(allDS, Me.ShzV272TokuKazeiShiire)
        SetFromDS(allDS, Me.ShzV272JigyoKazei)
        SetFromDS(allDS, Me.ShzV272NogyoKazei)
        SetFromDS(allDS, Me.ShzV272FudosanKazei)
        SetFromDS(allDS, Me.ShzV272KazeiUriage)
        SetFromDS(allDS, Me.ShzV272KazeiShiire)

        ' The 10Per members are refilled in the same order in which GetAllDataSet merges them.
        SetFromDS(allDS, Me.Shz10PerT05x01x)
        SetFromDS(allDS, Me.Shz10PerT05x02x)
        SetFromDS(allDS, Me.Shz10PerT05x03x)
        SetFromDS(allDS, Me.Shz10PerFhyo1_1Ippan)
        SetFromDS(allDS, Me.Shz10PerFhyo1_2Ippan)
        SetFromDS(allDS, Me.Shz10PerFhyo2_1Ippan)
        SetFromDS(allDS, Me.Shz10PerFhyo2_2Ippan)
        SetFromDS(allDS, Me.Shz10PerShinkokushoIppan)
        SetFromDS(allDS, Me.Shz10PerKazeihyojun)
        SetFromDS(allDS, Me.Shz10PerFhyo4_1Kani)
        SetFromDS(allDS, Me.Shz10PerFhyo4_2Kani)
        SetFromDS(allDS, Me.Shz10PerFhyo5_1Kani)
        SetFromDS(allDS, Me.Shz10PerFhyo5_2Kani)
        SetFromDS(allDS, Me.Shz10PerShinkokushoKani)
        SetFromDS(allDS, Me.Shz10PerKazeiJigyo)
        SetFromDS(allDS, Me.Shz10PerKazeiNogyo)
        SetFromDS(allDS, Me.Shz10PerKazeiFudosan)
        SetFromDS(allDS, Me.Shz10PerKazeiUriage)
        SetFromDS(allDS, Me.Shz10PerKazeiShiire)

        ' Each VR030 call refreshes only that member's first table. The order of these six calls
        ' has no effect.
        SetFromDS(allDS, Me.ShzVR030Fhyo1_3Ippan)
        SetFromDS(allDS, Me.ShzVR030Fhyo2_1Ippan)
        SetFromDS(allDS, Me.ShzVR030Fhyo2_2Ippan)
        SetFromDS(allDS, Me.ShzVR030Fhyo2_3Ippan)
        SetFromDS(allDS, Me.ShzVR030Fhyo4_3Kani)
        SetFromDS(allDS, Me.ShzVR030Fhyo5_3Kani)

        SetFromDS(allDS, Me.ShzVR051ShinkokushoIppan)
        SetFromDS(allDS, Me.ShzVR051ShinkokushoKani)

        SetFromDS(allDS, Me.ShzVR051Fhyo2_1Ippan)
        SetFromDS(allDS, Me.ShzVR051Fhyo2_2Ippan)
        SetFromDS(allDS, Me.ShzVR051Fhyo2_3Ippan)

        SetFromDS(allDS, Me.ShzVR051Fhyo6)
        ' For example, an allDS that holds only the first table of ShzVR051Fhyo6 refills that one
        ' member. Every other member, assigned or not, keeps its rows.
        SetFromDS(allDS, Me.ShzVR060KazeiJigyo)
        SetFromDS(allDS, Me.ShzVR060KazeiNogyo)
        SetFromDS(allDS, Me.ShzVR060KazeiFudosan)
        SetFromDS(allDS, Me.ShzVR060KazeiUriage)
        ' This is the last refill. After it, every assigned member whose first table name appears
        ' in allDS matches that table.
        SetFromDS(allDS, Me.ShzVR060KazeiShiire)

    End Sub

    ''' <summary>
    ''' データセット設定
    ''' </summary>
    ''' <param name="allDS">データセット(操作元)</param>
    Private Sub SetFromDS(ByVal allDS As System.Data.DataSet, ByVal ds As System.Data.DataSet)
        ' A member that is Nothing is skipped. A set missing from this object stays missing
        ' even when allDS carries its table, because nothing here creates it.
        If IsNothing(ds) = False Then
            ' A set with no tables has no name to match against allDS, so it is left as it is.
            If ds.Tables.Count = 0 Then
                ' For example, if a member's first table has three rows and allDS has a table of
                ' that name with two rows, the member ends with those two rows. If allDS has no
                ' such table, the member keeps its three. A member with no tables returns here
                ' before either check.
                Exit Sub
            End If
            ' Only the first table of each data set is refreshed. Any further tables in a
            ' multi-table set keep their current rows. If two members' first tables share a
            ' name, both are refilled from the same table in allDS.
            Dim tableName As String = ds.Tables(0).TableName
            ' When allDS lacks this table, the member's existing rows are kept, not cleared.
            ' So a partial allDS updates only the tables it carries and leaves the rest as
            ' they were.
            If allDS.Tables.Contains(tableName) = True Then
                ' Clearing first makes this table mirror allDS. Without it, rows that are
                ' missing from allDS would survive, and merged rows that match no primary key
                ' would be appended beside the old ones as duplicates.
                ds.Tables(0).Clear()
                ' Merge finds its target by table name, which is why the name is read from the
                ' member itself. Under the default MissingSchemaAction, columns present only
                ' in allDS are added to the member's schema.
                ds.Merge(allDS.Tables(tableName))
            End If
        End If
    End Sub


    ''' <summary>
    ''' データセットの情報クリア
    ''' </summary>
    Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)


        ' No rows are removed here. One default row is added to each of two tables, and only
        ' when the table is empty. Calling this again, or after data has been loaded, changes
        ' nothing, and the ids passed in are then ignored.
        If Me.t_ShzShiireKojoHojinData.T_ShzShiireKojoHojin.Count = 0 Then
            ' Inside this With block, .T_ShzShiireKojoHojin refers to the table of
            ' t_ShzShiireKojoHojinData, the same table the row below is created from.
            With Me.t_ShzShiireKojoHojinData
                Dim r As ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow
                ' The row is built from its own table so it carries that table's schema. Only
                ' JimushoID and NaibuID are given values from the arguments.
                r = Me.t_ShzShiireKojoHojinData.T_ShzShiireKojoHojin.NewT_ShzShiireKojoHojinRow
                ' NewT_ShzShiireKojoHojinRow returns a detached row. Columns other than JimushoID
                ' and NaibuID keep whatever defaults the table's columns define.
                r.JimushoID = jimushoId
                r.NaibuID = naibuId
                ' Adding the row raises Count to 1, so a later initialize call skips this block.
                ' Calling initialize with naibuId 7 and then with 8 leaves one row, whose NaibuID
                ' is 7.
                .T_ShzShiireKojoHojin.AddT_ShzShiireKojoHojinRow(r)
            End With
        End If

        ' The same empty-table rule applies to the base set. No other member gets a default
        ' row from this method.
        If Me.t_ShzBaseData.T_ShzBase.Count = 0 Then
            ' This block runs on its own, apart from the one above. A base table that is empty
            ' still gets its row even when T_ShzShiireKojoHojin already has rows, and the other
            ' way round.
            With Me.t_ShzBaseData
                Dim r As ShzBaseData.T_ShzBaseRow
                r = Me.t_ShzBaseData.T_ShzBase.NewT_ShzBaseRow
                ' The same two arguments are written here, so after a first call on a new object
                ' both default rows carry the same JimushoID and NaibuID.
                r.JimushoID = jimushoId
                r.NaibuID = naibuId
                ' KanpuYoshikiKbn is the one column besides the two ids that a new base row is
                ' given here.
                r.KanpuYoshikiKbn = "1"
                ' After this add, FindDataset("ShzBaseData") returns a set whose T_ShzBase Count
                ' is 1, and the next GetAllDataSet call includes this row.
                .T_ShzBase.AddT_ShzBaseRow(r)
            End With
        End If

    End Sub

    ''' <summary>
    ''' Disposes every member this object holds, including sets handed in through the property
    ''' setters, so callers must not keep using those afterwards. The fields are not reset to
    ''' Nothing, so the disposed objects stay reachable through the properties.
    ''' </summary>
    Public Sub Dispose()
        ' The t_ members are disposed without a check, since they are created with the object.
        ' A t_ property set to Nothing would make this throw before the remaining members are
        ' released.
        Me.t_ShzFhyo2IppanData.Dispose()
        ' The t_ members are disposed in the order they were declared. An exception from any one
        ' of these calls ends the method and leaves every later member undisposed.
        Me.t_ShzShinkokushoIppanData.Dispose()
        Me.t_ShzShiireKojoHojinData.Dispose()
        Me.t_ShzKazeiUriageData.Dispose()
        Me.t_ShzKomonsakiInfoData.Dispose()
        Me.t_ShzJigyoKazeiData.Dispose()
        Me.t_ShzNogyoKazeiData.Dispose()
        Me.t_ShzFudosanKazeiData.Dispose()
        Me.t_ShzKazeiShiireData.Dispose()
        Me.t_ShzShiireKojoData.Dispose()
        Me.t_ShzShisanJokyoData.Dispose()
        Me.t_ShzShinkokushoKaniData.Dispose()
        Me.t_ShzKomonsakiKeiriTantoshaData.Dispose()
        Me.t_ShzFhyo5KaniData.Dispose()
        Me.t_ShzMainKazeiShiireData.Dispose()
        Me.t_ShzKomonsakiBankData.Dispose()
        Me.t_ShzKomonsakiEigyoSeisekiData.Dispose()
        Me.t_ShzBaseData.Dispose()
        Me.t_ShzKanpuMeisaishoData.Dispose()
        Me.t_ShzKanpuShiireKingakuData.Dispose()
        Me.t_ShzKanpuShisanData.Dispose()
        Me.t_ShzKanpuYushutsuData.Dispose()

        ' From here on, every member is checked first, because these fields start as Nothing
        ' and may never have been assigned.
        If m_Shz8perFhyo1Ippan IsNot Nothing Then Me.m_Shz8perFhyo1Ippan.Dispose()
        If m_Shz8perFhyo2Ippan IsNot Nothing Then Me.m_Shz8perFhyo2Ippan.Dispose()
        If m_Shz8perFhyo22Ippan IsNot Nothing Then Me.m_Shz8perFhyo22Ippan.Dispose()
        ' These three lines leave out Me, but they refer to the same fields as the lines around
        ' them.
        If m_Shz8perFhyo4Kani IsNot Nothing Then m_Shz8perFhyo4Kani.Dispose()
        If m_Shz8perFhyo5Kani IsNot Nothing Then m_Shz8perFhyo5Kani.Dispose()
        If m_Shz8perFhyo52Kani IsNot Nothing Then m_Shz8perFhyo52Kani.Dispose()
        If m_Shz8perShinkokushoIppan IsNot Nothing Then Me.m_Shz8perShinkokushoIppan.Dispose()
        If m_Shz8perShinkokushoKani IsNot Nothing Then Me.m_Shz8perShinkokushoKani.Dispose()
        If m_Shz8perJigyoKazei IsNot Nothing Then Me.m_Shz8perJigyoKazei.Dispose()
        If m_Shz8perNogyoKazei IsNot Nothing Then Me.m_Shz8perNogyoKazei.Dispose()
        If m_Shz8perFudosanKazei IsNot Nothing Then Me.m_Shz8perFudosanKazei.Dispose()
        If m_Shz8perKazeiUriage IsNot Nothing Then Me.m_Shz8perKazeiUriage.Dispose()
        If m_Shz8perKazeiShiire IsNot Nothing Then Me.m_Shz8perKazeiShiire.Dispose()

        ' The three 6Shu members are tested and disposed the same way as the 8per group.
        If m_Shz6ShuFhyo5Kani IsNot Nothing Then Me.m_Shz6ShuFhyo5Kani.Dispose()
        If m_Shz6ShuFhyo52Kani IsNot Nothing Then Me.m_Shz6ShuFhyo52Kani.Dispose()
        If m_Shz6ShuShinkokushoKani IsNot Nothing Then Me.m_Shz6ShuShinkokushoKani.Dispose()

        ' From here, the tests and calls go through the properties. Each getter only returns its
        ' field, so this disposes the objects the fields hold.
        If Me.ShzV272Fhyo1Ippan Is Nothing = False Then
            Me.ShzV272Fhyo1Ippan.Dispose()
        End If
        If Me.ShzV272Fhyo2Ippan Is Nothing = False Then
            Me.ShzV272Fhyo2Ippan.Dispose()
        End If
        If Me.ShzV272Fhyo22Ippan Is Nothing = False Then
            Me.ShzV272Fhyo22Ippan.Dispose()
        End If
        If Me.ShzV272ShinkokushoIppan Is Nothing = False Then
            Me.ShzV272ShinkokushoIppan.Dispose()
        End If
        If Me.ShzV272TokuKazeiShiire Is Nothing = False Then
            Me.ShzV272TokuKazeiShiire.Dispose()
        End If
        If Me.ShzV272JigyoKazei Is Nothing = False Then
            Me.ShzV272JigyoKazei.Dispose()
        End If

        If Me.ShzV272NogyoKazei Is Nothing = False Then
            Me.ShzV272NogyoKazei.Dispose()
        End If

        If Me.ShzV272FudosanKazei Is Nothing = False Then
            Me.ShzV272FudosanKazei.Dispose()
        End If

        If Me.ShzV272KazeiUriage Is Nothing = False Then
            Me.ShzV272KazeiUriage.Dispose()
        End If

        If Me.ShzV272KazeiShiire Is Nothing = False Then
            Me.ShzV272KazeiShiire.Dispose()
        End If

        ' The 19 10Per members follow, in field order, each tested before its Dispose call.
        If Me.Shz10PerT05x01x Is Nothing = False Then
            Me.Shz10PerT05x01x.Dispose()
        End If

        If Me.Shz10PerT05x02x Is Nothing = False Then
            Me.Shz10PerT05x02x.Dispose()
        End If

        If Me.Shz10PerT05x03x Is Nothing = False Then
            Me.Shz10PerT05x03x.Dispose()
        End If

        If Me.Shz10PerFhyo1_1Ippan Is Nothing = False Then
            Me.Shz10PerFhyo1_1Ippan.Dispose()
        End If

        If Me.Shz10PerFhyo1_2Ippan Is Nothing = False Then
            Me.Shz10PerFhyo1_2Ippan.Dispose()
        End If

        If Me.Shz10PerFhyo2_1Ippan Is Nothing = False Then
            Me.Shz10PerFhyo2_1Ippan.Dispose()
        End If

        If Me.Shz10PerFhyo2_2Ippan Is Nothing = False Then
            Me.Shz10PerFhyo2_2Ippan.Dispose()
        End If

        If Me.Shz10PerShinkokushoIppan Is Nothing = False Then
            Me.Shz10PerShinkokushoIppan.Dispose()
        End If

        If Me.Shz10PerKazeihyojun Is Nothing = False Then
            Me.Shz10PerKazeihyojun.Dispose()
        End If

        If Me.Shz10PerFhyo4_1Kani Is Nothing = False Then
            Me.Shz10PerFhyo4_1Kani.Dispose()
        End If

        If Me.Shz10PerFhyo4_2Kani Is Nothing = False Then
            Me.Shz10PerFhyo4_2Kani.Dispose()
        End If

        If Me.Shz10PerFhyo5_1Kani Is Nothing = False Then
            Me.Shz10PerFhyo5_1Kani.Dispose()
        End If

        If Me.Shz10PerFhyo5_2Kani Is Nothing = False Then
            Me.Shz10PerFhyo5_2Kani.Dispose()
        End If

        If Me.Shz10PerShinkokushoKani Is Nothing = False Then
            Me.Shz10PerShinkokushoKani.Dispose()
        End If

        If Me.Shz10PerKazeiJigyo Is Nothing = False Then
            Me.Shz10PerKazeiJigyo.Dispose()
        End If

        If Me.Shz10PerKazeiNogyo Is Nothing = False Then
            Me.Shz10PerKazeiNogyo.Dispose()
        End If

        If Me.Shz10PerKazeiFudosan Is Nothing = False Then
            Me.Shz10PerKazeiFudosan.Dispose()
        End If

        If Me.Shz10PerKazeiUriage Is Nothing = False Then
            Me.Shz10PerKazeiUriage.Dispose()
        End If

        If Me.Shz10PerKazeiShiire Is Nothing = False Then
            Me.Shz10PerKazeiShiire.Dispose()
        End If

        ' Next come the six VR030 members, each disposed only when assigned.
        If Me.ShzVR030Fhyo1_3Ippan Is Nothing = False Then
            Me.ShzVR030Fhyo1_3Ippan.Dispose()
        End If

        If Me.ShzVR030Fhyo2_1Ippan Is Nothing = False Then
            Me.ShzVR030Fhyo2_1Ippan.Dispose()
        End If

        If Me.ShzVR030Fhyo2_2Ippan Is Nothing = False Then
            Me.ShzVR030Fhyo2_2Ippan.Dispose()
        End If

        If Me.ShzVR030Fhyo2_3Ippan Is Nothing = False Then
            Me.ShzVR030Fhyo2_3Ippan.Dispose()
        End If

        If Me.ShzVR030Fhyo4_3Kani Is Nothing = False Then
            Me.ShzVR030Fhyo4_3Kani.Dispose()
        End If

        If Me.ShzVR030Fhyo5_3Kani Is Nothing = False Then
            Me.ShzVR030Fhyo5_3Kani.Dispose()
        End If

        ' After the VR030 group come the VR051 members: the two Shinkokusho sets, the three Fhyo2
        ' sets and then ShzVR051Fhyo6.
        If Me.ShzVR051ShinkokushoIppan Is Nothing = False Then
            Me.ShzVR051ShinkokushoIppan.Dispose()
        End If

        If Me.ShzVR051ShinkokushoKani Is Nothing = False Then
            Me.ShzVR051ShinkokushoKani.Dispose()
        End If

        If Me.ShzVR051Fhyo2_1Ippan Is Nothing = False Then
            Me.ShzVR051Fhyo2_1Ippan.Dispose()
        End If

        If Me.ShzVR051Fhyo2_2Ippan Is Nothing = False Then
            Me.ShzVR051Fhyo2_2Ippan.Dispose()
        End If

        If Me.ShzVR051Fhyo2_3Ippan Is Nothing = False Then
            Me.ShzVR051Fhyo2_3Ippan.Dispose()
        End If

        If Me.ShzVR051Fhyo6 Is Nothing = False Then
            Me.ShzVR051Fhyo6.Dispose()
        End If

        ' The VR060 group is disposed last, matching its place in every other method.
        If Me.ShzVR060KazeiJigyo Is Nothing = False Then
            Me.ShzVR060KazeiJigyo.Dispose()
        End If

        If Me.ShzVR060KazeiNogyo Is Nothing = False Then
            Me.ShzVR060KazeiNogyo.Dispose()
        End If

        If Me.ShzVR060KazeiFudosan Is Nothing = False Then
            Me.ShzVR060KazeiFudosan.Dispose()
        End If

        If Me.ShzVR060KazeiUriage Is Nothing = False Then
            Me.ShzVR060KazeiUriage.Dispose()
        End If

        If Me.ShzVR060KazeiShiire Is Nothing = False Then
            ' This is the final Dispose. Nothing here records that the object has been disposed,
            ' so a second call runs every Dispose again on the same member objects.
            Me.ShzVR060KazeiShiire.Dispose()
        End If

    End Sub

#End Region

End Class
