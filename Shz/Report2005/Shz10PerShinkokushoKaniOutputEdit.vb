' Fills one simplified-taxation return form on a report engine, taking its content from three
' tables in OutputInfoItem.Data: the client master row, the base settings row and the return row.
' OutputEdit chooses and opens a form template from those rows and sets the layers for the report
' kind. It then calls PositionSetting and SetShz10PerShinkokushoKani, and closes the form in a
' Finally block. SetShz10PerShinkokushoKani writes each field. It prints the return row's own
' value when its matching Kbn flag is set, and falls back to the client master row otherwise.
' SetPrintUmu can first switch off groups of fields through the m_Print flags, using stored
' print-item settings.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerShinkokushoKaniData
Imports Jalnorex.Ixvorio.Shz.UI2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Holds two kinds of state shared between its methods. The first is the client master row, which
''' OutputEdit captures and SetShz10PerShinkokushoKani reads throughout. The second is the m_Print
''' flags, which start as True and are lowered only by SetPrintUmu. Nothing here resets the flags,
''' so a value set during one call stays on the instance for any later call.
''' </summary>
Public Class Shz10PerShinkokushoKaniOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' ソバン印字区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintRanKbn As Boolean = True

    ''' <summary>
    ''' 名称印字区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintShimeiKbn As Boolean = True

    ''' <summary>
    ''' 所管区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintShokanKbn As Boolean = True

    ''' <summary>
    ''' 要否区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintYohiKbn As Boolean = True

    ''' <summary>
    ''' 整理番号
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintSeiKbn As Boolean = True


    ''' <summary>
    ''' 期間区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintKazKbn As Boolean = True

    ''' <summary>
    ''' 種類区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintShinKbn As Boolean = True

    ''' <summary>
    ''' 中間申告区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintCyuKbn As Boolean = True

    ''' <summary>
    ''' 事業税割
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintWariKbn As Boolean = True

    ''' <summary>
    ''' 税理士印
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintZeiKbn As Boolean = True

    ''' <summary>
    ''' 税理士TEL
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintZeiTelKbn As Boolean = True

    ''' <summary>
    ''' 税理士事務所
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintZeiJimushoKbn As Boolean = True

    ''' <summary>
    ''' 小門Row
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShzKomonsakiInfoRow As Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

    ''' <summary>
    ''' 令和２年様式改正の様式
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Reiwa2Kaisei As String = "0"

    ''' <summary>
    ''' 令和４年様式改正の様式
    ''' </summary>
    '''<remarks></remarks>
    Private Const Reiwa4Kaisei As String = "1"

    ''' <summary>
    '''  各様式の出力処理です
    ''' </summary>
    ''' <param name="report">使用するFormEditorクラス</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Builds the whole page: it reads the client master, base settings and return rows, opens
        ' one template chosen from them, sets the layers, positions the form and fills it. The
        ' Try/Finally makes FormClose run even when a step throws, for example when a table has no
        ' rows and index 0 fails.
        Try
            '小門情報の取得
            Dim komonsakiData As New ShzKomonsakiInfoData
            ' Merge copies the named table from the incoming DataSet into a new typed set; only
            ' row 0 is read, here and in the fill method.
            komonsakiData.Merge(info.Data.Tables(komonsakiData.M_CmmKomonsakiInfo.TableName))
            ' Kept in a field because SetShz10PerShinkokushoKani reads it for every fallback
            ' value, so that method depends on OutputEdit having run first.
            m_ShzKomonsakiInfoRow = komonsakiData.M_CmmKomonsakiInfo(0)

            '税理士の設定の取得
            Dim shzbaseData = New ShzBaseData
            ' ShinkokushoYoshikiKbn from this table picks the template family in the image branch
            ' and later drives the transfer, account and e-Tax refund marks.
            shzbaseData.Merge(info.Data.Tables("T_ShzBase"))

            Dim data As New Shz10PerShinkokushoKaniData
            data.Merge(info.Data.Tables(data.T_Shz10PerShinkokushoKani.TableName))
            ' ShinkokushoYoshiki2Kbn on this row chooses the layout: "0" (Reiwa2Kaisei) picks the
            ' first template pair listed in each branch, and any other value picks the VR050 pair.
            Dim row = data.T_Shz10PerShinkokushoKani(0)

            ' Image printing and e-Tax output use the Cor templates with full layer sets, while
            ' every other output uses the Direct templates. In both branches HojinKojinKbn False
            ' selects the Hojin form and True selects the Kojin form.
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.CorImage OrElse ReportCommonInfo.Instance.Etax Then


                '申告書の種類区分が４の場合
                If shzbaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                    '2020年様式改正
                    If Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                        ' Base kind "4" opens one template pair whatever ShinkokushoYoshiki2Kbn
                        ' holds.
                        report.FormOpen("CorShz10PerShinkokushoKaniHojin", False)
                    Else
                        report.FormOpen("CorShz10PerShinkokushoKaniKojin", False)
                    End If
                ElseIf (shzbaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5")) Then
                    '様式改正フラグが平成29年以前なら
                    If row.ShinkokushoYoshiki2Kbn = Reiwa2Kaisei Then
                        ' Base kind "5" with Yoshiki2 "0" opens the VR030 pair. Base kinds other
                        ' than "4" and "5" match neither condition, so no template is opened in
                        ' this branch.
                        If Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                            report.FormOpen("CorShzVR030ShinkokushoKaniHojin", False)
                        Else
                            report.FormOpen("CorShzVR030ShinkokushoKaniKojin", False)
                        End If
                    ElseIf Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                        ' Base kind "5" with any Yoshiki2 other than "0" opens the VR050 pair, the
                        ' same family the Direct branch below uses.
                        report.FormOpen("CorShzVR050ShinkokushoKaniHojin", False)
                    Else
                        report.FormOpen("CorShzVR050ShinkokushoKaniKojin", False)
                    End If
                End If

                '、共通レイヤーのセット
                Select Case info.ReportSyurui
                    ' Layer strings are passed to LayerSet unchanged and each report kind has its
                    ' own list; report kinds not named here get no LayerSet call.
                    Case ReportSyurui.InsatsuSyudanCorColor
                        ' The colour setting is global, read from ReportCommonInfo, so the same
                        ' report kind yields different layers depending on it.
                        If ReportCommonInfo.Instance.Color Then
                            report.LayerSet("A,MNB,AC,B,F,K,M")
                        Else
                            report.LayerSet("A,MNB,AM,B,J,M")
                        End If
                    Case ReportSyurui.InsatsuSyudanCorKai1
                        'イメージ印刷の解１
                        report.LayerSet("A,MNB,AM,B,E,L")
                    Case ReportSyurui.InsatsuSyudanCorKai2
                        'イメージ印刷の解２
                        report.LayerSet("A,AM,B,E,I,L")
                    Case ReportSyurui.InsatsuSyudanCorKai3
                        'イメージ印刷の解３
                        report.LayerSet("A,AM,B,E,H,I,L")
                End Select

            Else
                '各様式を開く （申告書部分のみ)
                '55,69,80様式
                '申告書の種類区分が４か５の場合
                '様式改正フラグが平成29年以前なら
                If row.ShinkokushoYoshiki2Kbn = Reiwa2Kaisei Then
                    ' The Direct branch ignores the base kind and decides only on
                    ' ShinkokushoYoshiki2Kbn and HojinKojinKbn. For example, Yoshiki2 "1" with
                    ' HojinKojinKbn True opens CorShzVR050ShinkokushoKaniKojinDirect.
                    If Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                        report.FormOpen("CorShz10PerShinkokushoKaniHojinDirect", False)
                    Else
                        report.FormOpen("CorShz10PerShinkokushoKaniKojinDirect", False)
                    End If
                ElseIf Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                    report.FormOpen("CorShzVR050ShinkokushoKaniHojinDirect", False)
                Else
                    report.FormOpen("CorShzVR050ShinkokushoKaniKojinDirect", False)
                End If

                '共通レイヤーのセット
                If info.ReportSyurui = ReportSyurui.CorImageOutputKai2 Then
                    '解２はCorで表示される部分の金額のみ
                    report.LayerSet("A")
                Else
                    ' Only CorImageOutputKai2 gets the single layer A; every other report kind in
                    ' this branch also shows MNB.
                    report.LayerSet("A,MNB")
                End If

            End If

            ' Called once the template and layers are set and before any field is filled.
            MyBase.PositionSetting(report, info)

            ' Reads the same DataSet again, plus info.Customize, and writes the fields of the
            ' opened form.
            Me.SetShz10PerShinkokushoKani(report, info)

        Finally
            ' FormClose is called whether or not filling succeeded.
            report.FormClose()
        End Try

    End Sub


    ''' <summary>
    ''' 　帳票の内容を設定する.
    ''' </summary>
    ''' <param name="report">使用するFormEditorクラス</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Private Sub SetShz10PerShinkokushoKani(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Fills the form field by field, printing the return row's value when its Kbn flag is set
        ' and the client master row's value otherwise. HojinKojinKbn separately chooses between
        ' company and individual fields. Blocks guarded by an m_Print flag are skipped entirely
        ' when SetPrintUmu lowered that flag.
        Dim data As New Shz10PerShinkokushoKaniData
        data.Merge(info.Data.Tables(data.T_Shz10PerShinkokushoKani.TableName))

        '小門
        Dim komonsakiData As New ShzKomonsakiInfoData
        ' Unlike OutputEdit, the client and base data are merged from the whole DataSet; only
        ' their first rows are read below.
        komonsakiData.Merge(info.Data)

        '税理士
        Dim shzbase As New ShzBaseData
        shzbase.Merge(info.Data)

        '印刷内容を行う場合
        Dim customizeData As ShzReportDataHolderData
        ' Without customize data, the print flags keep their current values and the submission
        ' year, month, day and My Number stay blank. The era still falls back to the current one.
        If info.Customize IsNot Nothing Then
            customizeData = DirectCast(info.Customize, ShzReportDataHolderData)
            ' Must run before any guarded block below, because it overwrites the m_Print flags
            ' those blocks test.
            SetPrintUmu(info, customizeData.PrintKbn)
        End If

        Dim row = data.T_Shz10PerShinkokushoKani(0)

        ' Upper margin texts; the lower pair is written near the end under the same flag.
        If m_PrintRanKbn Then
            'ソバン
            report.Text("R-UE-S1", row.RangaiUpper1)       'ソバン１
            report.Text("R-UE-S2", row.RangaiUpper2)       'ソバン２
        End If

        'コロナ
        report.Visible("CORONA", row.CoronaKbn)

        '提出年月日
        If (customizeData IsNot Nothing) AndAlso (NStr(customizeData.TeishutsuEra) <> "") Then
            ' An era chosen on screen wins; a missing or empty value falls through to the current
            ' era.
            report.Text("GG", customizeData.TeishutsuEra)            '元号
        Else
            '画面で入力されていない場合は現在の元号をセットする
            Dim dtcTeishutsu As Date = DateTime.Now
            ' The era comes from today's date on the machine producing the report, not from any
            ' date on the return.
            Dim DateUtil As New DateUtil
            Dim edt = DateUtil.ToJapaneseEra(dtcTeishutsu)
            report.Text("GG", edt.Era)               '元号
        End If
        ' Year, month and day come only from customize data. RSet pads month and day on the left
        ' to two characters, so 3 becomes " 3".
        If (customizeData IsNot Nothing) Then
            report.Text("YY", customizeData.TeishutsuYear)          '年
            report.Text("MM", RSet(customizeData.TeishutsuMonth, 2))         '月
            report.Text("DD", RSet(customizeData.TeishutsuDay, 2))          '日
        End If

        ' The return row's tax office name is used when ZeimuShochoNameKbn is set; otherwise the
        ' submission tax office on the client master row is printed.
        If row.ZeimuShochoNameKbn Then
            '税務署名
            report.Text("ZEIMU", row.ZeimuShochoName)             '税務署名
        Else
            report.Text("ZEIMU", m_ShzKomonsakiInfoRow.TeishutsusakiZeimushoName)
        End If

        ' The return row's address is used when NozeichiAddressKbn is set. Otherwise a company
        ' (HojinKojinKbn False) prints the client address. An individual prints the
        ' representative's address for source "0" or the client address for source "1".
        If row.NozeichiAddressKbn Then
            '納税地（所在地）
            report.Text("NOUZEI-1", row.NozeichiAddress1)   '納税地（住所１）
            report.Text("NOUZEI-2", row.NozeichiAddress2)   '納税地（住所２）
        Else
            If Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.Address1)        '住所1
                report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.Address2)        '住所2
            Else
                ' For any source code other than "0" or "1", neither address line is written.
                If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.DaihyoshaAddress1)     '住所1
                    report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.DaihyoshaAddress2)     '住所2
                ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.Address1)     '住所1
                    report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.Address2)     '住所2
                End If
            End If
        End If


        ' Chosen by the same rules as the address above. If the source code is neither "0" nor
        ' "1", the variable stays Nothing and the check below skips it.
        Dim nozeiTel As String
        If row.NozeichiTelKbn Then
            '納税地（TEL)
            nozeiTel = row.NozeichiTel
        Else
            If Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                nozeiTel = m_ShzKomonsakiInfoRow.Tel1               'TEL1
            Else
                If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    nozeiTel = m_ShzKomonsakiInfoRow.DaihyoshaTel     '住所1
                ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    nozeiTel = m_ShzKomonsakiInfoRow.Tel1         'TEL1
                End If
            End If
        End If

        ' Printed only when splitting on hyphens gives exactly three parts. "03-1234-5678" fills
        ' TEL-1 to TEL-3, while "0312345678" or a four-part number leaves all three blank.
        If Not String.IsNullOrEmpty(nozeiTel) Then
            Dim tel() As String = Split(nozeiTel, "-")
            If tel.Length = 3 Then
                report.Text("TEL-1", tel(0))                'TEL1   
                report.Text("TEL-2", tel(1))                'TEL2   
                report.Text("TEL-3", tel(2))                'TEL3   
            End If

        End If

        ' Without an override on the return row, a company prints the client furigana and an
        ' individual prints the trade-name furigana.
        If row.YagoFuriganaKbn Then
            '会社名フリガナ
            report.Text("YAGO-1", row.YagoFurigana)         '会社名フリガナ
        Else
            If Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                report.Text("YAGO-1", m_ShzKomonsakiInfoRow.KomonsakiNameFurigana)         '会社名フリガナ
            Else
                report.Text("YAGO-1", m_ShzKomonsakiInfoRow.YagoFurigana)         '会社名フリガナ
            End If
        End If

        ' The name follows the same choice: KomonsakiName for a company, Yago for an individual.
        If row.YagoKbn Then
            '会社名
            report.Text("YAGO-2", row.Yago)                 '会社名
        Else
            If Not m_ShzKomonsakiInfoRow.HojinKojinKbn Then
                report.Text("YAGO-2", m_ShzKomonsakiInfoRow.KomonsakiName)                 '会社名
            Else
                report.Text("YAGO-2", m_ShzKomonsakiInfoRow.Yago)                 '会社名
            End If
        End If


        ' The corporate or personal number is taken only from customize data; no data row is read
        ' for it.
        If customizeData IsNot Nothing Then
            report.Text("HojinKojinNumber", customizeData.MyNumber)          '法人個人番号
        End If

        '代表者フリガナ
        If row.DaihyoshaFuriganaKbn Then
            ' The representative reading is printed regardless of m_PrintShimeiKbn; only the
            ' representative name below is guarded by that flag.
            report.Text("DAIHYO-FURI", row.DaihyoshaFurigana)      '代表者フリガナ
        Else
            report.Text("DAIHYO-FURI", m_ShzKomonsakiInfoRow.DaihyoshaNameFurigana)
        End If

        If m_PrintShimeiKbn Then

            If row.DaihyoshaNameKbn Then
                '代表者
                report.Text("DAIHYO", row.DaihyoshaName)        '代表者
            Else
                report.Text("DAIHYO", m_ShzKomonsakiInfoRow.DaihyoshaName)
            End If
        End If

        '振替継続ありの場合丸を表示
        report.Visible("CIRCLE-Furikae",
                       (shzbase.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") _
                        AndAlso row.ShinkokushoYoshiki2Kbn = "1" _
                        AndAlso komonsakiData.M_CmmKomonsakiInfo(0).HojinKojinKbn AndAlso row.FurikaeKeizokuKbn))


        If m_PrintShokanKbn Then
            '所管
            report.Text("SHOKAN", row.Shokan)       '所管
        End If

        If m_PrintYohiKbn Then
            '要否
            report.Text("YOHI", row.Yohi)          '要否
        End If

        ' The reference number always comes from the client master row; this block reads no
        ' return-row value.
        If m_PrintSeiKbn Then
            '整理番号
            report.Text("SEIRI-NO", m_ShzKomonsakiInfoRow.SeiriCode)    '整理番号
        End If

        '課税期間
        Call ShzReportCommon.SetReportDateEraCircle(report,
                                                    "KIKAN-ZI-", row.NFromKazeiKikan, True)

        ' The era circle above is drawn regardless of this flag. Only the start and end date texts
        ' depend on it, each passed with the client's fiscal-year date from UserContext.
        If m_PrintKazKbn Then
            Call ShzReportCommon.SetReportDateText(report,
                                        "KIKAN-ZI-", row.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)

            Call ShzReportCommon.SetReportDateText(report,
                                        "KIKAN-IT-", row.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
        End If

        '申告種類の区分
        If m_PrintShinKbn Then
            ' GetName maps the return's kind code to its display text; an empty result leaves KBN
            ' blank.
            Dim shinKbn = ShzCommon.ShinkokushoKbn.GetName(row.ShinkokushoKbn)
            If Not String.IsNullOrEmpty(shinKbn) Then
                '種類
                report.Text("KBN", shinKbn)        '種類
            End If
        End If

        '中間申告期間
        Call ShzReportCommon.SetReportDateEraCircle(report, "TYUKAN-ZI-", row.NFromChukanShinkokuKikan, True)

        ' Interim-period text is written only for return kinds that CanChukanGengoOutput accepts,
        ' while the era circle above is drawn for every kind.
        If ShzReportCommon.CanChukanGengoOutput(row.ShinkokushoKbn) Then

            '課税期間はnull想定
            Dim nFrom, nTo As Object
            ' When the taxable period is not a valid date, the client's fiscal year from
            ' UserContext is passed as the reference range with the interim dates.
            If IsDate(row.NFromKazeiKikan) Then
                nFrom = row.NFromKazeiKikan
                nTo = row.NToKazeiKikan
            Else
                nFrom = UserContext.Komonsaki.FromJigyoNendo
                nTo = UserContext.Komonsaki.ToJigyoNendo
            End If

            Call ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", row.NFromChukanShinkokuKikan, nFrom)
            Call ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", row.NToChukanShinkokuKikan, nTo)
        End If


        '単年度の区分が‘1’の場合のみ課税標準額計算欄を入力する。

        Dim sinChar As String

        ' Fix divides toward zero, so amount 1 loses everything below thousands before being
        ' formatted into 11 positions. For example, 1,234,567 becomes 1234 and -1,500 becomes -1.
        sinChar = RSetFormat(Fix(row.KaniKingaku1 / 1000), "###########", 11)

        report.Text("SIN-1", sinChar)              '課税標準額１


        ' Amounts 2 to 8 print whole, in 14 positions with no reduction.
        sinChar = RSetFormat(row.KaniKingaku2, "##############", 14)
        report.Text("SIN-2", sinChar)              '課税標準額２

        sinChar = RSetFormat(row.KaniKingaku3, "##############", 14)
        report.Text("SIN-3", sinChar)              '課税標準額３

        sinChar = RSetFormat(row.KaniKingaku4, "##############", 14)
        report.Text("SIN-4", sinChar)              '課税標準額４

        sinChar = RSetFormat(row.KaniKingaku5, "##############", 14)
        report.Text("SIN-5", sinChar)              '課税標準額５

        sinChar = RSetFormat(row.KaniKingaku6, "##############", 14)
        report.Text("SIN-6", sinChar)              '課税標準額６

        sinChar = RSetFormat(row.KaniKingaku7, "##############", 14)
        report.Text("SIN-7", sinChar)              '課税標準額７

        sinChar = RSetFormat(row.KaniKingaku8, "##############", 14)
        report.Text("SIN-8", sinChar)              '課税標準額８

        ' Amount 9 drops its last two digits before formatting into 12 positions, so 12,345
        ' becomes 123.
        sinChar = RSetFormat(Fix(row.KaniKingaku9 / 100), "############", 12)
        report.Text("SIN-9", sinChar)              '課税標準額９

        If m_PrintCyuKbn Then

            ' Amount 10 is written only when m_PrintCyuKbn is set; with the flag off the field
            ' stays empty.
            sinChar = RSetFormat(Fix(row.KaniKingaku10 / 100), "############", 12)
            report.Text("SIN-10", sinChar)             '課税標準額１０
        End If

        sinChar = RSetFormat(Fix(row.KaniKingaku11 / 100), "############", 12)
        report.Text("SIN-11", sinChar)             '課税標準額１１

        'オーバーフロー防止処理
        sinChar = RSetFormat(Fix(row.KaniKingaku12 / 100), "############", 12)
        report.Text("SIN-12", sinChar)             '課税標準額１２

        ' Amounts 13, 15 to 17, 19, 24 and 26 print whole in 14 positions. Amounts 11, 12, 14, 18,
        ' 20 to 23 and 25 are divided by 100 and printed in 12 positions.
        sinChar = RSetFormat(row.KaniKingaku13, "##############", 14)
        report.Text("SIN-13", sinChar)             '課税標準額１３

        sinChar = RSetFormat(Fix(row.KaniKingaku14 / 100), "############", 12)
        report.Text("SIN-14", sinChar)             '課税標準額１４

        sinChar = RSetFormat(row.KaniKingaku15, "##############", 14)
        report.Text("SIN-15", sinChar)             '課税標準額１５

        sinChar = RSetFormat(row.KaniKingaku16, "##############", 14)
        report.Text("SIN-16", sinChar)             '課税標準額１６

        sinChar = RSetFormat(row.KaniKingaku17, "##############", 14)
        report.Text("SIN-17", sinChar)             '課税標準額１７

        '課税標準額１８
        sinChar = RSetFormat(Fix(row.KaniKingaku18 / 100), "############", 12)
        report.Text("SIN-18", sinChar)

        sinChar = RSetFormat(row.KaniKingaku19, "##############", 14)
        report.Text("SIN-19", sinChar)                   '課税標準額１９

        'オーバーフロー防止処理
        sinChar = RSetFormat(Fix(row.KaniKingaku20 / 100), "############", 12)
        report.Text("SIN-20", sinChar)                   '課税標準額２０

        ' Amount 21 depends on m_PrintWariKbn in the same way amount 10 depends on m_PrintCyuKbn.
        If m_PrintWariKbn Then
            'オーバーフロー防止処理
            sinChar = RSetFormat(Fix(row.KaniKingaku21 / 100), "############", 12)
            report.Text("SIN-21", sinChar)             '課税標準額２１
        End If

        'オーバーフロー防止処理
        sinChar = RSetFormat(Fix(row.KaniKingaku22 / 100), "############", 12)
        report.Text("SIN-22", sinChar)             '課税標準額２２

        'オーバーフロー防止処理
        sinChar = RSetFormat(Fix(row.KaniKingaku23 / 100), "############", 12)
        report.Text("SIN-23", sinChar)             '課税標準額２３

        sinChar = RSetFormat(row.KaniKingaku24, "##############", 14)
        report.Text("SIN-24", sinChar)             '課税標準額２４

        'オーバーフロー防止処理
        sinChar = RSetFormat(Fix(row.KaniKingaku25 / 100), "############", 12)
        report.Text("SIN-25", sinChar)             '課税標準額２５

        ' Amount 26 is read again later: a negative value is what enables the account block and
        ' the e-Tax account flag.
        sinChar = RSetFormat(row.KaniKingaku26, "##############", 14)
        report.Text("SIN-26", sinChar)             '課税標準額２６

        ' Each method has a pair of circles driven by two independent booleans, so both, one or
        ' neither may appear depending on the row.
        report.Visible("CIRCLE-KATU(01)", row.KappuKijunYuko)  '勝
        report.Visible("CIRCLE-KATU(02)", row.KappuKijunMuko)  '勝

        report.Visible("CIRCLE-EN(01)", row.NobebaraiKijunYuko)   '延
        report.Visible("CIRCLE-EN(02)", row.NobebaraiKijunMuko)   '延

        report.Visible("CIRCLE-KOJI(01)", row.KojiShinkoKijunYuko)   '工
        report.Visible("CIRCLE-KOJI(02)", row.KojiShinkoKijunMuko)   '工

        report.Visible("CIRCLE-GENKIN(01)", row.GenkinShugiYuko)  '現
        report.Visible("CIRCLE-GENKIN(02)", row.GenkinShugiMuko)  '現

        report.Visible("CIRCLE-KISOK(01)", row.TokureiYuko)   '軽
        report.Visible("CIRCLE-KISOK(02)", row.TokureiMuko)   '軽


        '課税売上高者金額
        sinChar = RSetFormat(row.KazeiUriage1Kingaku, "##,###,###,###", 14)
        ' Each of the six business lines prints its sales amount with thousands separators in 14
        ' positions. Its ratio is printed only when the amount is non-zero, so a zero amount
        ' leaves both ratio fields empty.
        report.Text("GYOSYU-KIN(01)", sinChar)
        If row.KazeiUriage1Kingaku <> 0 Then
            ' The ratio is split into an integer part and one decimal digit; for example, 45.67
            ' gives "45" and "6".
            Dim Seisu As String = GetSeisu(row.KazeiUriage1Rate, "##0", 3)       '整数部分
            report.Text("GYOSYU-WARI-1(01)", Seisu)
            Dim shosu As String = GetShosu(row.KazeiUriage1Rate, "0")            '少数部分
            report.Text("GYOSYU-WARI-2(01)", shosu)
        End If

        sinChar = RSetFormat(row.KazeiUriage2Kingaku, "##,###,###,###", 14)
        report.Text("GYOSYU-KIN(02)", sinChar)
        If row.KazeiUriage2Kingaku <> 0 Then
            Dim Seisu As String = GetSeisu(row.KazeiUriage2Rate, "##0", 3)       '整数部分
            report.Text("GYOSYU-WARI-1(02)", Seisu)
            Dim shosu As String = GetShosu(row.KazeiUriage2Rate, "0")            '少数部分
            report.Text("GYOSYU-WARI-2(02)", shosu)
        End If

        sinChar = RSetFormat(row.KazeiUriage3Kingaku, "##,###,###,###", 14)
        report.Text("GYOSYU-KIN(03)", sinChar)
        If row.KazeiUriage3Kingaku <> 0 Then
            Dim Seisu As String = GetSeisu(row.KazeiUriage3Rate, "##0", 3)       '整数部分
            report.Text("GYOSYU-WARI-1(03)", Seisu)
            Dim shosu As String = GetShosu(row.KazeiUriage3Rate, "0")            '少数部分
            report.Text("GYOSYU-WARI-2(03)", shosu)
        End If

        sinChar = RSetFormat(row.KazeiUriage4Kingaku, "##,###,###,###", 14)
        report.Text("GYOSYU-KIN(04)", sinChar)
        If row.KazeiUriage4Kingaku <> 0 Then
            Dim Seisu As String = GetSeisu(row.KazeiUriage4Rate, "##0", 3)       '整数部分
            report.Text("GYOSYU-WARI-1(04)", Seisu)
            Dim shosu As String = GetShosu(row.KazeiUriage4Rate, "0")            '少数部分
            report.Text("GYOSYU-WARI-2(04)", shosu)
        End If

        sinChar = RSetFormat(row.KazeiUriage5Kingaku, "##,###,###,###", 14)
        report.Text("GYOSYU-KIN(05)", sinChar)
        If row.KazeiUriage5Kingaku <> 0 Then
            Dim Seisu As String = GetSeisu(row.KazeiUriage5Rate, "##0", 3)       '整数部分
            report.Text("GYOSYU-WARI-1(05)", Seisu)
            Dim Shosu As String = GetShosu(row.KazeiUriage5Rate, "0")            '少数部分
            report.Text("GYOSYU-WARI-2(05)", Shosu)
        End If

        sinChar = RSetFormat(row.KazeiUriage6Kingaku, "##,###,###,###", 14)
        report.Text("GYOSYU-KIN(06)", sinChar)

        If row.KazeiUriage6Kingaku <> 0 Then
            Dim Seisu As String = GetSeisu(row.KazeiUriage6Rate, "##0", 3)       '整数部分
            report.Text("GYOSYU-WARI-1(06)", Seisu)
            Dim shosu As String = GetShosu(row.KazeiUriage6Rate, "0")            '少数部分
            report.Text("GYOSYU-WARI-2(06)", shosu)
        End If

        ' Like the method circles, the two special-rule circles are set independently from two
        ' booleans.
        report.Visible("CIRCLE-TOKUREI(01)", row.TokureitekiyoYuko)   '有
        report.Visible("CIRCLE-TOKUREI(02)", row.TokureitekiyoMuko)   '無

        '受取人預金種別
        If Not shzbase.T_ShzBase(0).ShinkokushoYoshikiKbn = "5" _
        OrElse Not row.ShinkokushoYoshiki2Kbn = "1" OrElse Not komonsakiData.M_CmmKomonsakiInfo(0).HojinKojinKbn _
        OrElse Not row.KozaDoiKbn Then
            ' Reached whenever the account-agreement circle drawn below does not appear. That
            ' circle needs base kind "5", Yoshiki2 "1", HojinKojinKbn True and KozaDoiKbn set, the
            ' same first three conditions as the transfer circle above. Here, account details
            ' print only when the return kind is neither "2" nor "4" and amount 26 is below zero.
            If Not row.ShinkokushoKbn.Equals("2") _
            AndAlso Not row.ShinkokushoKbn.Equals("4") _
                AndAlso 0 > row.KaniKingaku26 Then

                '銀行区分
                report.Text("GINKOU-P", row.BankName)    '銀行名
                ' Exactly one bank circle shows for BankKbn "1" to "5"; any other code shows none.
                report.Visible("CIRCLE-GINKOU(01)", row.BankKbn.Equals("1"))  '銀行
                report.Visible("CIRCLE-GINKOU(02)", row.BankKbn.Equals("2"))  '銀行 
                report.Visible("CIRCLE-GINKOU(03)", row.BankKbn.Equals("3"))  '銀行 
                report.Visible("CIRCLE-GINKOU(04)", row.BankKbn.Equals("4"))  '銀行 
                report.Visible("CIRCLE-GINKOU(05)", row.BankKbn.Equals("5"))  '銀行

                '支店区分
                report.Text("HONTEN", row.ShitenName)  'イメージで支店名は本店と読み替える
                ' Branch circles follow the same rule using ShitenKbn.
                report.Visible("CIRCLE-HONTEN(01)", row.ShitenKbn.Equals("1"))  '本店
                report.Visible("CIRCLE-HONTEN(02)", row.ShitenKbn.Equals("2"))  '支店 
                report.Visible("CIRCLE-HONTEN(03)", row.ShitenKbn.Equals("3"))  '出張所
                report.Visible("CIRCLE-HONTEN(04)", row.ShitenKbn.Equals("4"))  '本所
                report.Visible("CIRCLE-HONTEN(05)", row.ShitenKbn.Equals("5"))  '支所

                report.Text("YOKIN", row.YokinName)             '預金
                report.Text("KOUZA", row.KozaBango)             '口座

                report.Text("YUBIN-KIGO1", row.YokinNo1)             '預金記号1
                report.Text("YUBIN-KIGO2", row.YokinNo2)             '預金記号2

                report.Text("YUBIN-MEI", row.YubinkyokuName)          '預金者（郵便局）

            Else
                ' Both fallback paths hide every circle explicitly, while the name and number
                ' texts are simply not written.
                report.Visible("CIRCLE-GINKOU(01)", False)  '銀行売掛区分なし
                report.Visible("CIRCLE-GINKOU(02)", False)  '銀行
                report.Visible("CIRCLE-GINKOU(03)", False)  '銀行 
                report.Visible("CIRCLE-GINKOU(04)", False)  '銀行 
                report.Visible("CIRCLE-GINKOU(05)", False)  '銀行

                report.Visible("CIRCLE-HONTEN(01)", False)  '本店
                report.Visible("CIRCLE-HONTEN(02)", False)  '支店 
                report.Visible("CIRCLE-HONTEN(03)", False)  '出張所
                report.Visible("CIRCLE-HONTEN(04)", False)  '本所
                report.Visible("CIRCLE-HONTEN(05)", False)  '支所
            End If
        Else
            report.Visible("CIRCLE-GINKOU(01)", False)  '銀行売掛区分なし
            report.Visible("CIRCLE-GINKOU(02)", False)  '銀行
            report.Visible("CIRCLE-GINKOU(03)", False)  '銀行 
            report.Visible("CIRCLE-GINKOU(04)", False)  '銀行 
            report.Visible("CIRCLE-GINKOU(05)", False)  '銀行

            report.Visible("CIRCLE-HONTEN(01)", False)  '本店
            report.Visible("CIRCLE-HONTEN(02)", False)  '支店 
            report.Visible("CIRCLE-HONTEN(03)", False)  '出張所
            report.Visible("CIRCLE-HONTEN(04)", False)  '本所
            report.Visible("CIRCLE-HONTEN(05)", False)  '支所 
        End If

        '新設
        report.Visible("CIRCLE-Kokin",
                       (shzbase.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") _
                        AndAlso row.ShinkokushoYoshiki2Kbn = "1" _
                        AndAlso komonsakiData.M_CmmKomonsakiInfo(0).HojinKojinKbn AndAlso row.KozaDoiKbn))

        ' The new instance is replaced at once by the object GetZeirishiShomeiData builds from the
        ' user context and the client and base data. That object also supplies the field names
        ' written to below.
        Dim zeirishiRow As ShzZeirishiShomeiData = New ShzZeirishiShomeiData
        zeirishiRow = ShzUICommon.GetZeirishiShomeiData(UserContext, komonsakiData, shzbase)

        If m_PrintZeiJimushoKbn Then
            '税理士事務所
            report.Text("ZH-ZeirishiJimusho", zeirishiRow.JimushoName)
        End If

        ' The target field name comes from ZeirishiNameObj on the returned object rather than from
        ' a fixed name.
        If m_PrintZeiKbn Then
            '税理士
            report.Text(zeirishiRow.ZeirishiNameObj, zeirishiRow.ZeirishiName)
        End If

        If m_PrintZeiTelKbn Then
            If Not String.IsNullOrEmpty(zeirishiRow.ZeirishiTel) Then
                Dim tel() As String = Split(zeirishiRow.ZeirishiTel, "-")
                ' The same three-part rule as the tax address phone applies; the field names are
                ' ZeirishiTelObj with 1, 2 and 3 appended.
                If tel.Length = 3 Then
                    '税理士TEL1
                    report.Text(zeirishiRow.ZeirishiTelObj & "1", tel(0))
                    '税理士TEL2
                    report.Text(zeirishiRow.ZeirishiTelObj & "2", tel(1))
                    '税理士TEL3
                    report.Text(zeirishiRow.ZeirishiTelObj & "3", tel(2))
                End If
            End If

        End If

        Dim zeirishiho30Jo As Boolean

        ' The return row's value is used when Zeirishiho30JoKbn is set, otherwise the client
        ' master's value; the 33-2 circle below follows the same rule.
        If row.Zeirishiho30JoKbn Then
            '申告区分報告書
            zeirishiho30Jo = row.Zeirishiho30Jo
        Else
            zeirishiho30Jo = m_ShzKomonsakiInfoRow.Zeirishiho30Jo
        End If

        report.Visible("CIRCLE-ZEIRI-30", zeirishiho30Jo)    '税理士法30条

        Dim zeirishiho33Jo2 As Boolean
        If row.Zeirishiho33Jo2Kbn Then
            '申告区分報告書
            zeirishiho33Jo2 = row.Zeirishiho33Jo2
        Else
            zeirishiho33Jo2 = m_ShzKomonsakiInfoRow.Zeirishiho33Jo2
        End If


        report.Visible("CIRCLE-ZEIRI-33-2", zeirishiho33Jo2)    '税理士法33条の2


        ' The lower margin texts share m_PrintRanKbn with the upper pair.
        If m_PrintRanKbn Then
            report.Text("R-SHITA-S1", row.RangaiLower1)       'ソバン１
            report.Text("R-SHITA-S2", row.RangaiLower2)       'ソバン２
        End If

        ' For e-Tax the account output flag is "1" only when the return kind is neither "2" nor
        ' "4" and amount 26 is negative. This is the same test that gates the printed account
        ' block, but without the agreement condition.
        If ReportCommonInfo.Instance.Etax Then
            '口座の出力区分 e-tax
            '受取人預金種別
            If row.ShinkokushoKbn.Equals("2") _
            OrElse row.ShinkokushoKbn.Equals("4") _
            OrElse 0 <= row.KaniKingaku26 Then
                '出力しない
                report.Text("DEN-ACCOUNT-OUT-KBN", "0")
            Else
                '出力する
                report.Text("DEN-ACCOUNT-OUT-KBN", "1")
            End If


        End If


        ' The KanpukinKbn check mark needs e-Tax, base kind "5", Yoshiki2 "1" and TsuchiKiboKbn;
        ' otherwise the field is left unwritten.
        If ReportCommonInfo.Instance.Etax Then
            If shzbase.T_ShzBase(0).ShinkokushoYoshikiKbn = "5" _
            AndAlso row.ShinkokushoYoshiki2Kbn = "1" AndAlso row.TsuchiKiboKbn Then
                report.Text("KanpukinKbn", "レ")         '還付金を口座振込の方法で受取りを希望する。
            End If
        End If

        ' Clears only this local reference; the typed data set built in this method is not
        ' touched.
        row = Nothing

    End Sub

    ''' <summary>
    ''' 印字区分を設定する.
    ''' デフォルト(印刷項目設定テーブルにレコードがない場合)と比較して、印刷区分を設定する.
    ''' </summary>
    ''' <param name="info">OutputInfoItem</param>
    ''' <param name="printKbn">印刷内容を指定する場合にTrue</param>
    ''' <remarks></remarks>
    Private Sub SetPrintUmu(ByVal info As OutputInfoItem, ByVal printKbn As Boolean)
        ' Loads the stored print-item settings for the single key in this list. When printKbn is
        ' True, it replaces the m_Print flags with those settings; when printKbn is False, the
        ' settings are still fetched but no flag changes.
        Dim list As ArrayList
        list = New ArrayList
        list.Add("Shz10PerShinkokushoK")

        Dim printMngUtil As New FwkPrintItemSettingLogicGW
        Dim settingData As PrintItemSettingResultData
        settingData = printMngUtil.GetPrintItemSetting(MyBase.UserContext, list)

        If printKbn Then
            ' True only for CorImage and CorImageOutputKai2; the same value is passed to every
            ' PrintUmu lookup below.
            Dim zeichuoFlag As Boolean = False
            ' チェック
            If info.ReportSyurui = ReportSyurui.CorImage OrElse info.ReportSyurui = ReportSyurui.CorImageOutputKai2 Then
                zeichuoFlag = True
            End If

            ' Flags change only for these four report kinds; any other kind keeps the current
            ' values, True by default.
            If info.ReportSyurui = ReportSyurui.CorImage _
                OrElse info.ReportSyurui = ReportSyurui.CorImageOutputKai2 _
                 OrElse info.ReportSyurui = ReportSyurui.CorImageOutput _
                  OrElse info.ReportSyurui = ReportSyurui.DirectImageOutput Then

                ' When the global print kind is CorImage, the eight margin and header flags are
                ' left untouched and only the name and tax-accountant flags below are reloaded.
                If ReportCommonInfo.Instance.PrintSyurui <> PrintSyurui.CorImage Then
                    ' Item keys are literal strings matched against the stored settings; SinKbn
                    ' and SimeiKbn are spelled differently from the fields they set.
                    m_PrintRanKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "RanKbn", zeichuoFlag)         'ソバン印字区分
                    m_PrintShokanKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "ShokanKbn", zeichuoFlag)   '所管区分
                    m_PrintYohiKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "YohiKbn", zeichuoFlag)       '要否区分
                    m_PrintSeiKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "SeiKbn", zeichuoFlag)         '整理番号
                    m_PrintKazKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "KazKbn", zeichuoFlag)         '期間区分
                    m_PrintShinKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "SinKbn", zeichuoFlag)        '種類区分
                    m_PrintCyuKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "CyuKbn", zeichuoFlag)         '中間申告区分
                    m_PrintWariKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "WariKbn", zeichuoFlag)       '事業税割
                End If

                m_PrintShimeiKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "SimeiKbn", zeichuoFlag)            '名称区分
                m_PrintZeiJimushoKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "ZeiJimushoNameKbn", zeichuoFlag)  '税理士事務所区分
                m_PrintZeiKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "ZeiKbn", zeichuoFlag)            '税理士区分
                m_PrintZeiTelKbn = settingData.PrintUmu("Shz10PerShinkokushoKaniOutputEdit", "ZeiTelKbn", zeichuoFlag)      '税理士電番号区分
            End If

        End If

    End Sub

    ''' <summary>
    ''' 整数部分を書式付きで取得する.
    ''' </summary>
    ''' <param name="value">値</param>
    ''' <param name="formatString">書式</param>
    ''' <param name="length">桁数</param>
    ''' <returns>整数部分の文字列</returns>
    ''' <remarks></remarks>
    Private Function GetSeisu(ByVal value As Decimal, ByVal formatString As String, ByVal length As Integer) As String
        ' Decimal.Truncate drops the fraction toward zero before formatting, so 45.67 gives 45 and
        ' -2.5 gives -2.
        Return RSetFormat(Decimal.Truncate(value), formatString, length)
    End Function

    ''' <summary>
    ''' 小数部分を書式付きで取得する.
    ''' </summary>
    ''' <param name="value">値</param>
    ''' <param name="formatString">書式</param>
    ''' <returns>小数部分の文字列</returns>
    ''' <remarks></remarks>
    Private Function GetShosu(ByVal value As Decimal, ByVal formatString As String) As String
        ' The fraction is taken as an absolute value, so a negative rate still yields a
        ' non-negative digit; for example, -2.5 gives 0.5.
        Dim fraction As Decimal = Math.Abs(value - Decimal.Truncate(value))
        ' The fraction is multiplied by 10 times the format length and truncated. With the
        ' one-character format "0" used here, 0.67 gives 6.
        Return RSetFormat(Decimal.Truncate(fraction * 10 * formatString.Length), formatString, formatString.Length)
    End Function

End Class
