' Fills one page of the ShinkokushoKani consumption tax return on a report engine form, using the
' dataset carried by the output request. OutputEdit first merges that dataset into three typed
' datasets and takes the first row of each. It then chooses the form and its layers from the e-Tax
' switch, the paper kind (PrintSyurui) and whether the client is corporate, and calls
' PositionSetting. Next it calls GetPrintUmu, which may overwrite the nine Print*Kbn instance
' fields from the print-item settings, and those fields decide which optional sections get
' written. Finally it writes the header, amounts, option circles, industry breakdown, refund
' account and tax accountant fields, and always closes the form in the Finally block.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' The report engine drives this class through the OutputEdit override. The Print*Kbn fields are
''' instance state that outlives a single call.
''' </summary>
Public Class ShzShinkokushoKaniOutputEdit
    Inherits EditBase

#Region "宣言"
    ''' <summary>
    ''' Passed to the print-item settings lookup and used as the owner name on every GetPrintUmu
    ''' key, so renaming it changes which settings rows apply to this report.
    ''' </summary>
    Private Const ClassName As String = "ShzShinkokushoKaniOutputEdit"
    ''' <summary>
    ''' Value of NozeichiAddressInyoMotoKbn that makes a corporate client's address and phone come
    ''' from the representative (Daihyosha) columns.
    ''' </summary>
    Private Const NozeichiAddressInyoMotoKbnNozei As String = "0"
    ''' <summary>
    ''' Value of NozeichiAddressInyoMotoKbn that makes a corporate client's address and phone come
    ''' from the client's own Address1, Address2 and Tel1 columns. Any other value writes nothing
    ''' for those fields.
    ''' </summary>
    Private Const NozeichiAddressInyoMotoKbnJigyo As String = "1"
#End Region

#Region "グローバル変数"
    ''' <summary>
    ''' All nine flags start True, so everything prints unless GetPrintUmu changes them. Nothing
    ''' here resets them, so a second OutputEdit on the same instance starts from whatever the
    ''' previous call left. This flag gates SIN-10.
    ''' </summary>
    Private PrintCyuKbn As Boolean = True
    ''' <summary>
    ''' Gates the KIKAN-ZI-/KIKAN-IT- taxable period dates.
    ''' </summary>
    Private PrintKazKbn As Boolean = True
    ''' <summary>
    ''' Gates the four RangaiUpper/RangaiLower margin texts.
    ''' </summary>
    Private PrintRanKbn As Boolean = True
    ''' <summary>
    ''' Gates SEIRI-NO, the reference code from the client master.
    ''' </summary>
    Private PrintSeiKbn As Boolean = True
    ''' <summary>
    ''' Gates the KBN label that spells out ShinkokushoKbn.
    ''' </summary>
    Private PrintSinKbn As Boolean = True
    ''' <summary>
    ''' Gates SIN-21.
    ''' </summary>
    Private PrintWariKbn As Boolean = True
    ''' <summary>
    ''' Gates ZEIRISHI-MEI. It is the only flag that GetPrintUmu also updates on P1 paper.
    ''' </summary>
    Private PrintZeiKbn As Boolean = True
    ''' <summary>
    ''' Gates the SHOKAN text.
    ''' </summary>
    Private PrintShokanKbn As Boolean = True
    ''' <summary>
    ''' Gates the YOHI text.
    ''' </summary>
    Private PrintYohiKbn As Boolean = True
#End Region


#Region "帳票出力処理"
    ''' <summary>
    ''' 帳票出力処理
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        '印刷する帳票用紙の選択
        Dim dsKomonsakiInfo As ShzKomonsakiInfoData = New ShzKomonsakiInfoData()
        ' Each typed dataset receives the request's data. Only item 0 of each table is used below,
        ' so any extra rows are ignored.
        dsKomonsakiInfo.Merge(info.Data)
        Dim rowKomonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        ' With an empty client table rowKomonsakiInfo stays Nothing. The form-choice tests then
        ' treat the client as an individual, and the left-lower block is skipped.
        If 0 < dsKomonsakiInfo.M_CmmKomonsakiInfo.Count Then
            rowKomonsakiInfo = dsKomonsakiInfo.M_CmmKomonsakiInfo.Item(0)
        End If

        Dim dsKeiriTantosha As ShzKomonsakiKeiriTantoshaData = New ShzKomonsakiKeiriTantoshaData()
        dsKeiriTantosha.Merge(info.Data)
        Dim rowKeiriTantosha As ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow

        Dim dsShinkokushoKani As ShzShinkokushoKaniData = New ShzShinkokushoKaniData()
        dsShinkokushoKani.Merge(info.Data)
        Dim rowShinkokushoKani As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
        ' An empty return table falls back to a new row that is created but never added to the
        ' table, so rowShinkokushoKani is never Nothing below and its columns hold only their
        ' default values.
        If 0 < dsShinkokushoKani.T_ShzShinkokushoKani.Count Then
            rowShinkokushoKani = dsShinkokushoKani.T_ShzShinkokushoKani.Item(0)
        Else
            rowShinkokushoKani = dsShinkokushoKani.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
        End If
        ' Same fallback for the accounting contact, so KEIRI can always be read from a row, even
        ' one with no data.
        If 0 < dsKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Count Then
            rowKeiriTantosha = dsKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Item(0)
        Else
            rowKeiriTantosha = dsKeiriTantosha.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
        End If

        '帳票用紙の選択は PrintSyurui で行う
        If ReportCommonInfo.Instance.Etax Then
            '法人個人で使用する帳票が異なるため、ここで切り分けを行う
            If rowKomonsakiInfo IsNot Nothing AndAlso Not rowKomonsakiInfo.IsHojinKojinKbnNull AndAlso rowKomonsakiInfo.HojinKojinKbn Then  '法人
                ' With e-Tax on, only the corporate or individual form is opened and no LayerSet
                ' call is made. The paper kind and report kind play no part here.
                Report.FormOpen("CORZA46Z", False)
            Else    '個人
                Report.FormOpen("CORZA46I", False)
            End If
        Else
            ' Paper kinds other than P2 and P5 (for example P1) match neither branch when e-Tax is
            ' off, so no form is opened in this method.
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.P2 Then
                If rowKomonsakiInfo IsNot Nothing AndAlso Not rowKomonsakiInfo.IsHojinKojinKbnNull AndAlso rowKomonsakiInfo.HojinKojinKbn Then  '法人
                    Report.FormOpen("CORZA46Z", False)
                    ' The report kind picks the layer list. Corporate handles OK_CLEAR, OK and
                    ' SINSEI. A corporate JIGO_KAKUNIN_DATA or any other kind opens the form but
                    ' sets no layers.
                    Select Case info.ReportSyurui
                        Case ReportSyurui.OK_CLEAR
                            'OK_CLEAR Red
                            If ReportCommonInfo.Instance.Color Then
                                ' In this block only OK_CLEAR gives different layer lists for
                                ' colour and monochrome. The OK and SINSEI branches pass the same
                                ' string either way.
                                Report.LayerSet("A,B,F,P05,AC,K,M")
                            Else
                                Report.LayerSet("A,B,J,P05,AM,M")
                            End If
                            'OK White
                        Case ReportSyurui.OK
                            If ReportCommonInfo.Instance.Color Then
                                Report.LayerSet("A,B,I,P05,AM,E,L")
                            Else
                                Report.LayerSet("A,B,I,P05,AM,E,L")
                            End If
                        Case ReportSyurui.SINSEI
                            If ReportCommonInfo.Instance.Color Then
                                Report.LayerSet("A,B,H,I,P05,AM,E,L")
                            Else
                                Report.LayerSet("A,B,H,I,P05,AM,E,L")
                            End If
                    End Select
                Else  '個人
                    Report.FormOpen("CORZA46I", False)
                    Select Case info.ReportSyurui
                        Case ReportSyurui.OK_CLEAR
                            'OK_CLEAR Red
                            If ReportCommonInfo.Instance.Color Then
                                Report.LayerSet("A,B,F,K,P05,AC,M")
                            Else
                                Report.LayerSet("A,B,J,P05,AM,M")
                            End If
                            'OK White
                        Case ReportSyurui.JIGO_KAKUNIN_DATA
                            ' JIGO_KAKUNIN_DATA has a layer list only on the individual form, and
                            ' it ignores the colour setting.
                            Report.LayerSet("A,B,E,L,P05,AM")
                        Case ReportSyurui.OK
                            If ReportCommonInfo.Instance.Color Then
                                Report.LayerSet("A,B,E,G,L,P05,AM")
                            Else
                                Report.LayerSet("A,B,E,G,L,P05,AM")
                            End If
                        Case ReportSyurui.SINSEI
                            If ReportCommonInfo.Instance.Color Then
                                Report.LayerSet("A,B,E,H,L,P05,AM")
                            Else
                                Report.LayerSet("A,B,E,H,L,P05,AM")
                            End If
                    End Select
                End If
            ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.P5 Then
                If rowKomonsakiInfo IsNot Nothing AndAlso Not rowKomonsakiInfo.IsHojinKojinKbnNull AndAlso rowKomonsakiInfo.HojinKojinKbn Then  '法人
                    ' P5 uses a different corporate/individual form pair and always the same
                    ' "A,P05" layers, whatever the report kind.
                    Report.FormOpen("CORZA46N", False)
                    Report.LayerSet("A,P05")
                Else  '個人
                    Report.FormOpen("CORZA46M", False)
                    Report.LayerSet("A,P05")
                End If
            End If
        End If

        ' 帳票用紙の位置設定を行う
        PositionSetting(Report, info)

        ' Everything from here on ends in the Finally block, so FormClose runs whether or not
        ' writing succeeds. PositionSetting above is outside this Try.
        Try

            '印刷した日付・法人個人 設定の取得
            Dim customInfo As ShzReportDataHolderData = CType(info.Customize, ShzReportDataHolderData)

            'レイヤの設定
            Me.GetPrintUmu(customInfo, info)

            'データオープン
            If rowShinkokushoKani IsNot Nothing Then
                ' This test always passes because of the fallback row above. Members are still
                ' read through the full row name.
                With rowShinkokushoKani

                    '年月日
                    Dim era As JapaneseEra
                    ' A stored submission era is printed as given. When it is missing, or
                    ' customInfo is absent, the era comes from the current date through DateUtil.
                    If customInfo IsNot Nothing AndAlso NullReplace.NStr(customInfo.TeishutsuEra) <> "" Then
                        Report.Text("GG", customInfo.TeishutsuEra)
                    Else
                        era = New DateUtil().ToJapaneseEra(DateTime.Now)
                        Dim sTeishutuEra As String = era.Era
                        Report.Text("GG", sTeishutuEra)
                    End If

                    If customInfo IsNot Nothing Then
                        ' Year, month and day are written only when customInfo exists. RSet
                        ' right-aligns month and day to two characters, so month "3" prints as "
                        ' 3".
                        Report.Text("YY", customInfo.TeishutsuYear)
                        Report.Text("MM", RSet(customInfo.TeishutsuMonth, 2))
                        Report.Text("DD", RSet(customInfo.TeishutsuDay, 2))
                    End If

                    '右上ブロック
                    If NBool(rowShinkokushoKani("ZeimuShochoNameKbn")) Then
                        ' Throughout the header, a true *Kbn flag on the return row means "print
                        ' the value typed on the return". Otherwise the value comes from the
                        ' client master, as here with TeishutsusakiZeimushoName.
                        Report.Text("ZEIMU", NStr(rowShinkokushoKani("ZeimuShochoName")))
                    Else
                        Report.Text("ZEIMU", NStr(rowKomonsakiInfo("TeishutsusakiZeimushoName")))
                    End If
                    '住所1,2、電話番号
                    If Not rowShinkokushoKani.NozeichiAddressKbn Then
                        ' A null or false HojinKojinKbn counts as an individual, who always uses
                        ' Address1. Corporate clients follow NozeichiAddressInyoMotoKbn.
                        If rowKomonsakiInfo.IsHojinKojinKbnNull OrElse Not rowKomonsakiInfo.HojinKojinKbn Then
                            Report.Text("NOUZEI-1", NStr(rowKomonsakiInfo("Address1")))
                        Else
                            ' For a corporate client, "0" takes DaihyoshaAddress1 and "1" takes
                            ' Address1. Any other value leaves NOUZEI-1 unwritten.
                            If rowShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then
                                Report.Text("NOUZEI-1", NStr(rowKomonsakiInfo("DaihyoshaAddress1")))
                            ElseIf rowShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then
                                Report.Text("NOUZEI-1", NStr(rowKomonsakiInfo("Address1")))
                            End If
                        End If
                    Else
                        ' A true NozeichiAddressKbn overrides both master sources with the address
                        ' stored on the return itself.
                        Report.Text("NOUZEI-1", rowShinkokushoKani.NozeichiAddress1)
                    End If
                    If Not rowShinkokushoKani.NozeichiAddressKbn Then
                        If rowKomonsakiInfo.IsHojinKojinKbnNull OrElse Not rowKomonsakiInfo.HojinKojinKbn Then
                            Report.Text("NOUZEI-2", NStr(rowKomonsakiInfo("Address2")))
                        Else
                            If rowShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then
                                Report.Text("NOUZEI-2", NStr(rowKomonsakiInfo("DaihyoshaAddress2")))
                            ElseIf rowShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then
                                Report.Text("NOUZEI-2", NStr(rowKomonsakiInfo("Address2")))
                            End If
                        End If
                    Else
                        Report.Text("NOUZEI-2", rowShinkokushoKani.NozeichiAddress2)
                    End If
                    Dim strTel1 As String = String.Empty
                    ' The phone follows its own override flag, NozeichiTelKbn, but a corporate
                    ' client's source still follows the address's NozeichiAddressInyoMotoKbn. Code
                    ' "0" picks DaihyoshaTel, and an unmatched code leaves strTel1 empty.
                    If Not rowShinkokushoKani.NozeichiTelKbn Then
                        If rowKomonsakiInfo.IsHojinKojinKbnNull OrElse Not rowKomonsakiInfo.HojinKojinKbn Then
                            strTel1 = NStr(rowKomonsakiInfo("Tel1"))
                        Else
                            If rowShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then
                                strTel1 = NStr(rowKomonsakiInfo("DaihyoshaTel"))
                            ElseIf rowShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then
                                strTel1 = NStr(rowKomonsakiInfo("Tel1"))
                            End If
                        End If
                    Else
                        strTel1 = rowShinkokushoKani.NozeichiTel
                    End If

                    ' The number is split on hyphens into up to three boxes: "03-1234-5678" gives
                    ' TEL-1 "03", TEL-2 "1234" and TEL-3 "5678". With no hyphen, the whole number
                    ' lands in TEL-1, and any fourth part is dropped.
                    If Not strTel1.Equals(String.Empty) Then
                        Dim arrSplit As String() = Split(strTel1, "-")
                        Report.Text("TEL-1", NStr(arrSplit(0)))
                        If arrSplit.Length > 1 Then Report.Text("TEL-2", NStr(arrSplit(1)))
                        If arrSplit.Length > 2 Then Report.Text("TEL-3", NStr(arrSplit(2)))
                    End If

                    '屋号、屋号フリガナ、氏名、氏名フリガナ
                    If NBool(rowShinkokushoKani("YagoFuriganaKbn")) Then
                        ' The typed furigana wins when YagoFuriganaKbn is set. Otherwise a
                        ' corporate client prints its Yago furigana and an individual prints the
                        ' client-name furigana.
                        Report.Text("YAGO-1", NStr(rowShinkokushoKani("YagoFurigana")))
                    Else
                        ' The corporate test here needs a non-null, true HojinKojinKbn, matching
                        ' the form choice above. A null value falls to the individual branch.
                        If Not rowKomonsakiInfo.IsHojinKojinKbnNull AndAlso rowKomonsakiInfo.HojinKojinKbn Then
                            Report.Text("YAGO-1", NStr(rowKomonsakiInfo("YagoFurigana")))
                        Else
                            Report.Text("YAGO-1", NStr(rowKomonsakiInfo("KomonsakiNameFurigana")))
                        End If
                    End If

                    If NBool(rowShinkokushoKani("YagoKbn")) Then
                        Report.Text("YAGO-2", NStr(rowShinkokushoKani("Yago")))
                    Else
                        If Not rowKomonsakiInfo.IsHojinKojinKbnNull AndAlso rowKomonsakiInfo.HojinKojinKbn Then
                            Report.Text("YAGO-2", NStr(rowKomonsakiInfo("Yago")))
                        Else
                            Report.Text("YAGO-2", NStr(rowKomonsakiInfo("KomonsakiName")))
                        End If
                    End If

                    If NBool(rowShinkokushoKani("DaihyoshaFuriganaKbn")) Then
                        Report.Text("DAIHYO-FURI", NStr(rowShinkokushoKani("DaihyoshaFurigana")))
                    Else
                        Report.Text("DAIHYO-FURI", NStr(rowKomonsakiInfo("DaihyoshaNameFurigana")))
                    End If

                    If NBool(rowShinkokushoKani("DaihyoshaNameKbn")) Then
                        Report.Text("DAIHYO", NStr(rowShinkokushoKani("DaihyoshaName")))
                    Else
                        Report.Text("DAIHYO", NStr(rowKomonsakiInfo("DaihyoshaName")))
                    End If

                    If NBool(rowShinkokushoKani("KeiriTantoshaNameKbn")) Then
                        Report.Text("KEIRI", NStr(rowShinkokushoKani("KeiriTantoshaName")))
                    Else
                        ' Without an override, the contact name comes from the accounting-contact
                        ' row. That row may be the empty fallback row, in which case the value
                        ' read is whatever an unset column holds.
                        Report.Text("KEIRI", NStr(rowKeiriTantosha("KeiriTantoshaName")))
                    End If

                    '諸観
                    If Me.PrintShokanKbn = True Then
                        Report.Text("SHOKAN", NStr(rowShinkokushoKani("Shokan")))
                    End If
                    '余白
                    If Me.PrintYohiKbn = True Then
                        Report.Text("YOHI", NStr(rowShinkokushoKani("Yohi")))
                    End If

                    If PrintKazKbn Then
                        ' The return's taxable period and the client's fiscal year are both handed
                        ' to SetReportDateText, which decides what to print from the two.
                        ShzReportCommon.SetReportDateText(Report, "KIKAN-ZI-", rowShinkokushoKani.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
                        ShzReportCommon.SetReportDateText(Report, "KIKAN-IT-", rowShinkokushoKani.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
                    End If

                    ' A null ShinkokushoKbn skips the label. Codes 1 to 4 map to 確定, 中間, 修正確定 and
                    ' 修正中間, and any other code leaves KBN blank.
                    If PrintSinKbn AndAlso Not rowShinkokushoKani.IsShinkokushoKbnNull Then

                        Dim ShinkokushoKbn = NStr(rowShinkokushoKani("ShinkokushoKbn"))

                        If ShinkokushoKbn = "1" Then
                            Report.Text("KBN", "確定")
                        ElseIf ShinkokushoKbn = "2" Then
                            Report.Text("KBN", "中間")
                        ElseIf ShinkokushoKbn = "3" Then
                            Report.Text("KBN", "修正確定")
                        ElseIf ShinkokushoKbn = "4" Then
                            Report.Text("KBN", "修正中間")
                        End If

                    End If

                    ' Whether the interim period is printed is decided by CanChukanGengoOutput
                    ' from the return kind. It does not depend on any Print*Kbn flag.
                    If ShzReportCommon.CanChukanGengoOutput(rowShinkokushoKani.ShinkokushoKbn) = True Then

                        '中間年月日を期間から指名に変更

                        Dim txtTyukan1 As Object
                        Dim txtTyukan2 As Object

                        ' When the return's taxable period start parses as a date, the return's
                        ' own period is paired with the interim period. Otherwise the client's
                        ' fiscal year is used instead.
                        If IsDate(rowShinkokushoKani.NFromKazeiKikan) = True Then
                            txtTyukan1 = rowShinkokushoKani.NFromKazeiKikan
                            txtTyukan2 = rowShinkokushoKani.NToKazeiKikan
                        Else
                            txtTyukan1 = UserContext.Komonsaki.FromJigyoNendo
                            txtTyukan2 = UserContext.Komonsaki.ToJigyoNendo
                        End If

                        ' The interim start and end are each passed alongside the value chosen
                        ' above, mirroring the KIKAN calls.
                        ShzReportCommon.SetReportDateText(Report, "TYUKAN-ZI-", rowShinkokushoKani.NFromChukanShinkokuKikan, txtTyukan1)
                        ShzReportCommon.SetReportDateText(Report, "TYUKAN-IT-", rowShinkokushoKani.NToChukanShinkokuKikan, txtTyukan2)

                    End If

                    'K3
                    ''黒字、赤字
                    Report.Text("SIN-1", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku1")) / 1000), "###########").PadLeft(11))
                    ''納税申告額
                    Report.Text("SIN-2", Format(NDec(rowShinkokushoKani("KaniKingaku2")), "##############").PadLeft(14))
                    ''控除不足額
                    Report.Text("SIN-3", Format(NDec(rowShinkokushoKani("KaniKingaku3")), "##############").PadLeft(14))
                    ''還付金額
                    Report.Text("SIN-4", Format(NDec(rowShinkokushoKani("KaniKingaku4")), "##############").PadLeft(14))
                    ''中間納付額
                    Report.Text("SIN-5", Format(NDec(rowShinkokushoKani("KaniKingaku5")), "##############").PadLeft(14))
                    ''納付額
                    Report.Text("SIN-6", Format(NDec(rowShinkokushoKani("KaniKingaku6")), "##############").PadLeft(14))
                    ''源泉徴収税額の納付の特例の適用 =>源徴収税額の納付の特例の適用
                    Report.Text("SIN-7", Format(NDec(rowShinkokushoKani("KaniKingaku7")), "##############").PadLeft(14))
                    ''還付請求額
                    Report.Text("SIN-8", Format(NDec(rowShinkokushoKani("KaniKingaku8")), "##############").PadLeft(14))
                    ''差引納付額
                    Report.Text("SIN-9", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku9")) / 100), "############").PadLeft(12))

                    ''既確定税額 =>既確定分の差引納付税額

                    If PrintCyuKbn Then
                        ' The SIN amounts use all-'#' patterns, so a zero amount prints as an
                        ' empty box, right-aligned by PadLeft. Fields shown in hundreds are
                        ' divided and cut toward zero with Fix: 12,399 becomes 123 and -199
                        ' becomes -1. SIN-1 does the same in thousands, and 1,234,567 prints as
                        ' "1234" padded to 11 characters.
                        Report.Text("SIN-10", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku10")) / 100), "############").PadLeft(12))
                    End If

                    ''中間納付譲渡対価の額に係る消費税額 =>中間納付譲渡対価の額に係る消費税額（合計）
                    Report.Text("SIN-11", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku11")) / 100), "############").PadLeft(12))

                    ''消費税及び地方消費税の合計額 =>既確定を含めた納付税額
                    Report.Text("SIN-12", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku12")) / 100), "############").PadLeft(12))
                    ''この申告による消費税の還付額
                    Report.Text("SIN-13", Format(NDec(rowShinkokushoKani("KaniKingaku13")), "##############").PadLeft(14))
                    ''消費税及び地方消費税の合計額 =>この申告後の納付税額
                    Report.Text("SIN-14", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku14")) / 100), "############").PadLeft(12))
                    ''還付税額
                    Report.Text("SIN-15", Format(NDec(rowShinkokushoKani("KaniKingaku15")), "##############").PadLeft(14))
                    ''差引納付額
                    Report.Text("SIN-16", Format(NDec(rowShinkokushoKani("KaniKingaku16")), "##############").PadLeft(14))
                    ''中間納付額
                    Report.Text("SIN-17", Format(NDec(rowShinkokushoKani("KaniKingaku17")), "##############").PadLeft(14))
                    ''中間納付還付特例の適用 =>中間納付還付特例の適用（年間
                    Report.Text("SIN-18", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku18")) / 100), "############").PadLeft(12))
                    ''納付額
                    Report.Text("SIN-19", Format(NDec(rowShinkokushoKani("KaniKingaku19")), "##############").PadLeft(14))
                    ''修正申告による増加額
                    Report.Text("SIN-20", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku20")) / 100), "############").PadLeft(12))
                    ''確定申告額の割合 =>確定消費税額分のみの割合
                    If PrintWariKbn Then
                        ' SIN-21 is the only SIN amount besides SIN-10 that a print flag can
                        ' suppress.
                        Report.Text("SIN-21", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku21")) / 100), "############").PadLeft(12))
                    End If
                    ''修正申告による増加額
                    Report.Text("SIN-22", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku22")) / 100), "############").PadLeft(12))
                    ''既申告地方税額の割合
                    Report.Text("SIN-23", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku23")) / 100), "############").PadLeft(12))
                    ''修正申告による増加額
                    Report.Text("SIN-24", Format(NDec(rowShinkokushoKani("KaniKingaku24")), "##############").PadLeft(14))
                    ''既申告納付額の割合
                    Report.Text("SIN-25", Format(Fix(NDec(rowShinkokushoKani("KaniKingaku25")) / 100), "############").PadLeft(12))
                    ''納付額
                    Report.Text("SIN-26", Format(NDec(rowShinkokushoKani("KaniKingaku26")), "##############").PadLeft(14))

                    ''■課税取引金額計算表に関する特例計算
                    ''適用する
                    If rowShinkokushoKani.IsKappuKijunYukoNull OrElse Not rowShinkokushoKani.KappuKijunYuko Then
                        ' Each option is a pair of "apply"/"don't apply" circles, each driven by
                        ' its own column. Null or False hides a circle, so both, one or neither
                        ' can show, because the two columns are not checked against each other.
                        Report.Visible("CIRCLE-KATU(01)", False)
                    Else
                        Report.Visible("CIRCLE-KATU(01)", True)
                    End If
                    ''適用しない
                    If rowShinkokushoKani.IsKappuKijunMukoNull OrElse Not rowShinkokushoKani.KappuKijunMuko Then
                        Report.Visible("CIRCLE-KATU(02)", False)
                    Else
                        Report.Visible("CIRCLE-KATU(02)", True)
                    End If

                    ''■控除不足税額計算表に関する特例計算
                    ''適用する
                    If rowShinkokushoKani.IsNobebaraiKijunYukoNull OrElse Not rowShinkokushoKani.NobebaraiKijunYuko Then
                        Report.Visible("CIRCLE-EN(01)", False)
                    Else
                        Report.Visible("CIRCLE-EN(01)", True)
                    End If
                    ''適用しない
                    If rowShinkokushoKani.IsNobebaraiKijunMukoNull OrElse Not rowShinkokushoKani.NobebaraiKijunMuko Then
                        Report.Visible("CIRCLE-EN(02)", False)
                    Else
                        Report.Visible("CIRCLE-EN(02)", True)
                    End If

                    ''■工事進行基準に関する特例計算
                    ''適用する
                    If rowShinkokushoKani.IsKojiShinkoKijunYukoNull OrElse Not rowShinkokushoKani.KojiShinkoKijunYuko Then
                        Report.Visible("CIRCLE-KOJI(01)", False)
                    Else
                        Report.Visible("CIRCLE-KOJI(01)", True)
                    End If
                    ''適用しない
                    If rowShinkokushoKani.IsKojiShinkoKijunMukoNull OrElse Not rowShinkokushoKani.KojiShinkoKijunMuko Then
                        Report.Visible("CIRCLE-KOJI(02)", False)
                    Else
                        Report.Visible("CIRCLE-KOJI(02)", True)
                    End If

                    ''■現金主義会計に関する特例計算
                    ''適用する
                    If rowShinkokushoKani.IsGenkinShugiYukoNull OrElse Not rowShinkokushoKani.GenkinShugiYuko Then
                        Report.Visible("CIRCLE-GENKIN(01)", False)
                    Else
                        Report.Visible("CIRCLE-GENKIN(01)", True)
                    End If
                    ''適用しない
                    If rowShinkokushoKani.IsGenkinShugiMukoNull OrElse Not rowShinkokushoKani.GenkinShugiMuko Then
                        Report.Visible("CIRCLE-GENKIN(02)", False)
                    Else
                        Report.Visible("CIRCLE-GENKIN(02)", True)
                    End If

                    ''■任意の中間申告書を提出する旨の届出書に関する特例計算
                    ''適用する
                    If rowShinkokushoKani.IsTokureiYukoNull OrElse Not rowShinkokushoKani.TokureiYuko Then
                        Report.Visible("CIRCLE-KISOK(01)", False)
                    Else
                        Report.Visible("CIRCLE-KISOK(01)", True)
                    End If
                    ''適用しない
                    If rowShinkokushoKani.IsTokureiMukoNull OrElse Not rowShinkokushoKani.TokureiMuko Then
                        Report.Visible("CIRCLE-KISOK(02)", False)
                    Else
                        Report.Visible("CIRCLE-KISOK(02)", True)
                    End If

                    ' The five industry sales amounts are read once, because each one decides
                    ' whether its rate is printed.
                    Dim kmg1 As Decimal = NDec(rowShinkokushoKani("KazeiUriage1Kingaku"))
                    Dim kmg2 As Decimal = NDec(rowShinkokushoKani("KazeiUriage2Kingaku"))
                    Dim kmg3 As Decimal = NDec(rowShinkokushoKani("KazeiUriage3Kingaku"))
                    Dim kmg4 As Decimal = NDec(rowShinkokushoKani("KazeiUriage4Kingaku"))
                    Dim kmg5 As Decimal = NDec(rowShinkokushoKani("KazeiUriage5Kingaku"))
                    Dim wr As Decimal

                    ''業種区分金額①
                    Report.Text("GYOSYU-KIN(01)", Format(kmg1, "##,###,###,###,###").PadLeft(14))
                    ' A zero amount prints a blank amount box, because of the '#' pattern, and
                    ' skips the rate. That way an unused industry shows no "0.0" percentage.
                    If kmg1 <> 0 Then
                        ''業種区分割合1
                        wr = NDec(rowShinkokushoKani("KazeiUriage1Rate"))
                        ' The rate is split across two boxes. 72.35 gives integer part " 72" and
                        ' first decimal "3", with no rounding.
                        Report.Text("GYOSYU-WARI-1(01)", FormatTruncate(wr))
                        Report.Text("GYOSYU-WARI-2(01)", FormatFloor(wr))
                    End If

                    ''業種区分金額②
                    Report.Text("GYOSYU-KIN(02)", Format(kmg2, "##,###,###,###").PadLeft(14))
                    If kmg2 <> 0 Then
                        ''業種区分割合1
                        wr = NDec(rowShinkokushoKani("KazeiUriage2Rate"))
                        Report.Text("GYOSYU-WARI-1(02)", FormatTruncate(wr))
                        Report.Text("GYOSYU-WARI-2(02)", FormatFloor(wr))
                    End If

                    ''業種区分金額③
                    Report.Text("GYOSYU-KIN(03)", Format(kmg3, "##,###,###,###").PadLeft(14))
                    If kmg3 <> 0 Then
                        ''業種区分割合1
                        wr = NDec(rowShinkokushoKani("KazeiUriage3Rate"))
                        Report.Text("GYOSYU-WARI-1(03)", FormatTruncate(wr))
                        Report.Text("GYOSYU-WARI-2(03)", FormatFloor(wr))
                    End If

                    '''業種区分金額④
                    Report.Text("GYOSYU-KIN(04)", Format(kmg4, "##,###,###,###").PadLeft(14))
                    If kmg4 <> 0 Then
                        ''業種区分割合1
                        wr = NDec(rowShinkokushoKani("KazeiUriage4Rate"))
                        Report.Text("GYOSYU-WARI-1(04)", FormatTruncate(wr))
                        Report.Text("GYOSYU-WARI-2(04)", FormatFloor(wr))
                    End If

                    ''業種区分金額⑤
                    Report.Text("GYOSYU-KIN(05)", Format(kmg5, "##,###,###,###").PadLeft(14))
                    If kmg5 <> 0 Then
                        ''業種区分割合1
                        wr = NDec(rowShinkokushoKani("KazeiUriage5Rate"))
                        Report.Text("GYOSYU-WARI-1(05)", FormatTruncate(wr))
                        Report.Text("GYOSYU-WARI-2(05)", FormatFloor(wr))
                    End If

                    ''課税売上高計
                    Report.Text("GYOSYU-KEI", Format(NDec(rowShinkokushoKani("KazeiUriagekei")), "##,###,###,###").PadLeft(14))

                    ''特例適用
                    If rowShinkokushoKani.IsTokureitekiyoYukoNull OrElse Not rowShinkokushoKani.TokureitekiyoYuko Then
                        ' Same paired-circle rule as the options above, applied to 特例適用/特例不適用.
                        Report.Visible("CIRCLE-TOKUREI(01)", False)
                    Else
                        Report.Visible("CIRCLE-TOKUREI(01)", True)
                    End If

                    ''特例不適用
                    If rowShinkokushoKani.IsTokureitekiyoMukoNull OrElse Not rowShinkokushoKani.TokureitekiyoMuko Then
                        Report.Visible("CIRCLE-TOKUREI(02)", False)
                    Else
                        Report.Visible("CIRCLE-TOKUREI(02)", True)
                    End If

                    ''売上げ税額
                    Report.Text("URI-SIN", Format(NDec(rowShinkokushoKani("KazeiHyojun4PKingaku")), "##,###,###,###").PadLeft(14))
                    ''売上げ税額還付等
                    Report.Text("URI-KYU-1", Format(NDec(rowShinkokushoKani("KazeiHyojun3PKingaku")), "##,###,###,###").PadLeft(14))
                    ''売上げ税額還付等(項目)
                    Report.Text("URI-KYU-2-MEI", NStr(rowShinkokushoKani("KazeiHyojunBlankName")))
                    ''売上げ税額還付等
                    Report.Text("URI-KYU-2", Format(NDec(rowShinkokushoKani("KazeiHyojunBlankKingaku")), "##,###,###,###").PadLeft(14))

                    ''消費税額
                    Report.Text("ZEI-SIN", Format(NDec(rowShinkokushoKani("Shohizei4PKingaku")), "##,###,###,###,###").PadLeft(18))
                    ''消費税額還付等
                    Report.Text("ZEI-KYU-1", Format(NDec(rowShinkokushoKani("Shohizei3PKingaku")), "##,###,###,###,###").PadLeft(18))
                    ''消費税額の項目
                    Report.Text("ZEI-KYU-2-MEI", NStr(rowShinkokushoKani("ShohizeiBlankName")))
                    ''消費税額還付(項目)
                    Report.Text("ZEI-KYU-2", Format(NDec(rowShinkokushoKani("ShohizeiBlankKingaku")), "##,###,###,###,###").PadLeft(18))

                    ''最終頁のチェックボックス及び欄項目
                    If NStr(rowShinkokushoKani("ShinkokushoKbn")) = "2" _
                       OrElse NStr(rowShinkokushoKani("ShinkokushoKbn")) = "4" _
                       OrElse NDec(rowShinkokushoKani("KaniKingaku26")) >= 0 Then

                        ' The refund account block is hidden for interim returns (kinds "2" and
                        ' "4") or when KaniKingaku26 is zero or positive. Only a negative amount
                        ' on a final return shows the bank details. In the hidden branch the bank
                        ' text fields are not written at all.
                        Report.Visible("CIRCLE-GINKOU(01)", False)
                        Report.Visible("CIRCLE-GINKOU(02)", False)
                        Report.Visible("CIRCLE-GINKOU(03)", False)
                        Report.Visible("CIRCLE-GINKOU(04)", False)
                        Report.Visible("CIRCLE-GINKOU(05)", False)

                        Report.Visible("CIRCLE-HONTEN(01)", False)
                        Report.Visible("CIRCLE-HONTEN(02)", False)
                        Report.Visible("CIRCLE-HONTEN(03)", False)
                        Report.Visible("CIRCLE-HONTEN(04)", False)
                        Report.Visible("CIRCLE-HONTEN(05)", False)

                    Else

                        ' The bank name is printed as stored. The institution type is shown by
                        ' circling one printed word instead of writing text.
                        Report.Text("GINKOU-P", NStr(rowShinkokushoKani("BankName")))           'xxx銀F,xxx銀
                        Dim junyo As String = NStr(rowShinkokushoKani("BankKbn"))
                        ' BankKbn "1" to "5" circles exactly one institution type. Any other
                        ' value, including empty, clears all five circles.
                        If junyo = "1" Then
                            Report.Visible("CIRCLE-GINKOU(01)", True)   '銀行
                            Report.Visible("CIRCLE-GINKOU(02)", False)  '信用金庫
                            Report.Visible("CIRCLE-GINKOU(03)", False)  '労働金庫
                            Report.Visible("CIRCLE-GINKOU(04)", False)  '信用組合
                            Report.Visible("CIRCLE-GINKOU(05)", False)  '農協
                        ElseIf junyo = "2" Then
                            Report.Visible("CIRCLE-GINKOU(01)", False)  '銀行
                            Report.Visible("CIRCLE-GINKOU(02)", True)   '信用金庫
                            Report.Visible("CIRCLE-GINKOU(03)", False)  '労働金庫
                            Report.Visible("CIRCLE-GINKOU(04)", False)  '信用組合
                            Report.Visible("CIRCLE-GINKOU(05)", False)  '農協
                        ElseIf junyo = "3" Then
                            Report.Visible("CIRCLE-GINKOU(01)", False)  '銀行
                            Report.Visible("CIRCLE-GINKOU(02)", False)  '信用金庫
                            Report.Visible("CIRCLE-GINKOU(03)", True)   '労働金庫
                            Report.Visible("CIRCLE-GINKOU(04)", False)  '信用組合
                            Report.Visible("CIRCLE-GINKOU(05)", False)  '農協
                        ElseIf junyo = "4" Then
                            Report.Visible("CIRCLE-GINKOU(01)", False)  '銀行
                            Report.Visible("CIRCLE-GINKOU(02)", False)  '信用金庫
                            Report.Visible("CIRCLE-GINKOU(03)", False)  '労働金庫
                            Report.Visible("CIRCLE-GINKOU(04)", True)   '信用組合
                            Report.Visible("CIRCLE-GINKOU(05)", False)  '農協
                        ElseIf junyo = "5" Then
                            Report.Visible("CIRCLE-GINKOU(01)", False)  '銀行
                            Report.Visible("CIRCLE-GINKOU(02)", False)  '信用金庫
                            Report.Visible("CIRCLE-GINKOU(03)", False)  '労働金庫
                            Report.Visible("CIRCLE-GINKOU(04)", False)  '信用組合
                            Report.Visible("CIRCLE-GINKOU(05)", True)   '農協
                        Else
                            Report.Visible("CIRCLE-GINKOU(01)", False)  '銀行
                            Report.Visible("CIRCLE-GINKOU(02)", False)  '信用金庫
                            Report.Visible("CIRCLE-GINKOU(03)", False)  '労働金庫
                            Report.Visible("CIRCLE-GINKOU(04)", False)  '信用組合
                            Report.Visible("CIRCLE-GINKOU(05)", False)  '農協
                        End If


                        ' ShitenKbn works the same way for the branch type: "1" to "5" circles one
                        ' entry and anything else clears them all.
                        Report.Text("HONTEN", NStr(rowShinkokushoKani("ShitenName"))) 'xx支F,xx支
                        Dim junyo1 As String = NStr(rowShinkokushoKani("ShitenKbn"))
                        If junyo1 = "1" Then
                            Report.Visible("CIRCLE-HONTEN(01)", True)   '本店
                            Report.Visible("CIRCLE-HONTEN(02)", False)  '支店
                            Report.Visible("CIRCLE-HONTEN(03)", False)  '出張所
                            Report.Visible("CIRCLE-HONTEN(04)", False)  '本所
                            Report.Visible("CIRCLE-HONTEN(05)", False)  '支所
                        ElseIf junyo1 = "2" Then
                            Report.Visible("CIRCLE-HONTEN(01)", False)   '本店
                            Report.Visible("CIRCLE-HONTEN(02)", True)    '支店
                            Report.Visible("CIRCLE-HONTEN(03)", False)   '出張所
                            Report.Visible("CIRCLE-HONTEN(04)", False)   '本所
                            Report.Visible("CIRCLE-HONTEN(05)", False)   '支所
                        ElseIf junyo1 = "3" Then
                            Report.Visible("CIRCLE-HONTEN(01)", False)  '本店
                            Report.Visible("CIRCLE-HONTEN(02)", False)  '支店
                            Report.Visible("CIRCLE-HONTEN(03)", True)   '出張所
                            Report.Visible("CIRCLE-HONTEN(04)", False)  '本所
                            Report.Visible("CIRCLE-HONTEN(05)", False)  '支所
                        ElseIf junyo1 = "4" Then
                            Report.Visible("CIRCLE-HONTEN(01)", False)  '本店
                            Report.Visible("CIRCLE-HONTEN(02)", False)  '支店
                            Report.Visible("CIRCLE-HONTEN(03)", False)  '出張所
                            Report.Visible("CIRCLE-HONTEN(04)", True)   '本所
                            Report.Visible("CIRCLE-HONTEN(05)", False)  '支所
                        ElseIf junyo1 = "5" Then
                            Report.Visible("CIRCLE-HONTEN(01)", False)  '本店
                            Report.Visible("CIRCLE-HONTEN(02)", False)  '支店
                            Report.Visible("CIRCLE-HONTEN(03)", False)  '出張所
                            Report.Visible("CIRCLE-HONTEN(04)", False)  '本所
                            Report.Visible("CIRCLE-HONTEN(05)", True)   '支所
                        Else
                            Report.Visible("CIRCLE-HONTEN(01)", False)  '本店
                            Report.Visible("CIRCLE-HONTEN(02)", False)  '支店
                            Report.Visible("CIRCLE-HONTEN(03)", False)  '出張所
                            Report.Visible("CIRCLE-HONTEN(04)", False)  '本所
                            Report.Visible("CIRCLE-HONTEN(05)", False)  '支所
                        End If

                        ' The account type, account number and postal savings fields are all
                        ' written only in this refund branch. Each one is printed even if it is
                        ' empty.
                        Report.Text("YOKIN", NStr(rowShinkokushoKani("YokinName"))) 'xx預金
                        Report.Text("KOUZA", NStr(rowShinkokushoKani("KozaBango"))) '口座番号

                        ''郵便局名
                        Report.Text("YUBIN-MEI", NStr(rowShinkokushoKani("YubinkyokuName")))

                        ''記号
                        Report.Text("YUBIN-KIGO1", NStr(rowShinkokushoKani("YokinNo1")))
                        ''番号
                        Report.Text("YUBIN-KIGO2", NStr(rowShinkokushoKani("YokinNo2")))

                    End If

                    ''枠
                    If PrintRanKbn Then
                        ' The four margin texts are printed together or not at all, depending on
                        ' PrintRanKbn.
                        Report.Text("R-UE-S1", NStr(rowShinkokushoKani("RangaiUpper1")))
                        Report.Text("R-UE-S2", NStr(rowShinkokushoKani("RangaiUpper2")))
                        Report.Text("R-SHITA-S1", NStr(rowShinkokushoKani("RangaiLower1")))
                        Report.Text("R-SHITA-S2", NStr(rowShinkokushoKani("RangaiLower2")))
                    End If


                    ' eTax対応
                    If ReportCommonInfo.Instance.Etax Then
                        ' This test repeats the bank-block condition, so the electronic flag
                        ' always agrees with whether the account fields were printed. A change to
                        ' one condition must be made to both.
                        If NStr(rowShinkokushoKani("ShinkokushoKbn")) = "2" _
                        OrElse NStr(rowShinkokushoKani("ShinkokushoKbn")) = "4" _
                        OrElse NDec(rowShinkokushoKani("KaniKingaku26")) >= 0 Then
                            ' "0" is written when the account block was hidden, and "1" when
                            ' account details were printed.
                            Report.Text("DEN-ACCOUNT-OUT-KBN", "0")
                        Else
                            Report.Text("DEN-ACCOUNT-OUT-KBN", "1")
                        End If
                    End If
                End With
            End If

            '左下ブロック
            If rowKomonsakiInfo IsNot Nothing Then
                ' The left-lower block needs client master data, so it is skipped entirely when no
                ' client row exists. Inside, it also reads ShinkokushoSofuKbn from the return row.
                With rowKomonsakiInfo

                    ''整理番号
                    If PrintSeiKbn Then
                        ' The reference code is suppressed only when PrintSeiKbn was turned off by
                        ' the print settings.
                        Report.Text("SEIRI-NO", NStr(rowKomonsakiInfo("SeiriCode")))
                    End If
                    ''添付書面有
                    If rowShinkokushoKani.ShinkokushoSofuKbn Then
                        ' The circle is inverted against the flag: a true ShinkokushoSofuKbn hides
                        ' CIRCLE-SOUHU, and False shows it.
                        Report.Visible("CIRCLE-SOUHU", False)
                    Else
                        Report.Visible("CIRCLE-SOUHU", True)
                    End If
                    ''関与税理士
                    If PrintZeiKbn Then
                        ' Only the accountant's name is gated by PrintZeiKbn. The phone and the
                        ' two filing circles below always print.
                        Report.Text("ZEIRISHI-MEI", NStr(rowKomonsakiInfo("KanyoZeirishi")))
                    End If
                    ''関与税理士連絡先
                    Dim sZeiRishiTel As String = NStr(rowKomonsakiInfo("KanyoZeirishiTel"))
                    ' Each hyphen-separated part goes to Z-TEL1, Z-TEL2 and so on, with one field
                    ' per part and no cap. A number without hyphens fills only Z-TEL1.
                    Dim vTel As String() = sZeiRishiTel.Split("-"c)
                    For i As Integer = 0 To vTel.Length - 1
                        Report.Text("Z-TEL" & (i + 1).ToString, vTel(i))
                    Next

                    ''税理士法第30条書面提出有
                    If rowKomonsakiInfo.IsZeirishiho30JoNull OrElse Not rowKomonsakiInfo.Zeirishiho30Jo Then
                        ' Same null-or-false-hides rule as the option circles, applied to the two
                        ' tax accountant filing marks.
                        Report.Visible("CIRCLE-ZEIRI-30", False)
                    Else
                        Report.Visible("CIRCLE-ZEIRI-30", True)
                    End If
                    ''税理士法第33条の２の書面提出有
                    If rowKomonsakiInfo.IsZeirishiho33Jo2Null OrElse Not rowKomonsakiInfo.Zeirishiho33Jo2 Then
                        Report.Visible("CIRCLE-ZEIRI-33-2", False)
                    Else
                        Report.Visible("CIRCLE-ZEIRI-33-2", True)
                    End If

                End With
            End If


        Catch ex As Exception
            ' Rethrows with the original stack trace, so the Catch only lets the Finally block
            ' close the form first.
            Throw
        Finally
            ' The form is closed on every path through the Try, including when a field write
            ' throws.
            Report.FormClose()
        End Try
    End Sub
#End Region

#Region "帳票印字情報設定取得処理"
    ''' <summary>
    ''' 帳票印字情報設定取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetPrintUmu(ByVal customInfo As ShzReportDataHolderData, ByVal info As OutputInfoItem)
        ' The settings are fetched for this class's name alone, and the result answers the
        ' per-item queries below.
        Dim classNames As System.Collections.ArrayList = New System.Collections.ArrayList()
        Dim setting As IPrintItemSettingResultData
        Dim logic As FwkPrintItemSettingLogicGW = New FwkPrintItemSettingLogicGW

        Dim bMode As Boolean

        ' The settings are loaded before customInfo is checked, so the lookup runs even when none
        ' of its answers end up being used.
        classNames.Add(ClassName)

        '印字情報テーブルからの情報取得
        setting = logic.GetPrintItemSetting(UserContext, classNames)

        'カスタム情報がない場合はここまで
        If customInfo Is Nothing Then
            ' Without custom info, all nine flags keep their current values, which are True on a
            ' fresh instance.
            Return
        End If

        '印字するかしないか
        If customInfo.PrintKbn Then
            ' OK_CLEAR and JIGO_KAKUNIN_DATA pass True to every GetPrintUmu query and OK passes
            ' False. Other kinds leave bMode unset, but the test below keeps them from reaching
            ' the queries.
            Select Case info.ReportSyurui
                Case ReportSyurui.OK_CLEAR, ReportSyurui.JIGO_KAKUNIN_DATA
                    bMode = True
                Case ReportSyurui.OK
                    bMode = False
            End Select

            ' SINSEI and any other report kind skip every query, so the flags are left unchanged
            ' for them.
            If info.ReportSyurui = ReportSyurui.OK_CLEAR Or _
                info.ReportSyurui = ReportSyurui.JIGO_KAKUNIN_DATA Or _
                info.ReportSyurui = ReportSyurui.OK Then

                ' On P1 paper only PrintZeiKbn is refreshed. The other eight flags keep their
                ' earlier values.
                If ReportCommonInfo.Instance.PrintSyurui <> PrintSyurui.P1 Then
                    PrintCyuKbn = setting.GetPrintUmu(ClassName, "CyuKbn", bMode)
                    PrintKazKbn = setting.GetPrintUmu(ClassName, "KazKbn", bMode)
                    PrintRanKbn = setting.GetPrintUmu(ClassName, "RanKbn", bMode)
                    PrintSeiKbn = setting.GetPrintUmu(ClassName, "SeiKbn", bMode)
                    PrintSinKbn = setting.GetPrintUmu(ClassName, "SinKbn", bMode)
                    PrintWariKbn = setting.GetPrintUmu(ClassName, "WariKbn", bMode)
                    PrintShokanKbn = setting.GetPrintUmu(ClassName, "ShokanKbn", bMode)
                    PrintYohiKbn = setting.GetPrintUmu(ClassName, "Yohikbn", bMode)
                End If
                ' This query runs for every qualifying report kind, whatever the paper kind.
                PrintZeiKbn = setting.GetPrintUmu(ClassName, "ZeiKbn", bMode)
            End If
        End If
    End Sub
#End Region

#Region "Private関数"
    Private Function FormatTruncate(ByVal value As Decimal) As String
        ' Cuts toward zero and pads to three characters, so 5.9 gives "  5". The '0' in the
        ' pattern makes a zero rate print "  0" rather than blank.
        Return Format(Decimal.Truncate(value), "##0").PadLeft(3)     ' 整数部
    End Function

    ''' <summary>
    ''' Both truncations go toward zero rather than down, so a negative rate such as -72.35 gives
    ''' "-3".
    ''' </summary>
    Private Function FormatFloor(ByVal value As Decimal) As String
        ' This is the first digit after the decimal point, for example 72.3 gives 3. Any
        ' further digits are dropped rather than rounded.
        Return Format(Decimal.Truncate((value - Decimal.Truncate(value)) * 10), "0")  '小数部
    End Function
#End Region
End Class
