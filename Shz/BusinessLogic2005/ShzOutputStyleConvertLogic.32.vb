' Converts data from one consumption tax form layout into another by copying field values between
' typed rows held in the shared dataResultDs data set. Each of the two routines takes row 0 of a
' source table and row 0 of a target table, then assigns the target's columns one by one from the
' source. It writes straight into the existing target row and never creates a new one. Target
' columns that get no source value are set to null, and where such a column has a paired Kbn flag,
' that flag is set to False. Both routines need dataResultDs to already hold a filled source row
' and a destination row before they are called.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess.DataAccessClass
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.DataBase
Imports Jalnorex.Ixvorio.Framework.Data.DataBase.DBUtility
Imports Jalnorex.Ixvorio.Framework.Data.DataSet
Imports Jalnorex.Ixvorio.Framework.Library.Utility
Imports Jalnorex.Ixvorio.Framework.Library.Common
Imports Jalnorex.Ixvorio.Framework.Library.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library.Configuration.Format
Imports Jalnorex.Ixvorio.Framework.Library.Attribute.ClassAttribute
Imports Jalnorex.Ixvorio.Framework.Library.Message
Imports Jalnorex.Ixvorio.Framework.Library.Message.ResMessage
Imports Jalnorex.Ixvorio.Framework.Library.Message.StringResources
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase
    
    ''' <summary>
    ''' Copies the 10% simplified return row into the 6-shu simplified return row. Only row index 0
    ''' of each table is read or written, so any further rows in either table are left untouched and
    ''' only the first one is converted. Most columns are copied under the same name. A few are not
    ''' read from the source at all and are blanked instead.
    ''' </summary>
    Private Sub Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()
        '10%税率用消費税申告書（簡易）のデータを6種簡易申告書データに設定する。
        'データコピー元の参照変数の設定
        Dim dataSource05 As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        ' Indexing row 0 assumes the 10% table is not empty. With no rows this lookup fails before
        ' any destination column has been assigned, so the 6-shu row is left as it was.
        dataSource05 = dataResultDs.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)
        
        'データコピー先の参照変数の設定
        Dim dataDest As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow
        ' The destination row must already exist, because this method overwrites its columns in
        ' place and adds no row. An empty 6-shu table makes this lookup fail, and since the
        ' assignments start below, nothing has been written yet.
        dataDest = dataResultDs.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)
        
        ' The columns are assigned one at a time with no transaction around them. If any
        ' assignment further down throws, the columns above it already hold source values and are
        ' not rolled back, which leaves the destination row partly converted.
        dataDest.NJimushoID = dataSource05.NJimushoID                                   '事務所ID
        dataDest.NNaibuID = dataSource05.NNaibuID                                       '内部ID
        ' From here down to the representative name, each value is copied together with its Kbn
        ' partner wherever the source has one. Copying the pair together keeps the value and its
        ' flag in step, so a new value is never paired with a flag left over in the destination
        ' row.
        dataDest.NShinkokushoSofuKbn = dataSource05.NShinkokushoSofuKbn                 '申告書送付区分のコード
        dataDest.NShokan = dataSource05.NShokan                                         '所管
        dataDest.NYohi = dataSource05.NYohi                                             '予備
        dataDest.NZeimuShochoName = dataSource05.NZeimuShochoName                       '税務署長名
        dataDest.NZeimuShochoNameKbn = dataSource05.NZeimuShochoNameKbn                 '税務署長区分
        dataDest.NNozeichiAddressInyoMotoKbn = dataSource05.NNozeichiAddressInyoMotoKbn 'マスタ住所引用元区分
        dataDest.NNozeichiAddress1 = dataSource05.NNozeichiAddress1                     '納税地住所1
        dataDest.NNozeichiAddress2 = dataSource05.NNozeichiAddress2                     '納税地住所2
        dataDest.NNozeichiAddressKbn = dataSource05.NNozeichiAddressKbn                 '納税地住所区分
        dataDest.NNozeichiTel = dataSource05.NNozeichiTel                               '納税地電話番号
        dataDest.NNozeichiTelKbn = dataSource05.NNozeichiTelKbn                         '納税地電話番号の区分
        dataDest.NYagoFurigana = dataSource05.NYagoFurigana                             '屋号フリガナ
        dataDest.NYagoFuriganaKbn = dataSource05.NYagoFuriganaKbn                       '屋号フリガナ区分
        dataDest.NYago = dataSource05.NYago                                             '屋号又は名称
        dataDest.NYagoKbn = dataSource05.NYagoKbn                                       '屋号区分
        dataDest.NDaihyoshaFurigana = dataSource05.NDaihyoshaFurigana                   '代表者フリガナ
        dataDest.NDaihyoshaFuriganaKbn = dataSource05.NDaihyoshaFuriganaKbn             '代表者フリガナ区分
        dataDest.NDaihyoshaName = dataSource05.NDaihyoshaName                           '代表者氏名
        dataDest.NDaihyoshaNameKbn = dataSource05.NDaihyoshaNameKbn                     '代表者氏名区分
        ' The old accounting-staff name is not read from the source. It is cleared to null and its
        ' Kbn flag is forced to False, so the destination never keeps a stale name from whatever
        ' the row held before.
        dataDest.SetKeiriTantoshaNameNull()                                             '経理担当者（旧）担当者名
        dataDest.KeiriTantoshaNameKbn = False                                           '経理担当者(旧)担当者名区分
        ' The taxation period bounds and the interim period bounds are copied as they stand. This
        ' method does not check that each from value comes before its to value.
        dataDest.NFromKazeiKikan = dataSource05.NFromKazeiKikan                         '課税期間自
        dataDest.NToKazeiKikan = dataSource05.NToKazeiKikan                             '課税期間至
        dataDest.NShinkokushoKbn = dataSource05.NShinkokushoKbn                         '申告区分コード
        dataDest.NFromChukanShinkokuKikan = dataSource05.NFromChukanShinkokuKikan       '中間申告対象期間自
        dataDest.NToChukanShinkokuKikan = dataSource05.NToChukanShinkokuKikan           '中間申告対象期間至
        ' NKaniKingaku1 to 26 map one to one by number, so source 12 lands in destination 12. Only
        ' 1 to 6, 15, 17 and 18 carry a Kbn flag. Amounts 7 to 14, 16 and 19 to 26 are copied as
        ' bare values, so giving one of them a flag would need a new assignment line here.
        dataDest.NKaniKingaku1 = dataSource05.NKaniKingaku1                             '消費税及び地方消費税の合計税額
        dataDest.NKaniKingaku1Kbn = dataSource05.NKaniKingaku1Kbn                       '消費税及び地方消費税の合計税額区分
        dataDest.NKaniKingaku2 = dataSource05.NKaniKingaku2                             '譲渡割額
        dataDest.NKaniKingaku2Kbn = dataSource05.NKaniKingaku2Kbn                       '譲渡割額区分
        dataDest.NKaniKingaku3 = dataSource05.NKaniKingaku3                             '還付額
        dataDest.NKaniKingaku3Kbn = dataSource05.NKaniKingaku3Kbn                       '還付額区分
        dataDest.NKaniKingaku4 = dataSource05.NKaniKingaku4                             '中間納付税額
        dataDest.NKaniKingaku4Kbn = dataSource05.NKaniKingaku4Kbn                       '中間納付税額区分
        dataDest.NKaniKingaku5 = dataSource05.NKaniKingaku5                             '中間納付還付税額
        dataDest.NKaniKingaku5Kbn = dataSource05.NKaniKingaku5Kbn                       '中間納付還付税額区分
        dataDest.NKaniKingaku6 = dataSource05.NKaniKingaku6                             '差引納付税額
        dataDest.NKaniKingaku6Kbn = dataSource05.NKaniKingaku6Kbn                       '差引税額区分
        dataDest.NKaniKingaku7 = dataSource05.NKaniKingaku7                             '中間納付譲渡割額
        dataDest.NKaniKingaku8 = dataSource05.NKaniKingaku8                             '納付譲渡割額
        dataDest.NKaniKingaku9 = dataSource05.NKaniKingaku9                             '中間納付還付譲渡割額
        dataDest.NKaniKingaku10 = dataSource05.NKaniKingaku10                           '還付譲渡割額
        dataDest.NKaniKingaku11 = dataSource05.NKaniKingaku11                           '差引納付譲渡割額
        dataDest.NKaniKingaku12 = dataSource05.NKaniKingaku12                           '充当額
        dataDest.NKaniKingaku13 = dataSource05.NKaniKingaku13                           '差引納付税額（再計算）
        dataDest.NKaniKingaku14 = dataSource05.NKaniKingaku14                           '差引納付譲渡割額（再計算）
        ' The totals from 15 onward are copied, not recomputed. If a source total does not match
        ' the amounts it sums, the destination receives the same mismatch.
        dataDest.NKaniKingaku15 = dataSource05.NKaniKingaku15                           '中間納付税額（計)
        dataDest.NKaniKingaku15Kbn = dataSource05.NKaniKingaku15Kbn                     '中間納付税額計区分
        dataDest.NKaniKingaku16 = dataSource05.NKaniKingaku16                           '譲渡割額(計)
        dataDest.NKaniKingaku17 = dataSource05.NKaniKingaku17                           '還付税額(計)
        dataDest.NKaniKingaku17Kbn = dataSource05.NKaniKingaku17Kbn                     '還付税額(計)区分
        dataDest.NKaniKingaku18 = dataSource05.NKaniKingaku18                           '差引納付税額(計)
        dataDest.NKaniKingaku18Kbn = dataSource05.NKaniKingaku18Kbn                     '差引納付税額(計)区分
        dataDest.NKaniKingaku19 = dataSource05.NKaniKingaku19                           '中間納付譲渡割額(計)
        dataDest.NKaniKingaku20 = dataSource05.NKaniKingaku20                           '納付譲渡割額(計)
        dataDest.NKaniKingaku21 = dataSource05.NKaniKingaku21                           '還付譲渡割額(計)
        dataDest.NKaniKingaku22 = dataSource05.NKaniKingaku22                           '差引納付譲渡割額(計)
        dataDest.NKaniKingaku23 = dataSource05.NKaniKingaku23                           '充当額
        dataDest.NKaniKingaku24 = dataSource05.NKaniKingaku24                           '差引納付税額(再計算)計
        dataDest.NKaniKingaku25 = dataSource05.NKaniKingaku25                           '差引納付譲渡割額(再計算)計
        dataDest.NKaniKingaku26 = dataSource05.NKaniKingaku26                           '差引納付税額計
        ' Each accounting-basis option is kept as a Yuko/Muko pair, and both halves are copied.
        ' Whatever combination the source holds, including both set or neither set, arrives
        ' unchanged in the destination.
        dataDest.NKappuKijunYuko = dataSource05.NKappuKijunYuko                         '割賦基準の適用
        dataDest.NKappuKijunMuko = dataSource05.NKappuKijunMuko                         '割賦基準の適用(無効)
        dataDest.NNobebaraiKijunYuko = dataSource05.NNobebaraiKijunYuko                 '延払基準等の適用
        dataDest.NNobebaraiKijunMuko = dataSource05.NNobebaraiKijunMuko                 '延払基準等の適用(無効)
        dataDest.NKojiShinkoKijunYuko = dataSource05.NKojiShinkoKijunYuko               '工事進行基準の適用
        dataDest.NKojiShinkoKijunMuko = dataSource05.NKojiShinkoKijunMuko               '工事進行基準の適用(無効)
        dataDest.NGenkinShugiYuko = dataSource05.NGenkinShugiYuko                       '現金主義会計の適用
        dataDest.NGenkinShugiMuko = dataSource05.NGenkinShugiMuko                       '現金主義会計の適用(無効)
        dataDest.NTokureiYuko = dataSource05.NTokureiYuko                               '課税標準額に対する消費税額の特例計算の適用
        dataDest.NTokureiMuko = dataSource05.NTokureiMuko                               '課税標準額に対する消費税額の特例計算の適用(無効)
        ' NKazeiUriage1 to 6 each have a Kingaku and a Rate value, and every one of the four has
        ' its own Kbn flag. They are copied slot by slot, so source slot 3 goes to destination
        ' slot 3. No amount is converted between the two layouts.
        dataDest.NKazeiUriage1Kingaku = dataSource05.NKazeiUriage1Kingaku               'ページ1   6%適用分課税売上額
        dataDest.NKazeiUriage1KingakuKbn = dataSource05.NKazeiUriage1KingakuKbn         'ページ1   6%適用分課税売上額区分
        dataDest.NKazeiUriage1Rate = dataSource05.NKazeiUriage1Rate                     'ページ1   6%適用分消費税額
        dataDest.NKazeiUriage1RateKbn = dataSource05.NKazeiUriage1RateKbn               'ページ1   6%適用分消費税額区分
        dataDest.NKazeiUriage2Kingaku = dataSource05.NKazeiUriage2Kingaku               '課税売上額（税抜き）8%分課税売上額
        dataDest.NKazeiUriage2KingakuKbn = dataSource05.NKazeiUriage2KingakuKbn         '課税売上額（税抜き）8%分課税売上額区分
        dataDest.NKazeiUriage2Rate = dataSource05.NKazeiUriage2Rate                     '課税売上額（税抜き）8%分消費税額
        dataDest.NKazeiUriage2RateKbn = dataSource05.NKazeiUriage2RateKbn               '課税売上額（税抜き）8%分消費税額区分
        dataDest.NKazeiUriage3Kingaku = dataSource05.NKazeiUriage3Kingaku               'ページ1  免税売上額
        dataDest.NKazeiUriage3KingakuKbn = dataSource05.NKazeiUriage3KingakuKbn         'ページ1  免税売上額区分
        dataDest.NKazeiUriage3Rate = dataSource05.NKazeiUriage3Rate                     'ページ1  免税金額
        dataDest.NKazeiUriage3RateKbn = dataSource05.NKazeiUriage3RateKbn               'ページ1  免税金額区分
        dataDest.NKazeiUriage4Kingaku = dataSource05.NKazeiUriage4Kingaku               '非課税売上額
        dataDest.NKazeiUriage4KingakuKbn = dataSource05.NKazeiUriage4KingakuKbn         '非課税売上額区分
        dataDest.NKazeiUriage4Rate = dataSource05.NKazeiUriage4Rate                     'ページ1  非課税金額
        dataDest.NKazeiUriage4RateKbn = dataSource05.NKazeiUriage4RateKbn               'ページ1  非課税金額区分
        dataDest.NKazeiUriage5Kingaku = dataSource05.NKazeiUriage5Kingaku               '合計額
        dataDest.NKazeiUriage5KingakuKbn = dataSource05.NKazeiUriage5KingakuKbn         '合計額区分
        dataDest.NKazeiUriage5Rate = dataSource05.NKazeiUriage5Rate                     'ページ1  合計額
        dataDest.NKazeiUriage5RateKbn = dataSource05.NKazeiUriage5RateKbn               'ページ1  合計額区分
        dataDest.NKazeiUriage6Kingaku = dataSource05.NKazeiUriage6Kingaku               '課税仕入額
        dataDest.NKazeiUriage6KingakuKbn = dataSource05.NKazeiUriage6KingakuKbn         '課税仕入額区分
        dataDest.NKazeiUriage6Rate = dataSource05.NKazeiUriage6Rate                     '消費税額
        dataDest.NKazeiUriage6RateKbn = dataSource05.NKazeiUriage6RateKbn               '消費税額区分
        ' The Tokureitekiyo Yuko/Muko pair is copied without change, the same way as the
        ' accounting-basis pairs above.
        dataDest.NTokureitekiyoYuko = dataSource05.NTokureitekiyoYuko                   '適用
        dataDest.NTokureitekiyoMuko = dataSource05.NTokureitekiyoMuko                   '適用(無効)
        ' The hundred-yen-truncated columns named 3P, 4P and 6_3P are not read from the source at
        ' all. All eight columns in this group (three KazeiHyojun, three Shohizei and two
        ' ChihoShohizei) are set to null, and each one's Kbn flag is set to False, so they come
        ' out empty after conversion.
        dataDest.SetKazeiHyojun3PKingakuNull()                                          '課税標準額 百円未満切捨て 3%用
        dataDest.KazeiHyojun3PKingakuKbn = False                                        '課税標準額 百円未満切捨て 3%用区分
        dataDest.SetKazeiHyojun4PKingakuNull()                                          '課税標準額 百円未満切捨て 4%用
        dataDest.KazeiHyojun4PKingakuKbn = False                                        '課税標準額 百円未満切捨て 4%用区分
        dataDest.SetKazeiHyojun6_3PKingakuNull()                                        '課税標準額 百円未満切捨て 6.3%用
        dataDest.KazeiHyojun6_3PKingakuKbn = False                                      '課税標準額 百円未満切捨て 6.3%用区分
        dataDest.SetShohizei3PKingakuNull()                                             '消費税額 百円未満切捨て 3%用
        dataDest.Shohizei3PKingakuKbn = False                                           '消費税額 百円未満切捨て 3%用区分
        dataDest.SetShohizei4PKingakuNull()                                             '消費税額 百円未満切捨て 4%用
        dataDest.Shohizei4PKingakuKbn = False                                           '消費税額 百円未満切捨て 4%用区分
        dataDest.SetShohizei6_3PKingakuNull()                                           '消費税額 百円未満切捨て 6.3%用
        dataDest.Shohizei6_3PKingakuKbn = False                                         '消費税額 百円未満切捨て 6.3%用区分
        ' The ChihoShohizei group has only the 4P and 6_3P columns, so two null-and-False pairs
        ' follow here instead of three.
        dataDest.SetChihoShohizei4PKingakuNull()                                        '地方消費税の課税標準となる消費税額 百円未満切捨て 4%用
        dataDest.ChihoShohizei4PKingakuKbn = False                                      '地方消費税の課税標準となる消費税額 百円未満切捨て 4%用区分
        dataDest.SetChihoShohizei6_3PKingakuNull()                                      '地方消費税の課税標準となる消費税額 百円未満切捨て 6.3%用
        dataDest.ChihoShohizei6_3PKingakuKbn = False                                    '地方消費税の課税標準となる消費税額 百円未満切捨て 6.3%用区分
        ' The refund account block is copied from the source. The branch has two separate flags,
        ' NShitenNameKbn and NShitenKbn, and both are taken from the source unchanged. NYokinName
        ' is copied without any flag.
        dataDest.NBankName = dataSource05.NBankName                                     '銀行名
        dataDest.NBankKbn = dataSource05.NBankKbn                                       '銀行区分
        dataDest.NShitenName = dataSource05.NShitenName                                 '支店名等
        dataDest.NShitenNameKbn = dataSource05.NShitenNameKbn                           '支店名等区分
        dataDest.NShitenKbn = dataSource05.NShitenKbn                                   '支店区分
        dataDest.NYokinName = dataSource05.NYokinName                                   '預金種類
        dataDest.NKozaBango = dataSource05.NKozaBango                                   '口座番号
        dataDest.NKozaBangoKbn = dataSource05.NKozaBangoKbn                             '口座番号区分
        ' The postal account name and the two NYokinNo parts are copied separately. They are not
        ' joined or checked against each other here.
        dataDest.NYubinkyokuName = dataSource05.NYubinkyokuName                         '郵便局名等
        dataDest.NYokinNo1 = dataSource05.NYokinNo1                                     '記号番号
        dataDest.NYokinNo2 = dataSource05.NYokinNo2                                     '記号番号
        ' The margin note lines are the last columns this method writes. Any destination column
        ' not named in this method keeps the value it held before the call.
        dataDest.NRangaiUpper1 = dataSource05.NRangaiUpper1                             '欄外特例上段
        dataDest.NRangaiUpper2 = dataSource05.NRangaiUpper2                             '欄外特例上段
        dataDest.NRangaiLower1 = dataSource05.NRangaiLower1                             '欄外特例下段上
        dataDest.NRangaiLower2 = dataSource05.NRangaiLower2                             '欄外特例下段下
    End Sub
    
    ''' <summary>
    ''' Copies row 0 of the 8per Fhyo4 simplified table into row 0 of the 10Per Fhyo4_2 simplified
    ''' table. Source columns ending in D are written to destination columns ending in X, for
    ''' example NFhyo4Kingaku5D goes to NFhyo4_2Kingaku5X, while the A, B and C columns keep their
    ''' letters. Some destination columns are cleared rather than copied.
    ''' </summary>
    Private Sub Set10PerFhyo4_2KaniDataFrom8perFhyo4Kani()
        'データコピー元の参照変数の設定
        Dim dataSource As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow
        ' Row 0 of the 8per table must exist. An empty table makes this lookup fail before any
        ' destination column is touched.
        dataSource = dataResultDs.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0)
        
        'データコピー先の参照変数の設定
        Dim dataDest As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow
        ' The 10Per row is overwritten in place and no row is added, so this table needs a row
        ' before the call. If this lookup fails, nothing has been written yet.
        dataDest = dataResultDs.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
        
        '各項目を設定する
        dataDest.NJimushoID = dataSource.NJimushoID                                            '事務所ID
        ' As in the method above, the assignments are not grouped. A failure partway through
        ' leaves the earlier columns already holding source values.
        dataDest.NNaibuID = dataSource.NNaibuID                                                '内部ID
        ' Row 1 copies A, B and C together with their Kbn flags, but the D value goes into 1X with
        ' no flag. The X columns in this method never get a Kbn assignment.
        dataDest.NFhyo4_2Kingaku1A = dataSource.NFhyo4Kingaku1A                                'FHYO4・2金額１　A
        dataDest.NFhyo4_2Kingaku1AKbn = dataSource.NFhyo4Kingaku1AKbn                          'FHYO4・2金額１　A区分
        dataDest.NFhyo4_2Kingaku1B = dataSource.NFhyo4Kingaku1B                                ' FHYO4・2金額１　B
        dataDest.NFhyo4_2Kingaku1BKbn = dataSource.NFhyo4Kingaku1BKbn                          ' FHYO4・2金額１　B区分
        dataDest.NFhyo4_2Kingaku1C = dataSource.NFhyo4Kingaku1C                                'FHYO4・2金額１　C
        dataDest.NFhyo4_2Kingaku1CKbn = dataSource.NFhyo4Kingaku1CKbn                          'FHYO4・2金額１　C区分
        dataDest.NFhyo4_2Kingaku1X = dataSource.NFhyo4Kingaku1D                                ' FHYO4・2金額１　D
        ' The Kingaku1_1 subtotal columns A, B, C and X are not read from the source and are all
        ' set to null. Unlike the cleared columns in the method above, no Kbn flag is reset
        ' alongside them.
        dataDest.SetFhyo4_2Kingaku1_1ANull()                  ' FHYO4・2金額1.1　A(計)
        dataDest.SetFhyo4_2Kingaku1_1BNull()                  ' FHYO4・2金額1.1　B(計)
        dataDest.SetFhyo4_2Kingaku1_1CNull()                  ' FHYO4・2金額1.1　C(計)
        dataDest.SetFhyo4_2Kingaku1_1XNull()                  ' FHYO4・2金額1.1　D(計)
        ' Rows 2 and 3 have no Kbn columns in this copy, so only the four amounts move, with D
        ' going into X.
        dataDest.NFhyo4_2Kingaku2A = dataSource.NFhyo4Kingaku2A                                ' FHYO4・2金額２　A
        dataDest.NFhyo4_2Kingaku2B = dataSource.NFhyo4Kingaku2B                                ' FHYO4・2金額２　B
        dataDest.NFhyo4_2Kingaku2C = dataSource.NFhyo4Kingaku2C                                ' FHYO4・2金額２　C
        dataDest.NFhyo4_2Kingaku2X = dataSource.NFhyo4Kingaku2D                                ' FHYO4・2金額２　D
        dataDest.NFhyo4_2Kingaku3A = dataSource.NFhyo4Kingaku3A                                ' FHYO4・2金額３　A
        dataDest.NFhyo4_2Kingaku3B = dataSource.NFhyo4Kingaku3B                                ' FHYO4・2金額３　B
        dataDest.NFhyo4_2Kingaku3C = dataSource.NFhyo4Kingaku3C                                ' FHYO4・2金額３　C
        dataDest.NFhyo4_2Kingaku3X = dataSource.NFhyo4Kingaku3D                                ' FHYO4・2金額３　D
        ' Rows 4 and 5 follow the same shape as row 1: A, B and C are copied with their flags, and
        ' D goes into X with no flag.
        dataDest.NFhyo4_2Kingaku4A = dataSource.NFhyo4Kingaku4A                                ' FHYO4・2金額４　A
        dataDest.NFhyo4_2Kingaku4AKbn = dataSource.NFhyo4Kingaku4AKbn                          ' FHYO4・2金額４　A区分
        dataDest.NFhyo4_2Kingaku4B = dataSource.NFhyo4Kingaku4B                                ' FHYO4・2金額４　B
        dataDest.NFhyo4_2Kingaku4BKbn = dataSource.NFhyo4Kingaku4BKbn                          ' FHYO4・2金額４　B区分
        dataDest.NFhyo4_2Kingaku4C = dataSource.NFhyo4Kingaku4C                                ' FHYO4・2金額４　C
        dataDest.NFhyo4_2Kingaku4CKbn = dataSource.NFhyo4Kingaku4CKbn                          ' FHYO4・2金額４　C区分
        dataDest.NFhyo4_2Kingaku4X = dataSource.NFhyo4Kingaku4D                                ' FHYO4・2金額４　D
        dataDest.NFhyo4_2Kingaku5A = dataSource.NFhyo4Kingaku5A                                ' FHYO4・2金額５　A
        dataDest.NFhyo4_2Kingaku5AKbn = dataSource.NFhyo4Kingaku5AKbn                          ' FHYO4・2金額５　A区分
        dataDest.NFhyo4_2Kingaku5B = dataSource.NFhyo4Kingaku5B                                ' FHYO4・2金額５　B
        dataDest.NFhyo4_2Kingaku5BKbn = dataSource.NFhyo4Kingaku5BKbn                          ' FHYO4・2金額５　B区分
        dataDest.NFhyo4_2Kingaku5C = dataSource.NFhyo4Kingaku5C                                ' FHYO4・2金額５　C
        dataDest.NFhyo4_2Kingaku5CKbn = dataSource.NFhyo4Kingaku5CKbn                          ' FHYO4・2金額５　C区分
        dataDest.NFhyo4_2Kingaku5X = dataSource.NFhyo4Kingaku5D                                ' FHYO4・2金額５　D
        ' Rows 6 to 9 are plain four-column copies, with D going into X and no flags.
        dataDest.NFhyo4_2Kingaku6A = dataSource.NFhyo4Kingaku6A                                ' FHYO4・2金額６　A
        dataDest.NFhyo4_2Kingaku6B = dataSource.NFhyo4Kingaku6B                                ' FHYO4・2金額６　B
        dataDest.NFhyo4_2Kingaku6C = dataSource.NFhyo4Kingaku6C                                ' FHYO4・2金額６　C
        dataDest.NFhyo4_2Kingaku6X = dataSource.NFhyo4Kingaku6D                                ' FHYO4・2金額６　D
        dataDest.NFhyo4_2Kingaku7A = dataSource.NFhyo4Kingaku7A                                ' FHYO4・2金額７　A
        dataDest.NFhyo4_2Kingaku7B = dataSource.NFhyo4Kingaku7B                                ' FHYO4・2金額７　B
        dataDest.NFhyo4_2Kingaku7C = dataSource.NFhyo4Kingaku7C                                ' FHYO4・2金額７　C
        dataDest.NFhyo4_2Kingaku7X = dataSource.NFhyo4Kingaku7D                                ' FHYO4・2金額７　D
        dataDest.NFhyo4_2Kingaku8A = dataSource.NFhyo4Kingaku8A                                ' FHYO4・2金額８　A
        dataDest.NFhyo4_2Kingaku8B = dataSource.NFhyo4Kingaku8B                                ' FHYO4・2金額８　B
        dataDest.NFhyo4_2Kingaku8C = dataSource.NFhyo4Kingaku8C                                ' FHYO4・2金額８　C
        dataDest.NFhyo4_2Kingaku8X = dataSource.NFhyo4Kingaku8D                                ' FHYO4・2金額８　D
        dataDest.NFhyo4_2Kingaku9A = dataSource.NFhyo4Kingaku9A                                ' FHYO4・2金額９　A
        dataDest.NFhyo4_2Kingaku9B = dataSource.NFhyo4Kingaku9B                                ' FHYO4・2金額９　B
        dataDest.NFhyo4_2Kingaku9C = dataSource.NFhyo4Kingaku9C                                ' FHYO4・2金額９　C
        dataDest.NFhyo4_2Kingaku9X = dataSource.NFhyo4Kingaku9D                                ' FHYO4・2金額９　D
        ' Nothing numbered 10 is assigned in this method. Rows 11 and 12 have no A column: they
        ' copy B and C with their flags, plus D into X.
        dataDest.NFhyo4_2Kingaku11B = dataSource.NFhyo4Kingaku11B                              ' FHYO4・2金額１１　B
        dataDest.NFhyo4_2Kingaku11BKbn = dataSource.NFhyo4Kingaku11BKbn                        ' FHYO4・2金額１１　B区分
        dataDest.NFhyo4_2Kingaku11C = dataSource.NFhyo4Kingaku11C                              ' FHYO4・2金額１１　C
        dataDest.NFhyo4_2Kingaku11CKbn = dataSource.NFhyo4Kingaku11CKbn                        ' FHYO4・2金額１１　C区分
        dataDest.NFhyo4_2Kingaku11X = dataSource.NFhyo4Kingaku11D                              ' FHYO4・2金額１１　D
        dataDest.NFhyo4_2Kingaku12B = dataSource.NFhyo4Kingaku12B                              ' FHYO4・2金額１２　B
        dataDest.NFhyo4_2Kingaku12BKbn = dataSource.NFhyo4Kingaku12BKbn                        ' FHYO4・2金額１２　B区分
        dataDest.NFhyo4_2Kingaku12C = dataSource.NFhyo4Kingaku12C                              ' FHYO4・2金額１２　C
        dataDest.NFhyo4_2Kingaku12CKbn = dataSource.NFhyo4Kingaku12CKbn                        ' FHYO4・2金額１２　C区分
        dataDest.NFhyo4_2Kingaku12X = dataSource.NFhyo4Kingaku12D                              ' FHYO4・2金額１２　D
        ' Row 13 is split. B and C are cleared to null instead of copied, while D is still copied
        ' into 13X. After conversion, 13X holds the source figure and 13B and 13C are empty.
        dataDest.SetFhyo4_2Kingaku13BNull()                       ' FHYO4・2金額１３　B
        dataDest.SetFhyo4_2Kingaku13CNull()                       ' FHYO4・2金額１３　C
        dataDest.NFhyo4_2Kingaku13X = dataSource.NFhyo4Kingaku13D                              ' FHYO4・2金額１３　D
        ' Rows 14 and 15 are straight copies of B, C and D (into X), with no A column and no
        ' flags. Row 15 is the last one this method writes.
        dataDest.NFhyo4_2Kingaku14B = dataSource.NFhyo4Kingaku14B                              ' FHYO4・2金額１４　B
        dataDest.NFhyo4_2Kingaku14C = dataSource.NFhyo4Kingaku14C                              ' FHYO4・2金額１４　C
        dataDest.NFhyo4_2Kingaku14X = dataSource.NFhyo4Kingaku14D                              ' FHYO4・2金額１４　D
        dataDest.NFhyo4_2Kingaku15B = dataSource.NFhyo4Kingaku15B                              ' FHYO4・2金額１５　B
        dataDest.NFhyo4_2Kingaku15C = dataSource.NFhyo4Kingaku15C                              ' FHYO4・2金額１５　C
        dataDest.NFhyo4_2Kingaku15X = dataSource.NFhyo4Kingaku15D                              ' FHYO4・2金額１５　D
    
    End Sub
    
End Class
