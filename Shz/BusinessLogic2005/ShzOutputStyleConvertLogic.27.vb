' Converts one consumption tax return between two layouts, the Ｈ27年２月改訂版 row
' (ShzV272ShinkokushoIppan) and the １０％適用開始 row (Shz10PerShinkokushoIppan), in either direction.
' Both methods work on the dataResultDs dataset held by the class and edit only row 0 of each
' table in place, so both tables must already hold that row or the index throws. Most fields go
' across one by one as stored, with no recalculation. Fields that exist on only one side are reset
' to fixed defaults or DBNull instead of being read. A round trip is therefore lossy, because
' values that only one layout holds are cleared when the other layout is written.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase
#Region "変数定義"

#End Region
#Region "内部メソッド"

#Region "１０％適用開始申告書 → Ｈ27年２月改訂版申告書"

    ''' <summary>
    ''' Ｈ27年２月改訂版申告書 → １０％適用開始申告書
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set10PerShinkokuIppanDataFromV272ShinkokuIppan()

        '申告書Data(入力データ)
        Dim v272ShinkokushoIppanData = dataResultDs.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)
        '申告書Data(出力データ)
        Dim shinkokushoIppanData = dataResultDs.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)

        '役所ID
        shinkokushoIppanData.NJimushoID = v272ShinkokushoIppanData.NJimushoID
        '納税義務者ID
        shinkokushoIppanData.NNaibuID = v272ShinkokushoIppanData.NNaibuID
        '申告書送付
        shinkokushoIppanData.NShinkokushoSofuKbn = v272ShinkokushoIppanData.NShinkokushoSofuKbn
        '消し込み
        shinkokushoIppanData.NShokan = v272ShinkokushoIppanData.NShokan
        '要否
        shinkokushoIppanData.NYohi = v272ShinkokushoIppanData.NYohi
        '申告書 納税義務者（納税者）氏名
        shinkokushoIppanData.NZeimuShochoName = v272ShinkokushoIppanData.NZeimuShochoName
        ' Each value that has a sibling Kbn column is copied together with it, so the output row
        ' keeps the same flag state as the input. This holds for the name, address, phone,
        ' trade-name and representative fields that follow.
        shinkokushoIppanData.NZeimuShochoNameKbn = v272ShinkokushoIppanData.NZeimuShochoNameKbn
        '納税地区分
        shinkokushoIppanData.NNozeichiAddressInyoMotoKbn = v272ShinkokushoIppanData.NNozeichiAddressInyoMotoKbn
        '納税地住所１
        shinkokushoIppanData.NNozeichiAddress1 = v272ShinkokushoIppanData.NNozeichiAddress1
        '納税地住所２
        shinkokushoIppanData.NNozeichiAddress2 = v272ShinkokushoIppanData.NNozeichiAddress2
        '納税地住所
        shinkokushoIppanData.NNozeichiAddressKbn = v272ShinkokushoIppanData.NNozeichiAddressKbn
        '納税地電話番号
        shinkokushoIppanData.NNozeichiTel = v272ShinkokushoIppanData.NNozeichiTel
        '納税地電話番号区分
        shinkokushoIppanData.NNozeichiTelKbn = v272ShinkokushoIppanData.NNozeichiTelKbn
        '屋号・通称フリガナ
        shinkokushoIppanData.NYagoFurigana = v272ShinkokushoIppanData.NYagoFurigana
        '屋号・通称フリガナ区分
        shinkokushoIppanData.NYagoFuriganaKbn = v272ShinkokushoIppanData.NYagoFuriganaKbn
        '屋号・通称
        shinkokushoIppanData.NYago = v272ShinkokushoIppanData.NYago
        '屋号・通称区分
        shinkokushoIppanData.NYagoKbn = v272ShinkokushoIppanData.NYagoKbn
        '代表者氏名フリガナ
        shinkokushoIppanData.NDaihyoshaFurigana = v272ShinkokushoIppanData.NDaihyoshaFurigana
        '代表者氏名フリガナ区分
        shinkokushoIppanData.NDaihyoshaFuriganaKbn = v272ShinkokushoIppanData.NDaihyoshaFuriganaKbn
        '代表者氏名
        shinkokushoIppanData.NDaihyoshaName = v272ShinkokushoIppanData.NDaihyoshaName
        '代表者氏名区分
        shinkokushoIppanData.NDaihyoshaNameKbn = v272ShinkokushoIppanData.NDaihyoshaNameKbn
        '課税期間(自)
        shinkokushoIppanData.NFromKazeiKikan = v272ShinkokushoIppanData.NFromKazeiKikan
        '課税期間(至)
        shinkokushoIppanData.NToKazeiKikan = v272ShinkokushoIppanData.NToKazeiKikan
        '申告書区分
        shinkokushoIppanData.NShinkokushoKbn = v272ShinkokushoIppanData.NShinkokushoKbn
        '中間申告に係る課税期間(自)
        shinkokushoIppanData.NFromChukanShinkokuKikan = v272ShinkokushoIppanData.NFromChukanShinkokuKikan
        '中間申告に係る課税期間(至)
        shinkokushoIppanData.NToChukanShinkokuKikan = v272ShinkokushoIppanData.NToChukanShinkokuKikan
        ' ①課税売上額（税抜き）
        shinkokushoIppanData.NIppanKingaku1 = v272ShinkokushoIppanData.NIppanKingaku1
        ' The amounts are copied as stored and nothing is recomputed. For example, if the source
        ' has ①=1,000, ②=200, ③=100 and a stored ④ of 1,100, the target gets ④=1,100 even if ① is
        ' edited here first. ④ does not follow ① automatically.
        shinkokushoIppanData.NIppanKingaku1Kbn = v272ShinkokushoIppanData.NIppanKingaku1Kbn
        ' ②免税売上額
        shinkokushoIppanData.NIppanKingaku2 = v272ShinkokushoIppanData.NIppanKingaku2
        ' The flag for ② travels with its amount, as it does for ①.
        shinkokushoIppanData.NIppanKingaku2Kbn = v272ShinkokushoIppanData.NIppanKingaku2Kbn
        ' ③非課税売上額
        shinkokushoIppanData.NIppanKingaku3 = v272ShinkokushoIppanData.NIppanKingaku3
        ' The flag for ③ travels with its amount, so an amount and its flag can never come from
        ' different rows.
        shinkokushoIppanData.NIppanKingaku3Kbn = v272ShinkokushoIppanData.NIppanKingaku3Kbn
        ' ④課税資産の譲渡額（①＋②－③）
        shinkokushoIppanData.NIppanKingaku4 = v272ShinkokushoIppanData.NIppanKingaku4
        ' The derived total ④ keeps its own flag from the source. That flag is not inferred from
        ' the flags of ①–③.
        shinkokushoIppanData.NIppanKingaku4Kbn = v272ShinkokushoIppanData.NIppanKingaku4Kbn
        ' ⑤課税売上額（税込み）
        shinkokushoIppanData.NIppanKingaku5 = v272ShinkokushoIppanData.NIppanKingaku5
        ' The flag for ⑤ is copied one-to-one like the others in this run of ①–⑥.
        shinkokushoIppanData.NIppanKingaku5Kbn = v272ShinkokushoIppanData.NIppanKingaku5Kbn
        ' ⑥非課税資産の輸出額
        shinkokushoIppanData.NIppanKingaku6 = v272ShinkokushoIppanData.NIppanKingaku6
        ' This is the last flag in the first run. ⑦ through ⑭ are copied as amounts only, and this
        ' method writes no Kbn column for them.
        shinkokushoIppanData.NIppanKingaku6Kbn = v272ShinkokushoIppanData.NIppanKingaku6Kbn
        ' ⑦国外の事業所等に対する補助
        shinkokushoIppanData.NIppanKingaku7 = v272ShinkokushoIppanData.NIppanKingaku7
        ' ⑧国外の事業所等へ送金した対価
        shinkokushoIppanData.NIppanKingaku8 = v272ShinkokushoIppanData.NIppanKingaku8
        ' ⑨非課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku9 = v272ShinkokushoIppanData.NIppanKingaku9
        ' ⑩課税資産の譲渡額（⑥～⑨の計）
        shinkokushoIppanData.NIppanKingaku10 = v272ShinkokushoIppanData.NIppanKingaku10
        ' ⑪課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku11 = v272ShinkokushoIppanData.NIppanKingaku11
        ' ⑫課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku12 = v272ShinkokushoIppanData.NIppanKingaku12
        ' ⑬課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku13 = v272ShinkokushoIppanData.NIppanKingaku13
        ' ⑭課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku14 = v272ShinkokushoIppanData.NIppanKingaku14
        ' ⑮非課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku15 = v272ShinkokushoIppanData.NIppanKingaku15
        ' Flags resume with ⑮ and continue through ⑱. Each amount in this range is again paired
        ' with its Kbn column.
        shinkokushoIppanData.NIppanKingaku15Kbn = v272ShinkokushoIppanData.NIppanKingaku15Kbn
        ' ⑯課税売上額
        shinkokushoIppanData.NIppanKingaku16 = v272ShinkokushoIppanData.NIppanKingaku16
        ' The flag for ⑯ is copied unchanged from the source row.
        shinkokushoIppanData.NIppanKingaku16Kbn = v272ShinkokushoIppanData.NIppanKingaku16Kbn
        ' ⑰免税売上額
        shinkokushoIppanData.NIppanKingaku17 = v272ShinkokushoIppanData.NIppanKingaku17
        ' The flag for ⑰ is copied unchanged from the source row.
        shinkokushoIppanData.NIppanKingaku17Kbn = v272ShinkokushoIppanData.NIppanKingaku17Kbn
        ' ⑱非課税資産の輸出額
        shinkokushoIppanData.NIppanKingaku18 = v272ShinkokushoIppanData.NIppanKingaku18
        ' This is the last paired flag. ⑲ through ㉖ follow as amounts only, except that ㉖'s flag
        ' is handled explicitly below.
        shinkokushoIppanData.NIppanKingaku18Kbn = v272ShinkokushoIppanData.NIppanKingaku18Kbn
        ' ⑲国外の事業所等に対する補助
        shinkokushoIppanData.NIppanKingaku19 = v272ShinkokushoIppanData.NIppanKingaku19
        ' ⑳国外の事業所等へ送金した対価
        shinkokushoIppanData.NIppanKingaku20 = v272ShinkokushoIppanData.NIppanKingaku20
        ' 21非課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku21 = v272ShinkokushoIppanData.NIppanKingaku21
        ' 22課税資産の譲渡額（16～20の計）
        shinkokushoIppanData.NIppanKingaku22 = v272ShinkokushoIppanData.NIppanKingaku22
        ' 23課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku23 = v272ShinkokushoIppanData.NIppanKingaku23
        ' 24課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku24 = v272ShinkokushoIppanData.NIppanKingaku24
        ' 25課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku25 = v272ShinkokushoIppanData.NIppanKingaku25
        ' 26課税資産の譲渡額
        shinkokushoIppanData.NIppanKingaku26 = v272ShinkokushoIppanData.NIppanKingaku26
        ' ㉖'s flag is forced to False instead of being copied, and the reverse method never writes
        ' the V272 row's ㉖ flag. So if the source had True, the 10% row ends up False, and
        ' converting back leaves the V272 row's own ㉖ flag at whatever it already held.
        shinkokushoIppanData.NIppanKingaku26Kbn = False
        ' 割賦基準特例の適用（有）
        shinkokushoIppanData.NKappuKijunYuko = v272ShinkokushoIppanData.NKappuKijunYuko
        ' 割賦基準特例の適用（無）
        shinkokushoIppanData.NKappuKijunMuko = v272ShinkokushoIppanData.NKappuKijunMuko
        ' 延払基準特例の適用（有）
        shinkokushoIppanData.NNobebaraiKijunYuko = v272ShinkokushoIppanData.NNobebaraiKijunYuko
        ' 延払基準特例の適用（無）
        shinkokushoIppanData.NNobebaraiKijunMuko = v272ShinkokushoIppanData.NNobebaraiKijunMuko
        ' 工事進行基準特例の適用（有）
        shinkokushoIppanData.NKojiShinkoKijunYuko = v272ShinkokushoIppanData.NKojiShinkoKijunYuko
        ' 工事進行基準特例の適用（無）
        shinkokushoIppanData.NKojiShinkoKijunMuko = v272ShinkokushoIppanData.NKojiShinkoKijunMuko
        ' 現金主義会計の適用（有）
        shinkokushoIppanData.NGenkinShugiYuko = v272ShinkokushoIppanData.NGenkinShugiYuko
        ' 現金主義会計の適用（無）
        shinkokushoIppanData.NGenkinShugiMuko = v272ShinkokushoIppanData.NGenkinShugiMuko
        ' 特例計算の適用（有）
        shinkokushoIppanData.NTokureiYuko = v272ShinkokushoIppanData.NTokureiYuko
        ' 特例計算の適用（無）
        shinkokushoIppanData.NTokureiMuko = v272ShinkokushoIppanData.NTokureiMuko
        ' 控除対象仕入税額の計算
        shinkokushoIppanData.NKoujoZeigakuCalc = v272ShinkokushoIppanData.NKoujoZeigakuCalc
        ' 課税売上割合に準ずる割合の適用
        shinkokushoIppanData.NKijunkikanKazeiuriage = v272ShinkokushoIppanData.NKijunkikanKazeiuriage
        ' 銀行等の名称
        shinkokushoIppanData.NBankName = v272ShinkokushoIppanData.NBankName
        ' 銀行等の名称区分
        shinkokushoIppanData.NBankKbn = v272ShinkokushoIppanData.NBankKbn
        ' 支店名
        shinkokushoIppanData.NShitenName = v272ShinkokushoIppanData.NShitenName
        ' 支店名区分
        shinkokushoIppanData.NShitenNameKbn = v272ShinkokushoIppanData.NShitenNameKbn
        ' 店舗区分
        shinkokushoIppanData.NShitenKbn = v272ShinkokushoIppanData.NShitenKbn
        ' 預金の種類
        shinkokushoIppanData.NYokinName = v272ShinkokushoIppanData.NYokinName
        ' 口座番号
        shinkokushoIppanData.NKozaBango = v272ShinkokushoIppanData.NKozaBango
        ' 口座番号区分
        shinkokushoIppanData.NKozaBangoKbn = v272ShinkokushoIppanData.NKozaBangoKbn
        ' 郵便局等の名称
        shinkokushoIppanData.NYubinkyokuName = v272ShinkokushoIppanData.NYubinkyokuName
        ' 貯金口座（前半）
        shinkokushoIppanData.NYokinNo1 = v272ShinkokushoIppanData.NYokinNo1
        ' 貯金口座（後半）
        shinkokushoIppanData.NYokinNo2 = v272ShinkokushoIppanData.NYokinNo2
        ' The Zeirishiho flags are never read from the V272 row. Every conversion in this
        ' direction resets them to False and overwrites anything the 10% row held before. Unlike
        ' the copied fields, their names carry no N prefix.
        shinkokushoIppanData.Zeirishiho30Jo = False
        ' This is the Kbn companion of Zeirishiho30Jo. It is reset together with its value so that
        ' the pair stays consistent.
        shinkokushoIppanData.Zeirishiho30JoKbn = False
        ' This is reset to False for the same reason as Zeirishiho30Jo, since no source value is
        ' taken for it from the V272 row.
        shinkokushoIppanData.Zeirishiho33Jo2 = False
        ' This is the Kbn companion of Zeirishiho33Jo2, cleared together with it.
        shinkokushoIppanData.Zeirishiho33Jo2Kbn = False
        ' The Rangai fields are copied directly. All four go across in both directions, so they
        ' survive a round trip unchanged.
        shinkokushoIppanData.NRangaiUpper1 = v272ShinkokushoIppanData.NRangaiUpper1
        ' This is copied like NRangaiUpper1. It has no Kbn sibling in either method.
        shinkokushoIppanData.NRangaiUpper2 = v272ShinkokushoIppanData.NRangaiUpper2
        ' This is copied like the upper Rangai fields.
        shinkokushoIppanData.NRangaiLower1 = v272ShinkokushoIppanData.NRangaiLower1
        ' This is copied like the upper Rangai fields. It is the last field in this method that is
        ' taken from the source row.
        shinkokushoIppanData.NRangaiLower2 = v272ShinkokushoIppanData.NRangaiLower2
        ' This is assigned the string "0", not a Boolean as the neighbouring defaults are, so this
        ' column holds a text code. Any comparison against it elsewhere must use the string form.
        shinkokushoIppanData.ShinkokushoYoshiki2Kbn = "0"
        ' This is a 10%-only flag with no V272 source. It is reset to False on every conversion in
        ' this direction.
        shinkokushoIppanData.FurikaeKeizokuKbn = False
        ' This is reset to False on every conversion, like FurikaeKeizokuKbn. The reverse method
        ' does not read it.
        shinkokushoIppanData.KozaDoiKbn = False
        ' This is the last fixed default. After this method runs, all seven fields that only the
        ' 10% layout holds are at known default values regardless of their earlier contents.
        shinkokushoIppanData.TsuchiKiboKbn = False
    End Sub

    ''' <summary>
    ''' １０％適用開始申告書 → Ｈ27年２月改訂版申告書
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()

        '１０％適用開始申告書(入力データ)
        Dim shinkokushoIppanData = dataResultDs.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)
        'Ｈ27年２月改訂版申告書(出力データ)
        Dim v272ShinkokushoIppanData = dataResultDs.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)

        '役所ID
        v272ShinkokushoIppanData.NJimushoID = shinkokushoIppanData.NJimushoID
        '納税義務者ID
        v272ShinkokushoIppanData.NNaibuID = shinkokushoIppanData.NNaibuID
        '申告書送付
        v272ShinkokushoIppanData.NShinkokushoSofuKbn = shinkokushoIppanData.NShinkokushoSofuKbn
        '消し込み
        v272ShinkokushoIppanData.NShokan = shinkokushoIppanData.NShokan
        '要否
        v272ShinkokushoIppanData.NYohi = shinkokushoIppanData.NYohi
        '申告書 納税義務者（納税者）氏名
        v272ShinkokushoIppanData.NZeimuShochoName = shinkokushoIppanData.NZeimuShochoName
        ' This is the mirror of the copy above: each value and its Kbn flag go back as a pair. The
        ' fields that only the 10% layout holds (the Zeirishiho flags, ShinkokushoYoshiki2Kbn and
        ' the three account-related Kbn flags) are not read here, so those values are dropped on
        ' this path.
        v272ShinkokushoIppanData.NZeimuShochoNameKbn = shinkokushoIppanData.NZeimuShochoNameKbn
        '納税地区分
        v272ShinkokushoIppanData.NNozeichiAddressInyoMotoKbn = shinkokushoIppanData.NNozeichiAddressInyoMotoKbn
        '納税地住所１
        v272ShinkokushoIppanData.NNozeichiAddress1 = shinkokushoIppanData.NNozeichiAddress1
        '納税地住所２
        v272ShinkokushoIppanData.NNozeichiAddress2 = shinkokushoIppanData.NNozeichiAddress2
        '納税地住所
        v272ShinkokushoIppanData.NNozeichiAddressKbn = shinkokushoIppanData.NNozeichiAddressKbn
        '納税地電話番号
        v272ShinkokushoIppanData.NNozeichiTel = shinkokushoIppanData.NNozeichiTel
        '納税地電話番号区分
        v272ShinkokushoIppanData.NNozeichiTelKbn = shinkokushoIppanData.NNozeichiTelKbn
        '屋号・通称フリガナ
        v272ShinkokushoIppanData.NYagoFurigana = shinkokushoIppanData.NYagoFurigana
        '屋号・通称フリガナ区分
        v272ShinkokushoIppanData.NYagoFuriganaKbn = shinkokushoIppanData.NYagoFuriganaKbn
        '屋号・通称
        v272ShinkokushoIppanData.NYago = shinkokushoIppanData.NYago
        '屋号・通称区分
        v272ShinkokushoIppanData.NYagoKbn = shinkokushoIppanData.NYagoKbn
        '代表者氏名フリガナ
        v272ShinkokushoIppanData.NDaihyoshaFurigana = shinkokushoIppanData.NDaihyoshaFurigana
        '代表者氏名フリガナ区分
        v272ShinkokushoIppanData.NDaihyoshaFuriganaKbn = shinkokushoIppanData.NDaihyoshaFuriganaKbn
        '代表者氏名
        v272ShinkokushoIppanData.NDaihyoshaName = shinkokushoIppanData.NDaihyoshaName
        '代表者氏名区分
        v272ShinkokushoIppanData.NDaihyoshaNameKbn = shinkokushoIppanData.NDaihyoshaNameKbn
        '課税期間(自)
        v272ShinkokushoIppanData.NFromKazeiKikan = shinkokushoIppanData.NFromKazeiKikan
        '課税期間(至)
        v272ShinkokushoIppanData.NToKazeiKikan = shinkokushoIppanData.NToKazeiKikan
        '申告書区分
        v272ShinkokushoIppanData.NShinkokushoKbn = shinkokushoIppanData.NShinkokushoKbn
        '中間申告に係る課税期間(自)
        v272ShinkokushoIppanData.NFromChukanShinkokuKikan = shinkokushoIppanData.NFromChukanShinkokuKikan
        '中間申告に係る課税期間(至)
        v272ShinkokushoIppanData.NToChukanShinkokuKikan = shinkokushoIppanData.NToChukanShinkokuKikan
        ' ①課税売上額（税抜き）
        v272ShinkokushoIppanData.NIppanKingaku1 = shinkokushoIppanData.NIppanKingaku1
        ' The amount ① and its flag return together. As in the other direction, the stored totals
        ' are not recalculated from their parts.
        v272ShinkokushoIppanData.NIppanKingaku1Kbn = shinkokushoIppanData.NIppanKingaku1Kbn
        ' ②免税売上額
        v272ShinkokushoIppanData.NIppanKingaku2 = shinkokushoIppanData.NIppanKingaku2
        ' The flag for ② is copied back alongside its amount.
        v272ShinkokushoIppanData.NIppanKingaku2Kbn = shinkokushoIppanData.NIppanKingaku2Kbn
        ' ③非課税売上額
        v272ShinkokushoIppanData.NIppanKingaku3 = shinkokushoIppanData.NIppanKingaku3
        ' The flag for ③ is copied back alongside its amount.
        v272ShinkokushoIppanData.NIppanKingaku3Kbn = shinkokushoIppanData.NIppanKingaku3Kbn
        ' ④課税資産の譲渡額（①＋②－③）
        v272ShinkokushoIppanData.NIppanKingaku4 = shinkokushoIppanData.NIppanKingaku4
        ' The flag for the derived total ④ comes straight from the 10% row, just as the amount
        ' does.
        v272ShinkokushoIppanData.NIppanKingaku4Kbn = shinkokushoIppanData.NIppanKingaku4Kbn
        ' ⑤課税売上額（税込み）
        v272ShinkokushoIppanData.NIppanKingaku5 = shinkokushoIppanData.NIppanKingaku5
        ' The flag for ⑤ is copied back unchanged.
        v272ShinkokushoIppanData.NIppanKingaku5Kbn = shinkokushoIppanData.NIppanKingaku5Kbn
        ' ⑥非課税資産の輸出額
        v272ShinkokushoIppanData.NIppanKingaku6 = shinkokushoIppanData.NIppanKingaku6
        ' This ends the first flagged run. ⑦–⑭ return as amounts only, which matches the forward
        ' direction.
        v272ShinkokushoIppanData.NIppanKingaku6Kbn = shinkokushoIppanData.NIppanKingaku6Kbn
        ' ⑦国外の事業所等に対する補助
        v272ShinkokushoIppanData.NIppanKingaku7 = shinkokushoIppanData.NIppanKingaku7
        ' ⑧国外の事業所等へ送金した対価
        v272ShinkokushoIppanData.NIppanKingaku8 = shinkokushoIppanData.NIppanKingaku8
        ' ⑨非課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku9 = shinkokushoIppanData.NIppanKingaku9
        ' ⑩課税資産の譲渡額（⑥～⑨の計）
        v272ShinkokushoIppanData.NIppanKingaku10 = shinkokushoIppanData.NIppanKingaku10
        ' ⑪課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku11 = shinkokushoIppanData.NIppanKingaku11
        ' ⑫課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku12 = shinkokushoIppanData.NIppanKingaku12
        ' ⑬課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku13 = shinkokushoIppanData.NIppanKingaku13
        ' ⑭課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku14 = shinkokushoIppanData.NIppanKingaku14
        ' ⑮非課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku15 = shinkokushoIppanData.NIppanKingaku15
        ' This resumes the paired copy for ⑮ through ⑱, matching the forward method's grouping.
        v272ShinkokushoIppanData.NIppanKingaku15Kbn = shinkokushoIppanData.NIppanKingaku15Kbn
        ' ⑯課税売上額
        v272ShinkokushoIppanData.NIppanKingaku16 = shinkokushoIppanData.NIppanKingaku16
        ' The flag for ⑯ is copied back unchanged.
        v272ShinkokushoIppanData.NIppanKingaku16Kbn = shinkokushoIppanData.NIppanKingaku16Kbn
        ' ⑰免税売上額
        v272ShinkokushoIppanData.NIppanKingaku17 = shinkokushoIppanData.NIppanKingaku17
        ' The flag for ⑰ is copied back unchanged.
        v272ShinkokushoIppanData.NIppanKingaku17Kbn = shinkokushoIppanData.NIppanKingaku17Kbn
        ' ⑱非課税資産の輸出額
        v272ShinkokushoIppanData.NIppanKingaku18 = shinkokushoIppanData.NIppanKingaku18
        ' After ⑱, the amounts ⑲–㉖ return without flags, and ㉖'s flag on the V272 row is left
        ' untouched. The breakdown columns that only the V272 row holds are then set to DBNull
        ' through the typed Set…Null methods, and their Kbn flags are set to False. The 10% row
        ' has no source for them, so each conversion into V272 wipes any breakdown entered
        ' earlier.
        v272ShinkokushoIppanData.NIppanKingaku18Kbn = shinkokushoIppanData.NIppanKingaku18Kbn
        ' ⑲国外の事業所等に対する補助
        v272ShinkokushoIppanData.NIppanKingaku19 = shinkokushoIppanData.NIppanKingaku19
        ' ⑳国外の事業所等へ送金した対価
        v272ShinkokushoIppanData.NIppanKingaku20 = shinkokushoIppanData.NIppanKingaku20
        ' 21非課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku21 = shinkokushoIppanData.NIppanKingaku21
        ' 22課税資産の譲渡額（16～20の計）
        v272ShinkokushoIppanData.NIppanKingaku22 = shinkokushoIppanData.NIppanKingaku22
        ' 23課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku23 = shinkokushoIppanData.NIppanKingaku23
        ' 24課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku24 = shinkokushoIppanData.NIppanKingaku24
        ' 25課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku25 = shinkokushoIppanData.NIppanKingaku25
        ' 26課税資産の譲渡額
        v272ShinkokushoIppanData.NIppanKingaku26 = shinkokushoIppanData.NIppanKingaku26
        ' 割賦基準特例の適用（有）
        v272ShinkokushoIppanData.NKappuKijunYuko = shinkokushoIppanData.NKappuKijunYuko
        ' 割賦基準特例の適用（無）
        v272ShinkokushoIppanData.NKappuKijunMuko = shinkokushoIppanData.NKappuKijunMuko
        ' 延払基準特例の適用（有）
        v272ShinkokushoIppanData.NNobebaraiKijunYuko = shinkokushoIppanData.NNobebaraiKijunYuko
        ' 延払基準特例の適用（無）
        v272ShinkokushoIppanData.NNobebaraiKijunMuko = shinkokushoIppanData.NNobebaraiKijunMuko
        ' 工事進行基準特例の適用（有）
        v272ShinkokushoIppanData.NKojiShinkoKijunYuko = shinkokushoIppanData.NKojiShinkoKijunYuko
        ' 工事進行基準特例の適用（無）
        v272ShinkokushoIppanData.NKojiShinkoKijunMuko = shinkokushoIppanData.NKojiShinkoKijunMuko
        ' 現金主義会計の適用（有）
        v272ShinkokushoIppanData.NGenkinShugiYuko = shinkokushoIppanData.NGenkinShugiYuko
        ' 現金主義会計の適用（無）
        v272ShinkokushoIppanData.NGenkinShugiMuko = shinkokushoIppanData.NGenkinShugiMuko
        ' 特例計算の適用（有）
        v272ShinkokushoIppanData.NTokureiYuko = shinkokushoIppanData.NTokureiYuko
        ' 特例計算の適用（無）
        v272ShinkokushoIppanData.NTokureiMuko = shinkokushoIppanData.NTokureiMuko
        ' 控除対象仕入税額の計算
        v272ShinkokushoIppanData.NKoujoZeigakuCalc = shinkokushoIppanData.NKoujoZeigakuCalc
        ' 課税売上割合に準ずる割合の適用
        v272ShinkokushoIppanData.NKijunkikanKazeiuriage = shinkokushoIppanData.NKijunkikanKazeiuriage

        ''地区の内訳　　消費税 ③の金額
        v272ShinkokushoIppanData.SetKazeiHyojun3PKingakuNull()
        ''地区の内訳　　消費税 ③の金額区分フラグ
        v272ShinkokushoIppanData.KazeiHyojun3PKingakuKbn = False
        ''地区の内訳　　消費税 ①の金額
        v272ShinkokushoIppanData.SetKazeiHyojun4PKingakuNull()
        ''地区の内訳　　消費税 ①の金額区分フラグ
        v272ShinkokushoIppanData.KazeiHyojun4PKingakuKbn = False
        ''地区の内訳　　消費税 ②の金額
        v272ShinkokushoIppanData.SetKazeiHyojun6_3PKingakuNull()
        ''地区の内訳　　消費税 ②の金額区分フラグ
        v272ShinkokushoIppanData.KazeiHyojun6_3PKingakuKbn = False
        ''地区の内訳　　消費税 軽減税率該当の金額
        v272ShinkokushoIppanData.SetKazeiHyojunBlankKbnNull()
        ''地区の内訳　　消費税 軽減税率非該当の金額
        v272ShinkokushoIppanData.SetKazeiHyojunBlankKingakuNull()
        ''地区の内訳　　地方消費税 ③の金額
        v272ShinkokushoIppanData.SetShohizei3PKingakuNull()
        ''地区の内訳　　地方消費税 ③の金額区分フラグ
        v272ShinkokushoIppanData.Shohizei3PKingakuKbn = False
        ''地区の内訳　　地方消費税 ④の金額
        v272ShinkokushoIppanData.SetShohizei4PKingakuNull()
        ''地区の内訳　　地方消費税 ④の金額区分フラグ
        v272ShinkokushoIppanData.Shohizei4PKingakuKbn = False
        ''地区の内訳　　地方消費税 ⑤の金額
        v272ShinkokushoIppanData.SetShohizei6_3PKingakuNull()
        ''地区の内訳　　地方消費税 ⑤の金額区分フラグ
        v272ShinkokushoIppanData.Shohizei6_3PKingakuKbn = False
        ''地区の内訳　　消費税 軽減税率非該当の金額
        v272ShinkokushoIppanData.SetShohizeiBlankKingakuNull()
        ''地区の内訳　　地方消費税の譲渡稼 ⑨の金額
        v272ShinkokushoIppanData.SetChihoShohizei4PKingakuNull()
        ''地区の内訳　　地方消費税の譲渡稼 ⑨の金額区分フラグ
        v272ShinkokushoIppanData.ChihoShohizei4PKingakuKbn = False
        ''地区の内訳　　地方消費税の譲渡稼 ⑩⑪の金額
        v272ShinkokushoIppanData.SetChihoShohizei6_3PKingakuNull()
        ''地区の内訳　　地方消費税の譲渡稼 ⑩⑪の金額区分フラグ
        v272ShinkokushoIppanData.ChihoShohizei6_3PKingakuKbn = False
        ''地区の内訳　　地方消費税 (4％適用分)
        v272ShinkokushoIppanData.SetChihoShohizeiBlankKbnNull()
        ''地区の内訳　　地方消費税 (5％適用分)
        v272ShinkokushoIppanData.SetChihoShohizeiBlankKingakuNull()
        ' 銀行等の名称
        v272ShinkokushoIppanData.NBankName = shinkokushoIppanData.NBankName
        ' 銀行等の名称区分
        v272ShinkokushoIppanData.NBankKbn = shinkokushoIppanData.NBankKbn
        ' 支店名
        v272ShinkokushoIppanData.NShitenName = shinkokushoIppanData.NShitenName
        ' 支店名区分
        v272ShinkokushoIppanData.NShitenNameKbn = shinkokushoIppanData.NShitenNameKbn
        ' 店舗区分
        v272ShinkokushoIppanData.NShitenKbn = shinkokushoIppanData.NShitenKbn
        ' 預金の種類
        v272ShinkokushoIppanData.NYokinName = shinkokushoIppanData.NYokinName
        ' 口座番号
        v272ShinkokushoIppanData.NKozaBango = shinkokushoIppanData.NKozaBango
        ' 口座番号区分
        v272ShinkokushoIppanData.NKozaBangoKbn = shinkokushoIppanData.NKozaBangoKbn
        ' 郵便局等の名称
        v272ShinkokushoIppanData.NYubinkyokuName = shinkokushoIppanData.NYubinkyokuName
        ' 貯金口座（前半）
        v272ShinkokushoIppanData.NYokinNo1 = shinkokushoIppanData.NYokinNo1
        ' 貯金口座（後半）
        v272ShinkokushoIppanData.NYokinNo2 = shinkokushoIppanData.NYokinNo2
        ' The Rangai fields are the only ones copied after the account details. They pass through
        ' unchanged in both methods, so a value set on either side survives a full round trip.
        v272ShinkokushoIppanData.NRangaiUpper1 = shinkokushoIppanData.NRangaiUpper1
        ' This is copied like NRangaiUpper1, with no flag attached.
        v272ShinkokushoIppanData.NRangaiUpper2 = shinkokushoIppanData.NRangaiUpper2
        ' This is copied like the upper Rangai fields.
        v272ShinkokushoIppanData.NRangaiLower1 = shinkokushoIppanData.NRangaiLower1
        ' This is the last assignment. No total or flag is recomputed afterwards, so the V272 row
        ' now holds exactly the copied values plus the cleared breakdown columns.
        v272ShinkokushoIppanData.NRangaiLower2 = shinkokushoIppanData.NRangaiLower2
    End Sub

#End Region

#End Region

End Class
