' Fills the simplified-taxation consumption-tax calculation form. OutputEdit reads the client
' master row and opens the corporate or individual form; when neither normal printing nor e-Tax
' applies, it opens the Direct variant instead. It then picks the visible layers by report kind,
' calls PositionSetting and then SetShz8PerShinkokushoKani, and closes the form in a Finally
' block. SetShz8PerShinkokushoKani writes the fields from the first row of the calculation table.
' When the row's override flags are off, it falls back to the client master row for names,
' addresses and phones. The print* fields are shared state that SetPrintUmu may switch off before
' any field is written, and shzKomonsakiInfoRow is only set in OutputEdit.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' ｸﾗｽ名    : 消費税及び地方消費税課税標準額に係る消費税及び地方消費税額等の計算書(簡易課税用)エディットクラス
''' 
''' 機能概要  : 消費税及び地方消費税課税標準額に係る消費税及び地方消費税額等の計算書(簡易課税用)レイアウトを設定する
''' </summary>
''' <remarks></remarks>
Public Class Shz8PerShinkokushoKaniOutputEdit
    Inherits EditBase
#Region "プロパティ"

    ''' <summary>
    ''' Per-item print switches read throughout SetShz8PerShinkokushoKani. Each starts True and only
    ''' SetPrintUmu changes them. Nothing resets them, so a False left by an earlier call on the
    ''' same instance stays in force.
    ''' </summary>
    Private printRanKbn As Boolean = True
    Private printShimeiKbn As Boolean = True
    Private printKeiriKbn As Boolean = True
    Private printShokanKbn As Boolean = True
    Private printYohiKbn As Boolean = True
    Private printSeiKbn As Boolean = True
    Private printKazKbn As Boolean = True
    Private printShinKbn As Boolean = True
    Private printCyuKbn As Boolean = True
    Private printWariKbn As Boolean = True
    Private printZeiKbn As Boolean = True
    Private printZeiTelKbn As Boolean = True

#End Region

#Region "変数"

    ''' <summary>
    ''' First client master row, set at the start of OutputEdit and read by
    ''' SetShz8PerShinkokushoKani for fallback names, addresses, phones, the filing office, the tax
    ''' accountant and the corporate/individual switch.
    ''' </summary>
    Private shzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 出力処理
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">出力情報アイテム</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' The Finally block closes the form whether filling completes or throws.
        Try

            ' Copies the client master table from the shared output data set into a typed data
            ' set. Row 0 is taken without a count check, so the table must hold at least one row
            ' or the indexer throws before any form is opened.
            Dim shzKomonsakiInfoData As New ShzKomonsakiInfoData
            shzKomonsakiInfoData.Merge(info.Data.Tables(shzKomonsakiInfoData.M_CmmKomonsakiInfo.TableName))
            shzKomonsakiInfoRow = shzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            '種類が印刷とePDFの場合
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.印刷 OrElse ReportCommonInfo.Instance.Etax Then

                '公正帳票の場合
                If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    ' HojinKojinKbn False selects the corporate (Hojin) form and True the
                    ' individual (Kojin) one. The same flag later chooses which address, phone and
                    ' name columns are printed.
                    report.FormOpen("CorShz8PerShinkokushoKaniHojin", False)
                Else
                    report.FormOpen("CorShz8PerShinkokushoKaniKojin", False)
                End If

                '再発行、e-Tax
                Select Case info.ReportSyurui
                    ' Only these four report kinds set layers; any other kind reaches
                    ' PositionSetting with no LayerSet call in this branch. For reissue the layer
                    ' list also depends on the color setting.
                    Case ReportSyurui.再発行
                        If ReportCommonInfo.Instance.Color = True Then
                            report.LayerSet("A,P05,AC,B,F,K,M")
                        Else
                            report.LayerSet("A,P05,AM,B,J,M")
                        End If
                    Case ReportSyurui.ePDFマイナンバー記載
                        report.LayerSet("A,P05,AM,B,E,L")
                    Case ReportSyurui.e_Tax_XML
                        ' For both e-Tax kinds the corporate and individual layer lists differ, so
                        ' a layer added for one client type must be checked against the other
                        ' branch too.
                        If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                            report.LayerSet("A,P05,AM,B,E,G,L")
                        Else
                            report.LayerSet("A,P05,AM,B,E,I,L")
                        End If
                    Case ReportSyurui.e_Tax_ACS
                        If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                            report.LayerSet("A,P05,AM,B,E,H,L")
                        Else
                            report.LayerSet("A,P05,AM,B,E,H,I,L")
                        End If
                End Select

            Else
                '種類が印刷とePDFでない場合（直出印刷）
                '公正帳票の場合
                If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    ' Direct printing uses separate Direct forms with one fixed layer list,
                    ' whatever the report kind or color setting.
                    report.FormOpen("CorShz8PerShinkokushoKaniHojinDirect", False)
                Else
                    report.FormOpen("CorShz8PerShinkokushoKaniKojinDirect", False)
                End If

                report.LayerSet("A,P05")

            End If

            '位置設定
            Call PositionSetting(report, info)

            '消費税及び地方消費税課税標準額に係る消費税及び地方消費税額等の計算書(簡易課税用)部品
            Call SetShz8PerShinkokushoKani(report, info)

        Finally
            ' Reportのフォームをクローズする
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' 消費税及び地方消費税課税標準額に係る消費税及び地方消費税額等の計算書(簡易課税用)部品のデータ出力
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">出力情報アイテム</param>
    ''' <remarks></remarks>
    Private Sub SetShz8PerShinkokushoKani(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        '  消費税及び地方消費税課税標準額に係る消費税及び地方消費税額等の計算書(簡易課税用)データセット取得
        ' 消費税及び地方消費税課税標準額に係る消費税及び地方消費税額等の計算書(簡易課税用)項目クラスを初期化
        Dim shzReportDataHolderData As ShzReportDataHolderData = Nothing

        ' All amounts and override flags come from row 0 of this table, which, like the client
        ' table, must not be empty.
        Dim shz8PerShinkokushoKaniData As New Shz8perShinkokushoKaniData
        shz8PerShinkokushoKaniData.Merge(info.Data.Tables(shz8PerShinkokushoKaniData.T_Shz8perShinkokushoKani.TableName))

        ' The accounting contact table may be empty; only its first row is read, and its count is
        ' checked before use.
        Dim ShzKomonsakiKeiriTantoshaData As New ShzKomonsakiKeiriTantoshaData
        ShzKomonsakiKeiriTantoshaData.Merge(info.Data.Tables(ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.TableName))

        With shz8PerShinkokushoKaniData.T_Shz8perShinkokushoKani(0)
            ' Customize, when present, must be a ShzReportDataHolderData or DirectCast throws. It
            ' supplies the filing date and the flag that lets SetPrintUmu consult the print-item
            ' settings. Without it, every print switch keeps its current value and no year, month
            ' or day is written.
            If info.Customize IsNot Nothing Then
                shzReportDataHolderData = DirectCast(info.Customize, ShzReportDataHolderData)
                Call SetPrintUmu(info, shzReportDataHolderData.PrintKbn)
            End If

            'Upper項目ｾｯﾄ
            If printRanKbn Then
                report.Text("R-UE-S1", .RangaiUpper1)
                report.Text("R-UE-S2", .RangaiUpper2)
            End If

            '提出日
            If shzReportDataHolderData IsNot Nothing AndAlso NStr(shzReportDataHolderData.TeishutsuEra) <> "" Then
                report.Text("GG", shzReportDataHolderData.TeishutsuEra)
            Else
                Dim cnvDate As New DateUtil
                Dim wajitu As String = cnvDate.ToJapaneseEra(Date.Now()).Era
                report.Text("GG", wajitu)
            End If

            If shzReportDataHolderData IsNot Nothing Then
                report.Text("YY", shzReportDataHolderData.TeishutsuYear)
                ' RSet pads the month and day on the left to two characters, so "3" prints as "
                ' 3".
                report.Text("MM", RSet(shzReportDataHolderData.TeishutsuMonth, 2))
                report.Text("DD", RSet(shzReportDataHolderData.TeishutsuDay, 2))
            End If

            '税務署
            If .ZeimuShochoNameKbn = True Then
                ' Each ...Kbn flag on the calculation row means the value was entered on this
                ' form; when it is False, the master data is used instead. The same pattern
                ' repeats for the address, phone, trade name and representative.
                report.Text("ZEIMU", .ZeimuShochoName)
            Else
                report.Text("ZEIMU", shzKomonsakiInfoRow.TeishutsusakiZeimushoName)
            End If

            '住所()
            If .NozeichiAddressKbn = True Then
                report.Text("NOUZEI-1", .NozeichiAddress1)
                report.Text("NOUZEI-2", .NozeichiAddress2)
            Else
                If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    report.Text("NOUZEI-1", shzKomonsakiInfoRow.Address1)
                    report.Text("NOUZEI-2", shzKomonsakiInfoRow.Address2)
                Else
                    '代表者住所使用区分
                    If .NozeichiAddressInyoMotoKbn.Equals("0") Then
                        ' For individuals, NozeichiAddressInyoMotoKbn picks the representative's
                        ' address ("0") or the business address ("1"). Any other value writes
                        ' nothing to NOUZEI-1 and NOUZEI-2.
                        report.Text("NOUZEI-1", shzKomonsakiInfoRow.DaihyoshaAddress1)
                        report.Text("NOUZEI-2", shzKomonsakiInfoRow.DaihyoshaAddress2)
                    ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then
                        report.Text("NOUZEI-1", shzKomonsakiInfoRow.Address1)
                        report.Text("NOUZEI-2", shzKomonsakiInfoRow.Address2)
                    End If
                End If
            End If

            '電話番号()
            Dim tel As String = ""
            ' The phone follows the same rules as the address, so an individual whose source flag
            ' is neither "0" nor "1" keeps the empty string and gets no phone.
            If .NozeichiTelKbn = True Then
                tel = .NozeichiTel
            Else
                If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    tel = shzKomonsakiInfoRow.Tel1
                Else
                    '代表者住所使用区分
                    If .NozeichiAddressInyoMotoKbn.Equals("0") Then
                        tel = shzKomonsakiInfoRow.DaihyoshaTel
                    ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then
                        tel = shzKomonsakiInfoRow.Tel1
                    End If
                End If
            End If

            If tel.Equals(String.Empty) = False Then
                ' The phone prints only when splitting on hyphens gives exactly three parts.
                ' "03-1234-5678" fills TEL-1 to TEL-3, while "0312345678" (one part) or a
                ' four-part number leaves all three blank.
                Dim strTel As String() = Split(tel, "-")
                If strTel.Length = 3 Then
                    '電話番号1~3が入っている場合
                    report.Text("TEL-1", strTel(0))
                    report.Text("TEL-2", strTel(1))
                    report.Text("TEL-3", strTel(2))
                End If
            End If

            '屋号 フリガナ
            If .YagoFuriganaKbn = True Then
                report.Text("YAGO-1", .YagoFurigana)
            Else
                ' Corporations print the client name and its reading in the trade-name fields;
                ' individuals print their trade name and its reading.
                If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    report.Text("YAGO-1", shzKomonsakiInfoRow.KomonsakiNameFurigana)
                Else
                    report.Text("YAGO-1", shzKomonsakiInfoRow.YagoFurigana)
                End If
            End If

            '屋号
            If .YagoKbn = True Then
                report.Text("YAGO-2", .Yago)
            Else
                If shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    report.Text("YAGO-2", shzKomonsakiInfoRow.KomonsakiName)
                Else
                    report.Text("YAGO-2", shzKomonsakiInfoRow.Yago)
                End If
            End If

            '代表者 フリガナ
            If .DaihyoshaFuriganaKbn = True Then
                report.Text("DAIHYO-FURI", .DaihyoshaFurigana)
            Else
                report.Text("DAIHYO-FURI", shzKomonsakiInfoRow.DaihyoshaNameFurigana)
            End If

            '代表者
            If printShimeiKbn Then
                ' The representative name is gated by printShimeiKbn, which is set from the
                ' "SimeiKbn" settings key. The reading just above prints regardless of any switch.
                If .DaihyoshaNameKbn = True Then
                    report.Text("DAIHYO", .DaihyoshaName)
                Else
                    report.Text("DAIHYO", shzKomonsakiInfoRow.DaihyoshaName)
                End If
            End If

            '経理責任者
            If printKeiriKbn Then
                If .KeiriTantoshaNameKbn = True Then
                    report.Text("KEIRI", .KeiriTantoshaName)
                Else
                    ' Only the first accounting contact is printed; an empty table leaves KEIRI
                    ' blank.
                    If ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count > 0 Then
                        report.Text("KEIRI", ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Item(0).KeiriTantoshaName)
                    End If
                End If
            End If

            '署内送付
            report.Visible("CIRCLE-SOUHU", Not .ShinkokushoSofuKbn)

            ' Shokan, Yohi and SeiriCode are each written only while their switch is on, and only
            ' SetPrintUmu can turn those switches off.
            If printShokanKbn Then
                report.Text("SHOKAN", .Shokan)
            End If

            '予備
            If printYohiKbn Then
                report.Text("YOHI", .Yohi)
            End If

            '整理番号
            If printSeiKbn Then
                report.Text("SEIRI-NO", shzKomonsakiInfoRow.SeiriCode)
            End If

            '課税期間
            If printKazKbn Then
                ' SetReportDateText receives the field prefix, the period date from the row and
                ' the client's fiscal-year bound from UserContext as a second date.
                ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", .NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
                ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", .NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
            End If

            '申告区分
            If printShinKbn Then
                ' An empty name from ShinkokushoKbn.GetName leaves KBN untouched.
                Dim sinkyokuName As String = ShzCommon.ShinkokushoKbn.GetName(.ShinkokushoKbn)
                If sinkyokuName.Equals(String.Empty) = False Then
                    report.Text("KBN", sinkyokuName)
                End If
            End If

            '中間申告課税期間
            Dim Zi As Object
            Dim It As Object
            ' Interim-period dates are written only for filing kinds that CanChukanGengoOutput
            ' accepts. The companion dates Zi and It come from the taxable period when its start
            ' is a date, else from the fiscal year. Only the start is tested, so a valid start
            ' with an invalid end still passes the row's end.
            If ShzReportCommon.CanChukanGengoOutput(.ShinkokushoKbn) Then
                ' 課税期間
                If IsDate(.NFromKazeiKikan) Then
                    Zi = .NFromKazeiKikan
                    It = .NToKazeiKikan
                Else
                    Zi = UserContext.Komonsaki.FromJigyoNendo
                    It = UserContext.Komonsaki.ToJigyoNendo
                End If

                ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", .NFromChukanShinkokuKikan, Zi)
                ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", .NToChukanShinkokuKikan, It)
            End If

            '課税標準額に対する消費税額
            report.Text("SIN-1", Strings.RSetFormat(Fix(.KaniKingaku1 / 1000), "###########", 11))
            ' SIN-1 just above is written in thousands; Fix truncates toward zero, so 1,234,567
            ' becomes 1234 and -1,500 becomes -1. SIN-2 to SIN-8 are written unscaled with a
            ' 14-character pattern.
            report.Text("SIN-2", Strings.RSetFormat(.KaniKingaku2, "##############", 14))
            report.Text("SIN-3", Strings.RSetFormat(.KaniKingaku3, "##############", 14))
            report.Text("SIN-4", Strings.RSetFormat(.KaniKingaku4, "##############", 14))
            report.Text("SIN-5", Strings.RSetFormat(.KaniKingaku5, "##############", 14))
            report.Text("SIN-6", Strings.RSetFormat(.KaniKingaku6, "##############", 14))
            report.Text("SIN-7", Strings.RSetFormat(.KaniKingaku7, "##############", 14))
            report.Text("SIN-8", Strings.RSetFormat(.KaniKingaku8, "##############", 14))
            ' Amounts divided by 100 lose their last two digits with truncation toward zero, so
            ' 123,456 becomes 1234, and they use a 12-character pattern. Unscaled amounts use 14
            ' characters, so keep the divisor and width paired when editing a line.
            report.Text("SIN-9", Strings.RSetFormat(Fix(.KaniKingaku9 / 100), "############", 12))

            '貸し倒れに係る消費税額の控除額
            If printCyuKbn Then
                ' SIN-10 and SIN-21 are the only amount cells with print switches (printCyuKbn and
                ' printWariKbn); every other SIN cell always prints.
                report.Text("SIN-10", Strings.RSetFormat(Fix(.KaniKingaku10 / 100), "############", 12))
            End If

            report.Text("SIN-11", Strings.RSetFormat(Fix(.KaniKingaku11 / 100), "############", 12))
            report.Text("SIN-12", Strings.RSetFormat(Fix(.KaniKingaku12 / 100), "############", 12))
            report.Text("SIN-13", Strings.RSetFormat(.KaniKingaku13, "##############", 14))

            '返還等対価に係る税額
            report.Text("SIN-14", Strings.RSetFormat(Fix(.KaniKingaku14 / 100), "############", 12))

            report.Text("SIN-15", Strings.RSetFormat(.KaniKingaku15, "##############", 14))
            report.Text("SIN-16", Strings.RSetFormat(.KaniKingaku16, "##############", 14))
            report.Text("SIN-17", Strings.RSetFormat(.KaniKingaku17, "##############", 14))
            report.Text("SIN-18", Strings.RSetFormat(Fix(.KaniKingaku18 / 100), "############", 12))
            report.Text("SIN-19", Strings.RSetFormat(.KaniKingaku19, "##############", 14))

            report.Text("SIN-20", Strings.RSetFormat(Fix(.KaniKingaku20 / 100), "############", 12))
            If printWariKbn Then
                report.Text("SIN-21", Strings.RSetFormat(Fix(.KaniKingaku21 / 100), "############", 12))
            End If
            report.Text("SIN-22", Strings.RSetFormat(Fix(.KaniKingaku22 / 100), "############", 12))
            report.Text("SIN-23", Strings.RSetFormat(Fix(.KaniKingaku23 / 100), "############", 12))
            report.Text("SIN-24", Strings.RSetFormat(.KaniKingaku24, "##############", 14))
            report.Text("SIN-25", Strings.RSetFormat(Fix(.KaniKingaku25 / 100), "############", 12))
            report.Text("SIN-26", Strings.RSetFormat(.KaniKingaku26, "##############", 14))

            '合算（特例）届出に係る特例の適用区分
            report.Visible("CIRCLE-KATU(01)", .KappuKijunYuko)
            ' Each special-rule item has two circles driven by separate Yuko and Muko columns. The
            ' code does not make them exclusive, so both, one or neither may show.
            report.Visible("CIRCLE-KATU(02)", .KappuKijunMuko)
            report.Visible("CIRCLE-EN(01)", .NobebaraiKijunYuko)
            report.Visible("CIRCLE-EN(02)", .NobebaraiKijunMuko)
            report.Visible("CIRCLE-KOJI(01)", .KojiShinkoKijunYuko)
            report.Visible("CIRCLE-KOJI(02)", .KojiShinkoKijunMuko)
            report.Visible("CIRCLE-GENKIN(01)", .GenkinShugiYuko)
            report.Visible("CIRCLE-GENKIN(02)", .GenkinShugiMuko)
            report.Visible("CIRCLE-KISOK(01)", .TokureiYuko)
            report.Visible("CIRCLE-KISOK(02)", .TokureiMuko)

            '事業の種類ごとに課税売上高（税抜）の合計額の割合の計算に関する事項等
            report.Text("GYOSYU-KIN(01)", Strings.RSetFormat(.KazeiUriage1Kingaku, "##,###,###,###", 14))
            ' Ratio cells are filled only for nonzero sales, so a business type with no sales
            ' shows its amount but no ratio. The ratio is split into an integer part by GetSeisu
            ' and one decimal digit by GetShosu, so 45.67 prints as 45 and 6.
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

            report.Text("GYOSYU-KEI", Strings.RSetFormat(.KazeiUriagekei, "##,###,###,###", 14))

            '「課税売上高（税抜）」 に計上されていない事業所得を 行う事業等がある場合の課税売上割合の特例の適用
            report.Visible("CIRCLE-TOKUREI(01)", .TokureitekiyoYuko)
            report.Visible("CIRCLE-TOKUREI(02)", .TokureitekiyoMuko)

            'この申告書により納付すべき消費税額及び地方消費税額
            'この課税期間中の課税標準額(1)3（％）譌ｧ蜉謎ｼ（127
            report.Text("KazeiHyojyun(1)", Strings.RSetFormat(.KazeiHyojun3PKingaku, "##,###,###,###", 14))
            'この課税期間中の課税標準額(2)4（％）譌ｧ蜉謎ｼ（127
            report.Text("KazeiHyojyun(2)", Strings.RSetFormat(.KazeiHyojun4PKingaku, "##,###,###,###", 14))
            'この課税期間中の課税標準額(3)6.3（％）譌ｧ蜉謎ｼ（127
            report.Text("KazeiHyojyun(3)", Strings.RSetFormat(.KazeiHyojun6_3PKingaku, "##,###,###,###", 14))
            '消費税額(1)3（％）譌ｧ蜉謎ｼ（151
            report.Text("Shohizei(1)", Strings.RSetFormat(.Shohizei3PKingaku, "##,###,###,###,###", 18))
            '消費税額(2)4（％）譌ｧ蜉謎ｼ（151
            report.Text("Shohizei(2)", Strings.RSetFormat(.Shohizei4PKingaku, "##,###,###,###,###", 18))
            '消費税額(3)6.3（％）譌ｧ蜉謎ｼ（151
            report.Text("Shohizei(3)", Strings.RSetFormat(.Shohizei6_3PKingaku, "##,###,###,###,###", 18))
            ' 地方消費税額(1)1（％）　（(1)+(2)）
            report.Text("ChihoShohizei(1)", Strings.RSetFormat(.ChihoShohizei4PKingaku, "##,###,###,###,###", 18))
            ' 地方消費税額(2)1.7（％）　（(3)+(6)+(9)）
            report.Text("ChihoShohizei(2)", Strings.RSetFormat(.ChihoShohizei6_3PKingaku, "##,###,###,###,###", 18))


            ' Bank details print only when the filing kind is neither "2" nor "4" and
            ' KaniKingaku26 is negative. Otherwise every bank and branch circle is hidden and no
            ' bank text is written. The same test sets DEN-ACCOUNT-OUT-KBN near the end, so the
            ' two must change together.
            If .ShinkokushoKbn.Equals("2") OrElse _
                .ShinkokushoKbn.Equals("4") OrElse _
                (0 <= .KaniKingaku26) Then
                '銀行等 
                '種類
                report.Visible("CIRCLE-GINKOU(01)", False)
                report.Visible("CIRCLE-GINKOU(02)", False)
                report.Visible("CIRCLE-GINKOU(03)", False)
                report.Visible("CIRCLE-GINKOU(04)", False)
                report.Visible("CIRCLE-GINKOU(05)", False)
                '本店等
                report.Visible("CIRCLE-HONTEN(01)", False)
                report.Visible("CIRCLE-HONTEN(02)", False)
                report.Visible("CIRCLE-HONTEN(03)", False)
                report.Visible("CIRCLE-HONTEN(04)", False)
                report.Visible("CIRCLE-HONTEN(05)", False)
            Else
                '銀行等 
                '種類
                report.Text("GINKOU-P", .BankName)
                ' One circle shows when BankKbn is "1" to "5", and any other value hides all five.
                ' ShitenKbn drives the branch circles the same way.
                report.Visible("CIRCLE-GINKOU(01)", .BankKbn.Equals("1"))
                report.Visible("CIRCLE-GINKOU(02)", .BankKbn.Equals("2"))
                report.Visible("CIRCLE-GINKOU(03)", .BankKbn.Equals("3"))
                report.Visible("CIRCLE-GINKOU(04)", .BankKbn.Equals("4"))
                report.Visible("CIRCLE-GINKOU(05)", .BankKbn.Equals("5"))
                '本店等
                report.Text("HONTEN", .ShitenName)
                report.Visible("CIRCLE-HONTEN(01)", .ShitenKbn.Equals("1"))
                report.Visible("CIRCLE-HONTEN(02)", .ShitenKbn.Equals("2"))
                report.Visible("CIRCLE-HONTEN(03)", .ShitenKbn.Equals("3"))
                report.Visible("CIRCLE-HONTEN(04)", .ShitenKbn.Equals("4"))
                report.Visible("CIRCLE-HONTEN(05)", .ShitenKbn.Equals("5"))
                ' 預金の種別
                report.Text("YOKIN", .YokinName)
                ' 口座番号
                report.Text("KOUZA", .KozaBango)
                ' 郵便局名等
                report.Text("YUBIN-KIGO1", .YokinNo1)
                report.Text("YUBIN-KIGO2", .YokinNo2)
                ' 郵便局名等
                report.Text("YUBIN-MEI", .YubinkyokuName)
            End If

            ' 税理士名
            If printZeiKbn Then
                ' Shift_JIS counts full-width characters as two bytes. Names up to 20 bytes, such
                ' as 10 full-width characters, go to ZEIRISHI-MEI and longer ones to
                ' ZeirishimeiLong; only one of the two is filled.
                If Encoding.GetEncoding("Shift_JIS").GetByteCount(shzKomonsakiInfoRow.KanyoZeirishi) < 21 Then
                    report.Text("ZEIRISHI-MEI", shzKomonsakiInfoRow.KanyoZeirishi)
                Else
                    report.Text("ZeirishimeiLong", shzKomonsakiInfoRow.KanyoZeirishi)
                End If
            End If

            ' 税理士電話番号
            If printZeiTelKbn Then
                If Not shzKomonsakiInfoRow.KanyoZeirishiTel.Equals(String.Empty) Then
                    ' Same three-part hyphen rule as the taxpayer phone above.
                    Dim strTel As String() = Split(shzKomonsakiInfoRow.KanyoZeirishiTel, "-")
                    If strTel.Length = 3 Then
                        '電話番号1~3が入っている場合
                        report.Text("Z-TEL1", strTel(0))
                        report.Text("Z-TEL2", strTel(1))
                        report.Text("Z-TEL3", strTel(2))
                    End If
                End If
            End If

            ' 署名欄：税理士法第30条（税理士の書面添付）－あり
            report.Visible("CIRCLE-ZEIRI-30", shzKomonsakiInfoRow.Zeirishiho30Jo)
            ' 署名欄：税理士法第33条の2
            report.Visible("CIRCLE-ZEIRI-33-2", shzKomonsakiInfoRow.Zeirishiho33Jo2)

            ' The lower margin shares printRanKbn with the upper margin, so both are switched
            ' together.
            If printRanKbn Then
                '下部余白
                report.Text("R-SHITA-S1", .RangaiLower1)
                report.Text("R-SHITA-S2", .RangaiLower2)
            End If

            '税額一部入力
            If ReportCommonInfo.Instance.Etax Then
                '申告書番号 と 連番(口座番号)が存在するとき
                If .ShinkokushoKbn.Equals("2") OrElse _
                    .ShinkokushoKbn.Equals("4") OrElse _
                    (0 <= .KaniKingaku26) Then
                    ' On e-Tax output this writes "0" when the bank block above was suppressed and
                    ' "1" when it was printed.
                    report.Text("DEN-ACCOUNT-OUT-KBN", "0")
                Else
                    report.Text("DEN-ACCOUNT-OUT-KBN", "1")
                End If
            End If

        End With
    End Sub

    ''' <summary>
    ''' 印刷判断処理
    ''' </summary>
    ''' <param name="info">出力情報アイテム</param>
    ''' <remarks></remarks>
    Private Sub SetPrintUmu(ByVal info As OutputInfoItem, ByVal printKbn As Boolean)

        ' Single settings id sent to the print-item service. The item keys below are looked up
        ' under the class name and must match the stored names exactly; for example, "SinKbn"
        ' feeds printShinKbn and "SimeiKbn" feeds printShimeiKbn.
        Dim printId As New ArrayList From {
            "Shz8PerShinK"
        }

        ' The settings are fetched on every call, even when printKbn is False and none of them are
        ' used.
        Dim printItemResult As PrintItemSettingResultData = New FwkPrintItemSettingLogicGW().GetPrintItemSetting(UserContext, printId)

        If printKbn = True Then
            Dim kariSyutoku As Boolean = False

            ' kariSyutoku is True only for reissue and for ePDF with My Number, and it is passed
            ' to every PrintUmu lookup.
            If info.ReportSyurui = ReportSyurui.再発行 OrElse _
                info.ReportSyurui = ReportSyurui.ePDFマイナンバー記載 Then
                kariSyutoku = True
            End If

            ' Only these four report kinds apply settings; for any other kind, or when printKbn is
            ' False, every switch keeps its value.
            If info.ReportSyurui = ReportSyurui.再発行 OrElse _
               info.ReportSyurui = ReportSyurui.ePDFマイナンバー記載 OrElse _
                info.ReportSyurui = ReportSyurui.e_Tax_XML OrElse _
                info.ReportSyurui = ReportSyurui.e_Tax_ACS Then

                ' RanKbn through WariKbn are read only when the print kind is not 印刷. SimeiKbn,
                ' KeiriKbn, ZeiKbn and ZeiTelKbn are read for every print kind.
                If ReportCommonInfo.Instance.PrintSyurui <> PrintSyurui.印刷 Then
                    printRanKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "RanKbn", kariSyutoku)
                    printShokanKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "ShokanKbn", kariSyutoku)
                    printYohiKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "YohiKbn", kariSyutoku)
                    printSeiKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "SeiKbn", kariSyutoku)
                    printKazKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "KazKbn", kariSyutoku)
                    printShinKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "SinKbn", kariSyutoku)
                    printCyuKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "CyuKbn", kariSyutoku)
                    printWariKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "WariKbn", kariSyutoku)

                End If
                printShimeiKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "SimeiKbn", kariSyutoku)
                printKeiriKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "KeiriKbn", kariSyutoku)
                printZeiKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "ZeiKbn", kariSyutoku)
                printZeiTelKbn = printItemResult.PrintUmu("Shz8PerShinkokushoKaniOutputEdit", "ZeiTelKbn", kariSyutoku)


            End If
        End If

    End Sub

    ''' <summary>
    ''' Integer part of a ratio. Decimal.Truncate drops the fraction toward zero, so 45.67 gives 45
    ''' and -12.3 gives -12, before RSetFormat applies the pattern and width.
    ''' </summary>
    Private Function GetSeisu(ByVal value As Decimal, ByVal formatString As String, ByVal length As Integer) As String
        Return RSetFormat(Decimal.Truncate(value), formatString, length)
    End Function

    ''' <summary>
    ''' First decimal digit of a ratio. The absolute fractional part is multiplied by 10 times the
    ''' pattern length and truncated. With the pattern "0" used here, 45.67 gives 0.67 × 10 = 6.7,
    ''' so 6 prints, and -12.34 gives 3, leaving the sign to the integer part.
    ''' </summary>
    Private Function GetShosu(ByVal value As Decimal, ByVal formatString As String) As String
        Dim seisu = Decimal.Truncate(value)
        Dim shosu = Math.Abs(value - seisu)

        Return RSetFormat(Decimal.Truncate(shosu * 10 * formatString.Length), formatString, formatString.Length)
    End Function

#End Region

End Class
