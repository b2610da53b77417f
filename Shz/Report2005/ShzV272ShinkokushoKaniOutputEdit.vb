' Fills a report form with one client's declaration data and its client-master fallbacks.
' OutputEdit picks one of four form definitions from the corporation/individual flag and the print
' route, enables layers for the output kind and adjusts position. It then hands off to
' SetShzV272ShinkokushoKani, which writes text fields and toggles circle marks. The client-info
' row read in OutputEdit is kept in a field and read again by that second method, so OutputEdit
' must run first. The print flags start as True and are lowered only by SetPrintUmu, which reads
' stored per-item print settings when the caller supplies customize data with PrintKbn set. Two
' helpers split decimal rates into a whole part and a first-decimal digit.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.UI2005

''' <summary>
''' Nothing resets the print flags between calls. On a reused instance, a flag lowered by one
''' SetPrintUmu run stays lowered for a later call that has no customize data.
''' </summary>
Public Class ShzV272ShinkokushoKaniOutputEdit : Inherits EditBase

#Region " Field "
    ' 欄外記載事項印字フラグ
    Private m_PrintRanKbn As Boolean = True
    ''' <summary>代表者印字フラグ</summary>
    Private m_PrintShimeiKbn As Boolean = True
    ''' <summary>経理担当者印字フラグ</summary>
    Private m_PrintKeiriKbn As Boolean = True
    ''' <summary>書簡を要する印字フラグ</summary>
    Private m_PrintShokanKbn As Boolean = True
    ''' <summary>要否印字フラグ</summary>
    Private m_PrintYohiKbn As Boolean = True
    ''' <summary>整理番号印字フラグ</summary>
    Private m_PrintSeiKbn As Boolean = True
    ''' <summary>課税期間印字フラグ</summary>
    Private m_PrintKazKbn As Boolean = True
    ''' <summary>申告の種類印字フラグ</summary>
    Private m_PrintShinKbn As Boolean = True
    ''' <summary>中間申告の用紙印字フラグ</summary>
    Private m_PrintCyuKbn As Boolean = True
    ''' <summary>中間申告月数の割合印字フラグ</summary>
    Private m_PrintWariKbn As Boolean = True
    ''' <summary>税理士署名押印印字フラグ</summary>
    Private m_PrintZeiKbn As Boolean = True
    ''' <summary>税理士署名押印(TEL)印字フラグ</summary>
    Private m_PrintZeiTelKbn As Boolean = True
    ''' <summary>税理士署名押印(事務所)印字フラグ</summary>
    Private m_PrintZeiJimushoKbn As Boolean = True

    ''' <summary>顧問先情報行</summary>
    Private m_ShzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

#End Region

    ''' <summary>
    ''' 配置設定処理
    ''' </summary>
    ''' <param name="report">帳票制御クラス</param>
    ''' <remarks>印字データのセットします</remarks>
    ''' <history>
    ''' 2007/01/02 新規作成
    ''' </history>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' FormClose sits in the Finally, so it is reached on every path out of the Try, including
        ' when merging data or opening the form throws before a form is open.
        Try
            Dim data As New ShzKomonsakiInfoData
            ' Only the client-info table is merged from the shared DataSet into a typed set, so
            ' other tables in info.Data do not enter this set.
            data.Merge(info.Data.Tables(data.M_CmmKomonsakiInfo.TableName))
            ' Row 0 is taken without a count check, so an empty client-info table makes the row
            ' indexer throw and nothing is written; this row feeds every master fallback in
            ' SetShzV272ShinkokushoKani.
            m_ShzKomonsakiInfoRow = data.M_CmmKomonsakiInfo(0)

            '連続用紙か、e-Tax用か
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Renzoku OrElse _
                ReportCommonInfo.Instance.Etax Then

                ' フォーム定義
                If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                    ' On the continuous-paper or e-Tax route, HojinKojinKbn False opens the Hojin
                    ' form and True the Kojin form. Later branches treat the same False value as a
                    ' corporation when choosing fallbacks.
                    report.FormOpen("CorShzV272ShinkokushoKaniHojin", False)
                Else
                    report.FormOpen("CorShzV272ShinkokushoKaniKojin", False)
                End If

                '出力種類によってレイヤーを指定する
                Select Case info.ReportSyurui
                    ' The layer list is passed as one comma-separated string. Corporal also
                    ' depends on the global Color switch, so the same report kind draws a
                    ' different layer set in colour and in monochrome.
                    Case ReportSyurui.Corporal 'カラー
                        If ReportCommonInfo.Instance.Color Then
                            report.LayerSet("A,MNB,AC,B,F,K,M")
                        Else
                            report.LayerSet("A,MNB,AM,B,J,M")
                        End If
                    Case ReportSyurui.Mojikizeta 'モジ打ちの日
                        report.LayerSet("A,MNB,AM,B,E,L")
                    Case ReportSyurui.Cmdlp '下地
                        report.LayerSet("A,AM,B,E,I,L")
                    Case ReportSyurui.Preprint '手書きの場合

                        report.LayerSet("A,AM,B,E,H,I,L")

                    ' Handwritingday matches a case but makes no LayerSet call. Any kind not
                    ' listed also falls through without one.
                    Case ReportSyurui.Handwritingday  '手書きの日（1233号様式）

                End Select
            Else
                ' フォーム定義
                If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                    ' Every other print route opens the Direct form variants, again chosen by
                    ' HojinKojinKbn.
                    report.FormOpen("CorShzV272ShinkokushoKaniHojinDirect", False)
                Else
                    report.FormOpen("CorShzV272ShinkokushoKaniKojinDirect", False)
                End If

                ' Only two layer choices exist on this route: Cmdlp gets layer A alone, and every
                ' other kind, Handwritingday included, gets A and MNB.
                If info.ReportSyurui = ReportSyurui.Cmdlp Then
                    report.LayerSet("A")
                Else
                    report.LayerSet("A,MNB")
                End If
            End If

            'レポートの位置調整処理
            MyBase.PositionSetting(report, info)

            '各項目の設定
            SetShzV272ShinkokushoKani(report, info)
        Finally
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' 配置設定時の各項目の設定
    ''' </summary>
    ''' <param name="report"></param>
    ''' <history>
    ''' 2007/01/02 新規作成
    ''' </history>
    Private Sub SetShzV272ShinkokushoKani(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim keiriTantosha As ShzKomonsakiKeiriTantoshaData
        keiriTantosha = New ShzKomonsakiKeiriTantoshaData
        ' The accountant table may be empty; it is read only after a Count check further down.
        keiriTantosha.Merge(info.Data.Tables(keiriTantosha.M_CmmKomonsakiKeiriTantosha.TableName))

        Dim data As New Shz6ShuShinkokushoKaniData
        ' Only the declaration table is merged here. Its row 0 is read below without a check, so
        ' the caller must supply at least one declaration row.
        data.Merge(info.Data.Tables(data.T_Shz6ShuShinkokushoKani.TableName))

        Dim komonsakiInfoData As New ShzKomonsakiInfoData
        ' These two sets receive the whole DataSet rather than one table; they are used only as
        ' input to GetZeirishiShomeiData below.
        komonsakiInfoData.Merge(info.Data)

        Dim baseData As New ShzBaseData
        baseData.Merge(info.Data)

        Dim printData As ShzReportDataHolderData = Nothing
        ' printData stays Nothing when there is no customize object. Then the submission year,
        ' month and day and the personal/corporate number stay blank, and SetPrintUmu is skipped,
        ' so every flag keeps its current value. A Customize of another type makes CType throw.
        If Not info.Customize Is Nothing Then
            '印刷対象データを退避
            printData = CType(info.Customize, ShzReportDataHolderData)
            ' 印字有無設定
            SetPrintUmu(info, printData.PrintKbn)
        End If

        ' Inside the With, a leading-dot name reads the first declaration row, while
        ' m_ShzKomonsakiInfoRow supplies the client-master fallbacks.
        With data.T_Shz6ShuShinkokushoKani(0)

            ' 欄外記載事項
            If m_PrintRanKbn = True Then
                ' The upper margin notes share m_PrintRanKbn with the lower margin notes written
                ' near the end of the method.
                report.Text("R-UE-S1", .RangaiUpper1)
                report.Text("R-UE-S2", .RangaiUpper2)
            End If

            ' 提出年月日
            If Not printData Is Nothing AndAlso _
                NullReplace.NStr(printData.TeishutsuEra) <> "" Then  '元号がnullか空ではない時

                ' The era from printData is printed as given only when it is non-empty after
                ' NullReplace.NStr.
                report.Text("GG", printData.TeishutsuEra)
            Else
                '提出元号がnullか空の時にシステム日付の元号を設定する
                Dim eraName As String = (New DateUtil()).ToJapaneseEra(Date.Now).Era
                ' Otherwise the era of the current system date is printed. This happens even when
                ' printData is Nothing and the year, month and day below stay blank.
                report.Text("GG", eraName)
            End If
            If Not printData Is Nothing Then
                report.Text("YY", printData.TeishutsuYear)
                ' RSet right-aligns into two characters, so month "3" prints as " 3" and "12"
                ' stays "12". A longer value is cut to its leftmost two characters.
                report.Text("MM", RSet(printData.TeishutsuMonth, 2))
                report.Text("DD", RSet(printData.TeishutsuDay, 2))
            End If

            ' 税務署名
            If .ZeimuShochoNameKbn Then
                ' Each ...Kbn flag on the declaration row selects the value entered on the
                ' declaration. When it is False, the value comes from the client master instead.
                report.Text("ZEIMU", .ZeimuShochoName)
            Else
                report.Text("ZEIMU", m_ShzKomonsakiInfoRow.TeishutsusakiZeimushoName)
            End If

            ' 納税地
            If .NozeichiAddressKbn Then
                report.Text("NOUZEI-1", .NozeichiAddress1)
                report.Text("NOUZEI-2", .NozeichiAddress2)

            Else
                If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then '法人の処理
                    report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.Address1)
                    report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.Address2)
                Else
                    '個人の処理
                    If .NozeichiAddressInyoMotoKbn.Equals("0") Then
                        ' For an individual, NozeichiAddressInyoMotoKbn "0" takes the
                        ' representative's address and "1" takes the business address. Any other
                        ' code writes no address at all.
                        report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.DaihyoshaAddress1)
                        report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.DaihyoshaAddress2)
                    ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then
                        report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.Address1)
                        report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.Address2)
                    End If
                End If
            End If

            ' numbers is reused later for the tax accountant's phone split.
            Dim numbers() As String
            ' 納税地電話番号
            Dim tel As String = Nothing
            ' The phone follows the same source choice as the address, so tel stays Nothing when
            ' an individual's source code is neither "0" nor "1".
            If .NozeichiTelKbn Then
                tel = .NozeichiTel
            Else
                If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then '法人の処理
                    tel = m_ShzKomonsakiInfoRow.Tel1
                Else
                    '個人の処理
                    If .NozeichiAddressInyoMotoKbn.Equals("0") Then
                        tel = m_ShzKomonsakiInfoRow.DaihyoshaTel
                    ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then
                        tel = m_ShzKomonsakiInfoRow.Tel1
                    End If
                End If
            End If

            If Not String.IsNullOrEmpty(tel) Then
                numbers = Split(tel, "-")
                ' Only a number with exactly two hyphens is printed, one part per box.
                ' "03-1234-5678" splits into three parts, but "0312345678" gives one part and
                ' "03-1234" gives two, and both leave all three boxes empty.
                If numbers.Length = 3 Then
                    report.Text("TEL-1", numbers(0))
                    report.Text("TEL-2", numbers(1))
                    report.Text("TEL-3", numbers(2))
                End If
            End If

            ' (屋号)フリガナ
            If .YagoFuriganaKbn Then
                report.Text("YAGO-1", .YagoFurigana)
            Else
                If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then '法人のとき
                    ' For a corporation, the client's name reading and name fill the trade-name
                    ' fields. An individual uses the stored trade-name reading and trade name
                    ' instead.
                    report.Text("YAGO-1", m_ShzKomonsakiInfoRow.KomonsakiNameFurigana)
                Else
                    report.Text("YAGO-1", m_ShzKomonsakiInfoRow.YagoFurigana)
                End If
            End If

            ' 屋号
            If .YagoKbn Then
                report.Text("YAGO-2", .Yago)
            Else
                If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then '法人のとき
                    report.Text("YAGO-2", m_ShzKomonsakiInfoRow.KomonsakiName)
                Else
                    report.Text("YAGO-2", m_ShzKomonsakiInfoRow.Yago)
                End If

            End If

            ' 個人番号・法人番号
            If Not printData Is Nothing Then
                ' The personal/corporate number comes only from the customize data; there is no
                ' master fallback.
                report.Text("HojinKojinNumber", printData.MyNumber)
            End If

            ' 代表者(氏名)フリガナ
            If .DaihyoshaFuriganaKbn Then
                ' The representative's reading is printed whatever the print flags say, while the
                ' name below is gated by m_PrintShimeiKbn.
                report.Text("DAIHYO-FURI", .DaihyoshaFurigana)
            Else
                report.Text("DAIHYO-FURI", m_ShzKomonsakiInfoRow.DaihyoshaNameFurigana)
            End If

            ' 代表者(氏名)
            If m_PrintShimeiKbn = True Then
                If .DaihyoshaNameKbn Then
                    report.Text("DAIHYO", .DaihyoshaName)
                Else
                    report.Text("DAIHYO", m_ShzKomonsakiInfoRow.DaihyoshaName)
                End If
            End If

            ' 経理担当者(氏名)
            If m_PrintKeiriKbn = True Then
                If .KeiriTantoshaNameKbn Then
                    report.Text("KEIRI", .KeiriTantoshaName)
                ElseIf keiriTantosha.M_CmmKomonsakiKeiriTantosha.Count > 0 Then
                    ' Without an entered override, the first accountant row is used. An empty
                    ' table leaves the field unwritten.
                    report.Text("KEIRI", keiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName)
                Else
                    '経理担当者データがなければ何もしない
                End If
            End If

            ' 書簡を要する
            If m_PrintShokanKbn = True Then
                report.Text("SHOKAN", .Shokan)
            End If

            ' 要否
            If m_PrintYohiKbn = True Then
                report.Text("YOHI", .Yohi)
            End If

            ' 整理番号
            If m_PrintSeiKbn = True Then
                ' The reference number always comes from the client master; the declaration row
                ' has no override for it.
                report.Text("SEIRI-NO", m_ShzKomonsakiInfoRow.SeiriCode)
            End If

            ' 課税期間・自
            ShzReportCommon.SetReportDateEraCircle(report, "KIKAN-ZI-", .NFromKazeiKikan, True)

            ' 課税期間・至
            ShzReportCommon.SetReportDateEraCircle(report, "KIKAN-IT-", .NToKazeiKikan, True)

            ' 課税期間(自年月日～至年月日)を印字する場合のみ
            If m_PrintKazKbn Then
                '課税期間・自
                ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", .NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
                '課税期間・至
                ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", .NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
            End If

            ' 申告の種類(ヘッダのセット)
            If m_PrintShinKbn = True Then
                ' The declaration-kind name is looked up from the ShinkokushoKbn code. A code that
                ' yields an empty name leaves KBN unwritten.
                Dim kbn_shinkokushoKbn As String

                ' 申告の種類
                kbn_shinkokushoKbn = ShzCommon.ShinkokushoKbn.GetName(.ShinkokushoKbn)

                ' 申告の種類
                If String.IsNullOrEmpty(kbn_shinkokushoKbn) = False Then
                    report.Text("KBN", kbn_shinkokushoKbn)
                End If
            End If

            '中間期間
            ShzReportCommon.SetReportDateEraCircle(report, "TYUKAN-ZI-", .NFromChukanShinkokuKikan, True)
            ' Period and interim era circles are drawn on every call. Only the date text depends
            ' on m_PrintKazKbn for the period, or on the declaration kind for the interim period.
            ShzReportCommon.SetReportDateEraCircle(report, "TYUKAN-IT-", .NToChukanShinkokuKikan, True)
            ' 中間申告の場合のみ中間期間(自年月日～至年月日)を印字する
            If ShzReportCommon.CanChukanGengoOutput(.ShinkokushoKbn) = True Then
                ' Interim date text gets the taxable-period bounds when NFromKazeiKikan parses as
                ' a date, and the business-year bounds otherwise. Only the From value is tested,
                ' so NToKazeiKikan is passed as it is.
                Dim fromYmd As Object
                Dim toYmd As Object

                If IsDate(.NFromKazeiKikan) Then
                    fromYmd = .NFromKazeiKikan
                    toYmd = .NToKazeiKikan
                Else
                    fromYmd = UserContext.Komonsaki.FromJigyoNendo
                    toYmd = UserContext.Komonsaki.ToJigyoNendo
                End If
                '中間期間・自
                ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", .NFromChukanShinkokuKikan, fromYmd)
                '中間期間・至
                ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", .NToChukanShinkokuKikan, toYmd)
            End If

            '売上(収入)金額
            report.Text("SIN-1", Strings.RSetFormat(Fix(.KaniKingaku1 / 1000), "###########", 11))
            ' Amounts without scaling print in a 14-character field with no grouping separators.
            ' SIN-1 above is divided by 1000, so 12,345,678 prints 12345, right-aligned in 11
            ' characters.
            report.Text("SIN-2", Strings.RSetFormat(.KaniKingaku2, "##############", 14))
            report.Text("SIN-3", Strings.RSetFormat(.KaniKingaku3, "##############", 14))
            report.Text("SIN-4", Strings.RSetFormat(.KaniKingaku4, "##############", 14))
            report.Text("SIN-5", Strings.RSetFormat(.KaniKingaku5, "##############", 14))
            report.Text("SIN-6", Strings.RSetFormat(.KaniKingaku6, "##############", 14))
            report.Text("SIN-7", Strings.RSetFormat(.KaniKingaku7, "##############", 14))
            report.Text("SIN-8", Strings.RSetFormat(.KaniKingaku8, "##############", 14))
            ' Fields divided by 100 drop the last two digits, and Fix truncates toward zero.
            ' 123,456 prints 1234 and -1,234 prints -12, right-aligned in 12 characters.
            report.Text("SIN-9", Strings.RSetFormat(Fix(.KaniKingaku9 / 100), "############", 12))
            ' 中間申告の用紙を印字する場合のみ
            If m_PrintCyuKbn = True Then
                ' SIN-10 and SIN-21 are the only amounts behind print flags; when skipped, they
                ' receive no text at all.
                report.Text("SIN-10", Strings.RSetFormat(Fix(.KaniKingaku10 / 100), "############", 12))
            End If
            report.Text("SIN-11", Strings.RSetFormat(Fix(.KaniKingaku11 / 100), "############", 12))
            report.Text("SIN-12", Strings.RSetFormat(Fix(.KaniKingaku12 / 100), "############", 12))
            report.Text("SIN-13", Strings.RSetFormat(.KaniKingaku13, "##############", 14))
            report.Text("SIN-14", Strings.RSetFormat(Fix(.KaniKingaku14 / 100), "############", 12))
            report.Text("SIN-15", Strings.RSetFormat(.KaniKingaku15, "##############", 14))
            report.Text("SIN-16", Strings.RSetFormat(.KaniKingaku16, "##############", 14))
            report.Text("SIN-17", Strings.RSetFormat(.KaniKingaku17, "##############", 14))
            report.Text("SIN-18", Strings.RSetFormat(Fix(.KaniKingaku18 / 100), "############", 12))
            report.Text("SIN-19", Strings.RSetFormat(.KaniKingaku19, "##############", 14))
            report.Text("SIN-20", Strings.RSetFormat(Fix(.KaniKingaku20 / 100), "############", 12))
            ' 中間申告月数の割合を印字する場合のみ
            If m_PrintWariKbn = True Then
                report.Text("SIN-21", Strings.RSetFormat(Fix(.KaniKingaku21 / 100), "############", 12))
            End If
            report.Text("SIN-22", Strings.RSetFormat(Fix(.KaniKingaku22 / 100), "############", 12))
            report.Text("SIN-23", Strings.RSetFormat(Fix(.KaniKingaku23 / 100), "############", 12))
            report.Text("SIN-24", Strings.RSetFormat(.KaniKingaku24, "##############", 14))
            report.Text("SIN-25", Strings.RSetFormat(Fix(.KaniKingaku25 / 100), "############", 12))
            report.Text("SIN-26", Strings.RSetFormat(.KaniKingaku26, "##############", 14))

            'CIRCLEの印字
            report.Visible("CIRCLE-KATU(01)", .KappuKijunYuko)
            ' Each circle in a pair has its own boolean, so both, one or neither may show. Nothing
            ' here forces the two to differ.
            report.Visible("CIRCLE-KATU(02)", .KappuKijunMuko)
            report.Visible("CIRCLE-EN(01)", .NobebaraiKijunYuko)
            report.Visible("CIRCLE-EN(02)", .NobebaraiKijunMuko)
            report.Visible("CIRCLE-KOJI(01)", .KojiShinkoKijunYuko)
            report.Visible("CIRCLE-KOJI(02)", .KojiShinkoKijunMuko)
            report.Visible("CIRCLE-GENKIN(01)", .GenkinShugiYuko)
            report.Visible("CIRCLE-GENKIN(02)", .GenkinShugiMuko)
            report.Visible("CIRCLE-KISOK(01)", .TokureiYuko)
            report.Visible("CIRCLE-KISOK(02)", .TokureiMuko)

            ' Each industry amount prints with grouping separators. Its rate is split into a whole
            ' part of up to three characters and a first-decimal digit, and both parts stay blank
            ' when the amount is zero. For example, a rate of 45.6 prints "45" and "6".
            report.Text("GYOSYU-KIN(01)", Strings.RSetFormat(.KazeiUriage1Kingaku, "##,###,###,###", 14))
            If .KazeiUriage1Kingaku <> 0 Then
                report.Text("GYOSYU-WARI-1(01)", GetSeisu(.KazeiUriage1Rate, "##0", 3))
                report.Text("GYOSYU-WARI-2(01)", GetShosu(.KazeiUriage1Rate, "0"))
            End If
            report.Text("GYOSYU-KIN(02)", Strings.RSetFormat(.KazeiUriage2Kingaku, "##,###,###,###", 14))
            If .KazeiUriage2Kingaku <> 0 Then
                report.Text("GYOSYU-WARI-1(02)", GetSeisu(.KazeiUriage2Rate, "##0", 3))
                report.Text("GYOSYU-WARI-2(02)", GetShosu(.KazeiUriage2Rate, "0"))
            End If
            report.Text("GYOSYU-KIN(03)", Strings.RSetFormat(.KazeiUriage3Kingaku, "##,###,###,###", 14))
            If .KazeiUriage3Kingaku <> 0 Then
                report.Text("GYOSYU-WARI-1(03)", GetSeisu(.KazeiUriage3Rate, "##0", 3))
                report.Text("GYOSYU-WARI-2(03)", GetShosu(.KazeiUriage3Rate, "0"))
            End If
            report.Text("GYOSYU-KIN(04)", Strings.RSetFormat(.KazeiUriage4Kingaku, "##,###,###,###", 14))
            If .KazeiUriage4Kingaku <> 0 Then
                report.Text("GYOSYU-WARI-1(04)", GetSeisu(.KazeiUriage4Rate, "##0", 3))
                report.Text("GYOSYU-WARI-2(04)", GetShosu(.KazeiUriage4Rate, "0"))
            End If
            report.Text("GYOSYU-KIN(05)", Strings.RSetFormat(.KazeiUriage5Kingaku, "##,###,###,###", 14))
            If .KazeiUriage5Kingaku <> 0 Then
                report.Text("GYOSYU-WARI-1(05)", GetSeisu(.KazeiUriage5Rate, "##0", 3))
                report.Text("GYOSYU-WARI-2(05)", GetShosu(.KazeiUriage5Rate, "0"))
            End If
            report.Text("GYOSYU-KIN(06)", Strings.RSetFormat(.KazeiUriage6Kingaku, "##,###,###,###", 14))
            If .KazeiUriage6Kingaku <> 0 Then
                report.Text("GYOSYU-WARI-1(06)", GetSeisu(.KazeiUriage6Rate, "##0", 3))
                report.Text("GYOSYU-WARI-2(06)", GetShosu(.KazeiUriage6Rate, "0"))
            End If

            ''CIRCLEの印字
            report.Visible("CIRCLE-TOKUREI(01)", .TokureitekiyoYuko)
            report.Visible("CIRCLE-TOKUREI(02)", .TokureitekiyoMuko)

            ' Tax-base fields are 14 characters and tax fields 18, with grouping separators and no
            ' scaling.
            report.Text("KazeiHyojyun(1)", Strings.RSetFormat(.KazeiHyojun3PKingaku, "##,###,###,###", 14))
            report.Text("KazeiHyojyun(2)", Strings.RSetFormat(.KazeiHyojun4PKingaku, "##,###,###,###", 14))
            report.Text("KazeiHyojyun(3)", Strings.RSetFormat(.KazeiHyojun6_3PKingaku, "##,###,###,###", 14))
            report.Text("Shohizei(1)", Strings.RSetFormat(.Shohizei3PKingaku, "##,###,###,###,###", 18))
            report.Text("Shohizei(2)", Strings.RSetFormat(.Shohizei4PKingaku, "##,###,###,###,###", 18))
            report.Text("Shohizei(3)", Strings.RSetFormat(.Shohizei6_3PKingaku, "##,###,###,###,###", 18))
            report.Text("ChihoShohizei(1)", Strings.RSetFormat(.ChihoShohizei4PKingaku, "##,###,###,###,###", 18))
            report.Text("ChihoShohizei(2)", Strings.RSetFormat(.ChihoShohizei6_3PKingaku, "##,###,###,###,###", 18))

            ' Bank details are filled only when ShinkokushoKbn is neither "2" nor "4" and
            ' KaniKingaku26 is negative. With kind "1", KaniKingaku26 of -50,000 fills them, while
            ' zero or a positive value does not.
            If .ShinkokushoKbn.Equals("2") = False AndAlso .ShinkokushoKbn.Equals("4") = False _
                AndAlso 0 > .KaniKingaku26 Then

                '（い）銀行等の書き込み
                report.Text("GINKOU-P", .BankName)
                ' BankKbn "1" to "5" circles the matching option. Any other value hides all five,
                ' and the same rule applies to ShitenKbn below.
                report.Visible("CIRCLE-GINKOU(01)", .BankKbn.Equals("1"))
                report.Visible("CIRCLE-GINKOU(02)", .BankKbn.Equals("2"))
                report.Visible("CIRCLE-GINKOU(03)", .BankKbn.Equals("3"))
                report.Visible("CIRCLE-GINKOU(04)", .BankKbn.Equals("4"))
                report.Visible("CIRCLE-GINKOU(05)", .BankKbn.Equals("5"))

                '（ろ）本店・支店等の書き込み
                report.Text("HONTEN", .ShitenName)
                report.Visible("CIRCLE-HONTEN(01)", .ShitenKbn.Equals("1"))
                report.Visible("CIRCLE-HONTEN(02)", .ShitenKbn.Equals("2"))
                report.Visible("CIRCLE-HONTEN(03)", .ShitenKbn.Equals("3"))
                report.Visible("CIRCLE-HONTEN(04)", .ShitenKbn.Equals("4"))
                report.Visible("CIRCLE-HONTEN(05)", .ShitenKbn.Equals("5"))

                '（は）預金・口座番号の書き込み
                report.Text("YOKIN", .YokinName)
                report.Text("KOUZA", .KozaBango)

                '（に）ゆうちょ銀行等の書き込み
                report.Text("YUBIN-KIGO1", .YokinNo1)
                report.Text("YUBIN-KIGO2", .YokinNo2)
                report.Text("YUBIN-MEI", .YubinkyokuName)

            Else
                ' In the other case all ten circles are hidden, but the bank text fields are not
                ' written.
                report.Visible("CIRCLE-GINKOU(01)", False)
                report.Visible("CIRCLE-GINKOU(02)", False)
                report.Visible("CIRCLE-GINKOU(03)", False)
                report.Visible("CIRCLE-GINKOU(04)", False)
                report.Visible("CIRCLE-GINKOU(05)", False)

                report.Visible("CIRCLE-HONTEN(01)", False)
                report.Visible("CIRCLE-HONTEN(02)", False)
                report.Visible("CIRCLE-HONTEN(03)", False)
                report.Visible("CIRCLE-HONTEN(04)", False)
                report.Visible("CIRCLE-HONTEN(05)", False)
            End If


            ' 税理士署名押印
            Dim info_zeirishiShomei As New ShzZeirishiShomeiData
            ' The instance created on the line above is replaced at once by the returned data. The
            ' object names for the accountant's name and phone come from that data, not from
            ' constants.
            info_zeirishiShomei = ShzUICommon.GetZeirishiShomeiData(UserContext, komonsakiInfoData, baseData)

            ' 税理士署名押印（事務所）
            If m_PrintZeiJimushoKbn = True Then
                report.Text("ZH-ZeirishiJimusho", info_zeirishiShomei.JimushoName)
            End If

            ' 税理士署名押印（名前）
            If m_PrintZeiKbn = True Then
                report.Text(info_zeirishiShomei.ZeirishiNameObj, info_zeirishiShomei.ZeirishiName)
            End If

            ' 税理士署名押印（TEL）
            If m_PrintZeiTelKbn = True AndAlso Not String.IsNullOrEmpty(info_zeirishiShomei.ZeirishiTel) Then
                numbers = Split(info_zeirishiShomei.ZeirishiTel, "-")
                If numbers.Length = 3 Then
                    ' Phone boxes are named by appending 1, 2 and 3 to ZeirishiTelObj. The same
                    ' exactly-three-parts rule as for the taxpayer's phone applies.
                    report.Text(info_zeirishiShomei.ZeirishiTelObj & "1", numbers(0))
                    report.Text(info_zeirishiShomei.ZeirishiTelObj & "2", numbers(1))
                    report.Text(info_zeirishiShomei.ZeirishiTelObj & "3", numbers(2))
                End If
            End If

            '①30条の4第1項の規定
            report.Visible("CIRCLE-ZEIRI-30", m_ShzKomonsakiInfoRow.Zeirishiho30Jo)
            ' Both circles follow client-master flags and are not gated by any print flag.
            report.Visible("CIRCLE-ZEIRI-33-2", m_ShzKomonsakiInfoRow.Zeirishiho33Jo2)

            ' 欄外記載事項
            If m_PrintRanKbn = True Then
                report.Text("R-SHITA-S1", .RangaiLower1)
                report.Text("R-SHITA-S2", .RangaiLower2)
            End If

            'e-Tax用の出力の場合
            If ReportCommonInfo.Instance.Etax Then

                '口座の区分を出力
                If .ShinkokushoKbn.Equals("2") = False AndAlso .ShinkokushoKbn.Equals("4") = False _
                    AndAlso 0 > .KaniKingaku26 Then
                    ' The e-Tax value repeats the bank-detail condition above, so "1" is written
                    ' exactly when the bank block was filled.
                    report.Text("DEN-ACCOUNT-OUT-KBN", "1")
                Else
                    report.Text("DEN-ACCOUNT-OUT-KBN", "0")
                End If

            End If

        End With


    End Sub

    ''' <summary>
    ''' Settings are fetched on every call, even when printKbn is False. In that case no flag
    ''' changes and all flags keep their current values.
    ''' </summary>
    Private Sub SetPrintUmu(ByVal info As OutputInfoItem, ByVal printKbn As Boolean)
        Dim keyList As New ArrayList
        keyList.Add("ShzV272ShinK")

        ' 印字有無を取得
        Dim printSetting As PrintItemSettingResultData _
            = New FwkPrintItemSettingLogicGW().GetPrintItemSetting(UserContext, keyList)

        If printKbn = True Then
            ' SinshokuKbn is True for Corporal and Mojikizeta only, and it is passed as the third
            ' argument to every PrintUmu lookup below.
            Dim SinshokuKbn As Boolean = False
            If info.ReportSyurui = ReportSyurui.Corporal OrElse _
                info.ReportSyurui = ReportSyurui.Mojikizeta Then
                '色あり帳票、色なし帳票の場合
                SinshokuKbn = True
            End If
            ' Only these four kinds update any flag. Handwritingday and any other kind keep their
            ' current values.
            If info.ReportSyurui = ReportSyurui.Corporal OrElse _
            info.ReportSyurui = ReportSyurui.Mojikizeta OrElse _
            info.ReportSyurui = ReportSyurui.Cmdlp OrElse _
            info.ReportSyurui = ReportSyurui.Preprint Then
                'PDF以外の場合
                If ReportCommonInfo.Instance.PrintSyurui <> PrintSyurui.PDF Then
                    ' For PDF output, the margin, letter, need, reference, period, kind, interim
                    ' and ratio flags keep their current values. The representative, accountant
                    ' and tax-accountant flags below are read on every print route.
                    m_PrintRanKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                                     "RanKbn", SinshokuKbn)

                    m_PrintShokanKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                                    "ShokanKbn", SinshokuKbn)

                    m_PrintYohiKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                                  "YohiKbn", SinshokuKbn)
                    m_PrintSeiKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                              "SeiKbn", SinshokuKbn)

                    m_PrintKazKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                            "KazKbn", SinshokuKbn)

                    ' Item keys are passed as stored, and some differ from the field names:
                    ' "SinKbn" feeds m_PrintShinKbn and "SimeiKbn" feeds m_PrintShimeiKbn. A
                    ' rename must keep the stored key.
                    m_PrintShinKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                        "SinKbn", SinshokuKbn)
                    m_PrintCyuKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                        "CyuKbn", SinshokuKbn)
                    m_PrintWariKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                         "WariKbn", SinshokuKbn)
                End If

                m_PrintShimeiKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                       "SimeiKbn", SinshokuKbn)

                m_PrintKeiriKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                                    "KeiriKbn", SinshokuKbn)

                ' 税理士署名押印（事務所）
                m_PrintZeiJimushoKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                            "ZeiJimushoNameKbn", SinshokuKbn)

                ' 税理士署名押印
                m_PrintZeiKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                        "ZeiKbn", SinshokuKbn)

                ' 税理士署名押印（TEL）
                m_PrintZeiTelKbn = printSetting.PrintUmu("ShzV272ShinkokushoKaniOutputEdit", _
                            "ZeiTelKbn", SinshokuKbn)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 数値の整数部をformatStringの形式に加工した文字列を返却します
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="formatString"></param>
    ''' <returns></returns>
    ''' <history>
    ''' 2007/01/02 新規作成
    ''' </history>
    Private Function GetSeisu(ByVal value As Decimal, _
            ByVal formatString As String, ByVal length As Integer) As String

        ' Math.Truncate drops the fraction toward zero, so 45.6 gives 45 and -45.6 gives -45; the
        ' result is then right-aligned in length characters.
        Return Strings.RSetFormat(Math.Truncate(value), formatString, length)

    End Function

    ''' <summary>
    ''' 数値の小数部をformatStringの形式に加工した文字列を返却します
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="formatString"></param>
    ''' <returns></returns>
    Private Function GetShosu(ByVal value As Decimal, _
            ByVal formatString As String) As String

        Dim dcmlValue As Decimal

        ' The fraction is taken as an absolute value, so 45.6 and -45.6 both give 0.6.
        dcmlValue = Math.Abs(value - Math.Truncate(value))

        ' The fraction is scaled by 10 times the format length. With the one-character format "0",
        ' 0.6 gives 6 and 0.67 gives 6.7, which truncates to 6. The result is the first decimal
        ' digit, truncated rather than rounded.
        Return Strings.RSetFormat _
               (Math.Truncate(dcmlValue * 10 * formatString.Length), formatString, formatString.Length)

    End Function


End Class
