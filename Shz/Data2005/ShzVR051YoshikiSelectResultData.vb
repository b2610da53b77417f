' Holds, in one object, a typed data container for each tax form and calculation sheet that the
' VR051 form selection can return, grouped by rate revision: the base set, the 8% set, the 6% set,
' the 272 set, the 10% set, and the VR030, VR051 and VR060 sets. Every property starts out holding
' its own new instance, so a freshly built object is fully populated with empty containers, not
' Nothing. The only method builds such a fresh object and passes it, together with a DataSet, to
' the inherited CopyDataTableToResultData routine. It then returns that new object. No state is
' shared between calls. Each call yields a separate object.
Option Strict On

Imports Framework.Data

''' <summary>
''' Every member is an auto-implemented property with a public getter and setter and an initializer,
''' so each container is created when the object is constructed. Each property stays non-null unless
''' a caller assigns Nothing or a different instance. Two instances of this class never share a
''' container by default, because each initializer runs once per construction. Adding a form means
''' adding one more property of this shape; the merge method below needs no change for that to
''' compile.
''' </summary>
Public Class ShzVR051YoshikiSelectResultData
  Inherits ShzYoshikiSelectBaseResultData

#Region "Memberes"
    '******** 以下追記した箇所 Start 2015/10/19*******
    Public Property ShzFhyo2Ippan() As ShzFhyo2IppanData = New ShzFhyo2IppanData
    ''' <summary>
    ''' Like its neighbour ShzFhyo2Ippan, this property gets its own new ShzFhyo5KaniData at
    ''' construction. Code that reads it straight after creating the result object gets an empty
    ''' container rather than Nothing. A caller that replaces it with Nothing loses that guarantee
    ''' for the rest of the object's life.
    ''' </summary>
    Public Property ShzFhyo5Kani() As ShzFhyo5KaniData = New ShzFhyo5KaniData
    '******** 以上追記した箇所 End 2015/10/19*******
    '' <summary>M_申告書_一般</summary>
    Public Property ShzShinkokushoIppan() As ShzShinkokushoIppanData = New ShzShinkokushoIppanData

    '' <summary>M_申告書_簡易</summary>
    Public Property ShzShinkokushoKani() As ShzShinkokushoKaniData = New ShzShinkokushoKaniData

    '' <summary>V_簡易付表５(二)</summary>
    Public Property ShzKanpuShiireKingaku() As ShzKanpuShiireKingakuData = New ShzKanpuShiireKingakuData

    '' <summary>V_課税売上高計算表(事業所得)</summary>
    Public Property ShzJigyoKazei() As ShzJigyoKazeiData = New ShzJigyoKazeiData

    '' <summary>V_課税売上高計算表(農業所得)</summary>
    Public Property ShzNogyoKazei() As ShzNogyoKazeiData = New ShzNogyoKazeiData

    '' <summary>V_課税売上高計算表(不動産所得)</summary>
    Public Property ShzFudosanKazei() As ShzFudosanKazeiData = New ShzFudosanKazeiData

    '' <summary>V_課税売上高計算表(課税売上)</summary>
    Public Property ShzKazeiUriage() As ShzKazeiUriageData = New ShzKazeiUriageData

    '' <summary>V_課税売上高計算表(課税仕入)</summary>
    Public Property ShzKazeiShiire() As ShzKazeiShiireData = New ShzKazeiShiireData

    '' <summary>V_仕入控除税額計算表</summary>
    Public Property ShzShiireKojo() As ShzShiireKojoData = New ShzShiireKojoData

    '' <summary>V_控除対象仕入税額計算表</summary>
    Public Property ShzShiireKojoHojin() As ShzShiireKojoHojinData = New ShzShiireKojoHojinData


    '**********20171025 8%税率（改正追加）START **********

    '' <summary>M_確定付表２_一般</summary>
    Public Property Shz8perFhyo2Ippan() As Shz8perFhyo2IppanData = New Shz8perFhyo2IppanData

    '' <summary>M_確定付表２-2_一般</summary>
    Public Property Shz8perFhyo22Ippan() As Shz8perFhyo2_2IppanData = New Shz8perFhyo2_2IppanData

    '' <summary>M_確定付表５_簡易</summary>
    Public Property Shz8perFhyo5Kani() As Shz8perFhyo5KaniData = New Shz8perFhyo5KaniData

    '' <summary>M_確定付表５-２_簡易</summary>
    Public Property Shz8perFhyo52Kani() As Shz8perFhyo5_2KaniData = New Shz8perFhyo5_2KaniData

    '' <summary>M_申告書_一般</summary>
    Public Property Shz8perShinkokushoIppan() As Shz8perShinkokushoIppanData = New Shz8perShinkokushoIppanData

    '' <summary>M_申告書_簡易</summary>
    Public Property Shz8perShinkokushoKani() As Shz8perShinkokushoKaniData = New Shz8perShinkokushoKaniData

    '' <summary>V_8%付表1</summary>
    Public Property Shz8perFhyo1Ippan() As Shz8perFhyo1IppanData = New Shz8perFhyo1IppanData

    '' <summary>V_8%付表4</summary>
    Public Property Shz8perFhyo4Kani() As Shz8perFhyo4KaniData = New Shz8perFhyo4KaniData

    '' <summary>課税売上高計算表(事業所得)</summary>
    Public Property Shz8perJigyoKazei() As Shz8perJigyoKazeiData = New Shz8perJigyoKazeiData

    '' <summary>課税売上高計算表(農業所得)</summary>
    Public Property Shz8perNogyoKazei() As Shz8perNogyoKazeiData = New Shz8perNogyoKazeiData

    '' <summary>課税売上高計算表(不動産所得)</summary>
    Public Property Shz8perFudosanKazei() As Shz8perFudosanKazeiData = New Shz8perFudosanKazeiData

    '' <summary>課税売上高計算表(課税売上)</summary>
    Public Property Shz8perKazeiUriage() As Shz8perKazeiUriageData = New Shz8perKazeiUriageData

    '' <summary>課税売上高計算表(課税仕入)</summary>
    Public Property Shz8perKazeiShiire() As Shz8perKazeiShiireData = New Shz8perKazeiShiireData

    '**********20171025 8%税率（改正追加）END **********

    '**********20171125 6%税率（改正追加）START **********

    '''<summary>V_6%付表5</summary>
    Public Property Shz6ShuFhyo5Kani() As Shz6ShuFhyo5KaniData = New Shz6ShuFhyo5KaniData
    '''<summary>V_6%付表5-2</summary>
    Public Property Shz6ShuFhyo52Kani() As Shz6ShuFhyo5_2KaniData = New Shz6ShuFhyo5_2KaniData

    '''<summary>V_6%申告書[簡易]</summary>
    Public Property Shz6ShuShinkokushoKani() As Shz6ShuShinkokushoKaniData = New Shz6ShuShinkokushoKaniData

    '**********20171125 6%税率（改正追加）END **********

    '''<summary>V_272申告書[一般]</summary>
    Public Property ShzV272ShinkokushoIppan() As ShzV272ShinkokushoIppanData = New ShzV272ShinkokushoIppanData
    '''<summary>V_272控除対象仕入税額報告書[一般]2 - 1</summary>
    Public Property ShzV272Fhyo2Ippan() As ShzV272Fhyo2IppanData = New ShzV272Fhyo2IppanData
    '''<summary>V_272控除対象仕入税額報告書[一般]2 - 2</summary>
    Public Property ShzV272Fhyo22Ippan() As ShzV272Fhyo2_2IppanData = New ShzV272Fhyo2_2IppanData
    '''<summary>V_272控除対象仕入税額経過措置額計算書[一般]1</summary>
    Public Property ShzV272Fhyo1Ippan() As ShzV272Fhyo1IppanData = New ShzV272Fhyo1IppanData
    '''<summary>V_272課税売上高計算表[事業所得]</summary>
    Public Property ShzV272JigyoKazei() As ShzV272JigyoKazeiData = New ShzV272JigyoKazeiData
    '''<summary>V_272課税売上高計算表[農業所得]</summary>
    Public Property ShzV272NogyoKazei() As ShzV272NogyoKazeiData = New ShzV272NogyoKazeiData
    '''<summary>V_272課税売上高計算表[不動産所得]</summary>
    Public Property ShzV272FudosanKazei() As ShzV272FudosanKazeiData = New ShzV272FudosanKazeiData
    '''<summary>V_272課税売上高計算表[課税売上]</summary>
    Public Property ShzV272KazeiUriage() As ShzV272KazeiUriageData = New ShzV272KazeiUriageData
    '''<summary>V_272課税売上高計算表[課税仕入]</summary>
    Public Property ShzV272KazeiShiire() As ShzV272KazeiShiireData = New ShzV272KazeiShiireData
    '''<summary>V_272課税売上高計算表[特定課税仕入]</summary>
    Public Property ShzV272TokuKazeiShiire() As ShzV272TokuKazeiShiireData = New ShzV272TokuKazeiShiireData

    ' マスタ情報消費税率対応 start
#Region "消費税率10%"
    '' <summary>M_申告書_一般</summary>
    Public Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData = New Shz10PerShinkokushoIppanData
    '' <summary>M_確定付表1_1_一般</summary>
    Public Property Shz10PerFhyo1_1Ippan() As Shz10PerFhyo1_1IppanData = New Shz10PerFhyo1_1IppanData
    '' <summary>Vasster:62_X_0002:付表1-2</summary>
    Public Property Shz10PerFhyo1_2Ippan() As Shz10PerFhyo1_2IppanData = New Shz10PerFhyo1_2IppanData
    '' <summary>Vasster:62_X_0002:付表2-1</summary>
    Public Property Shz10PerFhyo2_1Ippan() As Shz10PerFhyo2_1IppanData = New Shz10PerFhyo2_1IppanData
    '' <summary>M_確定付表2_2_一般</summary>
    Public Property Shz10PerFhyo2_2Ippan() As Shz10PerFhyo2_2IppanData = New Shz10PerFhyo2_2IppanData
    '' <summary>Vasster:104_X_0002:消費税の特例計算</summary>
    Public Property Shz10PerKazeihyojun() As Shz10PerKazeihyojunData = New Shz10PerKazeihyojunData
    '' <summary>M_申告書_簡易</summary>
    Public Property Shz10PerShinkokushoKani() As Shz10PerShinkokushoKaniData = New Shz10PerShinkokushoKaniData
    '' <summary>M_確定付表4_1_簡易</summary>
    Public Property Shz10PerFhyo4_1Kani() As Shz10PerFhyo4_1KaniData = New Shz10PerFhyo4_1KaniData
    '' <summary>M_確定付表4_2_簡易</summary>
    Public Property Shz10PerFhyo4_2Kani() As Shz10PerFhyo4_2KaniData = New Shz10PerFhyo4_2KaniData
    '' <summary>M_確定付表5_1_簡易</summary>
    Public Property Shz10PerFhyo5_1Kani() As Shz10PerFhyo5_1KaniData = New Shz10PerFhyo5_1KaniData
    '' <summary>M_確定付表5_2_簡易</summary>
    Public Property Shz10PerFhyo5_2Kani() As Shz10PerFhyo5_2KaniData = New Shz10PerFhyo5_2KaniData
    '' <summary>T05x01x:課税売上明細書（事業所得）</summary>
    Public Property Shz10PerT05x01x() As Shz10PerT05x01xData = New Shz10PerT05x01xData
    '' <summary>T05x02x:課税売上明細書（農業所得）1</summary>
    Public Property Shz10PerT05x02x() As Shz10PerT05x02xData = New Shz10PerT05x02xData
    '' <summary>T05x03x:課税売上明細書（不動所得）</summary>
    Public Property Shz10PerT05x03x() As Shz10PerT05x03xData = New Shz10PerT05x03xData
    '' <summary>V_課税売上高計算表[事業所得]</summary>
    Public Property Shz10PerKazeiJigyo() As Shz10PerKazeiJigyoData = New Shz10PerKazeiJigyoData
    '' <summary>V_課税売上高計算表[農業所得]</summary>
    Public Property Shz10PerKazeiNogyo() As Shz10PerKazeiNogyoData = New Shz10PerKazeiNogyoData
    '' <summary>V_課税売上高計算表[不動産所得]</summary>
    Public Property Shz10PerKazeiFudosan() As Shz10PerKazeiFudosanData = New Shz10PerKazeiFudosanData
    '' <summary>V_課税売上高計算表[課税売上]</summary>
    Public Property Shz10PerKazeiUriage() As Shz10PerKazeiUriageData = New Shz10PerKazeiUriageData
    '' <summary>V_課税売上高計算表[課税仕入]</summary>
    Public Property Shz10PerKazeiShiire() As Shz10PerKazeiShiireData = New Shz10PerKazeiShiireData
#End Region
    ' マスタ情報消費税率対応 end

    '2019年5月10日国税庁公表資料対応 start
    '<summary>VR030_Fhyo1_3_10%一般の参照用VR030_1_3</summary>
    Public Property ShzVR030Fhyo1_3Ippan() As ShzVR030Fhyo1_3IppanData = New ShzVR030Fhyo1_3IppanData

    '<summary>VR030_Fhyo2_1_10%一般の参照用VR030_2_1</summary>
    Public Property ShzVR030Fhyo2_1Ippan() As ShzVR030Fhyo2_1IppanData = New ShzVR030Fhyo2_1IppanData

    '<summary>VR030_Fhyo2_2_10%一般の参照用VR030_2_2</summary>
    Public Property ShzVR030Fhyo2_2Ippan() As ShzVR030Fhyo2_2IppanData = New ShzVR030Fhyo2_2IppanData

    '<summary>VR030_Fhyo2_3_10%一般の参照用VR030_2_3</summary>
    Public Property ShzVR030Fhyo2_3Ippan() As ShzVR030Fhyo2_3IppanData = New ShzVR030Fhyo2_3IppanData

    '<summary>VR030_Fhyo4_3_10%簡易の参照用VR030_4_3</summary>
    Public Property ShzVR030Fhyo4_3Kani() As ShzVR030Fhyo4_3KaniData = New ShzVR030Fhyo4_3KaniData

    '<summary>VR030_Fhyo5_3_10%簡易の参照用VR030_5_3</summary>
    Public Property ShzVR030Fhyo5_3Kani() As ShzVR030Fhyo5_3KaniData = New ShzVR030Fhyo5_3KaniData

    ' 10%一般
    '<summary>VR051_Shinkokusho_1_10%一般</summary>
    Public Property ShzVR051ShinkokushoIppan() As ShzVR051ShinkokushoIppanData = New ShzVR051ShinkokushoIppanData

    '<summary>VR051_Shinkokusho_10%簡易</summary>
    Public Property ShzVR051ShinkokushoKani() As ShzVR051ShinkokushoKaniData = New ShzVR051ShinkokushoKaniData

    '<summary>VR051_Shinkokusho_2_1_10%一般</summary>
    Public Property ShzVR051Fhyo2_1Ippan() As ShzVR051Fhyo2_1IppanData = New ShzVR051Fhyo2_1IppanData

    '<summary>VR051_Shinkokusho_2_2_10%一般</summary>
    Public Property ShzVR051Fhyo2_2Ippan() As ShzVR051Fhyo2_2IppanData = New ShzVR051Fhyo2_2IppanData

    '<summary>VR051_Shinkokusho_2_3_10%一般</summary>
    Public Property ShzVR051Fhyo2_3Ippan() As ShzVR051Fhyo2_3IppanData = New ShzVR051Fhyo2_3IppanData

    ' 10%簡易
    '<summary>VR051_Shinkokusho_6_10%一般</summary>
    Public Property ShzVR051Fhyo6() As ShzVR051Fhyo6xData = New ShzVR051Fhyo6xData

    '<summary>VR060_卸売:課税売上高計算表1(事業所得)</summary>
    Public Property ShzVR060KazeiJigyo() As ShzVR060KazeiJigyoData = New ShzVR060KazeiJigyoData

    '<summary>VR060_卸売:課税売上高計算表2(農業所得)</summary>
    Public Property ShzVR060KazeiNogyo() As ShzVR060KazeiNogyoData = New ShzVR060KazeiNogyoData

    '<summary>VR060_卸売:課税売上高計算表3(不動産所得)</summary>
    Public Property ShzVR060KazeiFudosan() As ShzVR060KazeiFudosanData = New ShzVR060KazeiFudosanData

    '<summary>VR060_卸売:課税売上高計算表4(課税売上)</summary>
    Public Property ShzVR060KazeiUriage() As ShzVR060KazeiUriageData = New ShzVR060KazeiUriageData

    '<summary>VR060_卸売:課税売上高計算表5(課税仕入)</summary>
    Public Property ShzVR060KazeiShiire() As ShzVR060KazeiShiireData = New ShzVR060KazeiShiireData

#End Region

#Region "Methods"

#End Region

#Region "ユーティリティ"
    ' Return型：ShzVR051YoshikiSelectResultData
    ' 関数名  ：MergeToShzVR051YoshikiSelectResultData
    ' 機能    ：$指定はDataSet(ShzVR051YoshikiSelectDACが返す)を受け取り、
    '           自身のデータをオーバーライドした後、
    '           共通処理「CopyDataTableToResultData」でデータを移しかえた
    '           klassを返す
    ' 引数    ：DataSet
    ' 備考    ：ShzVR051YoshikiSelectDAから呼ばれる。
    '************************************************************
    Public Overloads Function MergeToShzVR051YoshikiSelectResultData(ByVal sourceData As DataSet) As ShzVR051YoshikiSelectResultData
        ' The target is a brand-new object, not Me. Its properties therefore start as the empty
        ' containers created by the initializers above, whatever data Me currently holds. Only
        ' what CopyDataTableToResultData places into it distinguishes it from a blank result.
        ' Properties that the copy does not touch stay as those empty containers.
        Dim result As New ShzVR051YoshikiSelectResultData
        ' The routine is invoked on Me, but the DataSet and the new object are passed as
        ' arguments, so the new object is the destination for the copied tables. Nothing in this
        ' method writes to Me's own properties. Any change to Me could only come from inside the
        ' inherited routine itself. What happens when sourceData is Nothing or lacks a table is
        ' decided by that routine, not here.
        Me.CopyDataTableToResultData(sourceData, result)
        ' The caller receives a different object from the one it called the method on. Code that
        ' calls this method and then keeps reading from the original instance will not see the
        ' merged data; it must use the returned value. Each call returns a separate object, so
        ' results from repeated merges of the same DataSet do not share containers.
        Return result
    End Function

#End Region
End Class
