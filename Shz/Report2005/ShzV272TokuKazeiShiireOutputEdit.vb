' Fills a consumption-tax schedule print form from rows of the print data set. OutputEdit first
' stores the client-info row in a field. It then opens one of four forms, chosen by the print
' kind, the Etax flag and that row's HojinKojinKbn, and selects layers and positions. Next it
' calls EditDataSet, and it closes the form in a Finally block. EditDataSet writes the address,
' phone, names, periods and amounts, and for most fields it chooses between an override on the
' return row and the client-info row. When preview data is attached, SetPrintUmu first reloads the
' print-on/off flags from the stored print-item settings, and EditDataSet checks those flags as it
' writes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 特別課税仕入一般用ＶＲ印刷
''' </summary>
Public Class ShzV272TokuKazeiShiireOutputEdit
    Inherits EditBase

    '課税期間条件を印字するかどうか
    Dim printKazKbn As Boolean = True
    '整理番号を印字するかどうか
    Dim printSeiKbn As Boolean = True
    '申告の種類を印字するかどうか
    Dim printShinKbn As Boolean = True
    '申告者氏名を印字するかどうか
    Dim printShimeiKbn As Boolean = True
    ''' <summary>
    ''' Client-info row shared by the two editing methods: OutputEdit assigns it from the first row
    ''' of M_CmmKomonsakiInfo and EditDataSet reads it, so EditDataSet must run after that
    ''' assignment.
    ''' </summary>
    Dim shzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

    ''' <summary>
    ''' 編集
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit( _
        ByVal report As EngineBase, _
        ByVal info As OutputInfoItem _
        )
        ' The whole edit sits in the Try so that FormClose in Finally runs whether the edit
        ' finishes or throws.
        Try

            Dim komonsakiInfoData As New ShzKomonsakiInfoData
            ' Merging the M_CmmKomonsakiInfo table into a typed data set gives typed access to its
            ' columns; only the first row is used, so Item(0) requires the table to hold at least
            ' one row.
            komonsakiInfoData.Merge( _
                info.Data.Tables("M_CmmKomonsakiInfo"))
            shzKomonsakiInfoRow = _
                komonsakiInfoData.M_CmmKomonsakiInfo.Item(0)

            ' Color-declaration printing or e-filing uses the layered forms picked below; every
            ' other print kind uses a Direct form with layer A only.
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.ShinkokuIro OrElse _
                ReportCommonInfo.Instance.Etax Then
                ' HojinKojinKbn False opens the Hojin form and True opens the Kojin form; the same
                ' flag also changes the layer lists below and the name and address sources in
                ' EditDataSet.
                If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                    report.FormOpen("CorShzV272TokuKazeiShiireHojin", False)
                Else
                    report.FormOpen("CorShzV272TokuKazeiShiireKojin", False)
                End If

                ' Layer lists depend on the report kind; a kind not listed here leaves the layers
                ' of the opened form unset.
                Select Case info.ReportSyurui
                    Case ReportSyurui.DouhyouShinkokushoIro
                        ' Only the DouhyouShinkokushoIro kind looks at the global Color flag,
                        ' which swaps two of its five layers.
                        If ReportCommonInfo.Instance.Color Then
                            report.LayerSet("A,AC,B,G,I")
                        Else
                            report.LayerSet("A,AM,B,F,I")
                        End If

                    Case ReportSyurui.JyusinnienkinHitugiIro
                        report.LayerSet("A,AM,B,H")

                    ' Color uses layer C for Hojin and E for Kojin; Mono uses D for both and adds
                    ' E for Kojin.
                    Case ReportSyurui.Color
                        If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                            report.LayerSet("A,AM,B,C,H")
                        Else
                            report.LayerSet("A,AM,B,E,H")
                        End If

                    Case ReportSyurui.Mono
                        If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                            report.LayerSet("A,AM,B,D,H")
                        Else
                            report.LayerSet("A,AM,B,E,D,H")
                        End If
                End Select
            Else
                If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                    report.FormOpen("CorShzV272TokuKazeiShiireHojinDirect", False)
                Else
                    report.FormOpen("CorShzV272TokuKazeiShiireKojinDirect", False)
                End If

                report.LayerSet("A")
            End If

            '座標設定
            PositionSetting(report, info)

            ' EditDataSet relies on shzKomonsakiInfoRow having been set at the top of this method.
            EditDataSet(report, info)

        Finally
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet( _
        ByVal report As EngineBase, _
        ByVal info As OutputInfoItem _
        )
        ' Divisor for the fields printed in thousands (Kingaku(1) and the three Uchi-Gokei
        ' totals); Fix truncates toward zero, so 1,234,567 prints as 1234 and -1,500 as -1.
        Const UNIT_THOUSANDS As Decimal = 1000

        Dim shinkokushoIppanData As New ShzV272ShinkokushoIppanData
        ' Only the first row of each merged table is used, so Item(0) needs each table to hold at
        ' least one row.
        shinkokushoIppanData.Merge( _
            info.Data.Tables("T_ShzV272ShinkokushoIppan"))
        Dim shzV272ShinkokushoIppanRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = shinkokushoIppanData.T_ShzV272ShinkokushoIppan.Item(0)

        Dim tokuKazeiShiireData As New ShzV272TokuKazeiShiireData
        tokuKazeiShiireData.Merge( _
            info.Data.Tables("T_ShzV272TokuKazeiShiire"))
        Dim row As ShzV272TokuKazeiShiireData.T_ShzV272TokuKazeiShiireRow = tokuKazeiShiireData.T_ShzV272TokuKazeiShiire.Item(0)

        'プレビュー中の場合、印刷データからプレビューの情報を設定する
        If Not info.Customize Is Nothing Then
            ' Customize must hold a ShzReportDataHolderData here or DirectCast throws; its
            ' PrintKbn decides whether SetPrintUmu reloads the print flags.
            Dim reportData As ShzReportDataHolderData = DirectCast(info.Customize, ShzReportDataHolderData)
            ' Without Customize, the print flags keep their current values; they start True and
            ' only SetPrintUmu changes them, so a value set by an earlier call on the same
            ' instance carries over.
            SetPrintUmu(info, reportData.PrintKbn)
        End If

        '----------------------------------------
        ' 納税地
        '----------------------------------------
        If shzV272ShinkokushoIppanRow.NozeichiAddressKbn Then
            ' NozeichiAddressKbn True prints the address entered on the return row; otherwise the
            ' client-info row supplies it.
            report.Text("NOUZEI-1", shzV272ShinkokushoIppanRow.NozeichiAddress1)
            report.Text("NOUZEI-2", shzV272ShinkokushoIppanRow.NozeichiAddress2)
        Else
            If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                report.Text("NOUZEI-1", shzKomonsakiInfoRow.Address1)
                report.Text("NOUZEI-2", shzKomonsakiInfoRow.Address2)
            Else
                ' For Kojin, NozeichiAddressInyoMotoKbn picks the source: "0" uses the
                ' representative's address and "1" the main address, while any other value leaves
                ' NOUZEI-1 and NOUZEI-2 unwritten.
                If shzV272ShinkokushoIppanRow.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    '代表者
                    report.Text("NOUZEI-1", shzKomonsakiInfoRow.DaihyoshaAddress1)
                    report.Text("NOUZEI-2", shzKomonsakiInfoRow.DaihyoshaAddress2)
                ElseIf shzV272ShinkokushoIppanRow.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    '個人（本店）
                    report.Text("NOUZEI-1", shzKomonsakiInfoRow.Address1)
                    report.Text("NOUZEI-2", shzKomonsakiInfoRow.Address2)
                End If
            End If
        End If

        '----------------------------------------
        ' 電話番号
        '----------------------------------------
        Dim alarr() As String
        ' Starts empty so that the phone block below is skipped when no source applies.
        Dim strTel1 As String = String.Empty

        ' The phone source follows the same order as the address: return-row override first, then
        ' the client-info row chosen by HojinKojinKbn and NozeichiAddressInyoMotoKbn.
        If shzV272ShinkokushoIppanRow.NozeichiTelKbn Then
            strTel1 = shzV272ShinkokushoIppanRow.NozeichiTel
        Else
            If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                strTel1 = shzKomonsakiInfoRow.Tel1
            Else
                If shzV272ShinkokushoIppanRow.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    '代表者
                    strTel1 = shzKomonsakiInfoRow.DaihyoshaTel
                ElseIf shzV272ShinkokushoIppanRow.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    '個人（本店）
                    strTel1 = shzKomonsakiInfoRow.Tel1
                End If
            End If
        End If

        If Not strTel1.Equals(String.Empty) Then
            ' A field with no matching hyphen-separated part is left blank.
            ' For example, "03-1234-5678" fills TEL-1 to TEL-3 with 03, 1234 and 5678. Parts
            ' after the third are not printed.
            alarr = Split(strTel1, "-")
            ' Split returns at least one element, so alarr(0) exists; a number with no hyphen goes
            ' whole into TEL-1.
            report.Text("TEL-1", alarr(0))
            If alarr.Length > 1 Then report.Text("TEL-2", alarr(1))
            If alarr.Length > 2 Then report.Text("TEL-3", alarr(2))
        End If

        '----------------------------------------
        ' 屋号（フリガナ）
        '----------------------------------------
        If shzV272ShinkokushoIppanRow.YagoFuriganaKbn Then
            ' The furigana override from the return row wins; otherwise Hojin uses the furigana of
            ' the client name and Kojin the trade-name furigana.
            report.Text("YAGO-1", shzV272ShinkokushoIppanRow.YagoFurigana)
        Else
            If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                report.Text("YAGO-1", shzKomonsakiInfoRow.KomonsakiNameFurigana)
            Else
                report.Text("YAGO-1", shzKomonsakiInfoRow.YagoFurigana)
            End If
        End If
        '----------------------------------------
        ' 屋号
        '----------------------------------------
        If shzV272ShinkokushoIppanRow.YagoKbn Then
            ' The name itself follows the same choice: override, else the client name for Hojin or
            ' the trade name for Kojin.
            report.Text("YAGO-2", shzV272ShinkokushoIppanRow.Yago)
        Else
            If Not shzKomonsakiInfoRow.HojinKojinKbn Then
                report.Text("YAGO-2", shzKomonsakiInfoRow.KomonsakiName)
            Else
                report.Text("YAGO-2", shzKomonsakiInfoRow.Yago)
            End If
        End If

        '----------------------------------------
        ' 代表者（フリガナ）
        '----------------------------------------
        If shzV272ShinkokushoIppanRow.DaihyoshaFuriganaKbn Then
            ' Representative furigana is written regardless of printShimeiKbn; only the name below
            ' is gated by that flag.
            report.Text("DAIHYO-FURI", shzV272ShinkokushoIppanRow.DaihyoshaFurigana)
        Else
            report.Text("DAIHYO-FURI", shzKomonsakiInfoRow.DaihyoshaNameFurigana)
        End If
        '----------------------------------------
        ' 代表者
        '----------------------------------------
        If printShimeiKbn Then
            If shzV272ShinkokushoIppanRow.DaihyoshaNameKbn Then
                report.Text("DAIHYO", shzV272ShinkokushoIppanRow.DaihyoshaName)
            Else
                report.Text("DAIHYO", shzKomonsakiInfoRow.DaihyoshaName)
            End If
        End If

        '----------------------------------------
        ' 整理番号
        '----------------------------------------
        If printSeiKbn Then
            ' SeiriCode always comes from the client-info row and has no return-row override.
            report.Text("SEIRI-NO", shzKomonsakiInfoRow.SeiriCode)
        End If
        '----------------------------------------
        ' 課税期間
        '----------------------------------------
        ShzReportCommon.SetReportDateEraCircle(report, _
                                               "KIKAN-ZI-", _
                                               shzV272ShinkokushoIppanRow.NFromKazeiKikan, _
                                               True)
        ShzReportCommon.SetReportDateEraCircle(report, _
                                               "KIKAN-IT-", _
                                               shzV272ShinkokushoIppanRow.NToKazeiKikan, _
                                               True)
        ' The era marks above are set even when printKazKbn is False; only the date text is
        ' suppressed. The client's fiscal-year start and end go in as the fourth argument, next to
        ' each period date.
        If (printKazKbn) Then
            ShzReportCommon.SetReportDateText(report, _
                                              "KIKAN-ZI-", _
                                              shzV272ShinkokushoIppanRow.NFromKazeiKikan, _
                                              UserContext.Komonsaki.FromJigyoNendo)
            ShzReportCommon.SetReportDateText(report, _
                                              "KIKAN-IT-", _
                                              shzV272ShinkokushoIppanRow.NToKazeiKikan, _
                                              UserContext.Komonsaki.ToJigyoNendo)
        End If
        '----------------------------------------
        ' 種類
        '----------------------------------------
        If printShinKbn Then
            ' The kind name is looked up from ShinkokushoKbn, and KBN is written only when that
            ' lookup returns a non-empty name.
            Dim kbnName As String = ShzCommon.ShinkokushoKbn.GetName(shzV272ShinkokushoIppanRow.ShinkokushoKbn)
            If Not kbnName.Equals(String.Empty) Then
                report.Text("KBN", kbnName)
            End If
        End If
        '----------------------------------------
        ' 中間申告対象期間
        '----------------------------------------
        ShzReportCommon.SetReportDateEraCircle(report, _
                                   "TYUKAN-ZI-", _
                                   shzV272ShinkokushoIppanRow.NFromChukanShinkokuKikan, _
                                   True)
        ShzReportCommon.SetReportDateEraCircle(report, _
                                   "TYUKAN-IT-", _
                                   shzV272ShinkokushoIppanRow.NToChukanShinkokuKikan, _
                                   True)
        '----------------------------------------
        ' 基準期間（中間申告対象期間）
        '----------------------------------------
        If ShzReportCommon.CanChukanGengoOutput(shzV272ShinkokushoIppanRow.ShinkokushoKbn) Then

            ' Typed as Object so that either the return-row dates or the UserContext fiscal-year
            ' values can be passed on as they are.
            Dim fromTyukanKikan, toTyukanKikan As Object

            ' Only the start date is tested. When NFromKazeiKikan is a date, both ends come from
            ' the return row; when it is not, both come from the client's fiscal year, even if
            ' NToKazeiKikan holds a date.
            If IsDate(shzV272ShinkokushoIppanRow.NFromKazeiKikan) Then
                fromTyukanKikan = shzV272ShinkokushoIppanRow.NFromKazeiKikan
                toTyukanKikan = shzV272ShinkokushoIppanRow.NToKazeiKikan
            Else
                fromTyukanKikan = UserContext.Komonsaki.FromJigyoNendo
                toTyukanKikan = UserContext.Komonsaki.ToJigyoNendo
            End If

            ' Interim-period date text is written only when CanChukanGengoOutput accepts the
            ' return kind, while the era marks above are always set.
            ShzReportCommon.SetReportDateText(report, _
                                "TYUKAN-ZI-", _
                                shzV272ShinkokushoIppanRow.NFromChukanShinkokuKikan, _
                                fromTyukanKikan)

            ShzReportCommon.SetReportDateText(report, _
                                "TYUKAN-IT-", _
                                shzV272ShinkokushoIppanRow.NToChukanShinkokuKikan, _
                                toTyukanKikan)
        End If

        '-------------------------------------------------------
        ' １．課税標準額に対する消費税額①
        '-----------------------------------------------------------------------------
        report.Text("Kingaku(1)", _
                    Strings.RSetFormat(Fix(row.Kingaku1 / UNIT_THOUSANDS), "###########", 11))
        '-------------------------------------------------------
        ' ２．消費税額②
        '-----------------------------------------------------------------------------
        report.Text("Kingaku(2)", _
                    Strings.RSetFormat(row.Kingaku2, "##############", 14))
        '-------------------------------------------------------
        ' ３．控除過大調整税額③
        '-----------------------------------------------------------------------------
        report.Text("Kingaku(3)", _
                    Strings.RSetFormat(row.Kingaku3, "##############", 14))
        '-------------------------------------------------------
        ' ４．返還等対価の①③/④
        '-----------------------------------------------------------------------------
        report.Text("Kingaku(4)", _
                    Strings.RSetFormat(row.Kingaku4, "##############", 14))
        '-------------------------------------------------------
        ' ５．控除不足調整税額⑤
        '-----------------------------------------------------------------------------
        report.Text("Kingaku(5)", _
                    Strings.RSetFormat(row.Kingaku5, "##############", 14))
        '-------------------------------------------------------
        ' ６．貸倒れに係る消費税額⑥
        '-----------------------------------------------------------------------------
        report.Text("Kingaku(6)", _
                    Strings.RSetFormat(row.Kingaku6, "##############", 14))

        '-------------------------------------------------------
        ' うち課税資産の譲渡等に係る消費税額
        '-----------------------------------------------------------------------------
        '3％
        report.Text("Uchi-Shisan3Per", _
                    Strings.RSetFormat(row.ShisanjotoTaika3Per, "##,###,###,###,###", 18))
        '4％
        report.Text("Uchi-Shisan4Per", _
                    Strings.RSetFormat(row.ShisanjotoTaika4Per, "##,###,###,###,###", 18))
        '6.3％
        report.Text("Uchi-Shisan6.3Per", _
                    Strings.RSetFormat(row.ShisanjotoTaika63Per, "##,###,###,###,###", 18))

        '-------------------------------------------------------
        ' うち控除対象仕入税額
        '-----------------------------------------------------------------------------
        '6.3％
        report.Text("Uchi-Tokkazei6.3Per", _
                    Strings.RSetFormat(row.ShiharaiTaika63Per, "##,###,###,###,###", 18))

        '-------------------------------------------------------
        ' うち合計額（課税資産の譲渡等に係る消費税額）
        '-----------------------------------------------------------------------------
        '3％
        report.Text("Uchi-Gokei3Per", _
                    Strings.RSetFormat(Fix(row.Gokei3Per / UNIT_THOUSANDS), "##,###,###,###", 14))
        '4％
        report.Text("Uchi-Gokei4Per", _
                    Strings.RSetFormat(Fix(row.Gokei4Per / UNIT_THOUSANDS), "##,###,###,###", 14))
        '6.3％
        report.Text("Uchi-Gokei6.3Per", _
                    Strings.RSetFormat(Fix(row.Gokei63Per / UNIT_THOUSANDS), "##,###,###,###", 14))

        '-----------------------------------------------------------------------------
        ' Disposeの実行
        '-----------------------------------------------------------------------------
        shinkokushoIppanData.Dispose()
        shinkokushoIppanData = Nothing

        tokuKazeiShiireData.Dispose()
        tokuKazeiShiireData = Nothing

    End Sub


    ''' <summary>
    ''' 出力条件設定
    ''' </summary>
    ''' <param name="info">印刷情報</param>
    ''' <param name="printKbn">印刷フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetPrintUmu( _
        ByVal info As OutputInfoItem, _
        ByVal printKbn As Boolean)

        ' With printKbn False nothing is reloaded, and all four flags keep their values.
        If printKbn Then
            Dim Shinkoku2Page As Boolean = False
            '第1表カラー 、第2表は第3表がある場合カラーも２枚目扱いとする
            If info.ReportSyurui = ReportSyurui.DouhyouShinkokushoIro OrElse _
                info.ReportSyurui = ReportSyurui.JyusinnienkinHitugiIro Then

                ' Passed as the third argument to every PrintUmu call below.
                Shinkoku2Page = True
            End If

            Dim keyList As New ArrayList
            If info.ReportSyurui = ReportSyurui.DouhyouShinkokushoIro OrElse _
                    info.ReportSyurui = ReportSyurui.JyusinnienkinHitugiIro OrElse _
                    info.ReportSyurui = ReportSyurui.Color OrElse _
                    info.ReportSyurui = ReportSyurui.Mono Then

                ' Settings are read under the single key ShzV272TokuKazei, and only for the four
                ' report kinds that OutputEdit gives layers; any other kind leaves the flags
                ' unchanged.
                keyList.Add("ShzV272TokuKazei")

                Dim gw As New FwkPrintItemSettingLogicGW
                ' Fetched through the service gateway with the current UserContext each time this
                ' branch runs.
                Dim result As PrintItemSettingResultData = gw.GetPrintItemSetting(Me.UserContext, keyList)


                ' For color-declaration printing, the serial-number, kind and period flags keep
                ' their values, and only the name flag is reloaded.
                If ReportCommonInfo.Instance.PrintSyurui <> PrintSyurui.ShinkokuIro Then
                    '整理番号を印字するかどうか
                    printSeiKbn = result.PrintUmu("ShzV272TokuKazeiShiireOutputEdit", "SeiKbn", Shinkoku2Page)
                    '申告の種類を印字するかどうか
                    printShinKbn = result.PrintUmu("ShzV272TokuKazeiShiireOutputEdit", "SinKbn", Shinkoku2Page)
                    '課税期間条件を印字するかどうか
                    printKazKbn = result.PrintUmu("ShzV272TokuKazeiShiireOutputEdit", "KazKbn", Shinkoku2Page)
                End If

                '申告者氏名を印字するかどうか
                printShimeiKbn = result.PrintUmu("ShzV272TokuKazeiShiireOutputEdit", "SimeiKbn", Shinkoku2Page)

            End If

        End If

    End Sub


End Class
