' Builds the consumption-tax return rows for a new period from the previous period's data: the
' general and simplified returns, and the two 付表２ schedules. Each function merges oldDs into a
' typed dataset and takes its first row, or a blank detached row when the table is empty. It then
' fills one new row and appends a copy of that table to newDs, returning the same newDs. The
' office ID and the updating user come from userContext, while the internal client ID and the
' period bounds come from newUserContext. Each call adds a named table, so a function can run only
' once per newDs.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005


Partial Public Class ShzCommonLogic

#Region "消費税  Private Methods"

#Region "「申告書」申告書（一般）"
    ''' <summary>
    ''' 申告書（一般）データ設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="newUserContext">コンテキスト</param>
    ''' <param name="oldDs">旧DataSet</param>
    ''' <param name="newDs">新DataSet</param>
    Private Function TransferShzVR051ShinkokushoIppan(userContext As UserContextData, newUserContext As UserContextData, oldDs As DataSet, newDs As DataSet) As DataSet

        ' Scratch typed dataset that only serves to read the previous period's values; nothing
        ' from it is written into newDs.
        Dim oldTempDataSet As New ShzVR051ShinkokushoIppanData

        ' Merge matches tables by name, so only oldDs content whose table name matches this typed
        ' table lands in T_ShzVR051ShinkokushoIppan; unrelated tables in oldDs are pulled in too
        ' but never read.
        oldTempDataSet.Merge(oldDs)

        Dim oldData As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow

        ' With no previous row, a blank row is created instead so the copy block below can run
        ' unchanged; that row is never added to the table, and every value read from it is
        ' whatever the typed table yields for an unset column.
        If oldTempDataSet.T_ShzVR051ShinkokushoIppan.Count = 0 Then

            oldData = oldTempDataSet.T_ShzVR051ShinkokushoIppan.NewT_ShzVR051ShinkokushoIppanRow()

        Else

            ' When several rows arrive, only the first is used as the source; the rest are
            ' ignored.
            oldData = oldTempDataSet.T_ShzVR051ShinkokushoIppan(0)

        End If

        ' A second, separate typed dataset holds the row being built, so the new table starts
        ' empty and independent of the merged old data.
        Dim tempDataSet As New ShzVR051ShinkokushoIppanData

        Dim tempData As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow = _
                    tempDataSet.T_ShzVR051ShinkokushoIppan.NewT_ShzVR051ShinkokushoIppanRow()
        With tempData
            ' Office ID is taken from the current user's context, whereas the client ID on the
            ' next line comes from the new context; the two contexts are not interchangeable here.
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' From here to the 代表者 fields, the submission, tax-office and taxpayer identity values
            ' are carried over one-for-one, including each companion Kbn flag.
            .NShinkokushoSofuKbn = oldData.NShinkokushoSofuKbn                 '申告書送付区分
            .NShokan = oldData.NShokan                                         '書簡
            .NYohi = oldData.NYohi                                             '要否
            .NZeimuShochoName = oldData.NZeimuShochoName                       '税務署長名
            .NZeimuShochoNameKbn = oldData.NZeimuShochoNameKbn                 '税務署は提出名
            .NNozeichiAddressInyoMotoKbn = oldData.NNozeichiAddressInyoMotoKbn 'アドレス帳引用
            .NNozeichiYubin = oldData.NNozeichiYubin                           '郵便番号
            .NNozeichiYubinKbn = oldData.NNozeichiYubinKbn
            .NNozeichiAddress1 = oldData.NNozeichiAddress1                     '納税地の所在地
            .NNozeichiAddress2 = oldData.NNozeichiAddress2                     '納税地の所在地
            .NNozeichiAddressKbn = oldData.NNozeichiAddressKbn                 '納税地の所在地
            .NNozeichiAddressFurigana1 = oldData.NNozeichiAddressFurigana1     '納税地の所在地（フリガナ）
            .NNozeichiAddressFurigana2 = oldData.NNozeichiAddressFurigana2     '納税地の所在地（フリガナ）
            .NNozeichiAddressFuriganaKbn = oldData.NNozeichiAddressFuriganaKbn
            .NNozeichiTel = oldData.NNozeichiTel                               '電話番号
            .NNozeichiTelKbn = oldData.NNozeichiTelKbn
            .NYagoFurigana = oldData.NYagoFurigana                             '屋号（フリガナ）
            .NYagoFuriganaKbn = oldData.NYagoFuriganaKbn
            .NYago = oldData.NYago                                             '屋号
            .NYagoKbn = oldData.NYagoKbn
            .NDaihyoshaFurigana = oldData.NDaihyoshaFurigana                   '代表者（フリガナ）
            .NDaihyoshaFuriganaKbn = oldData.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = oldData.NDaihyoshaName                           '代表者
            .NDaihyoshaNameKbn = oldData.NDaihyoshaNameKbn

            ' The period is never copied from the old row; it is always the new context's
            ' fiscal-year bounds.
            .NFromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo                              '課税期間
            .NToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo                                  '〜
            ' Return type is fixed to "1" whatever the old row held.
            .NShinkokushoKbn = "1"                                                                  '申告書区分
            ' Every numbered amount flag on the form is reset to False instead of copied, so none
            ' of the old period's flag state reaches the new return.
            .NIppanKingaku1Kbn = False                                                              '(1)の金額
            .NIppanKingaku2Kbn = False                                                              '(2)の金額
            .NIppanKingaku3Kbn = False                                                              '(3)の金額
            .NIppanKingaku4Kbn = False                                                              '(4)の金額
            .NIppanKingaku5Kbn = False                                                              '(5)の金額
            .NIppanKingaku6Kbn = False                                                              '(6)の金額
            .NIppanKingaku15Kbn = False                                                             '(15A)の金額
            .NIppanKingaku16Kbn = False                                                             '(16)の金額
            .NIppanKingaku17Kbn = False                                                             '(17)の金額
            .NIppanKingaku18Kbn = False                                                             '(18A)の金額
            .NIppanKingaku26Kbn = False                                                             '(26A)の金額

            ' Accounting-method selections (each as a Yuko/Muko pair) are copied unchanged.
            .NKappuKijunYuko = oldData.NKappuKijunYuko                         '割賦基準
            .NKappuKijunMuko = oldData.NKappuKijunMuko
            .NNobebaraiKijunYuko = oldData.NNobebaraiKijunYuko                 '延払基準
            .NNobebaraiKijunMuko = oldData.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = oldData.NKojiShinkoKijunYuko               '工事進行基準
            .NKojiShinkoKijunMuko = oldData.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = oldData.NGenkinShugiYuko                       '現金主義
            .NGenkinShugiMuko = oldData.NGenkinShugiMuko
            .NTokureiYuko = oldData.NTokureiYuko                               '特例
            .NTokureiMuko = oldData.NTokureiMuko
            ' Worked cases: for a new period starting on or after the cutoff, with an old
            ' KoujoZeigakuCalc of "8", the new value is "3". With any other old value, or with a
            ' start before the cutoff, the old NKoujoZeigakuCalc is copied. The test reads
            ' KoujoZeigakuCalc but the fallback copies NKoujoZeigakuCalc, so the two columns
            ' decide different things.
            If DateTime.Parse("2026/10/01") <= newUserContext.Komonsaki.FromJigyoNendo AndAlso oldData.KoujoZeigakuCalc.Equals("8") Then
                .NKoujoZeigakuCalc = "3"                                                            '控除税額計算
            Else
                .NKoujoZeigakuCalc = oldData.NKoujoZeigakuCalc
            End If
            ' Bank and postal-savings details are copied, but the branch and account-number Kbn
            ' flags below are forced to False rather than carried over.
            .NBankName = oldData.NBankName             '銀行・金庫名
            .NBankKbn = oldData.NBankKbn
            .NShitenName = oldData.NShitenName         '支店名
            .NShitenNameKbn = False
            .NShitenKbn = oldData.NShitenKbn
            .NYokinName = oldData.NYokinName           '預金名称
            .NKozaBango = oldData.NKozaBango           '口座番号
            .NKozaBangoKbn = False
            .NYubinkyokuName = oldData.NYubinkyokuName '郵便局名
            .NYokinNo1 = oldData.NYokinNo1             '郵便貯金記号
            .NYokinNo2 = oldData.NYokinNo2             '郵便貯金番号

            .NZeirishiho30Jo = oldData.NZeirishiho30Jo             '税理士法第30条の書面
            .NZeirishiho30JoKbn = oldData.NZeirishiho30JoKbn
            .NZeirishiho33Jo2 = oldData.NZeirishiho33Jo2           '税理士法第33条の2の書面
            .NZeirishiho33Jo2Kbn = oldData.NZeirishiho33Jo2Kbn
            .NRangaiUpper1 = oldData.NRangaiUpper1                 '欄外（上段）
            .NRangaiUpper2 = oldData.NRangaiUpper2
            .NRangaiLower1 = oldData.NRangaiLower1                 '欄外（下段）
            .NRangaiLower2 = oldData.NRangaiLower2
            ' Direct-debit continuation and receipt-notice requests are reset to False each
            ' period; only the account-consent flag is carried.
            .NFurikaeKeizokuKbn = False                                                 '振替納税の継続適用届出書の提出
            .NKozaDoiKbn = oldData.NKozaDoiKbn                     '上記の口座を考慮します。
            .NTsuchiKiboKbn = False                                                     '口座振替依頼済通知書兼領収証書送付希望
            ' The comparison is inclusive: a start exactly on this cutoff still copies the old
            ' value. A later start takes the Else branch, which assigns False to NiwaritokureiKbn,
            ' a member written differently from the one set in the Then branch.
            If newUserContext.Komonsaki.FromJigyoNendo <= DateTime.Parse("2026/09/30") Then
                .NNiwaritokureiKbn = oldData.NNiwaritokureiKbn         '２割特例用
            Else
                .NiwaritokureiKbn = False
            End If

            ' Audit field records the user who ran the transfer, not the user who last edited the
            ' old row.
            .LastUpdateUserID = userContext.User.UserID

        End With
        ' The row must be added to its table before copying; a detached row would not appear in
        ' the copied table.
        tempDataSet.T_ShzVR051ShinkokushoIppan.AddT_ShzVR051ShinkokushoIppanRow(tempData)
        ' Copy is needed because a DataTable can belong to only one DataSet, so adding
        ' tempDataSet's own table would fail. DataSet.Tables.Add also throws if newDs already has
        ' a table with this name.
        newDs.Tables.Add(tempDataSet.Tables(0).Copy())

        ' Returns the same newDs instance that was passed in, now holding one more table.
        Return newDs

    End Function
#End Region

#Region "「申告書」申告書（簡易）"
    ''' <summary>
    ''' 申告書（簡易）データ設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="newUserContext">コンテキスト</param>
    ''' <param name="oldDs">旧DataSet</param>
    ''' <param name="newDs">新DataSet</param>
    Private Function TransferShzVR051ShinkokushoKani(userContext As UserContextData, newUserContext As UserContextData, oldDs As DataSet, newDs As DataSet) As DataSet

        ' Same read-old, build-new pattern as the general return, using the simplified-return
        ' typed dataset.
        Dim oldTempDataSet As New ShzVR051ShinkokushoKaniData

        oldTempDataSet.Merge(oldDs)

        Dim oldData As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow

        ' An empty old table again yields a blank, unattached row so every carry-over assignment
        ' below still has a source.
        If oldTempDataSet.T_ShzVR051ShinkokushoKani.Count = 0 Then

            oldData = oldTempDataSet.T_ShzVR051ShinkokushoKani.NewT_ShzVR051ShinkokushoKaniRow()

        Else

            oldData = oldTempDataSet.T_ShzVR051ShinkokushoKani(0)

        End If

        Dim tempDataSet As New ShzVR051ShinkokushoKaniData

        ' The new simplified-return row is built in its own typed dataset, separate from the
        ' merged old data.
        Dim tempData As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow = _
                    tempDataSet.T_ShzVR051ShinkokushoKani.NewT_ShzVR051ShinkokushoKaniRow()
        With tempData
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            .NShinkokushoSofuKbn = oldData.NShinkokushoSofuKbn                  '申告書送付区分
            .NShokan = oldData.NShokan                                          '書簡
            .NYohi = oldData.NYohi                                              '要否
            .NZeimuShochoName = oldData.NZeimuShochoName                        '税務署長名
            .NZeimuShochoNameKbn = oldData.NZeimuShochoNameKbn                  '税務署は提出名
            .NNozeichiAddressInyoMotoKbn = oldData.NNozeichiAddressInyoMotoKbn  'アドレス帳引用
            .NNozeichiYubin = oldData.NNozeichiYubin                            '郵便番号
            .NNozeichiYubinKbn = oldData.NNozeichiYubinKbn
            .NNozeichiAddress1 = oldData.NNozeichiAddress1                      '納税地の所在地
            .NNozeichiAddress2 = oldData.NNozeichiAddress2                      '納税地の所在地
            .NNozeichiAddressKbn = oldData.NNozeichiAddressKbn                  '納税地の所在地
            .NNozeichiAddressFurigana1 = oldData.NNozeichiAddressFurigana1      '納税地の所在地（フリガナ)
            .NNozeichiAddressFurigana2 = oldData.NNozeichiAddressFurigana2      '納税地の所在地（フリガナ)
            .NNozeichiAddressFuriganaKbn = oldData.NNozeichiAddressFuriganaKbn
            .NNozeichiTel = oldData.NNozeichiTel                                '電話番号
            .NNozeichiTelKbn = oldData.NNozeichiTelKbn
            .NYagoFurigana = oldData.NYagoFurigana                              '屋号（フリガナ）
            .NYagoFuriganaKbn = oldData.NYagoFuriganaKbn
            .NYago = oldData.NYago                                              '屋号
            .NYagoKbn = oldData.NYagoKbn
            .NDaihyoshaFurigana = oldData.NDaihyoshaFurigana                    '代表者名（フリガナ）
            .NDaihyoshaFuriganaKbn = oldData.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = oldData.NDaihyoshaName                            '代表者名
            .NDaihyoshaNameKbn = oldData.NDaihyoshaNameKbn

            ' Period bounds and the fixed return type "1" come from the new context and a
            ' constant, never from the old row.
            .NFromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo                              '課税期間
            .NToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo                                  '〜
            .NShinkokushoKbn = "1"                                                                  '申告書区分
            ' Amount flags for boxes (1)–(6), one per business type, plus the summary boxes are
            ' all cleared.
            .NKaniKingaku1Kbn = False                                                               '(1)の金額（第一種事業）
            .NKaniKingaku2Kbn = False                                                               '(2)の金額（第二種事業）
            .NKaniKingaku3Kbn = False                                                               '(3)の金額（第三種事業）
            .NKaniKingaku4Kbn = False                                                               '(4)の金額（第四種事業）
            .NKaniKingaku5Kbn = False                                                               '(5)の金額（第五種事業）
            .NKaniKingaku6Kbn = False                                                               '(6)の金額（第六種事業）
            .NKaniKingaku15Kbn = False                                                              '(15)の金額
            .NKaniKingaku17Kbn = False                                                              '(17)の金額
            .NKaniKingaku18Kbn = False                                                              '(18)の金額
            .NKaniKingaku26Kbn = False                                                              '(26)の金額

            ' Accounting-method Yuko/Muko pairs are copied as in the general return.
            .NKappuKijunYuko = oldData.NKappuKijunYuko                          '割賦基準
            .NKappuKijunMuko = oldData.NKappuKijunMuko
            .NNobebaraiKijunYuko = oldData.NNobebaraiKijunYuko                  '延払基準
            .NNobebaraiKijunMuko = oldData.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = oldData.NKojiShinkoKijunYuko                '工事進行基準
            .NKojiShinkoKijunMuko = oldData.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = oldData.NGenkinShugiYuko                        '現金主義
            .NGenkinShugiMuko = oldData.NGenkinShugiMuko
            .NTokureiYuko = oldData.NTokureiYuko                                '特例
            .NTokureiMuko = oldData.NTokureiMuko

            ' Each business type has an amount flag and a ratio flag for box (7); all twelve are
            ' cleared, so the per-type sales split is not marked as carried over.
            .NKazeiUriage1KingakuKbn = False                                                        '(7)の金額（第一種事業）
            .NKazeiUriage1RateKbn = False                                                           '(7)の割合（第一種事業）
            .NKazeiUriage2KingakuKbn = False                                                        '(7)の金額（第二種事業）
            .NKazeiUriage2RateKbn = False                                                           '(7)の割合（第二種事業）
            .NKazeiUriage3KingakuKbn = False                                                        '(7)の金額（第三種事業）
            .NKazeiUriage3RateKbn = False                                                           '(7)の割合（第三種事業）
            .NKazeiUriage4KingakuKbn = False                                                        '(7)の金額（第四種事業）
            .NKazeiUriage4RateKbn = False                                                           '(7)の割合（第四種事業）
            .NKazeiUriage5KingakuKbn = False                                                        '(7)の金額（第五種事業）
            .NKazeiUriage5RateKbn = False                                                           '(7)の割合（第五種事業）
            .NKazeiUriage6KingakuKbn = False                                                        '(7)の金額（第六種事業）
            .NKazeiUriage6RateKbn = False                                                           '(7)の割合（第六種事業）
            ' The special-provision applicability pair is copied unchanged, unlike the box (7)
            ' flags just above.
            .NTokureitekiyoYuko = oldData.NTokureitekiyoYuko                    '適用通
            .NTokureitekiyoMuko = oldData.NTokureitekiyoMuko

            .NBankName = oldData.NBankName                                      '銀行・金庫名
            .NBankKbn = oldData.NBankKbn
            .NShitenName = oldData.NShitenName                                  '支店名
            ' As in the general return, the branch-name and account-number flags are reset even
            ' though their values are copied.
            .NShitenNameKbn = False
            .NShitenKbn = oldData.NShitenKbn
            .NYokinName = oldData.NYokinName                                    '預金名称
            .NKozaBango = oldData.NKozaBango                                    '口座番号
            .NKozaBangoKbn = False
            .NYubinkyokuName = oldData.NYubinkyokuName                          '郵便局名
            .NYokinNo1 = oldData.NYokinNo1                                      '郵便貯金記号
            .NYokinNo2 = oldData.NYokinNo2                                      '郵便貯金番号

            .NZeirishiho30Jo = oldData.NZeirishiho30Jo                          '税理士法第30条の書面
            .NZeirishiho30JoKbn = oldData.NZeirishiho30JoKbn
            .NZeirishiho33Jo2 = oldData.NZeirishiho33Jo2                        '税理士法第33条の2の書面
            .NZeirishiho33Jo2Kbn = oldData.NZeirishiho33Jo2Kbn
            .NRangaiUpper1 = oldData.NRangaiUpper1                              '欄外（上段）
            .NRangaiUpper2 = oldData.NRangaiUpper2
            .NRangaiLower1 = oldData.NRangaiLower1                              '欄外（下段）
            .NRangaiLower2 = oldData.NRangaiLower2

            .NFurikaeKeizokuKbn = False                                                             '振替納税の継続適用届出書の提出
            .NKozaDoiKbn = oldData.NKozaDoiKbn                                  '上記の口座を考慮します。
            .NTsuchiKiboKbn = False                                                                 '口座振替依頼済通知書兼領収証書送付希望

            ' Same inclusive cutoff rule as in the general return: a period starting on or before
            ' this date inherits the old flag. A later start reaches the Else branch, which sets
            ' the member spelled NiwaritokureiKbn.
            If newUserContext.Komonsaki.FromJigyoNendo <= DateTime.Parse("2026/09/30") Then
                .NNiwaritokureiKbn = oldData.NNiwaritokureiKbn     '２割特例用
            Else
                .NiwaritokureiKbn = False
            End If

            ' Audit field again records the user who runs the transfer.
            .LastUpdateUserID = userContext.User.UserID

        End With
        ' The row is attached before the copy so the copied table contains it.
        tempDataSet.T_ShzVR051ShinkokushoKani.AddT_ShzVR051ShinkokushoKaniRow(tempData)
        ' A copy is added to newDs because tempDataSet still owns the original table; a table of
        ' the same name already in newDs would make this throw.
        newDs.Tables.Add(tempDataSet.Tables(0).Copy())

        ' The caller receives the same newDs with the simplified-return table appended.
        Return newDs

    End Function
#End Region

#Region "「付表２－１」課税売上割合・控除対象仕入割合の計算書"
    ''' <summary>
    ''' 付表２－１データ設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="newUserContext">コンテキスト</param>
    ''' <param name="oldDs">旧DataSet</param>
    ''' <param name="newDs">新DataSet</param>
    Private Function TransferShzVR051Fhyo2_1Ippan(userContext As UserContextData, newUserContext As UserContextData, oldDs As DataSet, newDs As DataSet) As DataSet

        ' The old 付表２－１ data is merged here and a source row is selected, but no field of the new
        ' row below reads from oldData.
        Dim oldTempDataSet As New ShzVR051Fhyo2_1IppanData

        oldTempDataSet.Merge(oldDs)

        Dim oldData As ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanRow

        ' Blank-row fallback kept for symmetry; the result goes unused because nothing is carried
        ' forward.
        If oldTempDataSet.T_ShzVR051Fhyo2_1Ippan.Count = 0 Then

            oldData = oldTempDataSet.T_ShzVR051Fhyo2_1Ippan.NewT_ShzVR051Fhyo2_1IppanRow()

        Else

            oldData = oldTempDataSet.T_ShzVR051Fhyo2_1Ippan(0)

        End If

        Dim tempDataSet As New ShzVR051Fhyo2_1IppanData

        Dim tempData As ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanRow = _
                    tempDataSet.T_ShzVR051Fhyo2_1Ippan.NewT_ShzVR051Fhyo2_1IppanRow()
        ' Apart from the IDs and the audit user, the new row only clears flags, so the schedule's
        ' data is not taken from the old period.
        With tempData
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' Both the (D) and (E) column flags are cleared for each listed box, along with the
            ' 課税売上割合 flag.
            .NFhyo2_1Kingaku1DKbn = False           '(1)(D)の金額
            .NFhyo2_1Kingaku1EKbn = False           '(1)(E)の金額
            .NKazeiUriageRateKbn = False            '課税売上割合
            .NFhyo2_1Kingaku9DKbn = False           '(9)(D)の金額
            .NFhyo2_1Kingaku9EKbn = False           '(9)(E)の金額
            .NFhyo2_1Kingaku10DKbn = False          '(10)(D)の金額
            .NFhyo2_1Kingaku10EKbn = False          '(10)(E)の金額
            .NFhyo2_1Kingaku11DKbn = False          '(11)(D)の金額
            .NFhyo2_1Kingaku11EKbn = False          '(11)(E)の金額
            .NFhyo2_1Kingaku12DKbn = False          '(12)(D)の金額
            .NFhyo2_1Kingaku12EKbn = False          '(12)(E)の金額
            .NFhyo2_1Kingaku14EKbn = False          '(14A)(E)の金額
            .NFhyo2_1Kingaku26DKbn = False          '(26A)(D)の金額
            .NFhyo2_1Kingaku26EKbn = False          '(26A)(E)の金額
            .NFhyo2_1Kingaku27DKbn = False          '(27A)(D)の金額
            .NFhyo2_1Kingaku27EKbn = False          '(27A)(E)の金額

            ' Last-update user is taken from the caller's context, as in the return forms.
            .LastUpdateUserID = userContext.User.UserID

        End With
        tempDataSet.T_ShzVR051Fhyo2_1Ippan.AddT_ShzVR051Fhyo2_1IppanRow(tempData)
        ' Copy keeps tempDataSet's table out of newDs; adding a second table with this name to
        ' newDs would throw.
        newDs.Tables.Add(tempDataSet.Tables(0).Copy())

        ' Returns the caller's newDs with the 付表２－１ table added.
        Return newDs

    End Function
#End Region

#Region "「付表２－２」課税売上割合・控除対象仕入割合の計算書（控除率の異なる事業がある課税期間用）"
    ''' <summary>
    ''' 付表２－２データ設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="newUserContext">コンテキスト</param>
    ''' <param name="oldDs">旧DataSet</param>
    ''' <param name="newDs">新DataSet</param>
    Private Function TransferShzVR051Fhyo2_2Ippan(userContext As UserContextData, newUserContext As UserContextData, oldDs As DataSet, newDs As DataSet) As DataSet

        ' As with 付表２－１, the old data is merged and a row chosen, but nothing in the new row comes
        ' from it.
        Dim oldTempDataSet As New ShzVR051Fhyo2_2IppanData

        oldTempDataSet.Merge(oldDs)

        Dim oldData As ShzVR051Fhyo2_2IppanData.T_ShzVR051Fhyo2_2IppanRow

        ' An empty old table yields a blank, unattached row; it is never read below.
        If oldTempDataSet.T_ShzVR051Fhyo2_2Ippan.Count = 0 Then

            oldData = oldTempDataSet.T_ShzVR051Fhyo2_2Ippan.NewT_ShzVR051Fhyo2_2IppanRow()

        Else

            oldData = oldTempDataSet.T_ShzVR051Fhyo2_2Ippan(0)

        End If

        ' The new 付表２－２ row is built in a fresh typed dataset.
        Dim tempDataSet As New ShzVR051Fhyo2_2IppanData

        Dim tempData As ShzVR051Fhyo2_2IppanData.T_ShzVR051Fhyo2_2IppanRow = _
                    tempDataSet.T_ShzVR051Fhyo2_2Ippan.NewT_ShzVR051Fhyo2_2IppanRow()
        With tempData
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' Flags are cleared per column: box (1), box (9) and box (14A) only for (C), while
            ' boxes (10), (12), (26A) and (27A) are cleared for (A), (B) and (C).
            .NFhyo2_2Kingaku1CKbn = False           '(1)(C)の金額
            .NFhyo2_2Kingaku9CKbn = False           '(9)(C)の金額
            .NFhyo2_2Kingaku10AKbn = False           '(10)(A)の金額
            .NFhyo2_2Kingaku10BKbn = False          '(10)(B)の金額
            .NFhyo2_2Kingaku10CKbn = False          '(10)(C)の金額
            .NFhyo2_2Kingaku12AKbn = False          '(12)(A)の金額
            .NFhyo2_2Kingaku12BKbn = False          '(12)(B)の金額
            .NFhyo2_2Kingaku12CKbn = False          '(12)(C)の金額
            .NFhyo2_2Kingaku14CKbn = False          '(14A)(C)の金額
            .NFhyo2_2Kingaku26AKbn = False          '(26A)(A)の金額
            .NFhyo2_2Kingaku26BKbn = False          '(26A)(B)の金額
            .NFhyo2_2Kingaku26CKbn = False          '(26A)(C)の金額
            .NFhyo2_2Kingaku27AKbn = False          '(27A)(A)の金額
            .NFhyo2_2Kingaku27BKbn = False          '(27A)(B)の金額
            .NFhyo2_2Kingaku27CKbn = False          '(27A)(C)の金額

            ' The audit user comes from userContext, matching the other three transfers.
            .LastUpdateUserID = userContext.User.UserID

        End With

        ' The row is added to the table before the copy is taken.
        tempDataSet.T_ShzVR051Fhyo2_2Ippan.AddT_ShzVR051Fhyo2_2IppanRow(tempData)
        ' As in the other transfers, a copy is added to newDs because the original table already
        ' belongs to tempDataSet.
        newDs.Tables.Add(tempDataSet.Tables(0).Copy())

        ' The same newDs instance is handed back, now also holding the 付表２－２ table.
        Return newDs

    End Function
#End Region

#End Region
End Class
