' Assembles one DataSet of consumption-tax report tables for the context's office and client,
' always querying year 2005, and returns it inside a ShzTeiOutResultData. SelectData first loads
' the tables of ShzKomonsakiInfoDac and ShzBaseDac, then reads KazeiKbn, HojinKojinKbn and
' ShinkokushoYoshikiKbn from their first rows. Those three values pick one fixed list of DACs, and
' each is queried through ShzDacInterface.SelectInfo with the same arguments. The first table of
' every non-empty answer is copied into the shared result set in list order, so all table names
' must be unique. Option Strict Off lets the Object cell values be assigned straight to String
' variables.
Option Strict Off
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

<Framework.Library.Attribute.ClassVersionAttribute("11.1.0")> _
Public Class ShzTeiOutDac
    Inherits Framework.DataAccess.DacBase

    ''' <summary>
    ''' Builds a new DataSet and result object on each call and keeps nothing in fields, so calls
    ''' share no state. userContext and its Komonsaki must both be set. Nothing here catches
    ''' exceptions: a failing SelectInfo, a missing base table, an empty first row or a duplicate
    ''' table name all propagate to the caller, and no partial result is returned. The base tables
    ''' must be loaded before the report DACs, because the report list cannot be chosen until the
    ''' three flags are read from them.
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As ShzTeiOutResultData
        ' Filled by at most one innermost branch of the flag checks below. Its order becomes the
        ' order in which report tables follow the two base tables in res. It stays empty when the
        ' form code matches none of "0" to "6", and the second loop then adds nothing.
        Dim dac_List As New ArrayList

        ' Scratch variables for the base loop, overwritten on each pass; only the copy placed into
        ' res outlives the loop.
        Dim ds As DataSet
        Dim dt As DataTable

        ' Scratch variables for the report loop, kept apart from ds and dt but used the same way.
        Dim dsJoin As DataSet
        Dim dtJoin As DataTable


        ' The one DataSet handed back: the two base tables first, then one table per report DAC
        ' that returned data, each later found by its TableName.
        Dim res As New DataSet

        Dim jimushoID As String
        Dim naibuID As Integer
        ' jimushoID, naibuID and nendo are passed unchanged to every SelectInfo call in both
        ' loops, so all tables refer to the same office, client and year.
        Dim nendo As Integer

        ' Holds only the two base DACs. It is separate from dac_List because their tables have to
        ' exist before the flags that choose dac_List can be read.
        Dim aryList As ArrayList


        ' KazeiKbn code: only the exact text "1" picks the Kani list of the chosen form code;
        ' every other value picks the Ippan list.
        Dim strRes As String
        ' HojinKojinKbn flag: False runs the corporate branch and True runs the individual branch.
        ' Because it is a Boolean with no third state, one of the two outer branches always runs.
        Dim hojinKojinKbn As Boolean
        ' ShinkokushoYoshikiKbn form code: the texts "0" to "6" each select a pair of lists, and
        ' any other text selects none.
        Dim shinkokushoYoshiki As String


        'パラメーター設定
        jimushoID = userContext.JimushoID
        ' Reading NaibuID needs a Komonsaki on the context. If it is Nothing, this line fails with
        ' a NullReferenceException before any query runs.
        naibuID = userContext.Komonsaki.NaibuID
        ' Fixed at 2005 instead of being taken from the context, so every SelectInfo call in both
        ' loops receives 2005 whatever the context holds.
        nendo = 2005

        ' A fresh list on each call. Because both base tables are later fetched by name, their
        ' order here only decides their position in res.
        aryList = New ArrayList

        '申告書名、年度、提出月数、法人/個人を取得し、カテゴリー判定
        aryList.Add(New ShzKomonsakiInfoDac)
        ' ShzKomonsakiInfoDac must yield a table named M_CmmKomonsakiInfo and ShzBaseDac one named
        ' T_ShzBase, each with at least one row. The flag reads after the loop index those names
        ' and row 0 directly.
        aryList.Add(New ShzBaseDac)

        '先頭行を共通部分に
        For Each dac As ShzDacInterface In aryList

            '年度が異なるとデータ取得ができない為

            'データを取得
            ds = dac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, nendo)

            'データ数がおかしい場合は次へ
            If Not IsNothing(ds) AndAlso ds.Tables.Count > 0 Then

                ' Copy is required because a DataTable can belong to only one DataSet; adding
                ' ds.Tables(0) itself to res would raise an ArgumentException. The copy keeps the
                ' TableName that the lookups below rely on. Only the first table is taken, and any
                ' further tables in ds are dropped.
                dt = ds.Tables(0).Copy

                ' A name already present in res raises DuplicateNameException here, so the two
                ' base DACs must return tables with different names.
                res.Tables.Add(dt)

            End If

        Next

        ' res.Tables returns Nothing for an absent name. So if ShzKomonsakiInfoDac returned no
        ' usable table, this line throws NullReferenceException, and an empty table throws
        ' IndexOutOfRangeException instead. Only row 0 is read and later rows are ignored. The
        ' cell arrives as Object and is converted to String implicitly, so a DBNull here raises
        ' InvalidCastException.
        strRes = res.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn")
        ' Unlike the two string reads, this value goes through ShzNullReplace.NBool before landing
        ' in the Boolean. Only row 0 of M_CmmKomonsakiInfo counts.
        hojinKojinKbn = ShzNullReplace.NBool(res.Tables("M_CmmKomonsakiInfo").Rows(0)("HojinKojinKbn"))
        ' Read from the T_ShzBase copy supplied by ShzBaseDac, with the same row 0 and implicit
        ' String conversion rules as KazeiKbn.
        shinkokushoYoshiki = res.Tables("T_ShzBase").Rows(0)("ShinkokushoYoshikiKbn")


        ' The outer test splits on HojinKojinKbn, the ElseIf chain on the form code and the
        ' innermost If on KazeiKbn, giving 2 x 7 x 2 = 28 fixed lists. Example: HojinKojinKbn
        ' False, form code "3" and KazeiKbn "2" reach the corporate Ippan list for code 3, which
        ' has nine DACs, so res ends with up to 2 + 9 = 11 tables. A DAC added to any list must
        ' return a table name not used by another DAC in that list or by the base tables.
        If hojinKojinKbn = False Then
                    ' String.Equals compares ordinally and case-sensitively, so a stored value
                    ' such as "00" or " 0" matches none of the codes and leaves dac_List empty.
                    If shinkokushoYoshiki.Equals("0") Then
                        ' String = follows Option Compare, which is Binary unless set for the
                        ' project, so only the exact text "1" reaches this four-DAC Kani list.
                        If strRes = "1" Then
                            ' The corporate lists for code 0 use ShzShiireKojoHojinDac, where the
                            ' individual lists for the same code use ShzShiireKojoDac.
                            dac_List.Add(New ShzShiireKojoHojinDac)                  '納税-課税仕入―個別対応方式-(法人)
                            'Kazei→Fhyo5Kani
                            dac_List.Add(New ShzFhyo5KaniDac)
                            dac_List.Add(New ShzShinkokushoKaniDac)                  '納税-申告書(法人)(令和2年4月施行)初年度
                            ' ShzShiireKojoHojinDac and ShzKazeiUriageDac are in both corporate
                            ' lists for code 0, so their tables appear in res for either KazeiKbn
                            ' value.
                            dac_List.Add(New ShzKazeiUriageDac)                      '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                        Else
                            ' Ten DACs. The Kanpu tables sit in the middle of res, before
                            ' ShzKazeiUriageDac and ShzKazeiShiireDac, whereas the individual list
                            ' for code 0 puts them last.
                            dac_List.Add(New ShzShiireKojoHojinDac)                  '納税-課税仕入―個別対応方式-(法人)
                            dac_List.Add(New ShzMainKazeiShiireDac)                  '納税-課税仕入セクションリスト
                            dac_List.Add(New ShzFhyo2IppanDac)                       '納税-付表２   一般
                            dac_List.Add(New ShzShinkokushoIppanDac)                 '納税-申告書(法人)(令和2年4月施行)初年度
                            ' The four Kanpu DACs (Meisaisho, Shisan, Yushutsu and ShiireKingaku)
                            ' appear in every Ippan list of both branches and in no Kani list, so
                            ' a Kani selection never yields their tables.
                            dac_List.Add(New ShzKanpuMeisaishoDac)                   '納税-還付金額の計算に関する付表
                            dac_List.Add(New ShzKanpuShisanDac)                      '納税-還付金額の計算に関する付表(資産の譲渡)
                            dac_List.Add(New ShzKanpuYushutsuDac)                    '納税-還付金額の計算に関する付表(輸出取引)
                            dac_List.Add(New ShzKanpuShiireKingakuDac)               '納税-還付金額の計算に関する付表(課税仕入れ)
                            dac_List.Add(New ShzKazeiUriageDac)                      '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                            dac_List.Add(New ShzKazeiShiireDac)                      '納税-課税仕入れ（税額表）
                        End If
                    ElseIf shinkokushoYoshiki.Equals("1") Then
                        ' Codes 1, 2 and 3 all begin their Kani lists with Shz8perFhyo4KaniDac.
                        ' Code 1 follows it with the Shz8per Fhyo5 pair, where codes 2 and 3 use
                        ' the Shz6Shu pair.
                        If strRes = "1" Then
                            dac_List.Add(New Shz8perFhyo4KaniDac)                    '納税-消費税成分表－課税売上簡易6項目（付表4）課税別(8per4Kani)(共通)
                            dac_List.Add(New Shz8perFhyo5KaniDac)                    '納税-課税仕入及び特定課税仕入に係る消費税額の計算表
                            dac_List.Add(New Shz8perFhyo5_2KaniDac)                  '納税-課税仕入及び特定課税仕入に係る消費税額の計算表付表
                            dac_List.Add(New Shz8perShinkokushoKaniDac)              '納税-申告書(法人)(平成28年度改正)
                            ' ShzKomonsakiKeiriTantoshaDac is loaded only by lists for codes 1 to
                            ' 3. No list for codes 0, 4, 5 or 6 includes it, so its table is
                            ' absent from res for those codes.
                            dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)           '納税-筆頭キー(経理担当者)
                        Else
                            ' The corporate Ippan lists for codes 1 and 2 are the same nine DACs
                            ' in the same order, starting with the Shz8per Fhyo1, Fhyo2 and
                            ' Fhyo2_2 trio.
                            dac_List.Add(New Shz8perFhyo1IppanDac)                   '納税-付表１   一般(8per1Ippan)(共通)
                            dac_List.Add(New Shz8perFhyo2IppanDac)                   '納税-付表２   一般(8per2Ippan)(共通)
                            dac_List.Add(New Shz8perFhyo2_2IppanDac)                 '納税-付表２の２一般(8per2_2Ippan)
                            dac_List.Add(New Shz8perShinkokushoIppanDac)             '納税-申告書(法人)(平成28年度改正)
                            dac_List.Add(New ShzKanpuMeisaishoDac)                   '納税-還付金額の計算に関する明細書
                            dac_List.Add(New ShzKanpuShisanDac)                      '納税-還付金額の計算に関する付表(資産の譲渡)
                            dac_List.Add(New ShzKanpuYushutsuDac)                    '納税-還付金額の計算に関する付表(輸出取引)
                            dac_List.Add(New ShzKanpuShiireKingakuDac)               '納税-還付金額の計算に関する付表(課税仕入れ)
                            dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)           '納税-筆頭キー(経理担当者)
                        End If
                    ElseIf shinkokushoYoshiki.Equals("2") Then
                        ' The corporate Kani lists for codes 2 and 3 are identical, five DACs
                        ' each, so the two codes yield the same tables when KazeiKbn is "1".
                        If strRes = "1" Then
                            dac_List.Add(New Shz8perFhyo4KaniDac)                    '納税-消費税成分表－課税売上簡易6項目（付表4）課税別(8per4Kani)(共通)
                            dac_List.Add(New Shz6ShuFhyo5KaniDac)                    '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表
                            dac_List.Add(New Shz6ShuFhyo5_2KaniDac)                  '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表付表
                            dac_List.Add(New Shz6ShuShinkokushoKaniDac)              '納税-申告書(法人)(平成28年度改正)
                            dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)           '納税-筆頭キー(経理担当者)
                        Else
                            dac_List.Add(New Shz8perFhyo1IppanDac)                   '納税-付表１   一般(8per1Ippan)(共通)
                            dac_List.Add(New Shz8perFhyo2IppanDac)                   '納税-付表２   一般(8per2Ippan)(共通)
                            dac_List.Add(New Shz8perFhyo2_2IppanDac)                 '納税-付表２の２一般(8per2_2Ippan)
                            dac_List.Add(New Shz8perShinkokushoIppanDac)             '納税-申告書(法人)(平成28年度改正)
                            dac_List.Add(New ShzKanpuMeisaishoDac)                   '納税-還付金額の計算に関する明細書
                            dac_List.Add(New ShzKanpuShisanDac)                      '納税-還付金額の計算に関する付表(資産の譲渡)
                            dac_List.Add(New ShzKanpuYushutsuDac)                    '納税-還付金額の計算に関する付表(輸出取引)
                            dac_List.Add(New ShzKanpuShiireKingakuDac)               '納税-還付金額の計算に関する付表(課税仕入れ)
                            dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)           '納税-筆頭キー(経理担当者)
                        End If
                    ElseIf shinkokushoYoshiki.Equals("3") Then
                        If strRes = "1" Then
                            dac_List.Add(New Shz8perFhyo4KaniDac)                    '納税-消費税成分表－課税売上簡易6項目（付表4）課税別(8per4Kani)(共通)
                            dac_List.Add(New Shz6ShuFhyo5KaniDac)                    '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表
                            dac_List.Add(New Shz6ShuFhyo5_2KaniDac)                  '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表付表
                            dac_List.Add(New Shz6ShuShinkokushoKaniDac)              '納税-申告書(法人)(平成28年度改正)
                            dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)           '納税-筆頭キー(経理担当者)
                        Else
                            ' Code 3's Ippan list swaps the Shz8per trio and Shinkokusho DAC for
                            ' their ShzV272 counterparts. It also adds ShzV272TokuKazeiShiireDac,
                            ' which appears only in the code 3 Ippan lists of both branches.
                            dac_List.Add(New ShzV272Fhyo1IppanDac)                   '納税-付表１   一般(ShzV272Fhyo1Ippan)(共通)
                            dac_List.Add(New ShzV272Fhyo2IppanDac)                   '納税-付表２   一般(ShzV272Fhyo2Ippan)(共通)
                            dac_List.Add(New ShzV272Fhyo2_2IppanDac)                 '納税-付表２の２一般(ShzV272Fhyo2_2Ippan)
                            dac_List.Add(New ShzV272ShinkokushoIppanDac)             '納税-申告書(法人)(平成28年度改正)
                            dac_List.Add(New ShzV272TokuKazeiShiireDac)              '納税-特定期間における課税売上高(課税仕入の金額の合計額)集約
                            dac_List.Add(New ShzKanpuMeisaishoDac)                   '納税-還付金額の計算に関する明細書
                            dac_List.Add(New ShzKanpuShisanDac)                      '納税-還付金額の計算に関する付表(資産の譲渡)
                            dac_List.Add(New ShzKanpuYushutsuDac)                    '納税-還付金額の計算に関する付表(輸出取引)
                            dac_List.Add(New ShzKanpuShiireKingakuDac)               '納税-還付金額の計算に関する付表(課税仕入れ)
                        End If
                    ElseIf shinkokushoYoshiki.Equals("4") Then
                        ' Codes 4, 5 and 6 use the Shz10Per family. Every list for these three
                        ' codes matches the individual branch's list for the same code and
                        ' KazeiKbn entry for entry, so a change to one list affects only its own
                        ' branch unless it is mirrored in the other.
                        If strRes = "1" Then
                            ' Thirteen DACs for code 4 Kani. The Fhyo4 and Fhyo5 tables come only
                            ' in _1 and _2 parts; the _3 parts start at code 5.
                            dac_List.Add(New Shz10PerFhyo4_1KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                            dac_List.Add(New Shz10PerFhyo4_2KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-2(2種簡易課税用))
                            dac_List.Add(New Shz10PerFhyo5_1KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-1(簡易課税用))
                            dac_List.Add(New Shz10PerFhyo5_2KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-2(簡易課税用))
                            ' Codes 4 and 5 load both Shz10PerShinkokusho DACs, Ippan and Kani, in
                            ' Kani and Ippan lists alike; code 6 loads the ShzVR051 Shinkokusho
                            ' pair instead.
                            dac_List.Add(New Shz10PerShinkokushoIppanDac)            '納税-消費税の中間申告書付表1-3(一般)
                            dac_List.Add(New Shz10PerShinkokushoKaniDac)             '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                            ' Of the T05x DACs, Kani lists for codes 4 to 6 load only
                            ' Shz10PerT05x01xDac, while the Ippan lists load it together with
                            ' T05x02x and T05x03x.
                            dac_List.Add(New Shz10PerT05x01xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                            ' Shz10PerKazeihyojunDac and the five Shz10PerKazei DACs for Jigyo,
                            ' Nogyo, Fudosan, Uriage and Shiire are present in every list for
                            ' codes 4 to 6 of both branches.
                            dac_List.Add(New Shz10PerKazeihyojunDac)                 '納税-課税標準額に対する消費税額計算表
                            dac_List.Add(New Shz10PerKazeiJigyoDac)                  '納税-課税事業者の選択
                            dac_List.Add(New Shz10PerKazeiNogyoDac)                  '納税-農林漁業者である事業者
                            dac_List.Add(New Shz10PerKazeiFudosanDac)                '納税-課税事業者の選択(不動産業者以外用)
                            dac_List.Add(New Shz10PerKazeiUriageDac)                 '納税-中間.課税売上
                            dac_List.Add(New Shz10PerKazeiShiireDac)                 '納税-国税.後控除課税仕入れ
                        Else
                            ' Nineteen DACs for code 4 Ippan: Fhyo1 and Fhyo2 in _1 and _2 parts,
                            ' both Shinkokusho DACs, Kazeihyojun, the four Kanpu DACs, the T05x
                            ' trio and the five Kazei DACs.
                            dac_List.Add(New Shz10PerFhyo1_1IppanDac)                '納税-消費税の中間申告書(付表1-1(一般課税用))
                            dac_List.Add(New Shz10PerFhyo1_2IppanDac)                '納税-消費税の中間申告書(付表1-2(2種一般課税用))
                            dac_List.Add(New Shz10PerFhyo2_1IppanDac)                '納税-消費税の中間申告書(付表2-1(一般課税用))
                            dac_List.Add(New Shz10PerFhyo2_2IppanDac)                '納税-消費税の中間申告書(付表2-2(2種一般課税用))
                            dac_List.Add(New Shz10PerShinkokushoIppanDac)            '納税-消費税の中間申告書(申告書(一般課税用))
                            dac_List.Add(New Shz10PerShinkokushoKaniDac)             '納税-消費税の中間申告書(申告書(簡易課税用))
                            dac_List.Add(New Shz10PerKazeihyojunDac)                 '納税-課税標準額に対する消費税額計算表
                            dac_List.Add(New ShzKanpuMeisaishoDac)                   '納税-還付金額の計算に関する明細書
                            dac_List.Add(New ShzKanpuShisanDac)                      '納税-還付金額の計算に関する付表(資産の譲渡)
                            dac_List.Add(New ShzKanpuYushutsuDac)                    '納税-還付金額の計算に関する付表(輸出取引)
                            dac_List.Add(New ShzKanpuShiireKingakuDac)               '納税-還付金額の計算に関する付表(課税仕入れ)
                            dac_List.Add(New Shz10PerT05x01xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                            dac_List.Add(New Shz10PerT05x02xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)4
                            dac_List.Add(New Shz10PerT05x03xDac)                     '納税-消費税及び地方消費税の確定申告書付表5(その3)
                            dac_List.Add(New Shz10PerKazeiJigyoDac)                  '納税-課税事業者の選択
                            dac_List.Add(New Shz10PerKazeiNogyoDac)                  '納税-農林漁業者である事業者
                            dac_List.Add(New Shz10PerKazeiFudosanDac)                '納税-課税事業者の選択(不動産業者以外用)
                            dac_List.Add(New Shz10PerKazeiUriageDac)                 '納税-中間.課税売上
                            dac_List.Add(New Shz10PerKazeiShiireDac)                 '納税-国税.後控除課税仕入れ
                        End If
                    ElseIf shinkokushoYoshiki.Equals("5") Then
                        ' Code 5 Kani is code 4 Kani plus ShzVR030Fhyo4_3KaniDac and
                        ' ShzVR030Fhyo5_3KaniDac, fifteen DACs in all. Each _3 table is placed
                        ' right after its _1 and _2 parts.
                        If strRes = "1" Then
                            dac_List.Add(New Shz10PerFhyo4_1KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                            dac_List.Add(New Shz10PerFhyo4_2KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-2(2種簡易課税用))
                            dac_List.Add(New ShzVR030Fhyo4_3KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-3(3種簡易課税用))
                            dac_List.Add(New Shz10PerFhyo5_1KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-1(簡易課税用))
                            dac_List.Add(New Shz10PerFhyo5_2KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-2(簡易課税用))
                            dac_List.Add(New ShzVR030Fhyo5_3KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-3(簡易課税用))
                            dac_List.Add(New Shz10PerShinkokushoIppanDac)            '納税-消費税の中間申告書(申告書(一般課税用))
                            dac_List.Add(New Shz10PerShinkokushoKaniDac)             '納税-消費税の中間申告書(申告書(簡易課税用))
                            dac_List.Add(New Shz10PerT05x01xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                            dac_List.Add(New Shz10PerKazeihyojunDac)                 '納税-課税標準額に対する消費税額計算表
                            dac_List.Add(New Shz10PerKazeiJigyoDac)                  '納税-課税事業者の選択
                            dac_List.Add(New Shz10PerKazeiNogyoDac)                  '納税-農林漁業者である事業者
                            dac_List.Add(New Shz10PerKazeiFudosanDac)                '納税-課税事業者の選択(不動産業者以外用)
                            dac_List.Add(New Shz10PerKazeiUriageDac)                 '納税-中間.課税売上
                            dac_List.Add(New Shz10PerKazeiShiireDac)                 '納税-国税.後控除課税仕入れ
                        Else
                            ' Code 5 Ippan keeps the Shz10Per Fhyo1_1 and Fhyo1_2 DACs and adds
                            ' ShzVR030Fhyo1_3IppanDac. It takes all three Fhyo2 parts from
                            ' ShzVR030 instead of Shz10Per, giving 21 DACs.
                            dac_List.Add(New Shz10PerFhyo1_1IppanDac)                '納税-消費税の中間申告書(付表1-1(一般課税用))
                            dac_List.Add(New Shz10PerFhyo1_2IppanDac)                '納税-消費税の中間申告書(付表1-2(2種一般課税用))
                            dac_List.Add(New ShzVR030Fhyo1_3IppanDac)                '納税-消費税の中間申告書(付表1-3(3種一般課税用))
                            dac_List.Add(New ShzVR030Fhyo2_1IppanDac)                '納税-消費税の中間申告書(付表2-1(一般課税用))
                            dac_List.Add(New ShzVR030Fhyo2_2IppanDac)                '納税-消費税の中間申告書(付表2-2(2種一般課税用))
                            dac_List.Add(New ShzVR030Fhyo2_3IppanDac)                '納税-消費税の中間申告書(付表2-3(3種一般課税用))
                            dac_List.Add(New Shz10PerShinkokushoIppanDac)            '納税-消費税の中間申告書(申告書(一般課税用))
                            dac_List.Add(New Shz10PerShinkokushoKaniDac)             '納税-消費税の中間申告書(申告書(簡易課税用))
                            dac_List.Add(New Shz10PerKazeihyojunDac)                 '納税-課税標準額に対する消費税額計算表
                            dac_List.Add(New ShzKanpuMeisaishoDac)                   '納税-還付金額の計算に関する明細書
                            dac_List.Add(New ShzKanpuShisanDac)                      '納税-還付金額の計算に関する付表(資産の譲渡)
                            dac_List.Add(New ShzKanpuYushutsuDac)                    '納税-還付金額の計算に関する付表(輸出取引)
                            dac_List.Add(New ShzKanpuShiireKingakuDac)               '納税-還付金額の計算に関する付表(課税仕入れ)
                            dac_List.Add(New Shz10PerT05x01xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                            dac_List.Add(New Shz10PerT05x02xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)4
                            dac_List.Add(New Shz10PerT05x03xDac)                     '納税-消費税及び地方消費税の確定申告書付表5(その3)
                            dac_List.Add(New Shz10PerKazeiJigyoDac)                  '納税-課税事業者の選択
                            dac_List.Add(New Shz10PerKazeiNogyoDac)                  '納税-農林漁業者である事業者
                            dac_List.Add(New Shz10PerKazeiFudosanDac)                '納税-課税事業者の選択(不動産業者以外用)
                            dac_List.Add(New Shz10PerKazeiUriageDac)                 '納税-中間.課税売上
                            dac_List.Add(New Shz10PerKazeiShiireDac)                 '納税-国税.後控除課税仕入れ
                        End If
                    ElseIf shinkokushoYoshiki.Equals("6") Then
                        ' Code 6 Kani is code 5 Kani with the Shz10PerShinkokusho pair replaced by
                        ' ShzVR051Fhyo6xDac and the ShzVR051 Shinkokusho pair, sixteen DACs in
                        ' all.
                        If strRes = "1" Then
                            dac_List.Add(New Shz10PerFhyo4_1KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                            dac_List.Add(New Shz10PerFhyo4_2KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-2(2種簡易課税用))
                            dac_List.Add(New ShzVR030Fhyo4_3KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表4-3(3種簡易課税用))
                            dac_List.Add(New Shz10PerFhyo5_1KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-1(簡易課税用))
                            dac_List.Add(New Shz10PerFhyo5_2KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-2(簡易課税用))
                            dac_List.Add(New ShzVR030Fhyo5_3KaniDac)                 '納税-消費税の中間申告書(消費税成分表付表5-3(簡易課税用))
                            dac_List.Add(New ShzVR051Fhyo6xDac)                      '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）付表4(その3)5
                            dac_List.Add(New ShzVR051ShinkokushoIppanDac)            '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）
                            dac_List.Add(New ShzVR051ShinkokushoKaniDac)             '納税-消費税及び地方消費税の中間(確定)申告書（6種兼業用）
                            dac_List.Add(New Shz10PerT05x01xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                            dac_List.Add(New Shz10PerKazeihyojunDac)                 '納税-課税標準額に対する消費税額計算表
                            dac_List.Add(New Shz10PerKazeiJigyoDac)                  '納税-課税事業者の選択
                            dac_List.Add(New Shz10PerKazeiNogyoDac)                  '納税-農林漁業者である事業者
                            dac_List.Add(New Shz10PerKazeiFudosanDac)                '納税-課税事業者の選択(不動産業者以外用)
                            dac_List.Add(New Shz10PerKazeiUriageDac)                 '納税-中間.課税売上
                            dac_List.Add(New Shz10PerKazeiShiireDac)                 '納税-国税.後控除課税仕入れ
                        Else
                            ' Code 6 Ippan takes its Fhyo2 parts from ShzVR051 instead of ShzVR030
                            ' and adds ShzVR051Fhyo6xDac with the ShzVR051 Shinkokusho pair,
                            ' twenty-two DACs. Its Fhyo1_3 part still comes from ShzVR030.
                            dac_List.Add(New Shz10PerFhyo1_1IppanDac)                '納税-消費税の中間申告書(付表1-1(一般課税用))
                            dac_List.Add(New Shz10PerFhyo1_2IppanDac)                '納税-消費税の中間申告書(付表1-2(2種一般課税用))
                            dac_List.Add(New ShzVR030Fhyo1_3IppanDac)                '納税-消費税の中間申告書(付表1-3(3種一般課税用))
                            dac_List.Add(New ShzVR051Fhyo2_1IppanDac)                '納税-消費税の中間申告書(付表2-1(3種一般課税用))
                            dac_List.Add(New ShzVR051Fhyo2_2IppanDac)                '納税-消費税の中間申告書(付表2-2(3種一般課税用))
                            dac_List.Add(New ShzVR051Fhyo2_3IppanDac)                '納税-消費税の中間申告書(付表2-3(3種一般課税用))
                            dac_List.Add(New ShzVR051Fhyo6xDac)                      '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）付表4(その3)5
                            dac_List.Add(New ShzVR051ShinkokushoIppanDac)            '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）
                            dac_List.Add(New ShzVR051ShinkokushoKaniDac)             '納税-消費税及び地方消費税の中間(確定)申告書（6種兼業用）
                            dac_List.Add(New Shz10PerKazeihyojunDac)                 '納税-課税標準額に対する消費税額計算表
                            dac_List.Add(New ShzKanpuMeisaishoDac)                   '納税-還付金額の計算に関する明細書
                            dac_List.Add(New ShzKanpuShisanDac)                      '納税-還付金額の計算に関する付表(資産の譲渡)
                            dac_List.Add(New ShzKanpuYushutsuDac)                    '納税-還付金額の計算に関する付表(輸出取引)
                            dac_List.Add(New ShzKanpuShiireKingakuDac)               '納税-還付金額の計算に関する付表(課税仕入れ)
                            dac_List.Add(New Shz10PerT05x01xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                            dac_List.Add(New Shz10PerT05x02xDac)                     '納税-消費税及び地方消費税の確定申告書付表4(その3)4
                            dac_List.Add(New Shz10PerT05x03xDac)                     '納税-消費税及び地方消費税の確定申告書付表5(その3)
                            dac_List.Add(New Shz10PerKazeiJigyoDac)                  '納税-課税事業者の選択
                            dac_List.Add(New Shz10PerKazeiNogyoDac)                  '納税-農林漁業者である事業者
                            dac_List.Add(New Shz10PerKazeiFudosanDac)                '納税-課税事業者の選択(不動産業者以外用)
                            dac_List.Add(New Shz10PerKazeiUriageDac)                 '納税-中間.課税売上
                            dac_List.Add(New Shz10PerKazeiShiireDac)                 '納税-国税.後控除課税仕入れ
                        End If
                    End If

        ElseIf hojinKojinKbn = True Then '個人判定

            ' For codes 0 to 3 the individual lists differ from the corporate ones. They include
            ' the selection and ratio DACs (JigyoKazei, NogyoKazei, FudosanKazei, KazeiUriage,
            ' KazeiShiire), so each yields more tables than its corporate counterpart.
            If shinkokushoYoshiki.Equals("0") Then
                ' Eight DACs for individual code 0 Kani, against four in the corporate list.
                If strRes = "1" Then
                    dac_List.Add(New ShzShiireKojoDac)                              '納税-課税仕入―個別対応方式
                    'Kazei→Fhyo5Kani
                    dac_List.Add(New ShzFhyo5KaniDac)
                    dac_List.Add(New ShzShinkokushoKaniDac)                         '納税-申告書(個人)(平成28年度改正)
                    dac_List.Add(New ShzJigyoKazeiDac)                              '納税-事業者の選択
                    dac_List.Add(New ShzNogyoKazeiDac)                              '納税-農林漁業事業者
                    dac_List.Add(New ShzFudosanKazeiDac)                            '納税-事業者の選択(不動産)
                    dac_List.Add(New ShzKazeiUriageDac)                             '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New ShzKazeiShiireDac)                             '納税-課税仕入れ（税額表）

                Else
                    ' Thirteen DACs. ShzShisanJokyoDac takes the place the corporate list gives
                    ' ShzMainKazeiShiireDac, and the Kanpu DACs come last, so table positions in
                    ' res differ from the corporate code 0 Ippan result.
                    dac_List.Add(New ShzShiireKojoDac)                              '納税-課税仕入―個別対応方式
                    dac_List.Add(New ShzShisanJokyoDac)                             '納税-資産の譲渡等の状況
                    dac_List.Add(New ShzFhyo2IppanDac)                              '納税-消費税の確定申告書(付表2一般)
                    dac_List.Add(New ShzShinkokushoIppanDac)                        '納税-申告書(一般)(平成28年度改正)
                    dac_List.Add(New ShzJigyoKazeiDac)                              '納税-決算留保・課税事業者の選択
                    dac_List.Add(New ShzNogyoKazeiDac)                              '納税-農林漁業事業者の選択
                    dac_List.Add(New ShzFudosanKazeiDac)                            '納税-不動産課税事業者の選択(平成25年度)
                    dac_List.Add(New ShzKazeiUriageDac)                             '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New ShzKazeiShiireDac)                             '納税-課税仕入れ（税額表）
                    dac_List.Add(New ShzKanpuMeisaishoDac)                          '納税-還付金額の計算に関する明細書
                    dac_List.Add(New ShzKanpuShisanDac)                             '納税-還付金額の計算に関する付表(資産の譲渡)
                    dac_List.Add(New ShzKanpuYushutsuDac)                           '納税-還付金額の計算に関する付表(輸出取引)
                    dac_List.Add(New ShzKanpuShiireKingakuDac)                      '納税-還付金額の計算に関する付表(課税仕入れ)

                End If
            ElseIf shinkokushoYoshiki.Equals("1") Then
                ' Fifteen DACs: the four corporate code 1 Kani form DACs, then the Shz8per and
                ' ShzV272 versions of JigyoKazei, NogyoKazei, FudosanKazei, KazeiUriage and
                ' KazeiShiire, then ShzKomonsakiKeiriTantoshaDac.
                If strRes = "1" Then
                    dac_List.Add(New Shz8perFhyo4KaniDac)                           '納税-消費税成分表－課税売上簡易6項目（付表4）課税別(8per4Kani)(共通)
                    dac_List.Add(New Shz8perFhyo5KaniDac)                           '納税-課税仕入及び特定課税仕入に係る消費税額の計算表
                    dac_List.Add(New Shz8perFhyo5_2KaniDac)                         '納税-課税仕入及び特定課税仕入に係る消費税額の計算表付表
                    dac_List.Add(New Shz8perShinkokushoKaniDac)                     '納税-申告書(個人)(平成30年度改正)
                    dac_List.Add(New Shz8perJigyoKazeiDac)                          '納税-事業者の選択
                    dac_List.Add(New Shz8perNogyoKazeiDac)                          '納税-農林漁業事業者
                    dac_List.Add(New Shz8perFudosanKazeiDac)                        '納税-事業者の選択(不動産)
                    dac_List.Add(New Shz8perKazeiUriageDac)                         '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New Shz8perKazeiShiireDac)                         '納税-課税仕入れ（税額表）
                    ' The ShzV272 versions are loaded alongside the Shz8per versions, not instead
                    ' of them. The two sets must therefore return tables with distinct names for
                    ' the Add into res to succeed.
                    dac_List.Add(New ShzV272JigyoKazeiDac)
                    dac_List.Add(New ShzV272NogyoKazeiDac)
                    dac_List.Add(New ShzV272FudosanKazeiDac)
                    dac_List.Add(New ShzV272KazeiUriageDac)
                    dac_List.Add(New ShzV272KazeiShiireDac)
                    dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)                  '2018/09/10　追加

                Else


                    ' Nineteen DACs; this list and the individual code 2 Ippan list are identical
                    ' entry for entry.
                    dac_List.Add(New Shz8perFhyo1IppanDac)                          '納税-付表１   一般(8per1Ippan)(共通)
                    dac_List.Add(New Shz8perFhyo2IppanDac)                          '納税-付表２   一般(8per2Ippan)(共通)
                    dac_List.Add(New Shz8perFhyo2_2IppanDac)                        '納税-付表２の２一般(8per2_2Ippan)
                    dac_List.Add(New Shz8perShinkokushoIppanDac)                    '納税-申告書(個人)(平成30年度改正)
                    dac_List.Add(New ShzKanpuMeisaishoDac)                          '納税-還付金額の計算に関する明細書
                    dac_List.Add(New ShzKanpuShisanDac)                             '納税-還付金額の計算に関する付表(資産の譲渡)
                    dac_List.Add(New ShzKanpuYushutsuDac)                           '納税-還付金額の計算に関する付表(輸出取引)
                    dac_List.Add(New ShzKanpuShiireKingakuDac)                      '納税-還付金額の計算に関する付表(課税仕入れ)
                    dac_List.Add(New Shz8perJigyoKazeiDac)                          '納税-事業者の選択
                    dac_List.Add(New Shz8perNogyoKazeiDac)                          '納税-農林漁業事業者
                    dac_List.Add(New Shz8perFudosanKazeiDac)                        '納税-事業者の選択(不動産)
                    dac_List.Add(New Shz8perKazeiUriageDac)                         '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New Shz8perKazeiShiireDac)                         '納税-課税仕入れ（税額表）
                    dac_List.Add(New ShzV272JigyoKazeiDac)
                    dac_List.Add(New ShzV272NogyoKazeiDac)
                    dac_List.Add(New ShzV272FudosanKazeiDac)
                    dac_List.Add(New ShzV272KazeiUriageDac)
                    dac_List.Add(New ShzV272KazeiShiireDac)
                    dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)                  '2018/09/10　追加
                End If
            ElseIf shinkokushoYoshiki.Equals("2") Then
                ' Same as the individual code 1 Kani list, except that the Fhyo5 pair and the
                ' Shinkokusho DAC come from Shz6Shu. The code 3 Kani list below repeats this one
                ' exactly.
                If strRes = "1" Then
                    dac_List.Add(New Shz8perFhyo4KaniDac)                           '納税-消費税成分表－課税売上簡易6項目（付表4）課税別(8per4Kani)(共通)
                    dac_List.Add(New Shz6ShuFhyo5KaniDac)                           '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表
                    dac_List.Add(New Shz6ShuFhyo5_2KaniDac)                         '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表付表
                    dac_List.Add(New Shz6ShuShinkokushoKaniDac)                     '納税-申告書(個人)(平成30年度改正)
                    dac_List.Add(New Shz8perJigyoKazeiDac)                          '納税-事業者の選択
                    dac_List.Add(New Shz8perNogyoKazeiDac)                          '納税-農林漁業事業者
                    dac_List.Add(New Shz8perFudosanKazeiDac)                        '納税-事業者の選択(不動産)
                    dac_List.Add(New Shz8perKazeiUriageDac)                         '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New Shz8perKazeiShiireDac)                         '納税-課税仕入れ（税額表）
                    dac_List.Add(New ShzV272JigyoKazeiDac)
                    dac_List.Add(New ShzV272NogyoKazeiDac)
                    dac_List.Add(New ShzV272FudosanKazeiDac)
                    dac_List.Add(New ShzV272KazeiUriageDac)
                    dac_List.Add(New ShzV272KazeiShiireDac)
                    dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)                  '2018/10/10 追加
                Else
                    dac_List.Add(New Shz8perFhyo1IppanDac)                          '納税-付表１   一般(8per1Ippan)(共通)
                    dac_List.Add(New Shz8perFhyo2IppanDac)                          '納税-付表２   一般(8per2Ippan)(共通)
                    dac_List.Add(New Shz8perFhyo2_2IppanDac)                        '納税-付表２の２一般(8per2_2Ippan)
                    dac_List.Add(New Shz8perShinkokushoIppanDac)                    '納税-申告書(個人)(平成30年度改正)
                    dac_List.Add(New ShzKanpuMeisaishoDac)                          '納税-還付金額の計算に関する明細書
                    dac_List.Add(New ShzKanpuShisanDac)                             '納税-還付金額の計算に関する付表(資産の譲渡)
                    dac_List.Add(New ShzKanpuYushutsuDac)                           '納税-還付金額の計算に関する付表(輸出取引)
                    dac_List.Add(New ShzKanpuShiireKingakuDac)                      '納税-還付金額の計算に関する付表(課税仕入れ)
                    dac_List.Add(New Shz8perJigyoKazeiDac)                          '納税-事業者の選択
                    dac_List.Add(New Shz8perNogyoKazeiDac)                          '納税-農林漁業事業者
                    dac_List.Add(New Shz8perFudosanKazeiDac)                        '納税-事業者の選択(不動産)
                    dac_List.Add(New Shz8perKazeiUriageDac)                         '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New Shz8perKazeiShiireDac)                         '納税-課税仕入れ（税額表）
                    dac_List.Add(New ShzV272JigyoKazeiDac)
                    dac_List.Add(New ShzV272NogyoKazeiDac)
                    dac_List.Add(New ShzV272FudosanKazeiDac)
                    dac_List.Add(New ShzV272KazeiUriageDac)
                    dac_List.Add(New ShzV272KazeiShiireDac)
                    dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)                  '2018/10/10 追加
                End If
            ElseIf shinkokushoYoshiki.Equals("3") Then
                If strRes = "1" Then
                    dac_List.Add(New Shz8perFhyo4KaniDac)                           '納税-消費税成分表－課税売上簡易6項目（付表4）課税別(8per4Kani)(共通)
                    dac_List.Add(New Shz6ShuFhyo5KaniDac)                           '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表
                    dac_List.Add(New Shz6ShuFhyo5_2KaniDac)                         '納税-(6種)課税仕入及び特定課税仕入に係る消費税額の計算表付表
                    dac_List.Add(New Shz6ShuShinkokushoKaniDac)                     '納税-申告書(個人)(平成30年度改正)
                    dac_List.Add(New Shz8perJigyoKazeiDac)                          '納税-事業者の選択
                    dac_List.Add(New Shz8perNogyoKazeiDac)                          '納税-農林漁業事業者
                    dac_List.Add(New Shz8perFudosanKazeiDac)                        '納税-事業者の選択(不動産)
                    dac_List.Add(New Shz8perKazeiUriageDac)                         '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New Shz8perKazeiShiireDac)                         '納税-課税仕入れ（税額表）
                    dac_List.Add(New ShzV272JigyoKazeiDac)
                    dac_List.Add(New ShzV272NogyoKazeiDac)
                    dac_List.Add(New ShzV272FudosanKazeiDac)
                    dac_List.Add(New ShzV272KazeiUriageDac)
                    dac_List.Add(New ShzV272KazeiShiireDac)
                    dac_List.Add(New ShzKomonsakiKeiriTantoshaDac)                  '2018/10/10 追加
                Else
                    ' Nineteen DACs: the ShzV272 form DACs with ShzV272TokuKazeiShiireDac, the
                    ' Kanpu DACs, and both the Shz8per and ShzV272 selection sets. No
                    ' ShzKomonsakiKeiriTantoshaDac follows them.
                    dac_List.Add(New ShzV272Fhyo1IppanDac)                          '納税-付表１   一般(ShzV272Fhyo1Ippan)(共通)
                    dac_List.Add(New ShzV272Fhyo2IppanDac)                          '納税-付表２   一般(ShzV272Fhyo2Ippan)(共通)
                    dac_List.Add(New ShzV272Fhyo2_2IppanDac)                        '納税-付表２の２一般(ShzV272Fhyo2_2Ippan)
                    dac_List.Add(New ShzV272ShinkokushoIppanDac)                    '納税-申告書(個人)(平成28年度改正)
                    dac_List.Add(New ShzV272TokuKazeiShiireDac)                     '納税-特定期間における課税売上高(課税仕入の金額の合計額)集約
                    dac_List.Add(New ShzKanpuMeisaishoDac)                          '納税-還付金額の計算に関する明細書
                    dac_List.Add(New ShzKanpuShisanDac)                             '納税-還付金額の計算に関する付表(資産の譲渡)
                    dac_List.Add(New ShzKanpuYushutsuDac)                           '納税-還付金額の計算に関する付表(輸出取引)
                    dac_List.Add(New ShzKanpuShiireKingakuDac)                      '納税-還付金額の計算に関する付表(課税仕入れ)
                    dac_List.Add(New Shz8perJigyoKazeiDac)                          '納税-事業者の選択
                    dac_List.Add(New Shz8perNogyoKazeiDac)                          '納税-農林漁業事業者
                    dac_List.Add(New Shz8perFudosanKazeiDac)                        '納税-事業者の選択(不動産)
                    dac_List.Add(New Shz8perKazeiUriageDac)                         '納税-課税売上割合（旧納税-売上割合(個人)) 2012/09/01追加
                    dac_List.Add(New Shz8perKazeiShiireDac)                         '納税-課税仕入れ（税額表）
                    dac_List.Add(New ShzV272JigyoKazeiDac)
                    dac_List.Add(New ShzV272NogyoKazeiDac)
                    dac_List.Add(New ShzV272FudosanKazeiDac)
                    dac_List.Add(New ShzV272KazeiUriageDac)
                    dac_List.Add(New ShzV272KazeiShiireDac)
                End If
            ElseIf shinkokushoYoshiki.Equals("4") Then
                ' From code 4 onward each individual list repeats the corporate list for the same
                ' code and KazeiKbn, so the HojinKojinKbn flag no longer changes which tables res
                ' receives.
                If strRes = "1" Then
                    dac_List.Add(New Shz10PerFhyo4_1KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                    dac_List.Add(New Shz10PerFhyo4_2KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-2(2種簡易課税用))
                    dac_List.Add(New Shz10PerFhyo5_1KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-1(簡易課税用))
                    dac_List.Add(New Shz10PerFhyo5_2KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-2(簡易課税用))
                    dac_List.Add(New Shz10PerShinkokushoIppanDac)                   '納税-消費税の中間申告書付表1-3(一般)
                    dac_List.Add(New Shz10PerShinkokushoKaniDac)                    '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                    dac_List.Add(New Shz10PerT05x01xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                    dac_List.Add(New Shz10PerKazeihyojunDac)                        '納税-課税標準額に対する消費税額計算表
                    dac_List.Add(New Shz10PerKazeiJigyoDac)                         '納税-課税事業者の選択
                    dac_List.Add(New Shz10PerKazeiNogyoDac)                         '納税-農林漁業者である事業者
                    dac_List.Add(New Shz10PerKazeiFudosanDac)                       '納税-課税事業者の選択(不動産業者以外用)
                    dac_List.Add(New Shz10PerKazeiUriageDac)                        '納税-中間.課税売上
                    dac_List.Add(New Shz10PerKazeiShiireDac)                        '納税-国税.後控除課税仕入れ
                Else
                    dac_List.Add(New Shz10PerFhyo1_1IppanDac)                       '納税-消費税の中間申告書(付表1-1(一般課税用))
                    dac_List.Add(New Shz10PerFhyo1_2IppanDac)                       '納税-消費税の中間申告書(付表1-2(2種一般課税用))
                    dac_List.Add(New Shz10PerFhyo2_1IppanDac)                       '納税-消費税の中間申告書(付表2-1(一般課税用))
                    dac_List.Add(New Shz10PerFhyo2_2IppanDac)                       '納税-消費税の中間申告書(付表2-2(2種一般課税用))
                    dac_List.Add(New Shz10PerShinkokushoIppanDac)                   '納税-消費税の中間申告書(申告書(一般課税用))
                    dac_List.Add(New Shz10PerShinkokushoKaniDac)                    '納税-消費税の中間申告書(申告書(簡易課税用))
                    dac_List.Add(New Shz10PerKazeihyojunDac)                        '納税-課税標準額に対する消費税額計算表
                    dac_List.Add(New ShzKanpuMeisaishoDac)                          '納税-還付金額の計算に関する明細書
                    dac_List.Add(New ShzKanpuShisanDac)                             '納税-還付金額の計算に関する付表(資産の譲渡)
                    dac_List.Add(New ShzKanpuYushutsuDac)                           '納税-還付金額の計算に関する付表(輸出取引)
                    dac_List.Add(New ShzKanpuShiireKingakuDac)                      '納税-還付金額の計算に関する付表(課税仕入れ)
                    dac_List.Add(New Shz10PerT05x01xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                    dac_List.Add(New Shz10PerT05x02xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)4
                    dac_List.Add(New Shz10PerT05x03xDac)                            '納税-消費税及び地方消費税の確定申告書付表5(その3)
                    dac_List.Add(New Shz10PerKazeiJigyoDac)                         '納税-課税事業者の選択
                    dac_List.Add(New Shz10PerKazeiNogyoDac)                         '納税-農林漁業者である事業者
                    dac_List.Add(New Shz10PerKazeiFudosanDac)                       '納税-課税事業者の選択(不動産業者以外用)
                    dac_List.Add(New Shz10PerKazeiUriageDac)                        '納税-中間.課税売上
                    dac_List.Add(New Shz10PerKazeiShiireDac)                        '納税-国税.後控除課税仕入れ
                End If
            ElseIf shinkokushoYoshiki.Equals("5") Then
                ' Code 5 again mirrors the corporate lists: fifteen DACs for Kani and twenty-one
                ' for Ippan.
                If strRes = "1" Then
                    dac_List.Add(New Shz10PerFhyo4_1KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                    dac_List.Add(New Shz10PerFhyo4_2KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-2(2種簡易課税用))
                    dac_List.Add(New ShzVR030Fhyo4_3KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-3(3種簡易課税用))
                    dac_List.Add(New Shz10PerFhyo5_1KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-1(簡易課税用))
                    dac_List.Add(New Shz10PerFhyo5_2KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-2(簡易課税用))
                    dac_List.Add(New ShzVR030Fhyo5_3KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-3(簡易課税用))
                    dac_List.Add(New Shz10PerShinkokushoIppanDac)                   '納税-消費税の中間申告書(申告書(一般課税用))
                    dac_List.Add(New Shz10PerShinkokushoKaniDac)                    '納税-消費税の中間申告書(申告書(簡易課税用))
                    dac_List.Add(New Shz10PerT05x01xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                    dac_List.Add(New Shz10PerKazeihyojunDac)                        '納税-課税標準額に対する消費税額計算表
                    dac_List.Add(New Shz10PerKazeiJigyoDac)                         '納税-課税事業者の選択
                    dac_List.Add(New Shz10PerKazeiNogyoDac)                         '納税-農林漁業者である事業者
                    dac_List.Add(New Shz10PerKazeiFudosanDac)                       '納税-課税事業者の選択(不動産業者以外用)
                    dac_List.Add(New Shz10PerKazeiUriageDac)                        '納税-中間.課税売上
                    dac_List.Add(New Shz10PerKazeiShiireDac)                        '納税-国税.後控除課税仕入れ
                Else
                    dac_List.Add(New Shz10PerFhyo1_1IppanDac)                       '納税-消費税の中間申告書(付表1-1(一般課税用))
                    dac_List.Add(New Shz10PerFhyo1_2IppanDac)                       '納税-消費税の中間申告書(付表1-2(2種一般課税用))
                    dac_List.Add(New ShzVR030Fhyo1_3IppanDac)                       '納税-消費税の中間申告書(付表1-3(3種一般課税用))
                    dac_List.Add(New ShzVR030Fhyo2_1IppanDac)                       '納税-消費税の中間申告書(付表2-1(一般課税用))
                    dac_List.Add(New ShzVR030Fhyo2_2IppanDac)                       '納税-消費税の中間申告書(付表2-2(2種一般課税用))
                    dac_List.Add(New ShzVR030Fhyo2_3IppanDac)                       '納税-消費税の中間申告書(付表2-3(3種一般課税用))
                    dac_List.Add(New Shz10PerShinkokushoIppanDac)                   '納税-消費税の中間申告書(申告書(一般課税用))
                    dac_List.Add(New Shz10PerShinkokushoKaniDac)                    '納税-消費税の中間申告書(申告書(簡易課税用))
                    dac_List.Add(New Shz10PerKazeihyojunDac)                        '納税-課税標準額に対する消費税額計算表
                    dac_List.Add(New ShzKanpuMeisaishoDac)                          '納税-還付金額の計算に関する明細書
                    dac_List.Add(New ShzKanpuShisanDac)                             '納税-還付金額の計算に関する付表(資産の譲渡)
                    dac_List.Add(New ShzKanpuYushutsuDac)                           '納税-還付金額の計算に関する付表(輸出取引)
                    dac_List.Add(New ShzKanpuShiireKingakuDac)                      '納税-還付金額の計算に関する付表(課税仕入れ)
                    dac_List.Add(New Shz10PerT05x01xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                    dac_List.Add(New Shz10PerT05x02xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)4
                    dac_List.Add(New Shz10PerT05x03xDac)                            '納税-消費税及び地方消費税の確定申告書付表5(その3)
                    dac_List.Add(New Shz10PerKazeiJigyoDac)                         '納税-課税事業者の選択
                    dac_List.Add(New Shz10PerKazeiNogyoDac)                         '納税-農林漁業者である事業者
                    dac_List.Add(New Shz10PerKazeiFudosanDac)                       '納税-課税事業者の選択(不動産業者以外用)
                    dac_List.Add(New Shz10PerKazeiUriageDac)                        '納税-中間.課税売上
                    dac_List.Add(New Shz10PerKazeiShiireDac)                        '納税-国税.後控除課税仕入れ
                End If
            ElseIf shinkokushoYoshiki.Equals("6") Then
                ' Code 6 mirrors the corporate lists as well: sixteen DACs for Kani and twenty-two
                ' for Ippan.
                If strRes = "1" Then
                    dac_List.Add(New Shz10PerFhyo4_1KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-1(簡易課税用))
                    dac_List.Add(New Shz10PerFhyo4_2KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-2(2種簡易課税用))
                    dac_List.Add(New ShzVR030Fhyo4_3KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表4-3(3種簡易課税用))
                    dac_List.Add(New Shz10PerFhyo5_1KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-1(簡易課税用))
                    dac_List.Add(New Shz10PerFhyo5_2KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-2(簡易課税用))
                    dac_List.Add(New ShzVR030Fhyo5_3KaniDac)                        '納税-消費税の中間申告書(消費税成分表付表5-3(簡易課税用))
                    dac_List.Add(New ShzVR051Fhyo6xDac)                             '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）付表4(その3)5
                    dac_List.Add(New ShzVR051ShinkokushoIppanDac)                   '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）
                    dac_List.Add(New ShzVR051ShinkokushoKaniDac)                    '納税-消費税及び地方消費税の中間(確定)申告書（6種兼業用）
                    dac_List.Add(New Shz10PerT05x01xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                    dac_List.Add(New Shz10PerKazeihyojunDac)                        '納税-課税標準額に対する消費税額計算表
                    dac_List.Add(New Shz10PerKazeiJigyoDac)                         '納税-課税事業者の選択
                    dac_List.Add(New Shz10PerKazeiNogyoDac)                         '納税-農林漁業者である事業者
                    dac_List.Add(New Shz10PerKazeiFudosanDac)                       '納税-課税事業者の選択(不動産業者以外用)
                    dac_List.Add(New Shz10PerKazeiUriageDac)                        '納税-中間.課税売上
                    dac_List.Add(New Shz10PerKazeiShiireDac)                        '納税-国税.後控除課税仕入れ
                Else
                    dac_List.Add(New Shz10PerFhyo1_1IppanDac)                       '納税-消費税の中間申告書(付表1-1(一般課税用))
                    dac_List.Add(New Shz10PerFhyo1_2IppanDac)                       '納税-消費税の中間申告書(付表1-2(2種一般課税用))
                    dac_List.Add(New ShzVR030Fhyo1_3IppanDac)                       '納税-消費税の中間申告書(付表1-3(3種一般課税用))
                    dac_List.Add(New ShzVR051Fhyo2_1IppanDac)                       '納税-消費税の中間申告書(付表2-1(3種一般課税用))
                    dac_List.Add(New ShzVR051Fhyo2_2IppanDac)                       '納税-消費税の中間申告書(付表2-2(3種一般課税用))
                    dac_List.Add(New ShzVR051Fhyo2_3IppanDac)                       '納税-消費税の中間申告書(付表2-3(3種一般課税用))
                    dac_List.Add(New ShzVR051Fhyo6xDac)                             '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）付表4(その3)5
                    dac_List.Add(New ShzVR051ShinkokushoIppanDac)                   '納税-消費税及び地方消費税の中間（確定）申告書（6種兼業用）
                    dac_List.Add(New ShzVR051ShinkokushoKaniDac)                    '納税-消費税及び地方消費税の中間(確定)申告書（6種兼業用）
                    dac_List.Add(New Shz10PerKazeihyojunDac)                        '納税-課税標準額に対する消費税額計算表
                    dac_List.Add(New ShzKanpuMeisaishoDac)                          '納税-還付金額の計算に関する明細書
                    dac_List.Add(New ShzKanpuShisanDac)                             '納税-還付金額の計算に関する付表(資産の譲渡)
                    dac_List.Add(New ShzKanpuYushutsuDac)                           '納税-還付金額の計算に関する付表(輸出取引)
                    dac_List.Add(New ShzKanpuShiireKingakuDac)                      '納税-還付金額の計算に関する付表(課税仕入れ)
                    dac_List.Add(New Shz10PerT05x01xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)3
                    dac_List.Add(New Shz10PerT05x02xDac)                            '納税-消費税及び地方消費税の確定申告書付表4(その3)4
                    dac_List.Add(New Shz10PerT05x03xDac)                            '納税-消費税及び地方消費税の確定申告書付表5(その3)
                    dac_List.Add(New Shz10PerKazeiJigyoDac)                         '納税-課税事業者の選択
                    dac_List.Add(New Shz10PerKazeiNogyoDac)                         '納税-農林漁業者である事業者
                    dac_List.Add(New Shz10PerKazeiFudosanDac)                       '納税-課税事業者の選択(不動産業者以外用)
                    dac_List.Add(New Shz10PerKazeiUriageDac)                        '納税-中間.課税売上
                    dac_List.Add(New Shz10PerKazeiShiireDac)                        '納税-国税.後控除課税仕入れ
                End If

            End If

        End If


        '補足事項を共通に
        For Each dac As ShzDacInterface In dac_List

            '年度が異なるとデータ取得ができない為

            'データを取得
            dsJoin = dac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, nendo)

            'データ数がおかしい場合は次へ
            If Not IsNothing(dsJoin) AndAlso dsJoin.Tables.Count > 0 Then

                ' Same copy rule as the base loop. A DAC returning Nothing or a DataSet without
                ' tables is skipped with no trace in res, so callers should look tables up by name
                ' rather than by position.
                dtJoin = dsJoin.Tables(0).Copy

                ' Tables are appended in dac_List order after the two base tables. A name already
                ' in res raises DuplicateNameException, which ends the method without a result.
                res.Tables.Add(dtJoin) '結合テーブルを追加

            End If

        Next

        ' Only ShzTeiOutData is set here. The three flags are not copied out, so a caller reads
        ' them from the M_CmmKomonsakiInfo and T_ShzBase tables inside the DataSet.
        Dim objResult As New ShzTeiOutResultData


        objResult.ShzTeiOutData = res
        ' Returned even when dac_List was empty, in which case the DataSet holds only the two base
        ' tables.
        Return objResult


    End Function

End Class
