' Fills the back page of the refund statement in the same two steps as the front page. OutputEdit
' opens one of four forms chosen by ShinkokushoYoshikiKbn and HojinKojinKbn, sets layers and
' positions, then calls EditDataSet. EditDataSet writes purchase totals, inventory assets, fixed
' assets, the filing period and the special-circumstances text. The accounting method is fetched
' once at its start and used as the default tax-inclusion marking for each of the three sections
' whose own flag is off. The client dataset lives in the komonsakiInfoDS field, is read by
' EditDataSet and is disposed by OutputEdit afterwards.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
'''  帳票出力編集：消費税の還付申告に関する明細書（裏面）帳票出力編集クラス
''' </summary>
Public Class ShzKanpuMeisaiUraOutputEdit
    Inherits EditBase


    ''' <summary>
    ''' Used when ShinkokushoYoshikiKbn is not "6": HojinKojinKbn False picks the Hojin name and
    ''' True picks the Kojin name.
    ''' </summary>
    Private FormName_Hojin As String = "CorShzHojinKanpuMeisaiUra"
    Private FormName_Kojin As String = "CorShzKojinKanpuMeisaiUra"
    Private FormName_HojinR5 As String = "CorShzVR051HojinKanpuMeisaiUra"
    Private FormName_KojinR5 As String = "CorShzVR051KojinKanpuMeisaiUra"

    ''' <summary>起動コンポーネントDS を呼び出し元より受取り、データセットに展開するDS</summary>
    Private komonsakiInfoDS As ShzKomonsakiInfoData
    ' -----------------------------------------------------
    ''' <summary>
    ''' 帳票ファイルをオープンし、データをセットする。
    ''' </summary>
    ''' <param name="Report">レポートプレビュークラス</param>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Try
            '起動コンポーネントDS(専用) を、データセットにマージする
            komonsakiInfoDS = New ShzKomonsakiInfoData()
            ' Row 0 of the client table is required. An empty table throws before any form opens,
            ' and the Finally block still calls FormClose.
            komonsakiInfoDS.Merge(info.Data.Tables(komonsakiInfoDS.M_CmmKomonsakiInfo.TableName))
            Dim masterRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoDS.M_CmmKomonsakiInfo(0)

            ' T_ShzBase
            Dim tShzBaseDs As New ShzBaseData()
            tShzBaseDs.Merge(info.Data.Tables("T_ShzBase"))
            ' Same four-way selection as the front page; for example, code "6" with HojinKojinKbn
            ' False opens FormName_HojinR5.
            If (tShzBaseDs.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6")) Then
                If masterRow.HojinKojinKbn = False Then
                    Report.FormOpen(FormName_HojinR5, False)
                Else
                    Report.FormOpen(FormName_KojinR5, False)
                End If
            Else
                If masterRow.HojinKojinKbn = False Then
                    Report.FormOpen(FormName_Hojin, False)
                Else
                    Report.FormOpen(FormName_Kojin, False)
                End If
            End If

            'レイヤー制御
            Dim S As String = String.Empty
            ' A, B and C are always shown. Zeikomi adds D and Zeinuki adds E, giving "A,B,C,D" or
            ' "A,B,C,E"; other report types keep "A,B,C".
            S = "A,B,C"

            Select Case info.ReportSyurui '帳票種類により制御分岐
                Case ReportSyurui.Zeikomi '税込みの場合
                    S &= ",D"
                Case ReportSyurui.Zeinuki '税抜きの場合
                    S &= ",E"
            End Select

            Report.LayerSet(S)

            Me.PositionSetting(Report, info)

            ' EditDataSet runs inside the Try block, so the form is closed and komonsakiInfoDS is
            ' disposed even if filling fails.
            Call EditDataSet(Report, info)

        Finally
            '終了処理
            Report.FormClose()
            If komonsakiInfoDS IsNot Nothing Then
                komonsakiInfoDS.Dispose()
            End If
        End Try

    End Sub


    ' -----------------------------------------------------
    ''' <summary>
    ''' データセットをセットする処理
    ''' </summary>
    ''' <param name="Report">レポートプレビュークラス</param>
    Private Sub EditDataSet(ByVal Report As EngineBase, info As OutputInfoItem)

        Dim meisaishoDs As ShzKanpuMeisaishoData
        Dim siireKingakuDs As ShzKanpuShiireKingakuData
        Dim siireKingakuRows As DataRow()
        Dim shisanDs As ShzKanpuShisanData
        Dim sisanRows As DataRow()

        Try
            ' Depends on OutputEdit having merged the client table. Only the first statement row
            ' is read, so that table must hold at least one row.
            Dim masterRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoDS.M_CmmKomonsakiInfo(0)
            meisaishoDs = New ShzKanpuMeisaishoData()
            meisaishoDs.Merge(info.Data.Tables(meisaishoDs.T_ShzKanpuMeisaisho.TableName))

            Dim meisaishoRow As ShzKanpuMeisaishoData.T_ShzKanpuMeisaishoRow = meisaishoDs.T_ShzKanpuMeisaisho(0)

            shisanDs = New ShzKanpuShisanData() '税関係資産
            shisanDs.Merge(info.Data.Tables(shisanDs.T_ShzKanpuShisan.TableName))

            siireKingakuDs = New ShzKanpuShiireKingakuData() '仕入金額
            siireKingakuDs.Merge(info.Data.Tables(siireKingakuDs.T_ShzKanpuShiireKingaku.TableName))

            Dim dateU As New DateUtil
            Dim commLogicGw As New ShzCommonLogicGW()
            ' Unlike on the front page, the accounting method is fetched every time, because the
            ' same two flags serve as defaults for three sections.
            Dim keiriTaishosha As ShzKeiriHoshikiResultData = commLogicGw.GetKeiriHoshiki(Me.UserContext, komonsakiInfoDS)
            Dim KazeiZeikomi As Boolean
            Dim KazeiZeinuki As Boolean
            ' Only "2" yields tax-included. "1" and any other or missing code yield tax-excluded,
            ' so exactly one flag ends up True.
            Select Case keiriTaishosha.KeiriHoshikiKbn
                Case "1" 'VXの場合
                    KazeiZeikomi = False
                    KazeiZeinuki = True
                Case "2" 'EXの場合
                    KazeiZeikomi = True
                    KazeiZeinuki = False
                Case Else '経理対象者区分が未設定の場合、V2.0-2.4のデフォルトは税抜き
                    KazeiZeikomi = False
                    KazeiZeinuki = True
            End Select

            '==========================================================
            '仕入金額等の明細
            '==========================================================
            Report.Text("ShotokuName", meisaishoRow.ShotokuName)
            ' ShiireZeiKbn controls both circle pairs of this section together. When False they
            ' copy the accounting-method defaults; otherwise ShiireZei "0" marks tax-included and
            ' any other value marks tax-excluded.
            If (meisaishoRow.ShiireZeiKbn = False) Then
                Report.Visible("Circle-Zeikomi-1-1", KazeiZeikomi)
                Report.Visible("Circle-Zeinuki-1-1", KazeiZeinuki)
                Report.Visible("Circle-Zeikomi-1-2", KazeiZeikomi)
                Report.Visible("Circle-Zeinuki-1-2", KazeiZeinuki)
            Else
                Select Case meisaishoRow.ShiireZei
                    Case "0"  '税込み
                        Report.Visible("Circle-Zeikomi-1-1", True)
                        Report.Visible("Circle-Zeinuki-1-1", False)
                        Report.Visible("Circle-Zeikomi-1-2", True)
                        Report.Visible("Circle-Zeinuki-1-2", False)
                    Case Else
                        Report.Visible("Circle-Zeikomi-1-1", False)
                        Report.Visible("Circle-Zeinuki-1-1", True)
                        Report.Visible("Circle-Zeikomi-1-2", False)
                        Report.Visible("Circle-Zeinuki-1-2", True)
                End Select
            End If

            '－－－－－－－－－－－
            '仕入れに係る消費税額の集計表（DS）
            '－－－－－－－－－－－
            'プログラム内で取得できるように並び替え
            siireKingakuRows = siireKingakuDs.T_ShzKanpuShiireKingaku.Select("", "Renban ASC")
            Dim j As Integer
            Dim siireKingakuRow As ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingakuRow
            ' Purchase rows are taken in Renban order and numbered from 1, and each of the three
            ' amounts uses a wider grouping pattern of width 19. For example, the first row fills
            ' ShiireKessanGaku-1, ShiireKazeiIgai-1 and ShiireKazeiShiire-1.
            For j = 1 To siireKingakuRows.Length
                siireKingakuRow = DirectCast(siireKingakuRows(j - 1), ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingakuRow)
                Report.Text(String.Format("ShiireKessanGaku-{0}", j), Strings.RSetFormat(siireKingakuRow.Kessangaku, "##,###,###,###,###", 19))
                Report.Text(String.Format("ShiireKazeiIgai-{0}", j), Strings.RSetFormat(siireKingakuRow.KazeiShiireIgai, "##,###,###,###,###", 19))
                Report.Text(String.Format("ShiireKazeiShiire-{0}", j), Strings.RSetFormat(siireKingakuRow.KazeiShiiredaka, "##,###,###,###,###", 19))
            Next

            '==========================================================
            '主な棚卸資産・原材料等の取得
            '==========================================================

            If (meisaishoRow.TanaShisanZeiKbn = False) Then
                ' Same default-or-override rule as above, driven by TanaShisanZeiKbn and
                ' TanaShisanZei.
                Report.Visible("Circle-Zeikomi-2", KazeiZeikomi)
                Report.Visible("Circle-Zeinuki-2", KazeiZeinuki)
            Else
                Select Case meisaishoRow.TanaShisanZei
                    Case "0"  '税込み
                        Report.Visible("Circle-Zeikomi-2", True)
                        Report.Visible("Circle-Zeinuki-2", False)
                    Case Else
                        Report.Visible("Circle-Zeikomi-2", False)
                        Report.Visible("Circle-Zeinuki-2", True)
                End Select
            End If


            '資産区分－棚卸 資産・・DS
            'プログラム内で取得できるように並び替え
            sisanRows = shisanDs.T_ShzKanpuShisan.Select("ShisanShubetsu='1'", "Renban ASC")
            Dim k As Integer
            Dim sisanRow As ShzKanpuShisanData.T_ShzKanpuShisanRow
            Dim jpDate As JapaneseEra

            ' Only ShisanShubetsu '1' rows are printed here. The same table's '2' rows go to the
            ' fixed-asset section, and its '0' rows go to the front page.
            For k = 1 To sisanRows.Length
                sisanRow = DirectCast(sisanRows(k - 1), ShzKanpuShisanData.T_ShzKanpuShisanRow)
                Report.Text(String.Format("TanaShisanShurui-{0}", k), sisanRow.ShisanShurui)    '資産の種類
                ' A continuing acquisition prints the word instead of a date. Otherwise a date
                ' prints only when NTorihikiDate passes IsDate.
                If sisanRow.KeizokuKbn = True Then                  '取得した日付　継続の場合
                    Report.Text(String.Format("TanaShutokuKeizoku-{0}", k), "継続")
                Else
                    If IsDate(sisanRow.NTorihikiDate) Then
                        jpDate = dateU.ToJapaneseEra(sisanRow.TorihikiDate)    '取得した日付  日付の場合
                        Report.Text(String.Format("TanaShutokuDate-{0}", k), _
                                                  String.Concat(jpDate.Era, jpDate.YearString, "・", _
                                                                Strings.RSetFormat(jpDate.Month, "##", 2), "・", _
                                                                Strings.RSetFormat(jpDate.Day, "##", 2)))
                    End If
                End If
                Report.Text(String.Format("TanaTorihikiGaku-{0}", k), Strings.RSetFormat(sisanRow.TorihikiKingaku, "###,###,###,###", 16))   '取得価格
                ' A non-empty invoice number prints without its first character, so "X123" prints
                ' as "123" and a one-character value prints empty. A Nothing value compares equal
                ' to "" in Visual Basic, so it is skipped.
                If sisanRow.InvoiceNumber <> "" Then
                    Report.Text(String.Format("TanaInvoiceNumber-{0}", k), sisanRow.InvoiceNumber.Substring(1))
                End If
                Report.Text(String.Format("TanaTorihikiName-{0}", k), sisanRow.TorihikisakiName)    '取得先 名称
                Report.Text(String.Format("TanaTorihikiAddress-{0}", k), sisanRow.TorihikisakiAddress)      '取得先 所在地
            Next

            '==========================================================
            '主な固定資産等の取得
            '==========================================================

            If (meisaishoRow.KoteiShisanZeiKbn = False) Then
                ' KoteiShisanZeiKbn and KoteiShisanZei set these circles by the same rule.
                Report.Visible("Circle-Zeikomi-3", KazeiZeikomi)
                Report.Visible("Circle-Zeinuki-3", KazeiZeinuki)
            Else
                Select Case meisaishoRow.KoteiShisanZei
                    Case "0"  '税込み
                        Report.Visible("Circle-Zeikomi-3", True)
                        Report.Visible("Circle-Zeinuki-3", False)
                    Case Else
                        Report.Visible("Circle-Zeikomi-3", False)
                        Report.Visible("Circle-Zeinuki-3", True)
                End Select
            End If


            '資産区分－棚卸以外 資産・・DS
            'プログラム内で取得できるように並び替え
            sisanRows = shisanDs.T_ShzKanpuShisan.Select("ShisanShubetsu='2'", "Renban ASC")
            Dim l As Integer
            Dim sisanRow1 As ShzKanpuShisanData.T_ShzKanpuShisanRow
            ' Fixed-asset rows (ShisanShubetsu '2') have no continuing check: the date prints
            ' whenever NTorihikiDate passes IsDate.
            For l = 1 To sisanRows.Length
                sisanRow1 = DirectCast(sisanRows(l - 1), ShzKanpuShisanData.T_ShzKanpuShisanRow)
                Report.Text(String.Format("KoteiShisanShurui-{0}", l), sisanRow1.ShisanShurui)    '資産の種類
                If IsDate(sisanRow1.NTorihikiDate) Then
                    jpDate = dateU.ToJapaneseEra(sisanRow1.TorihikiDate)    '取得した日付  日付の場合
                    Report.Text(String.Format("KoteiShutokuDate-{0}", l), _
                                              String.Concat(jpDate.Era, jpDate.YearString, "・", _
                                                            Strings.RSetFormat(jpDate.Month, "##", 2), "・", _
                                                            Strings.RSetFormat(jpDate.Day, "##", 2)))
                End If
                Report.Text(String.Format("KoteiTorihikiGaku-{0}", l), Strings.RSetFormat(sisanRow1.TorihikiKingaku, "###,###,###,###", 16))   '取得価格
                ' Same invoice-number handling as the inventory rows: the first character is
                ' dropped, and empty or Nothing values print nothing.
                If sisanRow1.InvoiceNumber <> "" Then
                    Report.Text(String.Format("KoteiInvoiceNumber-{0}", l), sisanRow1.InvoiceNumber.Substring(1))
                End If
                Report.Text(String.Format("KoteiTorihikiName-{0}", l), sisanRow1.TorihikisakiName)    '取得先 名称
                Report.Text(String.Format("KoteiTorihikiAddress-{0}", l), sisanRow1.TorihikisakiAddress)      '取得先 所在地
            Next

            '-----------------------
            '課税期間（単印字）・・ヘッダー
            '-----------------------
            jpDate = ShzReportCommon.GetOutputKazeiKikan(Me.UserContext, info.Data)
            ' jpDate is reused here to hold the filing period returned by the shared helper, and
            ' only its era and year text are printed.
            Report.Text("ShinkokuEra", jpDate.Era)
            Report.Text("ShinkokuYear", jpDate.YearString)

            '-----------------------
            '特殊事情欄（単印字）
            '-----------------------
            Report.Text("TokushuJijo", meisaishoRow.Tokushujijo)        '特殊事情(単印字)

        Finally
            ' Only the datasets this method created are disposed here. komonsakiInfoDS is left
            ' alone because OutputEdit owns it and disposes it in its own Finally block.
            If meisaishoDs IsNot Nothing Then
                meisaishoDs.Dispose()
            End If
            If shisanDs IsNot Nothing Then
                shisanDs.Dispose()
            End If
            If siireKingakuDs IsNot Nothing Then
                siireKingakuDs.Dispose()
            End If
        End Try
    End Sub


End Class
