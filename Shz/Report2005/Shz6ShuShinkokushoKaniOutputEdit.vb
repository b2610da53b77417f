' Fills a tax-return report form from three tables in info.Data: one return row, one client master
' row and an optional list of accounting staff. OutputEdit is the only public entry and fixes the
' order of work. It loads the client row into m_ShzKomonsakiInfoRow, opens a form and sets its
' layers, applies position correction, writes every field, and finally closes the form. The client
' row is shared state read by every later step, so it must be loaded first. The m_Print* flags
' decide which optional fields are written, and SetPrintUmu may change them just before any field
' is written.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class Shz6ShuShinkokushoKaniOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Print switches for the optional areas, each read once in SetShz6ShuShinkokushoKani before
    ''' its field is written. They start True, so every area prints unless SetPrintUmu turns it off.
    ''' Nothing in this class sets them back to True, so a value written by SetPrintUmu stays for
    ''' later calls on the same instance.
    ''' </summary>
    Private m_PrintRanKbn As Boolean = True
    Private m_PrintShimeiKbn As Boolean = True
    Private m_PrintKeiriKbn As Boolean = True
    Private m_PrintShokanKbn As Boolean = True
    Private m_PrintYohiKbn As Boolean = True
    Private m_PrintSeiKbn As Boolean = True
    Private m_PrintKazKbn As Boolean = True
    Private m_PrintShinKbn As Boolean = True
    Private m_PrintCyuKbn As Boolean = True
    Private m_PrintWariKbn As Boolean = True
    Private m_PrintZeiKbn As Boolean = True
    Private m_PrintZeiTelKbn As Boolean = True

    ''' <summary>
    ''' Client master row loaded at the start of OutputEdit; the form choice, the layer choice and
    ''' many fallback values all read it, so it must be set before those methods run.
    ''' </summary>
    Private m_ShzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

    ''' <summary>
    ''' Entry point. The form is closed in Finally, so FormClose runs even when loading data,
    ''' choosing the form or writing fields throws.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Try
            Dim ZeiRishiInfo As New ShzKomonsakiInfoData
            ' Merge copies the named table from the incoming data set into a typed data set so its
            ' rows can be read through typed properties.
            ZeiRishiInfo.Merge(info.Data.Tables(ZeiRishiInfo.M_CmmKomonsakiInfo.TableName))
            ' Takes the first row as the client; the data set is expected to hold at least one row
            ' here.
            m_ShzKomonsakiInfoRow = ZeiRishiInfo.M_CmmKomonsakiInfo(0)

            ' Defaults to the layout with the sheet-count area when no customize holder is passed,
            ' e.g. Customize = Nothing gives SetFormAndLayerNumberAri.
            Dim numberKbn As Boolean = True

            If info.Customize IsNot Nothing Then
                numberKbn = CType(info.Customize, ShzReportDataHolderData).NumberKbn
            End If

            ' Form and layers must be set before PositionSetting and the field writes, which act
            ' on the opened form.
            If numberKbn = True Then
                ' 枚数面ありの場合
                Me.SetFormAndLayerNumberAri(report, info)
            Else
                ' 枚数面なしの場合
                Me.SetFormAndLayerNumberNashi(report, info)
            End If

            ' 位置補正
            Me.PositionSetting(report, info)

            ' 編集処理
            Me.SetShz6ShuShinkokushoKani(report, info)

        Finally
            ' Runs after success or failure, so every path that opened a form also closes it.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' フォームとレイヤを設定します（枚数面ありの場合）
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetFormAndLayerNumberAri(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '紙　記録形態の場合 またはeTaxの印刷帳票の場合
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Kiroku OrElse _
           ReportCommonInfo.Instance.Etax Then
            '法人の場合
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                ' HojinKojinKbn = False is treated as a corporation throughout this class, and
                ' True as an individual.
                report.FormOpen("CorShzV272ShinkokushoKaniHojin", False)
                '個人の場合
            Else
                report.FormOpen("CorShzV272ShinkokushoKaniKojin", False)
            End If

            'レイヤ
            Select Case info.ReportSyurui
                ' Only the four report kinds below set layers; any other ReportSyurui leaves the
                ' form with no LayerSet call in this branch.
                Case ReportSyurui.NormalMitsumori
                    ' In colour output the layer list uses AC, F and K in place of AM and J, so
                    ' the same form yields a colour or a mono page.
                    If ReportCommonInfo.Instance.Color = True Then
                        report.LayerSet("A,MNB,AC,B,F,K,M")
                    Else
                        report.LayerSet("A,MNB,AM,B,J,M")
                    End If
                Case ReportSyurui.NormalKankyo
                    report.LayerSet("A,MNB,AM,B,E,L")
                ' For individuals this list leaves out MNB, so the sheet-count area is not drawn
                ' even on this sheet-count layout.
                Case ReportSyurui.OkiriTesuryoMitsumori
                    '法人の場合
                    If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                        report.LayerSet("A,MNB,AM,B,E,G,L")
                    Else
                        report.LayerSet("A,AM,B,E,I,L")
                    End If
                Case ReportSyurui.OkiriTesuryoKankyo
                    '法人の場合
                    If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                        report.LayerSet("A,MNB,AM,B,E,H,L")
                    Else
                        report.LayerSet("A,AM,B,E,H,I,L")
                    End If
            End Select

            '直接出力の場合
        Else
            '法人の場合
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                ' Direct output uses separate Direct forms, and the layer lists do not depend on
                ' colour or on most report kinds.
                report.FormOpen("CorShzV272ShinkokushoKaniHojinDirect", False)
                report.LayerSet("A,MNB")
                '個人の場合
            Else
                report.FormOpen("CorShzV272ShinkokushoKaniKojinDirect", False)
                ' Only an individual with OkiriTesuryoMitsumori gets layer A alone; every other
                ' direct case adds MNB.
                If info.ReportSyurui = ReportSyurui.OkiriTesuryoMitsumori Then
                    report.LayerSet("A")
                Else
                    report.LayerSet("A,MNB")
                End If
            End If
        End If


    End Sub


    ''' <summary>
    ''' フォームとレイヤを設定します（枚数面なしの場合）
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetFormAndLayerNumberNashi(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '紙　記録形態の場合 またはeTaxの印刷帳票の場合
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Kiroku OrElse _
           ReportCommonInfo.Instance.Etax Then
            '法人の場合
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                ' Same structure as SetFormAndLayerNumberAri, but with the 6Shu forms and with
                ' layer P05 where the other method uses MNB.
                report.FormOpen("CorShz6ShuShinkokushoKaniHojin", False)
                '個人の場合
            Else
                report.FormOpen("CorShz6ShuShinkokushoKaniKojin", False)
            End If

            'レイヤ
            Select Case info.ReportSyurui
                Case ReportSyurui.NormalMitsumori
                    If ReportCommonInfo.Instance.Color = True Then
                        ' The colour and mono lists differ as in the sheet-count version: AC, F, K
                        ' in colour against AM, J in mono.
                        report.LayerSet("A,P05,AC,B,F,K,M")
                    Else
                        report.LayerSet("A,P05,AM,B,J,M")
                    End If
                Case ReportSyurui.NormalKankyo
                    report.LayerSet("A,P05,AM,B,E,L")
                Case ReportSyurui.OkiriTesuryoMitsumori
                    '法人の場合
                    If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                        report.LayerSet("A,P05,AM,B,E,G,L")
                    Else
                        report.LayerSet("A,P05,AM,B,E,I,L")
                    End If
                Case ReportSyurui.OkiriTesuryoKankyo
                    '法人の場合
                    If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                        report.LayerSet("A,P05,AM,B,E,H,L")
                    Else
                        report.LayerSet("A,P05,AM,B,E,H,I,L")
                    End If
            End Select

            '直接出力の場合
        Else
            '法人の場合
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.FormOpen("CorShz6ShuShinkokushoKaniHojinDirect", False)
                '個人の場合
            Else
                report.FormOpen("CorShz6ShuShinkokushoKaniKojinDirect", False)
            End If
            ' Both direct forms get the same layers, whatever the report kind.
            report.LayerSet("A,P05")
        End If

    End Sub


    ''' <summary>
    ''' ストア値設定
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetShz6ShuShinkokushoKani(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' eraStr, numberStr and Telstr are reused scratch values, and Telstr stays Nothing when no
        ' branch below assigns it.
        Dim eraStr As String
        Dim numberStr() As String
        Dim Telstr As String
        Dim shinkokushoKbn As String

        '申告書作成用データの取得
        Dim komonsakiKeiriTantoshaInfo As New ShzKomonsakiKeiriTantoshaData
        ' Accounting-staff rows are only a fallback for the KEIRI field, so an empty table just
        ' leaves that field blank.
        komonsakiKeiriTantoshaInfo.Merge(info.Data.Tables(komonsakiKeiriTantoshaInfo.M_CmmKomonsakiKeiriTantosha.TableName))
        Dim shz6ShuShinkokushoInfo As New Shz6ShuShinkokushoKaniData
        shz6ShuShinkokushoInfo.Merge(info.Data.Tables(shz6ShuShinkokushoInfo.T_Shz6ShuShinkokushoKani.TableName))

        '提出日付の取得
        Dim reportDataHolder As ShzReportDataHolderData = Nothing
        ' SetPrintUmu must run before any m_Print* flag is read below; without a customize holder
        ' the flags keep their current values.
        If (info.Customize IsNot Nothing) Then
            reportDataHolder = CType(info.Customize, ShzReportDataHolderData)
            'パラメータから印刷有無を設定
            Me.SetPrintUmu(info, reportDataHolder.PrintKbn)
        End If

        'Rowデータの取得
        Dim shz6ShuShinkokushoKaniRow As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow _
          = shz6ShuShinkokushoInfo.T_Shz6ShuShinkokushoKani(0)

        '欄外上 1行目、2行目
        If m_PrintRanKbn = True Then
            ' The upper margin lines share m_PrintRanKbn with the lower margin lines written near
            ' the end.
            report.Text("R-UE-S1", shz6ShuShinkokushoKaniRow.RangaiUpper1)
            report.Text("R-UE-S2", shz6ShuShinkokushoKaniRow.RangaiUpper2)
        End If

        '提出日（年月日）
        If reportDataHolder IsNot Nothing AndAlso NullReplace.NStr(reportDataHolder.TeishutsuEra) <> "" Then
            report.Text("GG", reportDataHolder.TeishutsuEra)
        Else
            eraStr = (New DateUtil).ToJapaneseEra(Date.Now).Era
            report.Text("GG", eraStr)
        End If
        ' Year, month and day are written only when a holder exists, even when the era came from
        ' the current date.
        If reportDataHolder IsNot Nothing Then
            report.Text("YY", reportDataHolder.TeishutsuYear)
            ' RSet to width 2 keeps one-digit months and days in line with two-digit ones in the
            ' two-character field.
            report.Text("MM", RSet(reportDataHolder.TeishutsuMonth, 2))
            report.Text("DD", RSet(reportDataHolder.TeishutsuDay, 2))
        End If

        '宛先　税務署名
        If shz6ShuShinkokushoKaniRow.ZeimuShochoNameKbn Then
            report.Text("ZEIMU", shz6ShuShinkokushoKaniRow.ZeimuShochoName)
        Else
            report.Text("ZEIMU", m_ShzKomonsakiInfoRow.TeishutsusakiZeimushoName)
        End If

        '納税地住所
        If shz6ShuShinkokushoKaniRow.NozeichiAddressKbn Then
            report.Text("NOUZEI-1", shz6ShuShinkokushoKaniRow.NozeichiAddress1)
            report.Text("NOUZEI-2", shz6ShuShinkokushoKaniRow.NozeichiAddress2)
        Else
            ' Corporations always use the client address; individuals choose by
            ' NozeichiAddressInyoMotoKbn.
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.Address1)
                report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.Address2)
            Else
                ' "0" takes the representative's address and "1" the client's; any other value
                ' writes neither address line.
                If shz6ShuShinkokushoKaniRow.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    '代表者住所
                    report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.DaihyoshaAddress1)
                    report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.DaihyoshaAddress2)

                ElseIf shz6ShuShinkokushoKaniRow.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    '顧問先住所
                    report.Text("NOUZEI-1", m_ShzKomonsakiInfoRow.Address1)
                    report.Text("NOUZEI-2", m_ShzKomonsakiInfoRow.Address2)
                End If
            End If
        End If

        '納税地電話番号
        If shz6ShuShinkokushoKaniRow.NozeichiTelKbn Then
            Telstr = shz6ShuShinkokushoKaniRow.NozeichiTel
        Else
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                Telstr = m_ShzKomonsakiInfoRow.Tel1
            Else
                If shz6ShuShinkokushoKaniRow.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    '代表者電話番号
                    Telstr = m_ShzKomonsakiInfoRow.DaihyoshaTel

                ElseIf shz6ShuShinkokushoKaniRow.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    '顧問先電話番号
                    Telstr = m_ShzKomonsakiInfoRow.Tel1
                End If
            End If
        End If
        ' The number is printed only when it splits into exactly three parts, e.g. "03-1234-5678"
        ' fills TEL-1 to TEL-3, while "0312345678" (one part) or "03-12-34-56" (four parts) prints
        ' nothing.
        If String.IsNullOrEmpty(Telstr) = False Then
            numberStr = Split(Telstr, "-")
            If numberStr.Length = 3 Then
                report.Text("TEL-1", numberStr(0))
                report.Text("TEL-2", numberStr(1))
                report.Text("TEL-3", numberStr(2))
            End If
        End If


        '納税者　屋号（フリガナ）
        If shz6ShuShinkokushoKaniRow.YagoFuriganaKbn Then
            report.Text("YAGO-1", shz6ShuShinkokushoKaniRow.YagoFurigana)
        Else
            ' For corporations the client name and its reading fill the trade-name fields; for
            ' individuals the trade name and its reading do.
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("YAGO-1", m_ShzKomonsakiInfoRow.KomonsakiNameFurigana)
            Else
                report.Text("YAGO-1", m_ShzKomonsakiInfoRow.YagoFurigana)
            End If
        End If

        '納税者　屋号
        If shz6ShuShinkokushoKaniRow.YagoKbn Then
            report.Text("YAGO-2", shz6ShuShinkokushoKaniRow.Yago)
        Else
            If m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("YAGO-2", m_ShzKomonsakiInfoRow.KomonsakiName)
            Else
                report.Text("YAGO-2", m_ShzKomonsakiInfoRow.Yago)
            End If
        End If

        '納税者  代表者（フリガナ）
        If shz6ShuShinkokushoKaniRow.DaihyoshaFuriganaKbn Then
            ' The reading of the representative's name is always written; the name itself depends
            ' on m_PrintShimeiKbn.
            report.Text("DAIHYO-FURI", shz6ShuShinkokushoKaniRow.DaihyoshaFurigana)
        Else
            report.Text("DAIHYO-FURI", m_ShzKomonsakiInfoRow.DaihyoshaNameFurigana)
        End If

        If m_PrintShimeiKbn Then
            '納税者 代表者氏名
            If shz6ShuShinkokushoKaniRow.DaihyoshaNameKbn Then
                report.Text("DAIHYO", shz6ShuShinkokushoKaniRow.DaihyoshaName)
            Else
                report.Text("DAIHYO", m_ShzKomonsakiInfoRow.DaihyoshaName)
            End If
        End If

        If m_PrintKeiriKbn = True Then
            '経理担当者
            If shz6ShuShinkokushoKaniRow.KeiriTantoshaNameKbn Then
                report.Text("KEIRI", shz6ShuShinkokushoKaniRow.KeiriTantoshaName)
            Else
                ' Without a manual entry, the first accounting-staff row is used only when one
                ' exists; otherwise KEIRI stays blank.
                If 0 < komonsakiKeiriTantoshaInfo.M_CmmKomonsakiKeiriTantosha.Count Then
                    report.Text("KEIRI", komonsakiKeiriTantoshaInfo.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName)
                End If
            End If
        End If

        '送付
        report.Visible("CIRCLE-SOUHU", Not shz6ShuShinkokushoKaniRow.ShinkokushoSofuKbn)

        ' The circle is shown when ShinkokushoSofuKbn is False and hidden when it is True.
        If m_PrintShokanKbn = True Then
            '所管
            report.Text("SHOKAN", shz6ShuShinkokushoKaniRow.Shokan)
        End If
        If m_PrintYohiKbn = True Then
            '要否
            report.Text("YOHI", shz6ShuShinkokushoKaniRow.Yohi)
        End If

        If m_PrintSeiKbn = True Then
            '整理番号
            report.Text("SEIRI-NO", m_ShzKomonsakiInfoRow.SeiriCode)
        End If

        ' Both period fields pass the row date together with the client's fiscal-year dates to
        ' SetReportDateText, which writes the fields under the given prefixes.
        If m_PrintKazKbn = True Then
            '課税期間①
            ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-",
                                              shz6ShuShinkokushoKaniRow.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)

            '課税期間②
            ShzReportCommon.SetReportDateText(report, "KIKAN-IT-",
                                              shz6ShuShinkokushoKaniRow.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
        End If

        '個別的に指定された場合に印刷する
        If m_PrintShinKbn = True Then
            '申告書区分
            shinkokushoKbn = ShzCommon.ShinkokushoKbn.GetName(shz6ShuShinkokushoKaniRow.ShinkokushoKbn)
            ' A return type code that gives no name leaves KBN unwritten rather than writing an
            ' empty string.
            If Not String.IsNullOrEmpty(shinkokushoKbn) Then
                report.Text("KBN", shinkokushoKbn)
            End If
        End If

        '中間申告の対象期間
        If ShzReportCommon.CanChukanGengoOutput(shz6ShuShinkokushoKaniRow.ShinkokushoKbn) Then
            Dim fromKikan As Object
            Dim toKikan As Object
            If IsDate(shz6ShuShinkokushoKaniRow.NFromKazeiKikan) Then
                fromKikan = shz6ShuShinkokushoKaniRow.NFromKazeiKikan
                toKikan = shz6ShuShinkokushoKaniRow.NToKazeiKikan
            Else
                fromKikan = UserContext.Komonsaki.FromJigyoNendo
                toKikan = UserContext.Komonsaki.ToJigyoNendo
            End If

            '中間の開始時期
            ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-",
                                              shz6ShuShinkokushoKaniRow.NFromChukanShinkokuKikan, fromKikan)

            '中間の終了時期
            ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-",
                                              shz6ShuShinkokushoKaniRow.NToChukanShinkokuKikan, toKikan)
        End If

        report.Text("SIN-1", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku1 / 1000), "###########", 11))

        ' Lines without a division are passed whole to the 14-place mask.
        report.Text("SIN-2", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku2, "##############", 14))

        report.Text("SIN-3", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku3, "##############", 14))

        report.Text("SIN-4", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku4, "##############", 14))

        report.Text("SIN-5", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku5, "##############", 14))

        report.Text("SIN-6", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku6, "##############", 14))

        report.Text("SIN-7", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku7, "##############", 14))

        report.Text("SIN-8", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku8, "##############", 14))

        ' Lines shown in hundreds use Fix(x / 100) with a 12-place mask, e.g. 1,234,599 gives
        ' 12345, because the fraction is dropped and not rounded.
        report.Text("SIN-9", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku9 / 100), "############", 12))

        If m_PrintCyuKbn = True Then
            report.Text("SIN-10", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku10 / 100), "############", 12))
        End If

        report.Text("SIN-11", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku11 / 100), "############", 12))

        report.Text("SIN-12", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku12 / 100), "############", 12))

        report.Text("SIN-13", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku13, "##############", 14))

        report.Text("SIN-14", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku14 / 100), "############", 12))

        report.Text("SIN-15", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku15, "##############", 14))

        report.Text("SIN-16", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku16, "##############", 14))

        report.Text("SIN-17", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku17, "##############", 14))

        report.Text("SIN-18", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku18 / 100), "############", 12))

        report.Text("SIN-19", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku19, "##############", 14))

        report.Text("SIN-20", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku20 / 100), "############", 12))

        If m_PrintWariKbn = True Then
            report.Text("SIN-21", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku21 / 100), "############", 12))
        End If

        report.Text("SIN-22", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku22 / 100), "############", 12))

        report.Text("SIN-23", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku23 / 100), "############", 12))

        report.Text("SIN-24", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku24, "##############", 14))

        report.Text("SIN-25", Strings.RSetFormat(Fix(shz6ShuShinkokushoKaniRow.KaniKingaku25 / 100), "############", 12))

        report.Text("SIN-26", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KaniKingaku26, "##############", 14))


        ' Each method has a pair of circles, and each circle's visibility follows its own row
        ' flag, so both, one or neither may show.
        report.Visible("CIRCLE-KATU(01)", shz6ShuShinkokushoKaniRow.KappuKijunYuko)
        report.Visible("CIRCLE-KATU(02)", shz6ShuShinkokushoKaniRow.KappuKijunMuko)

        report.Visible("CIRCLE-EN(01)", shz6ShuShinkokushoKaniRow.NobebaraiKijunYuko)
        report.Visible("CIRCLE-EN(02)", shz6ShuShinkokushoKaniRow.NobebaraiKijunMuko)

        report.Visible("CIRCLE-KOJI(01)", shz6ShuShinkokushoKaniRow.KojiShinkoKijunYuko)
        report.Visible("CIRCLE-KOJI(02)", shz6ShuShinkokushoKaniRow.KojiShinkoKijunMuko)

        report.Visible("CIRCLE-GENKIN(01)", shz6ShuShinkokushoKaniRow.GenkinShugiYuko)
        report.Visible("CIRCLE-GENKIN(02)", shz6ShuShinkokushoKaniRow.GenkinShugiMuko)

        report.Visible("CIRCLE-KISOK(01)", shz6ShuShinkokushoKaniRow.TokureiYuko)
        report.Visible("CIRCLE-KISOK(02)", shz6ShuShinkokushoKaniRow.TokureiMuko)

        ' The amount for each of the six categories is always written; its rate is written only
        ' for a nonzero amount.
        report.Text("GYOSYU-KIN(01)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiUriage1Kingaku, "##,###,###,###", 14))

        If shz6ShuShinkokushoKaniRow.KazeiUriage1Kingaku <> 0 Then
            ' The rate is split into an integer field and a one-digit decimal field, e.g. 65.38
            ' gives 65 and 3.
            report.Text("GYOSYU-WARI-1(01)", GetSeisu(shz6ShuShinkokushoKaniRow.KazeiUriage1Rate, "##0", 3))

            report.Text("GYOSYU-WARI-2(01)", GetShosu(shz6ShuShinkokushoKaniRow.KazeiUriage1Rate, "0"))
        End If

        report.Text("GYOSYU-KIN(02)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiUriage2Kingaku, "##,###,###,###", 14))

        If shz6ShuShinkokushoKaniRow.KazeiUriage2Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(02)", GetSeisu(shz6ShuShinkokushoKaniRow.KazeiUriage2Rate, "##0", 3))

            report.Text("GYOSYU-WARI-2(02)", GetShosu(shz6ShuShinkokushoKaniRow.KazeiUriage2Rate, "0"))
        End If

        report.Text("GYOSYU-KIN(03)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiUriage3Kingaku, "##,###,###,###", 14))

        If shz6ShuShinkokushoKaniRow.KazeiUriage3Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(03)", GetSeisu(shz6ShuShinkokushoKaniRow.KazeiUriage3Rate, "##0", 3))

            report.Text("GYOSYU-WARI-2(03)", GetShosu(shz6ShuShinkokushoKaniRow.KazeiUriage3Rate, "0"))
        End If

        report.Text("GYOSYU-KIN(04)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiUriage4Kingaku, "##,###,###,###", 14))

        If shz6ShuShinkokushoKaniRow.KazeiUriage4Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(04)", GetSeisu(shz6ShuShinkokushoKaniRow.KazeiUriage4Rate, "##0", 3))

            report.Text("GYOSYU-WARI-2(04)", GetShosu(shz6ShuShinkokushoKaniRow.KazeiUriage4Rate, "0"))
        End If

        report.Text("GYOSYU-KIN(05)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiUriage5Kingaku, "##,###,###,###", 14))

        If shz6ShuShinkokushoKaniRow.KazeiUriage5Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(05)", GetSeisu(shz6ShuShinkokushoKaniRow.KazeiUriage5Rate, "##0", 3))

            report.Text("GYOSYU-WARI-2(05)", GetShosu(shz6ShuShinkokushoKaniRow.KazeiUriage5Rate, "0"))
        End If

        report.Text("GYOSYU-KIN(06)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiUriage6Kingaku, "##,###,###,###", 14))

        If shz6ShuShinkokushoKaniRow.KazeiUriage6Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(06)", GetSeisu(shz6ShuShinkokushoKaniRow.KazeiUriage6Rate, "##0", 3))

            report.Text("GYOSYU-WARI-2(06)", GetShosu(shz6ShuShinkokushoKaniRow.KazeiUriage6Rate, "0"))
        End If

        report.Visible("CIRCLE-TOKUREI(01)", shz6ShuShinkokushoKaniRow.TokureitekiyoYuko)
        report.Visible("CIRCLE-TOKUREI(02)", shz6ShuShinkokushoKaniRow.TokureitekiyoMuko)

        ' The three tax-base amounts and the tax amounts below are written whole, with grouping
        ' masks of 14 and 18 places.
        report.Text("KazeiHyojyun(1)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiHyojun3PKingaku, "##,###,###,###", 14))

        report.Text("KazeiHyojyun(2)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiHyojun4PKingaku, "##,###,###,###", 14))

        report.Text("KazeiHyojyun(3)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.KazeiHyojun6_3PKingaku, "##,###,###,###", 14))


        report.Text("Shohizei(1)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.Shohizei3PKingaku, "##,###,###,###,###", 18))
        report.Text("Shohizei(2)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.Shohizei4PKingaku, "##,###,###,###,###", 18))
        report.Text("Shohizei(3)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.Shohizei6_3PKingaku, "##,###,###,###,###", 18))

        ' Only two local tax amounts are written, matching the 4% and 6.3% columns.
        report.Text("ChihoShohizei(1)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.ChihoShohizei4PKingaku, "##,###,###,###,###", 18))
        report.Text("ChihoShohizei(2)", Strings.RSetFormat(shz6ShuShinkokushoKaniRow.ChihoShohizei6_3PKingaku, "##,###,###,###,###", 18))

        '還付を受けようとする金融機関等
        If shz6ShuShinkokushoKaniRow.ShinkokushoKbn.Equals("2") OrElse shz6ShuShinkokushoKaniRow.ShinkokushoKbn.Equals("4") _
         OrElse 0 <= shz6ShuShinkokushoKaniRow.KaniKingaku26 Then
            ' In the hidden case the circles are switched off and the bank text fields are not
            ' written, so they stay as the form left them.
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
        Else
            '金融機関名
            report.Text("GINKOU-P", shz6ShuShinkokushoKaniRow.BankName)
            ' Each of the five circles matches one code from "1" to "5"; any other code shows
            ' none, but the bank name is still written.
            report.Visible("CIRCLE-GINKOU(01)", shz6ShuShinkokushoKaniRow.BankKbn.Equals("1"))
            report.Visible("CIRCLE-GINKOU(02)", shz6ShuShinkokushoKaniRow.BankKbn.Equals("2"))
            report.Visible("CIRCLE-GINKOU(03)", shz6ShuShinkokushoKaniRow.BankKbn.Equals("3"))
            report.Visible("CIRCLE-GINKOU(04)", shz6ShuShinkokushoKaniRow.BankKbn.Equals("4"))
            report.Visible("CIRCLE-GINKOU(05)", shz6ShuShinkokushoKaniRow.BankKbn.Equals("5"))

            '支店名
            report.Text("HONTEN", shz6ShuShinkokushoKaniRow.ShitenName)
            report.Visible("CIRCLE-HONTEN(01)", shz6ShuShinkokushoKaniRow.ShitenKbn.Equals("1"))
            report.Visible("CIRCLE-HONTEN(02)", shz6ShuShinkokushoKaniRow.ShitenKbn.Equals("2"))
            report.Visible("CIRCLE-HONTEN(03)", shz6ShuShinkokushoKaniRow.ShitenKbn.Equals("3"))
            report.Visible("CIRCLE-HONTEN(04)", shz6ShuShinkokushoKaniRow.ShitenKbn.Equals("4"))
            report.Visible("CIRCLE-HONTEN(05)", shz6ShuShinkokushoKaniRow.ShitenKbn.Equals("5"))

            '預金
            report.Text("YOKIN", shz6ShuShinkokushoKaniRow.YokinName)

            '口座番号
            report.Text("KOUZA", shz6ShuShinkokushoKaniRow.KozaBango)

            '郵便局等
            report.Text("YUBIN-KIGO1", shz6ShuShinkokushoKaniRow.YokinNo1)
            report.Text("YUBIN-KIGO2", shz6ShuShinkokushoKaniRow.YokinNo2)
            report.Text("YUBIN-MEI", shz6ShuShinkokushoKaniRow.YubinkyokuName)
        End If

        '関与税理士名
        If m_PrintZeiKbn Then
            ' The name goes to the normal field when it takes at most 20 Shift_JIS bytes, e.g. ten
            ' full-width characters are 20 bytes, and to the long field from 21 bytes, e.g. eleven
            ' full-width characters are 22 bytes.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(m_ShzKomonsakiInfoRow.KanyoZeirishi) < 21 Then
                report.Text("ZEIRISHI-MEI", m_ShzKomonsakiInfoRow.KanyoZeirishi)
            Else
                report.Text("ZeirishimeiLong", m_ShzKomonsakiInfoRow.KanyoZeirishi)
            End If
        End If

        If m_PrintZeiTelKbn = True Then
            '関与税理士TEL
            If String.IsNullOrEmpty(m_ShzKomonsakiInfoRow.KanyoZeirishiTel) = False Then
                ' The firm's phone number follows the same three-part rule as the taxpayer's
                ' number above.
                numberStr = Split(m_ShzKomonsakiInfoRow.KanyoZeirishiTel, "-")
                If numberStr.Length = 3 Then
                    report.Text("Z-TEL1", numberStr(0))
                    report.Text("Z-TEL2", numberStr(1))
                    report.Text("Z-TEL3", numberStr(2))
                End If
            End If
        End If

        '税理士法30条の書面提出有無
        report.Visible("CIRCLE-ZEIRI-30", m_ShzKomonsakiInfoRow.Zeirishiho30Jo)
        '税理士法33条の２の書面提出有無
        report.Visible("CIRCLE-ZEIRI-33-2", m_ShzKomonsakiInfoRow.Zeirishiho33Jo2)

        '欄外下 1行目、2行目
        If m_PrintRanKbn = True Then
            report.Text("R-SHITA-S1", shz6ShuShinkokushoKaniRow.RangaiLower1)
            report.Text("R-SHITA-S2", shz6ShuShinkokushoKaniRow.RangaiLower2)
        End If

        ' Outside eTax output this flag field is not written; inside it, "1" marks a return that
        ' shows bank details and "0" one that does not.
        If ReportCommonInfo.Instance.Etax = True Then
            If shz6ShuShinkokushoKaniRow.ShinkokushoKbn.Equals("2") OrElse shz6ShuShinkokushoKaniRow.ShinkokushoKbn.Equals("4") _
             OrElse 0 <= shz6ShuShinkokushoKaniRow.KaniKingaku26 Then
                report.Text("DEN-ACCOUNT-OUT-KBN", "0")
            Else
                report.Text("DEN-ACCOUNT-OUT-KBN", "1")
            End If
        End If

        shz6ShuShinkokushoKaniRow = Nothing

    End Sub

    ''' <summary>
    ''' パラメータから印刷有無の設定を行う
    ''' </summary>
    ''' <param name="info">印刷用帳票情報</param>
    ''' <param name="printKbn">印刷区分</param>
    ''' <remarks></remarks>
    Private Sub SetPrintUmu(ByVal info As OutputInfoItem, ByVal printKbn As Boolean)

        '標準の書式・カスタマイズを取得する
        Dim list As New ArrayList
        ' Settings are fetched with this single key, and the item names below are looked up inside
        ' the result.
        list.Add("Shz6ShuShinkokushoK")
        Dim result As PrintItemSettingResultData = (New FwkPrintItemSettingLogicGW).GetPrintItemSetting(Me.UserContext, list)

        ' With printKbn False nothing here changes the switches, so they keep their values, which
        ' start as True.
        If printKbn Then
            'パラメータからの印刷状況を反映する場合

            'デフォルト設定を取得し、変更可の場合、入力規制を変更する
            'パラメータから印刷指示が行われている場合は印刷実施
            'パラメータから印刷指示がない場合は初期値にて実行
            Dim defaultPrintKbn As Boolean = False
            ' The default passed to PrintUmu is True for the two Mitsumori kinds and False for the
            ' two Kankyo kinds.
            If info.ReportSyurui = ReportSyurui.NormalMitsumori OrElse
               info.ReportSyurui = ReportSyurui.OkiriTesuryoMitsumori Then

                defaultPrintKbn = True
            End If

            ' Only these four report kinds read settings; any other kind leaves every switch
            ' unchanged.
            If info.ReportSyurui = ReportSyurui.NormalMitsumori OrElse
               info.ReportSyurui = ReportSyurui.OkiriTesuryoMitsumori OrElse
               info.ReportSyurui = ReportSyurui.NormalKankyo OrElse
               info.ReportSyurui = ReportSyurui.OkiriTesuryoKankyo Then

                'eTaxの場合は、印字設定を含まない
                If ReportCommonInfo.Instance.PrintSyurui <> PrintSyurui.ETax Then

                    m_PrintRanKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "RanKbn", defaultPrintKbn)
                    m_PrintShokanKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "ShokanKbn", defaultPrintKbn)
                    m_PrintYohiKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "YohiKbn", defaultPrintKbn)
                    m_PrintSeiKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "SeiKbn", defaultPrintKbn)
                    m_PrintKazKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "KazKbn", defaultPrintKbn)
                    ' The item is named "SinKbn" while the field is m_PrintShinKbn; the item name
                    ' must match the stored setting, not the field.
                    m_PrintShinKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "SinKbn", defaultPrintKbn)
                    m_PrintCyuKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "CyuKbn", defaultPrintKbn)
                    m_PrintWariKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "WariKbn", defaultPrintKbn)

                End If

                ' Unlike the block above, these four switches are read for eTax output as well.
                m_PrintShimeiKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "SimeiKbn", defaultPrintKbn)
                m_PrintKeiriKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "KeiriKbn", defaultPrintKbn)
                m_PrintZeiKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "ZeiKbn", defaultPrintKbn)
                m_PrintZeiTelKbn = result.PrintUmu("Shz6ShuShinkokushoKaniOutputEdit", "ZeiTelKbn", defaultPrintKbn)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the integer part, truncated toward zero, e.g. 65.38 gives 65 and -12.5 gives -12,
    ''' formatted with the given mask and width.
    ''' </summary>
    Private Function GetSeisu(ByVal value As Decimal, ByVal formatString As String, ByVal length As Integer) As String

        Return Strings.RSetFormat(Decimal.Truncate(value), formatString, length)

    End Function

    ''' <summary>
    ''' Returns the first decimal digit of the absolute value, e.g. 65.38: |0.38| × 10 × 1 = 3.8,
    ''' truncated to 3; -12.5 gives 5. The factor uses the mask length, so a longer mask would
    ''' change the scale.
    ''' </summary>
    Private Function GetShosu(ByVal value As Decimal, ByVal formatString As String) As String

        Dim shosu As Decimal = Math.Abs(value - Decimal.Truncate(value))

        Return Strings.RSetFormat(Decimal.Truncate(shosu * 10 * formatString.Length),
                                          formatString, formatString.Length)

    End Function

End Class
