' Bundles the consumption-tax return tables for one taxpayer as typed data sets: taxpayer info,
' the base table, the general and simplified schedules, the returns and the worksheets, in both
' older and 8% new-format versions. MergeToShz8PerYoshikiSelectResultData splits one DataSet,
' filled by a single batched query, into 27 freshly created typed sets on a new instance. Callers
' then read a single set through its property or FindDataSet, or recombine every set with
' GetAllDataSet. Dispose releases whichever sets are present. A typical order is: fill through
' MergeTo… or the setters, read, then Dispose.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>新様式８％決算一覧検索結果データ</summary>
<ClassVersionAttribute("10.1.0")> _
Public Class Shz8PerYoshikiSelectResultData
 Inherits ResultData

 ''' <summary>納税者情報</summary>
 Private m_ShzKomonsakiInfo As ShzKomonsakiInfoData

 ''' <summary>消費税基本テーブル</summary>
 Private m_ShzBase As ShzBaseData

 ''' <summary>消費税<第　２（一般）表>テーブル</summary>
 Private m_ShzFhyo2Ippan As ShzFhyo2IppanData

 ''' <summary>新様式８％<第　２（一般）表>テーブル</summary>
 Private m_Shz8perFhyo2Ippan As Shz8perFhyo2IppanData

 ''' <summary>新様式８％<第　２ー２（一般）表>テーブル</summary>
 Private m_Shz8perFhyo22Ippan As Shz8perFhyo2_2IppanData

 ''' <summary>消費税<第　５（簡易課税）表>テーブル</summary>
 Private m_ShzFhyo5Kani As ShzFhyo5KaniData

 ''' <summary>新様式８％<第　５（簡易課税）表>テーブル</summary>
 Private m_Shz8perFhyo5Kani As Shz8perFhyo5KaniData

 ''' <summary>新様式８％<第　５－２（簡易課税）表>テーブル</summary>
 Private m_Shz8perFhyo52Kani As Shz8perFhyo5_2KaniData

 ''' <summary>消費税<申告書（一般）>テーブル</summary>
 Private m_ShzShinkokushoIppan As ShzShinkokushoIppanData

 ''' <summary>消費税<申告書　簡易課税用>テーブル</summary>
 Private m_ShzShinkokushoKani As ShzShinkokushoKaniData

 ''' <summary>新様式８％<申告書（一般）>テーブル</summary>
 Private m_Shz8perShinkokushoIppan As Shz8perShinkokushoIppanData

 ''' <summary>新様式８％<申告書　簡易課税用>テーブル</summary>
 Private m_Shz8perShinkokushoKani As Shz8perShinkokushoKaniData

 ''' <summary>消費税　還付申告に係る仕入れ等の支払対価の額テーブル</summary>
 Private m_ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData

 ''' <summary>消費税　事業所得計算用紙・事業所得用（８％）テーブル</summary>
 Private m_ShzJigyoKazei As ShzJigyoKazeiData

 ''' <summary>消費税　農業所得計算用紙・農業所得用（８％）</summary>
 Private m_ShzNogyoKazei As ShzNogyoKazeiData

 ''' <summary>消費税　不動産所得計算用紙・不動産所得用（８％）テーブル</summary>
 Private m_ShzFudosanKazei As ShzFudosanKazeiData

 ''' <summary>消費税　課税売上高計算(8%)用紙テーブル</summary>
 Private m_ShzKazeiUriage As ShzKazeiUriageData

 ''' <summary>消費税　課税仕入高計算(8%)用紙テーブル</summary>
 Private m_ShzKazeiShiire As ShzKazeiShiireData

 ''' <summary>消費税　仕入れに係る消費税額の計算明細書(一般用)テーブル</summary>
 Private m_ShzShiireKojo As ShzShiireKojoData

 ''' <summary>消費税　仕入れに係る消費税額の計算明細書(法人用)テーブル</summary>
 Private m_ShzShiireKojoHojin As ShzShiireKojoHojinData

 ''' <summary>新様式８％<第　１（一般）表>テーブル</summary>
 Private m_Shz8perFhyo1Ippan As Shz8perFhyo1IppanData

 ''' <summary>新様式８％<第　４（簡易課税）表>テーブル</summary>
 Private m_Shz8perFhyo4Kani As Shz8perFhyo4KaniData

 ''' <summary>新様式８％消費税　事業所得計算用紙・事業所得用テーブル</summary>
 Private m_Shz8perJigyoKazei As Shz8perJigyoKazeiData

 ''' <summary>新様式８％消費税　農業所得計算用紙・農業所得用テーブル</summary>
 Private m_Shz8perNogyoKazei As Shz8perNogyoKazeiData

 ''' <summary>新様式８％消費税　不動産所得計算用紙テーブル</summary>
 Private m_Shz8perFudosanKazei As Shz8perFudosanKazeiData

 ''' <summary>新様式８％消費税　課税売上計算用紙テーブル</summary>
 Private m_Shz8perKazeiUriage As Shz8perKazeiUriageData

 ''' <summary>新様式８％消費税　課税仕入れ計算用紙テーブル</summary>
 Private m_Shz8perKazeiShiire As Shz8perKazeiShiireData

 ''' <summary>納税者情報</summary>
 Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
  Get
   ' Returns the stored reference as is, with no copy and no check, so it is Nothing until the
   ' setter or MergeToShz8PerYoshikiSelectResultData has assigned a set.
   Return m_ShzKomonsakiInfo
  End Get
  Set(ByVal Value As ShzKomonsakiInfoData)
   ' Only the reference is replaced: a set held before is not disposed here, and Dispose later
   ' acts only on whatever this field holds at that time.
   m_ShzKomonsakiInfo = Value
  End Set
 End Property

 ''' <summary>消費税基本テーブル</summary>
 Property ShzBase() As ShzBaseData
  Get
   Return m_ShzBase
  End Get
  Set(ByVal Value As ShzBaseData)
   m_ShzBase = Value
  End Set
 End Property

 ''' <summary>消費税<第　２（一般）表>テーブル</summary>
 Property ShzFhyo2Ippan() As ShzFhyo2IppanData
  Get
   Return m_ShzFhyo2Ippan
  End Get
  Set(ByVal Value As ShzFhyo2IppanData)
   m_ShzFhyo2Ippan = Value
  End Set
 End Property

 ''' <summary>新様式８％<第　２（一般）表>テーブル</summary>
 Property Shz8perFhyo2Ippan() As Shz8perFhyo2IppanData
  Get
   Return m_Shz8perFhyo2Ippan
  End Get
  Set(ByVal Value As Shz8perFhyo2IppanData)
   m_Shz8perFhyo2Ippan = Value
  End Set
 End Property

 ''' <summary>新様式８％<第　２ー２（一般）表>テーブル</summary>
 Property Shz8perFhyo22Ippan() As Shz8perFhyo2_2IppanData
  Get
   ' The property and field are named Shz8perFhyo22Ippan, but the type, the FindDataSet key and
   ' the source table all spell it 2_2, so a search for "22" alone will miss those places.
   Return m_Shz8perFhyo22Ippan
  End Get
  Set(ByVal Value As Shz8perFhyo2_2IppanData)
   m_Shz8perFhyo22Ippan = Value
  End Set
 End Property

 ''' <summary>消費税<第　５（簡易課税）表>テーブル</summary>
 Property ShzFhyo5Kani() As ShzFhyo5KaniData
  Get
   Return m_ShzFhyo5Kani
  End Get
  Set(ByVal Value As ShzFhyo5KaniData)
   m_ShzFhyo5Kani = Value
  End Set
 End Property

 ''' <summary>新様式８％<第　５（簡易課税）表>テーブル</summary>
 Property Shz8perFhyo5Kani() As Shz8perFhyo5KaniData
  Get
   Return m_Shz8perFhyo5Kani
  End Get
  Set(ByVal Value As Shz8perFhyo5KaniData)
   m_Shz8perFhyo5Kani = Value
  End Set
 End Property

 ''' <summary>新様式８％<第　５－２（簡易課税）表>テーブル</summary>
 Property Shz8perFhyo52Kani() As Shz8perFhyo5_2KaniData
  Get
   ' Same naming split as Shz8perFhyo22Ippan: the member says 52, while the type, the FindDataSet
   ' key and the source table name use 5_2.
   Return m_Shz8perFhyo52Kani
  End Get
  Set(ByVal Value As Shz8perFhyo5_2KaniData)
   m_Shz8perFhyo52Kani = Value
  End Set
 End Property

 ''' <summary>消費税<申告書（一般）>テーブル</summary>
 Property ShzShinkokushoIppan() As ShzShinkokushoIppanData
  Get
   Return m_ShzShinkokushoIppan
  End Get
  Set(ByVal Value As ShzShinkokushoIppanData)
   m_ShzShinkokushoIppan = Value
  End Set
 End Property

 ''' <summary>消費税<申告書　簡易課税用>テーブル</summary>
 Property ShzShinkokushoKani() As ShzShinkokushoKaniData
  Get
   Return m_ShzShinkokushoKani
  End Get
  Set(ByVal Value As ShzShinkokushoKaniData)
   m_ShzShinkokushoKani = Value
  End Set
 End Property

 ''' <summary>新様式８％<申告書（一般）>テーブル</summary>
 Property Shz8perShinkokushoIppan() As Shz8perShinkokushoIppanData
  Get
   Return m_Shz8perShinkokushoIppan
  End Get
  Set(ByVal Value As Shz8perShinkokushoIppanData)
   m_Shz8perShinkokushoIppan = Value
  End Set
 End Property

 ''' <summary>新様式８％<申告書　簡易課税用>テーブル</summary>
 Property Shz8perShinkokushoKani() As Shz8perShinkokushoKaniData
  Get
   Return m_Shz8perShinkokushoKani
  End Get
  Set(ByVal Value As Shz8perShinkokushoKaniData)
   m_Shz8perShinkokushoKani = Value
  End Set
 End Property

 ''' <summary>消費税　還付申告に係る仕入れ等の支払対価の額テーブル</summary>
 Property ShzKanpuShiireKingaku() As ShzKanpuShiireKingakuData
  Get
   Return m_ShzKanpuShiireKingaku
  End Get
  Set(ByVal Value As ShzKanpuShiireKingakuData)
   m_ShzKanpuShiireKingaku = Value
  End Set
 End Property

 ''' <summary>消費税　事業所得計算用紙・事業所得用（８％）テーブル</summary>
 Property ShzJigyoKazei() As ShzJigyoKazeiData
  Get
   Return m_ShzJigyoKazei
  End Get
  Set(ByVal Value As ShzJigyoKazeiData)
   m_ShzJigyoKazei = Value
  End Set
 End Property

 ''' <summary>消費税　農業所得計算用紙・農業所得用（８％）テーブル</summary>
 Property ShzNogyoKazei() As ShzNogyoKazeiData
  Get
   Return m_ShzNogyoKazei
  End Get
  Set(ByVal Value As ShzNogyoKazeiData)
   m_ShzNogyoKazei = Value
  End Set
 End Property

 ''' <summary>消費税　不動産所得計算用紙・不動産所得用（８％）テーブル</summary>
 Property ShzFudosanKazei() As ShzFudosanKazeiData
  Get
   Return m_ShzFudosanKazei
  End Get
  Set(ByVal Value As ShzFudosanKazeiData)
   m_ShzFudosanKazei = Value
  End Set
 End Property

 ''' <summary>消費税　課税売上高計算(8%)用紙テーブル</summary>
 Property ShzKazeiUriage() As ShzKazeiUriageData
  Get
   Return m_ShzKazeiUriage
  End Get
  Set(ByVal Value As ShzKazeiUriageData)
   m_ShzKazeiUriage = Value
  End Set
 End Property

 ''' <summary>消費税　課税仕入高計算(8%)用紙テーブル</summary>
 Property ShzKazeiShiire() As ShzKazeiShiireData
  Get
   Return m_ShzKazeiShiire
  End Get
  Set(ByVal Value As ShzKazeiShiireData)
   m_ShzKazeiShiire = Value
  End Set
 End Property

 ''' <summary>消費税　仕入れに係る消費税額の計算明細書(一般用)テーブル</summary>
 Property ShzShiireKojo() As ShzShiireKojoData
  Get
   Return m_ShzShiireKojo
  End Get
  Set(ByVal Value As ShzShiireKojoData)
   m_ShzShiireKojo = Value
  End Set
 End Property

 ''' <summary>消費税　仕入れに係る消費税額の計算明細書(法人用)テーブル</summary>
 Property ShzShiireKojoHojin() As ShzShiireKojoHojinData
  Get
   Return m_ShzShiireKojoHojin
  End Get
  Set(ByVal Value As ShzShiireKojoHojinData)
   m_ShzShiireKojoHojin = Value
  End Set
 End Property

 ''' <summary>新様式８％<第　１（一般）表>テーブル</summary>
 Property Shz8perFhyo1Ippan() As Shz8perFhyo1IppanData
  Get
   Return m_Shz8perFhyo1Ippan
  End Get
  Set(ByVal Value As Shz8perFhyo1IppanData)
   m_Shz8perFhyo1Ippan = Value
  End Set
 End Property

 ''' <summary>新様式８％<第　４（簡易課税）表>テーブル</summary>
 Property Shz8perFhyo4Kani() As Shz8perFhyo4KaniData
  Get
   Return m_Shz8perFhyo4Kani
  End Get
  Set(ByVal Value As Shz8perFhyo4KaniData)
   m_Shz8perFhyo4Kani = Value
  End Set
 End Property

 ''' <summary>新様式８％消費税　事業所得計算用紙・事業所得用テーブル</summary>
 Property Shz8perJigyoKazei() As Shz8perJigyoKazeiData
  Get
   Return m_Shz8perJigyoKazei
  End Get
  Set(ByVal Value As Shz8perJigyoKazeiData)
   m_Shz8perJigyoKazei = Value
  End Set
 End Property

 ''' <summary>新様式８％消費税　農業所得計算用紙・農業所得用テーブル</summary>
 Property Shz8perNogyoKazei() As Shz8perNogyoKazeiData
  Get
   Return m_Shz8perNogyoKazei
  End Get
  Set(ByVal Value As Shz8perNogyoKazeiData)
   m_Shz8perNogyoKazei = Value
  End Set
 End Property

 ''' <summary>新様式８％消費税　不動産所得計算用紙テーブル</summary>
 Property Shz8perFudosanKazei() As Shz8perFudosanKazeiData
  Get
   Return m_Shz8perFudosanKazei
  End Get
  Set(ByVal Value As Shz8perFudosanKazeiData)
   m_Shz8perFudosanKazei = Value
  End Set
 End Property

 ''' <summary>新様式８％消費税　課税売上計算用紙テーブル</summary>
 Property Shz8perKazeiUriage() As Shz8perKazeiUriageData
  Get
   Return m_Shz8perKazeiUriage
  End Get
  Set(ByVal Value As Shz8perKazeiUriageData)
   m_Shz8perKazeiUriage = Value
  End Set
 End Property

 ''' <summary>新様式８％消費税　課税仕入れ計算用紙テーブル</summary>
 Property Shz8perKazeiShiire() As Shz8perKazeiShiireData
  Get
   Return m_Shz8perKazeiShiire
  End Get
  Set(ByVal Value As Shz8perKazeiShiireData)
   m_Shz8perKazeiShiire = Value
  End Set
 End Property

 ''' <summary>指定したデータセットテーブルを返す</summary>
 ''' <param name="typeDataSetId">データセットタイプの文字列</param>
 ''' <returns>データセット</returns>
 Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet

  ' 指定された文字列によって該当するデータセットを返します
  Select Case typeDataSetId
   ' Keys are the data set type names, not the property names. For example,
   ' FindDataSet("ShzBaseData") returns m_ShzBase, while FindDataSet("ShzBase") falls through to
   ' Case Else. Each of the 27 fields has exactly one key here, so a new field needs its own Case
   ' as well.
   Case "ShzKomonsakiInfoData"
    Return m_ShzKomonsakiInfo
   Case "ShzBaseData"
    Return m_ShzBase
   Case "ShzFhyo2IppanData"
    Return m_ShzFhyo2Ippan
   Case "Shz8perFhyo2IppanData"
    Return m_Shz8perFhyo2Ippan
   ' The key spells the type name with its underscore, "Shz8perFhyo2_2IppanData", even though the
   ' field it returns is m_Shz8perFhyo22Ippan.
   Case "Shz8perFhyo2_2IppanData"
    Return m_Shz8perFhyo22Ippan
   Case "ShzFhyo5KaniData"
    Return m_ShzFhyo5Kani
   Case "Shz8perFhyo5KaniData"
    Return m_Shz8perFhyo5Kani
   ' The key "Shz8perFhyo5_2KaniData" maps to m_Shz8perFhyo52Kani, following the same type-name
   ' spelling as the 2_2 case.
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
   ' An unknown key gives Nothing. A known key whose field was never set also gives Nothing, so a
   ' caller cannot tell a misspelled key from an empty slot by the result alone.
   Case Else
    Return Nothing
  End Select
 End Function

 ''' <summary>すべてのデータセットの内容を返す</summary>
 ''' <returns>データセット</returns>
 Public Function GetAllDataSet() As DataSet

  ' 保持する DataSet データをまとめて返します
  Dim ds As New DataSet
  ' Combines every held set into one new DataSet, in the same field order as the declarations.
  ' DataSet.Merge raises an exception when passed Nothing, so all 27 fields must be set first. An
  ' instance returned by MergeToShz8PerYoshikiSelectResultData meets this, because that method
  ' creates every set.
  ds.Merge(m_ShzKomonsakiInfo)
  ds.Merge(m_ShzBase)
  ' Tables that share a name across the merged sets end up as one table in ds, with their rows
  ' combined by DataSet.Merge. Tables with distinct names are simply added side by side.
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
  ' From here on the 8% new-format sets are merged. Their position after the older-format sets
  ' only affects table order in ds, because each set carries its own tables.
  ds.Merge(m_Shz8perFhyo1Ippan)
  ds.Merge(m_Shz8perFhyo4Kani)
  ds.Merge(m_Shz8perJigyoKazei)
  ds.Merge(m_Shz8perNogyoKazei)
  ds.Merge(m_Shz8perFudosanKazei)
  ds.Merge(m_Shz8perKazeiUriage)
  ds.Merge(m_Shz8perKazeiShiire)

  ' The returned DataSet is a separate object built by Merge. Disposing this instance afterwards
  ' does not dispose ds, and the caller handles ds on its own.
  Return ds
 End Function

 ''' <summary>データセットの内容をマージする</summary>
 ''' <param name="data">検索した部分のデータセット</param>
 ''' <returns>全てのデータセットの内容をマージしたデータセット</returns>
 Public Function MergeToShz8PerYoshikiSelectResultData(ByVal data As DataSet) As Shz8PerYoshikiSelectResultData

  ' 一括してＳＱＬ文を実行して DataSet に取得した場合、このメソッドでクラスへ順に書き込みます
  Dim shz8PerYoshikiSelectResultData As New Shz8PerYoshikiSelectResultData

  '納税者情報テーブルへ書込み
  shz8PerYoshikiSelectResultData.ShzKomonsakiInfo = New ShzKomonsakiInfoData
  ' The method ignores this instance's fields and fills a brand-new instance, so the object it is
  ' called on stays unchanged. Each set must be created before its Merge, because the property is
  ' Nothing until assigned. Source names are table names, not type names: taxpayer info comes from
  ' "M_CmmKomonsakiInfo", and every other set comes from a "T_" table. data.Tables returns Nothing
  ' for a name that is absent, and merging Nothing raises an exception, so the input must contain
  ' all 27 tables.
  shz8PerYoshikiSelectResultData.ShzKomonsakiInfo.Merge(data.Tables("M_CmmKomonsakiInfo"))

  '消費税基本テーブルへ書込み
  shz8PerYoshikiSelectResultData.ShzBase = New ShzBaseData
  ' The base table follows the pattern the rest of the method repeats: the "T_" prefix plus the
  ' property name gives the source table, here "T_ShzBase" into ShzBase.
  shz8PerYoshikiSelectResultData.ShzBase.Merge(data.Tables("T_ShzBase"))

  ' 消費税<第　２（一般）表>テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzFhyo2Ippan = New ShzFhyo2IppanData
  shz8PerYoshikiSelectResultData.ShzFhyo2Ippan.Merge(data.Tables("T_ShzFhyo2Ippan"))

  ' 新様式８％<第　２（一般）表>テーブルへ書込む
  shz8PerYoshikiSelectResultData.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
  shz8PerYoshikiSelectResultData.Shz8perFhyo2Ippan.Merge(data.Tables("T_Shz8perFhyo2Ippan"))

  ' 新様式８％<第　２ー２（一般）表>テーブルへ書込む
  shz8PerYoshikiSelectResultData.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
  ' The source table "T_Shz8perFhyo2_2Ippan" goes into the property Shz8perFhyo22Ippan. The
  ' pairing rests on this line, not on the names matching.
  shz8PerYoshikiSelectResultData.Shz8perFhyo22Ippan.Merge(data.Tables("T_Shz8perFhyo2_2Ippan"))

  ' 消費税<第　５（簡易課税）表>テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzFhyo5Kani = New ShzFhyo5KaniData
  shz8PerYoshikiSelectResultData.ShzFhyo5Kani.Merge(data.Tables("T_ShzFhyo5Kani"))

  ' 新様式８％<第　５（簡易課税）表>テーブルへ書込む
  shz8PerYoshikiSelectResultData.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
  shz8PerYoshikiSelectResultData.Shz8perFhyo5Kani.Merge(data.Tables("T_Shz8perFhyo5Kani"))

  ' 新様式８％<第　５－２（簡易課税）表>テーブルへ書込む
  shz8PerYoshikiSelectResultData.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
  ' Likewise "T_Shz8perFhyo5_2Kani" feeds Shz8perFhyo52Kani. Renaming either side means updating
  ' this line and the FindDataSet key together.
  shz8PerYoshikiSelectResultData.Shz8perFhyo52Kani.Merge(data.Tables("T_Shz8perFhyo5_2Kani"))

  ' 消費税<申告書（一般）>テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzShinkokushoIppan = New ShzShinkokushoIppanData
  shz8PerYoshikiSelectResultData.ShzShinkokushoIppan.Merge(data.Tables("T_ShzShinkokushoIppan"))

  ' 消費税<申告書　簡易課税用>テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzShinkokushoKani = New ShzShinkokushoKaniData
  shz8PerYoshikiSelectResultData.ShzShinkokushoKani.Merge(data.Tables("T_ShzShinkokushoKani"))

  ' 新様式８％<申告書（一般）>テーブルへ書込む
  shz8PerYoshikiSelectResultData.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
  shz8PerYoshikiSelectResultData.Shz8perShinkokushoIppan.Merge(data.Tables("T_Shz8perShinkokushoIppan"))

  ' 新様式８％<申告書　簡易課税用>テーブルへ書込む
  shz8PerYoshikiSelectResultData.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
  shz8PerYoshikiSelectResultData.Shz8perShinkokushoKani.Merge(data.Tables("T_Shz8perShinkokushoKani"))

  ' 消費税　還付申告に係る仕入れ等の支払対価の額テーブルへ書込く
  shz8PerYoshikiSelectResultData.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
  ' Each pair is independent of the others, because every source table lands in its own new set.
  ' Reordering the pairs therefore changes nothing, as long as each New stays before its Merge.
  shz8PerYoshikiSelectResultData.ShzKanpuShiireKingaku.Merge(data.Tables("T_ShzKanpuShiireKingaku"))

  ' 消費税　事業所得計算用紙・事業所得用（８％）テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzJigyoKazei = New ShzJigyoKazeiData
  shz8PerYoshikiSelectResultData.ShzJigyoKazei.Merge(data.Tables("T_ShzJigyoKazei"))

  ' 消費税　農業所得計算用紙・農業所得用（８％）テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzNogyoKazei = New ShzNogyoKazeiData
  shz8PerYoshikiSelectResultData.ShzNogyoKazei.Merge(data.Tables("T_ShzNogyoKazei"))

  ' 消費税　不動産得計算用紙・不動産所得用（８％）テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzFudosanKazei = New ShzFudosanKazeiData
  shz8PerYoshikiSelectResultData.ShzFudosanKazei.Merge(data.Tables("T_ShzFudosanKazei"))

  ' 消費税　課税売上高計算(8%)用紙テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzKazeiUriage = New ShzKazeiUriageData
  shz8PerYoshikiSelectResultData.ShzKazeiUriage.Merge(data.Tables("T_ShzKazeiUriage"))

  ' 消費税　課税仕入高計算(8%)用紙テーブルへ書込む
  shz8PerYoshikiSelectResultData.ShzKazeiShiire = New ShzKazeiShiireData
  shz8PerYoshikiSelectResultData.ShzKazeiShiire.Merge(data.Tables("T_ShzKazeiShiire"))

  ' 消費税　仕入れに係る消費税額の計算明細書(一般用)テーブルへ書込く
  shz8PerYoshikiSelectResultData.ShzShiireKojo = New ShzShiireKojoData
  shz8PerYoshikiSelectResultData.ShzShiireKojo.Merge(data.Tables("T_ShzShiireKojo"))

  ' 消費税　仕入れに係る消費税額の計算明細書(法人用)テーブルへ書込く
  shz8PerYoshikiSelectResultData.ShzShiireKojoHojin = New ShzShiireKojoHojinData
  shz8PerYoshikiSelectResultData.ShzShiireKojoHojin.Merge(data.Tables("T_ShzShiireKojoHojin"))

  ' 新様式８％<第　１（一般）表>テーブル
  shz8PerYoshikiSelectResultData.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
  ' The remaining pairs load the 8% new-format first and fourth schedules and the new-format
  ' worksheets, using the same New-then-Merge pattern and the "T_" name rule.
  shz8PerYoshikiSelectResultData.Shz8perFhyo1Ippan.Merge(data.Tables("T_Shz8perFhyo1Ippan"))

  ' 新様式８％<第　４（簡易課税）表>テーブル
  shz8PerYoshikiSelectResultData.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
  shz8PerYoshikiSelectResultData.Shz8perFhyo4Kani.Merge(data.Tables("T_Shz8perFhyo4Kani"))

  ' 新様式８％消費税　事業所得計算用紙・事業所得用テーブル
  shz8PerYoshikiSelectResultData.Shz8perJigyoKazei = New Shz8perJigyoKazeiData
  shz8PerYoshikiSelectResultData.Shz8perJigyoKazei.Merge(data.Tables("T_Shz8perJigyoKazei"))

  ' 新様式８％消費税　農業所得計算用紙・農業所得用テーブル
  shz8PerYoshikiSelectResultData.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
  shz8PerYoshikiSelectResultData.Shz8perNogyoKazei.Merge(data.Tables("T_Shz8perNogyoKazei"))

  ' 新様式８％消費税　不動産所得計算用紙テーブル
  shz8PerYoshikiSelectResultData.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
  shz8PerYoshikiSelectResultData.Shz8perFudosanKazei.Merge(data.Tables("T_Shz8perFudosanKazei"))

  ' 新様式８％消費税　課税売上計算用紙テーブル
  shz8PerYoshikiSelectResultData.Shz8perKazeiUriage = New Shz8perKazeiUriageData
  shz8PerYoshikiSelectResultData.Shz8perKazeiUriage.Merge(data.Tables("T_Shz8perKazeiUriage"))

  ' 新様式８％消費税　課税仕入れ計算用紙テーブル
  shz8PerYoshikiSelectResultData.Shz8perKazeiShiire = New Shz8perKazeiShiireData
  ' This is the last of the 27 pairs. A new field needs its own pair here, plus a Case in
  ' FindDataSet, a Merge in GetAllDataSet and a block in Dispose, so that all four stay in step.
  shz8PerYoshikiSelectResultData.Shz8perKazeiShiire.Merge(data.Tables("T_Shz8perKazeiShiire"))

  ' The caller owns the returned instance and all the sets created above. Calling Dispose on it,
  ' not on the instance this method was called from, releases those sets.
  Return shz8PerYoshikiSelectResultData
 End Function

 ''' <summary>
 ''' Disposeメソッド
 ''' </summary>
 Public Sub Dispose()

  '納税者情報テーブルDispose
  If (Not m_ShzKomonsakiInfo Is Nothing) Then
   ' Every field is checked for Nothing before disposal, so Dispose also works on a partly filled
   ' instance, such as one whose setters were used for only some sets.
   m_ShzKomonsakiInfo.Dispose()
  End If
  '消費税基本テーブルDispose
  If (Not m_ShzBase Is Nothing) Then
   m_ShzBase.Dispose()
  End If
  '消費税<第　２（一般）表>テーブルDispose
  If (Not m_ShzFhyo2Ippan Is Nothing) Then
   m_ShzFhyo2Ippan.Dispose()
  End If
  '新様式８％<第　２（一般）表>テーブルDispose
  If (Not m_Shz8perFhyo2Ippan Is Nothing) Then
   m_Shz8perFhyo2Ippan.Dispose()
  End If
  '新様式８％<第　２ー２（一般）表>テーブルDispose
  If (Not m_Shz8perFhyo22Ippan Is Nothing) Then
   m_Shz8perFhyo22Ippan.Dispose()
  End If
  '消費税<第　５（簡易課税）表>テーブル
  If (Not m_ShzFhyo5Kani Is Nothing) Then
   ' The blocks follow the field declaration order. Each set is disposed independently, so the
   ' order carries no dependency between them.
   m_ShzFhyo5Kani.Dispose()
  End If
  '新様式８％<第　５（簡易課税）表>テーブル
  If (Not m_Shz8perFhyo5Kani Is Nothing) Then
   m_Shz8perFhyo5Kani.Dispose()
  End If
  '新様式８％<第　５－２（簡易課税）表>テーブル
  If (Not m_Shz8perFhyo52Kani Is Nothing) Then
   m_Shz8perFhyo52Kani.Dispose()
  End If
  '消費税<申告書（一般）>テーブル
  If (Not m_ShzShinkokushoIppan Is Nothing) Then
   m_ShzShinkokushoIppan.Dispose()
  End If
  '消費税<申告書　簡易課税用>テーブル
  If (Not m_ShzShinkokushoKani Is Nothing) Then
   m_ShzShinkokushoKani.Dispose()
  End If
  '新様式８％<申告書（一般）>テーブル
  If (Not m_Shz8perShinkokushoIppan Is Nothing) Then
   m_Shz8perShinkokushoIppan.Dispose()
  End If
  '新様式８％<申告書　簡易課税用>テーブル
  If (Not m_Shz8perShinkokushoKani Is Nothing) Then
   m_Shz8perShinkokushoKani.Dispose()
  End If
  '消費税_還付申告に係る仕入れ等の支払対価の額テーブル
  If (Not m_ShzKanpuShiireKingaku Is Nothing) Then
   m_ShzKanpuShiireKingaku.Dispose()
  End If
  '消費税_事業所得計算用紙・事業所得用（８％）テーブル
  If (Not m_ShzJigyoKazei Is Nothing) Then
   m_ShzJigyoKazei.Dispose()
  End If
  '消費税_農業所得計算用紙・農業所得用（８％）テーブル
  If (Not m_ShzNogyoKazei Is Nothing) Then
   m_ShzNogyoKazei.Dispose()
  End If
  '消費税_不動産得計算用紙・不動産所得用（８％）テーブル
  If (Not m_ShzFudosanKazei Is Nothing) Then
   ' The older-format worksheet sets are released here. They are handled the same way as the
   ' schedules and returns, because each is a separately held set.
   m_ShzFudosanKazei.Dispose()
  End If
  '消費税_課税売上高計算(8%)用紙テーブル
  If (Not m_ShzKazeiUriage Is Nothing) Then
   m_ShzKazeiUriage.Dispose()
  End If
  '消費税_課税仕入高計算(8%)用紙テーブル
  If (Not m_ShzKazeiShiire Is Nothing) Then
   m_ShzKazeiShiire.Dispose()
  End If
  '消費税_仕入れに係る消費税額の計算明細書(一般用)テーブル
  If (Not m_ShzShiireKojo Is Nothing) Then
   m_ShzShiireKojo.Dispose()
  End If
  '消費税_仕入れに係る消費税額の計算明細書(法人用)テーブル
  If (Not m_ShzShiireKojoHojin Is Nothing) Then
   m_ShzShiireKojoHojin.Dispose()
  End If
  '新様式８％<第　１（一般）表>テーブル
  If (Not m_Shz8perFhyo1Ippan Is Nothing) Then
   m_Shz8perFhyo1Ippan.Dispose()
  End If
  '新様式８％<第　４（簡易課税）表>テーブル
  If (Not m_Shz8perFhyo4Kani Is Nothing) Then
   m_Shz8perFhyo4Kani.Dispose()
  End If
  '新様式８％消費税_事業所得計算用紙・事業所得用テーブル
  If (Not m_Shz8perJigyoKazei Is Nothing) Then
   m_Shz8perJigyoKazei.Dispose()
  End If
  '新様式８％消費税_農業所得計算用紙・農業所得用テーブル
  If (Not m_Shz8perNogyoKazei Is Nothing) Then
   m_Shz8perNogyoKazei.Dispose()
  End If
  '新様式８％消費税_不動産所得計算用紙テーブル
  If (Not m_Shz8perFudosanKazei Is Nothing) Then
   m_Shz8perFudosanKazei.Dispose()
  End If
  '新様式８％消費税_課税売上計算用紙テーブル
  If (Not m_Shz8perKazeiUriage Is Nothing) Then
   m_Shz8perKazeiUriage.Dispose()
  End If
  '新様式８％消費税_課税仕入れ計算用紙テーブル
  If (Not m_Shz8perKazeiShiire Is Nothing) Then
   ' After the last set is disposed, the fields still hold their references. A property read after
   ' Dispose therefore returns a disposed set, not Nothing.
   m_Shz8perKazeiShiire.Dispose()
  End If
 End Sub

End Class
