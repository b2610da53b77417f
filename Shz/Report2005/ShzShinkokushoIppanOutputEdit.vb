' Fills the general-form consumption tax return for one client by writing texts and circle marks
' onto a report form through the engine passed to OutputEdit. OutputEdit merges the incoming
' DataSet into three typed datasets and reads only the first row of each. It then opens a form and
' sets its layers according to the print kind, whether the client is a corporation or an
' individual, the client's fiscal-year start and the report kind. After position setting it calls
' GetPrintUmu, which may overwrite the instance's print flags from the print-item setting service,
' and those flags then decide whether several fields are written. The steps run in the order form
' open, layers, positions, flags, fields, and the form is closed in Finally.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 申告書（一般用）の印字処理クラス
''' </summary>
''' <remarks></remarks>
Public Class ShzShinkokushoIppanOutputEdit
    Inherits Framework.Report.Engine.EditBase

    ''' <summary>クラス名</summary>
    Private Const ClassName As String = "ShzShinkokushoIppanOutputEdit"

    ''' <summary>納税地等に記載する住所等を印字区分の値：課税事業</summary>
    Private Const NozeichiAddressInyoMotoKbnNozei As String = "0"
    ''' <summary>納税地等に記載する住所等を印字区分の値：事務所等</summary>
    Private Const NozeichiAddressInyoMotoKbnJigyo As String = "1"

#Region "個別設定項目"

    ''' <summary>内部データ：中間納付税額の印字有無フラグ</summary>
    Private PrintCyuKbn As Boolean = True
    ''' <summary>内部データ：課税期間の印字有無フラグ</summary>
    Private PrintKazKbn As Boolean = True
    ''' <summary>内部データ：割賦金利の印字有無フラグ</summary>
    Private PrintRanKbn As Boolean = True
    ''' <summary>内部データ：整理番号の印字有無フラグ</summary>
    Private PrintSeiKbn As Boolean = True
    ''' <summary>内部データ：申告区分の印字有無フラグ</summary>
    Private PrintSinKbn As Boolean = True
    ''' <summary>内部データ：割賦金額の印字有無フラグ</summary>
    Private PrintWariKbn As Boolean = True
    ''' <summary>内部データ：税理士及び関与税理士の印字有無フラグ</summary>
    Private PrintZeiKbn As Boolean = True
    ''' <summary>内部データ：署名欄に続柄を記載する場合の印字有無フラグ</summary>
    Private PrintShokanKbn As Boolean = True
    ''' <summary>内部データ：項目の欄の印字有無フラグ</summary>
    Private PrintYohiKbn As Boolean = True

#End Region

    ''' <summary>
    ''' 印字処理
    ''' </summary>
    ''' <param name="Report">出力エンジン</param>
    ''' <param name="info">情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' Each typed dataset below is filled by merging this same DataSet, and only row 0 of its
        ' main table is read, so any further rows are ignored.
        Dim sourceData As DataSet = info.Data

        Dim shzKomonsakiInfo As ShzKomonsakiInfoData = New ShzKomonsakiInfoData
        ' Merging into the typed dataset gives typed access such as HojinKojinKbn and the
        ' IsHojinKojinKbnNull check used later, rather than reading untyped columns from
        ' sourceData.
        shzKomonsakiInfo.Merge(sourceData)
        Dim KomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        ' When the client table is empty, the form and layer cannot be chosen, so nothing is
        ' printed.
        If 0 < shzKomonsakiInfo.M_CmmKomonsakiInfo.Count Then
            ' The client master row supplies the corporate/individual switch that chooses the
            ' form, and also the address, phone, name and tax-accountant values used whenever the
            ' return row carries no value of its own.
            KomonsakiInfoRow = shzKomonsakiInfo.M_CmmKomonsakiInfo(0)
        Else
            ' This exit comes before FormOpen, so no form is open yet and the FormClose in the
            ' Finally block below is never reached on this path.
            Exit Sub
        End If

        Dim shzShinkokushoIppan As ShzShinkokushoIppanData = New ShzShinkokushoIppanData
        shzShinkokushoIppan.Merge(sourceData)
        Dim ShinkokushoIppanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
        ' Only the first return row is printed, and FormOpen is called once per call, so each call
        ' produces one form.
        If 0 < shzShinkokushoIppan.T_ShzShinkokushoIppan.Count Then
            ShinkokushoIppanRow = shzShinkokushoIppan.T_ShzShinkokushoIppan(0)
        Else
            ' With no return row, a new row is created but never added to the table; its columns
            ' keep their schema defaults, and the form is still opened and filled from that row
            ' instead of being skipped.
            ShinkokushoIppanRow = shzShinkokushoIppan.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow()
        End If

        Dim shzKomonsakiKeiri As ShzKomonsakiKeiriTantoshaData = New ShzKomonsakiKeiriTantoshaData
        shzKomonsakiKeiri.Merge(sourceData)
        Dim KomonsakiKeiriTantoshaRow As ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow
        ' The accounting-contact row is read only for the KEIRI field, when the return row does
        ' not supply its own name.
        If 0 < shzKomonsakiKeiri.M_CmmKomonsakiKeiriTantosha.Count Then
            KomonsakiKeiriTantoshaRow = shzKomonsakiKeiri.M_CmmKomonsakiKeiriTantosha(0)
        Else
            ' An empty contact table is handled the same way as the return table: a new detached
            ' row stands in, so the KEIRI lookup reads that row instead of being skipped.
            KomonsakiKeiriTantoshaRow = shzKomonsakiKeiri.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow()
        End If

        '帳票出力種類選択ダイアログの「申告書を出力する」にチェックがあれば
        If Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui = Framework.Report.Engine.PrintSyurui.Syotei Then
            '申告書を出力する
            '個人／法人どちらの申告書を出力に切り替えるか判断する
            If Not KomonsakiInfoRow.HojinKojinKbn Then
                '法人の帳票を出力

                'PDF化されていない対象年度以前のレイアウトを指定する場合の処理
                If UserContext.Komonsaki.FromJigyoNendo.Date < Date.Parse("2012/04/01") Then
                    ' A client whose fiscal year starts before the fixed cutoff date gets the
                    ' older corporate layout, while later years get the newer corporate form.
                    ' GetPrintUmu applies the same cutoff when it decides whether to refresh
                    ' PrintZeiKbn.
                    Report.FormOpen("CORZA45K", False)
                Else
                    Report.FormOpen("CorShzShinkokushoIppanHojin", False)
                End If


                '出力区分によって出力帳票のレイヤーを分ける
                Select Case info.ReportSyurui
                    ' For the confirmation kind, the colour setting in the shared print info
                    ' chooses between two different layer sets.
                    Case Framework.Report.Engine.ReportSyurui.Kakunin
                        If Framework.Report.Engine.ReportCommonInfo.Instance.Color Then
                            ' Colour confirmation output adds its own layers, while the monochrome
                            ' set at the next branch swaps some of them for others.
                            Report.LayerSet("A,B,F,K,P05,AC,M")
                        Else
                            Report.LayerSet("A,B,J,P05,AM,M")
                        End If
                    ' The amended-final, Chusa and Shuseichusa kinds share the layers A, B, E, L,
                    ' P05 and AM, and each adds one or two of its own.
                    Case Framework.Report.Engine.ReportSyurui.Shuseikakutei
                        Report.LayerSet("A,B,E,L,P05,AM")
                    Case Framework.Report.Engine.ReportSyurui.Chusa
                        Report.LayerSet("A,B,E,G,L,P05,AM")
                    Case Framework.Report.Engine.ReportSyurui.Shuseichusa
                        Report.LayerSet("A,B,E,H,L,P05,AM")
                    ' This case has no statement, so Shokai behaves like any kind not listed here:
                    ' the form is open but no LayerSet call is made.
                    Case Framework.Report.Engine.ReportSyurui.Shokai
                End Select
            Else
                '個人の帳票を出力

                'PDF化されていない対象年度以前のレイアウトを指定する場合の処理
                If UserContext.Komonsaki.FromJigyoNendo.Date < Date.Parse("2012/04/01") Then
                    ' Individuals follow the same fiscal-year cutoff as corporations, choosing
                    ' between an older and a newer individual form.
                    Report.FormOpen("CORZA45Z", False)
                Else
                    Report.FormOpen("CorShzShinkokushoIppanKojin", False)
                End If


                '出力区分によって出力帳票のレイヤーを分ける
                Select Case info.ReportSyurui
                    ' The individual branch has no case for Shuseikakutei or Shokai, so those
                    ' kinds get no LayerSet call here, unlike the corporate branch, which does set
                    ' layers for Shuseikakutei.
                    Case Framework.Report.Engine.ReportSyurui.Kakunin
                        If Framework.Report.Engine.ReportCommonInfo.Instance.Color Then
                            ' This holds the same letters as the corporate colour set, in a
                            ' different order.
                            Report.LayerSet("A,B,F,P05,AC,K,M")
                        Else
                            Report.LayerSet("A,B,J,P05,AM,M")
                        End If
                    ' Individual Chusa and Shuseichusa share A, B, I, P05, AM, E and L, and the
                    ' amended kind adds H.
                    Case Framework.Report.Engine.ReportSyurui.Chusa
                        Report.LayerSet("A,B,I,P05,AM,E,L")
                    Case Framework.Report.Engine.ReportSyurui.Shuseichusa
                        Report.LayerSet("A,B,H,I,P05,AM,E,L")
                End Select
            End If
        Else

            '申告書を出力する以外（一覧しょう、申告書一覧のチェックを入れた場合）、A4横／黒のみ
            If Not KomonsakiInfoRow.HojinKojinKbn Then
                '法人の帳票を出力
                Report.FormOpen("CORZA45O", False)
            Else
                '個人の帳票を出力
                Report.FormOpen("CORZA45P", False)
            End If


            ' Both list forms use the same two layers whatever the report kind or colour setting
            ' is.
            Report.LayerSet("A,P05")

        End If

        '位置設定を行う
        PositionSetting(Report, info)

        ' The Finally below closes the opened form on every path. An exception stops filling at
        ' that point and is passed on to the caller.
        Try

            '汎用データホルダーの転記
            Dim holderData As ShzReportDataHolderData = CType(info.Customize, ShzReportDataHolderData)

            '印字の有無をカスタムサイズから取得する
            Call Me.GetPrintUmu(holderData, info)


            ' ShinkokushoIppanRow is assigned on both paths above, either to row 0 or to a new
            ' row, so this block runs whenever the method gets this far.
            If Not ShinkokushoIppanRow Is Nothing Then

                With ShinkokushoIppanRow

                    ' e is filled only when the holder gives no era, and then holds the Japanese
                    ' era of the current date.
                    Dim e As JapaneseEra
                    '転記:提出年月日
                    If Not holderData Is Nothing AndAlso NullReplace.NStr(holderData.TeishutsuEra) <> "" Then
                        ' The holder's submission era is used when the holder exists and the era
                        ' is not blank. A missing holder or a blank era falls back to today's era
                        ' on the next branch.
                        Call Report.Text("GG", holderData.TeishutsuEra)
                    Else
                        e = (New DateUtil).ToJapaneseEra(Date.Now)
                        ' Date.Now is the local clock of the machine producing the output.
                        Call Report.Text("GG", e.Era)
                    End If
                    '年月日の設定
                    If Not holderData Is Nothing Then
                        ' Year, month and day come only from the holder. With no holder the era is
                        ' still printed, but these three fields stay unwritten.
                        Call Report.Text("YY", holderData.TeishutsuYear)
                        ' RSet right-aligns the value in two characters, so "4" becomes " 4". A
                        ' value longer than two characters keeps only its leftmost two.
                        Call Report.Text("MM", RSet(holderData.TeishutsuMonth, 2))
                        Call Report.Text("DD", RSet(holderData.TeishutsuDay, 2))
                    End If

                    '計算税額、課税標準額に対する消費税額の転記（個別設定）
                    If PrintRanKbn Then
                        '計算額（消費税及び地方消費税の合計額）転記
                        Call Report.Text("R-UE-S1", ShzNullReplace.NStr(.Item("RangaiUpper1")))
                        '（課税標準額に対する消費税額欄記載額）の転記
                        Call Report.Text("R-UE-S2", ShzNullReplace.NStr(.Item("RangaiUpper2")))
                    End If


                    '転記:税務官署名
                    If ShzNullReplace.NBool(.Item("ZeimuShochoNameKbn")) Then
                        ' When its flag is on, the return row's own tax office name is printed.
                        ' Otherwise the client master's submission office is used.
                        Call Report.Text("ZEIMU", ShzNullReplace.NStr(.Item("ZeimuShochoName")))
                    Else
                        Call Report.Text("ZEIMU", ShzNullReplace.NStr(KomonsakiInfoRow.Item("TeishutsusakiZeimushoName")))
                    End If

                    ' telNo starts empty so that an unmatched source code leaves it empty and the
                    ' phone fields below are skipped.
                    Dim telNo As String = String.Empty
                    '納税地の入力委選択されていなければ、顧問先マスタから取得した値を設定、選択されていれば充当元区分の値を判定
                    If Not .NozeichiAddressKbn Then
                        ' This corporate test reads HojinKojinKbn without a null check, as the
                        ' form choice at the top does.
                        If Not KomonsakiInfoRow.HojinKojinKbn Then

                            Call Report.Text("NOUZEI-1", ShzNullReplace.NStr(KomonsakiInfoRow.Item("Address1")))
                        Else
                            ' Equals needs an exact match with the string constants, so values
                            ' such as "00" or " 0" match neither branch and leave NOUZEI-1
                            ' unwritten.
                            If .NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then

                                Call Report.Text("NOUZEI-1", ShzNullReplace.NStr(KomonsakiInfoRow.Item("DaihyoshaAddress1")))
                            ElseIf .NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then

                                Call Report.Text("NOUZEI-1", ShzNullReplace.NStr(KomonsakiInfoRow.Item("Address1")))
                            End If
                        End If
                    Else

                        ' The row's own address is printed as stored, without passing through
                        ' NStr.
                        Call Report.Text("NOUZEI-1", .NozeichiAddress1)
                    End If

                    ' The second address line repeats the decision for the first line, so both
                    ' lines come from the same source. A change to one branch must be mirrored
                    ' here.
                    If Not .NozeichiAddressKbn Then
                        If Not KomonsakiInfoRow.HojinKojinKbn Then

                            Call Report.Text("NOUZEI-2", ShzNullReplace.NStr(KomonsakiInfoRow.Item("Address2")))
                        Else
                            If .NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then

                                Call Report.Text("NOUZEI-2", ShzNullReplace.NStr(KomonsakiInfoRow.Item("DaihyoshaAddress2")))
                            ElseIf .NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then

                                Call Report.Text("NOUZEI-2", ShzNullReplace.NStr(KomonsakiInfoRow.Item("Address2")))
                            End If
                        End If
                    Else

                        Call Report.Text("NOUZEI-2", .NozeichiAddress2)
                    End If

                    '転記:納税地（電話番号）
                    '納税地の入力委選択されていなければ、顧問先マスタから取得した値を設定、選択されていれば充当元区分の値を判定
                    If Not .NozeichiTelKbn Then
                        If Not KomonsakiInfoRow.HojinKojinKbn Then
                            telNo = ShzNullReplace.NStr(KomonsakiInfoRow.Item("Tel1"))
                        Else
                            If .NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then
                                telNo = ShzNullReplace.NStr(KomonsakiInfoRow.Item("DaihyoshaTel"))
                            ElseIf .NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then
                                telNo = ShzNullReplace.NStr(KomonsakiInfoRow.Item("Tel1"))
                            End If
                        End If
                    Else
                        telNo = .NozeichiTel
                    End If

                    ' Only a non-empty number is split. An empty one leaves TEL-1 to TEL-3
                    ' unwritten.
                    If Not (telNo.Equals(String.Empty)) Then
                        ' The number is split on hyphens, so "03-1234-5678" gives three parts for
                        ' TEL-1 to TEL-3. "0312345678" gives one part, and the array is grown to
                        ' three slots with the added slots left Nothing. Parts after the third, as
                        ' in "03-1234-5678-9", are not printed.
                        Dim tels As String() = Split(telNo, "-")
                        If tels.Length < 3 Then ReDim Preserve tels(2)
                        ' Each part goes through NStr because the slots added by ReDim Preserve
                        ' hold Nothing.
                        Call Report.Text("TEL-1", ShzNullReplace.NStr(tels(0)))
                        Call Report.Text("TEL-2", ShzNullReplace.NStr(tels(1)))
                        Call Report.Text("TEL-3", ShzNullReplace.NStr(tels(2)))
                    End If

                    '転記:屋号or事業所名称
                    If ShzNullReplace.NBool(.Item("YagoFuriganaKbn")) Then
                        ' The reading line uses the return row's value when its flag is on.
                        ' Otherwise an individual gets the trade-name reading, and a corporation
                        ' gets the client-name reading.
                        Call Report.Text("YAGO-1", ShzNullReplace.NStr(.Item("YagoFurigana")))
                    Else
                        ' Unlike the form choice at the top, this test checks for null first, so a
                        ' client whose corporate/individual flag is null falls to the client-name
                        ' branch.
                        If Not KomonsakiInfoRow.IsHojinKojinKbnNull AndAlso KomonsakiInfoRow.HojinKojinKbn Then
                            Call Report.Text("YAGO-1", ShzNullReplace.NStr(KomonsakiInfoRow.Item("YagoFurigana")))
                        Else
                            Call Report.Text("YAGO-1", ShzNullReplace.NStr(KomonsakiInfoRow.Item("KomonsakiNameFurigana")))
                        End If
                    End If
                    If ShzNullReplace.NBool(.Item("YagoKbn")) Then
                        ' The name line follows the same rule as the reading line: the row's
                        ' value, then the trade name for individuals, otherwise the client name.
                        Call Report.Text("YAGO-2", ShzNullReplace.NStr(.Item("Yago")))
                    Else
                        If Not KomonsakiInfoRow.IsHojinKojinKbnNull AndAlso KomonsakiInfoRow.HojinKojinKbn Then
                            Call Report.Text("YAGO-2", ShzNullReplace.NStr(KomonsakiInfoRow.Item("Yago")))
                        Else
                            Call Report.Text("YAGO-2", ShzNullReplace.NStr(KomonsakiInfoRow.Item("KomonsakiName")))
                        End If
                    End If

                    '転記:代表者フリガナ
                    If ShzNullReplace.NBool(.Item("DaihyoshaFuriganaKbn")) Then
                        ' The representative's reading and name come from the row or the master
                        ' with no corporate/individual split.
                        Call Report.Text("DAIHYO-FURI", ShzNullReplace.NStr(.Item("DaihyoshaFurigana")))
                    Else
                        Call Report.Text("DAIHYO-FURI", ShzNullReplace.NStr(KomonsakiInfoRow.Item("DaihyoshaNameFurigana")))
                    End If

                    '転記:代表者氏名
                    If ShzNullReplace.NBool(.Item("DaihyoshaNameKbn")) Then
                        Call Report.Text("DAIHYO", ShzNullReplace.NStr(.Item("DaihyoshaName")))
                    Else
                        Call Report.Text("DAIHYO", ShzNullReplace.NStr(KomonsakiInfoRow.Item("DaihyoshaName")))
                    End If

                    '転記：経理担当者名（個別設定）
                    If ShzNullReplace.NBool(.Item("KeiriTantoshaNameKbn")) Then
                        ' Without a row override, the name comes from the accounting-contact row,
                        ' which is the detached empty row when that table had none.
                        Call Report.Text("KEIRI", ShzNullReplace.NStr(.Item("KeiriTantoshaName")))
                    Else
                        Call Report.Text("KEIRI", ShzNullReplace.NStr(KomonsakiKeiriTantoshaRow.Item("KeiriTantoshaName")))
                    End If

                    '転記：続柄（個別設定）
                    If (PrintShokanKbn) Then
                        ' The relationship and item fields are gated by PrintShokanKbn and
                        ' PrintYohiKbn, which start True and change only in GetPrintUmu.
                        Call Report.Text("SHOKAN", ShzNullReplace.NStr(.Item("Shokan")))
                    End If
                    '転記：項目（個別設定）
                    If (PrintYohiKbn) Then
                        Call Report.Text("YOHI", ShzNullReplace.NStr(.Item("Yohi")))
                    End If

                    '転記：課税期間（個別設定）
                    If (PrintKazKbn) Then
                        ' The taxable period is written as two date groups whose field names start
                        ' with the given prefixes, and the client's fiscal-year start and end are
                        ' passed along with the row's own period dates.
                        ShzReportCommon.SetReportDateText(Report, "KIKAN-ZI-", .NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
                        ShzReportCommon.SetReportDateText(Report, "KIKAN-IT-", .NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)

                    End If


                    ' shinkokushoKbn is read only when PrintSinKbn is on. The amount section below
                    ' reads the same column again on its own.
                    Dim shinkokushoKbn As String
                    '転記：申告区分（個別設定）
                    If (PrintSinKbn) Then
                        ' Only codes "1" to "4" print a label (final, interim, amended final,
                        ' amended interim). Any other value, including an empty one, leaves KBN
                        ' blank.
                        shinkokushoKbn = ShzNullReplace.NStr(.Item("ShinkokushoKbn"))
                        If shinkokushoKbn = "1" Then
                            Call Report.Text("KBN", "確定")
                        ElseIf shinkokushoKbn = "2" Then
                            Call Report.Text("KBN", "中間")
                        ElseIf shinkokushoKbn = "3" Then
                            Call Report.Text("KBN", "修正確定")
                        ElseIf shinkokushoKbn = "4" Then
                            Call Report.Text("KBN", "修正中間")
                        End If
                    End If

                    '転記：中間申告期間（個別設定）
                    If (ShzReportCommon.CanChukanGengoOutput(.ShinkokushoKbn)) Then
                        ' These are typed as Object because they hold either the row's period
                        ' values or the fiscal-year dates, and are passed on unchanged.
                        Dim fromKazeiKikan As Object
                        Dim toKazeiKikan As Object

                        ' Only the From date is tested. When it is a date, both row dates are
                        ' used, and otherwise both fiscal-year dates, so the From and To pair
                        ' always comes from one source.
                        If IsDate(.NFromKazeiKikan) Then
                            fromKazeiKikan = .NFromKazeiKikan
                            toKazeiKikan = .NToKazeiKikan
                        Else
                            fromKazeiKikan = UserContext.Komonsaki.FromJigyoNendo
                            toKazeiKikan = UserContext.Komonsaki.ToJigyoNendo
                        End If
                        ' The interim period dates are printed with the chosen pair as the
                        ' companion values.
                        ShzReportCommon.SetReportDateText(Report, "TYUKAN-ZI-", .NFromChukanShinkokuKikan, fromKazeiKikan)
                        ShzReportCommon.SetReportDateText(Report, "TYUKAN-IT-", .NToChukanShinkokuKikan, toKazeiKikan)
                    End If

                    '申告書欄の計算（申告区分による特殊な計算）
                    Dim shinkokushoKbnStr As String = ShzNullReplace.NStr(.Item("ShinkokushoKbn"))

                    '転記：申告書欄１
                    Call Report.Text("SIN-1", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku1")) / 1000), "###########").PadLeft(11))

                    '転記：申告書欄２
                    Call Report.Text("SIN-2", Format(ShzNullReplace.NDec(.Item("IppanKingaku2")), "##############").PadLeft(14))
                    '転記：申告書欄３
                    Call Report.Text("SIN-3", Format(ShzNullReplace.NDec(.Item("IppanKingaku3")), "##############").PadLeft(14))
                    '転記：申告書欄４
                    Call Report.Text("SIN-4", Format(ShzNullReplace.NDec(.Item("IppanKingaku4")), "##############").PadLeft(14))
                    '転記：申告書欄５
                    Call Report.Text("SIN-5", Format(ShzNullReplace.NDec(.Item("IppanKingaku5")), "##############").PadLeft(14))
                    '転記：申告書欄６
                    Call Report.Text("SIN-6", Format(ShzNullReplace.NDec(.Item("IppanKingaku6")), "##############").PadLeft(14))
                    '転記：申告書欄７
                    Call Report.Text("SIN-7", Format(ShzNullReplace.NDec(.Item("IppanKingaku7")), "##############").PadLeft(14))
                    '転記：申告書欄８
                    Call Report.Text("SIN-8", Format(ShzNullReplace.NDec(.Item("IppanKingaku8")), "##############").PadLeft(14))
                    '転記：申告書欄９
                    Call Report.Text("SIN-9", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku9")) / 100), "############").PadLeft(12))

                    '************************************************************************************************
                    '中間納付税額（個別設定）
                    '************************************************************************************************
                    If (PrintCyuKbn) Then
                        '転記：申告書欄１０
                        Call Report.Text("SIN-10", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku10")) / 100), "############").PadLeft(12))
                    End If

                    '転記：申告書欄１１
                    Call Report.Text("SIN-11", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku11")) / 100), "############").PadLeft(12))

                    '転記：申告書欄１５
                    Call Report.Text("SIN-15", Format(ShzNullReplace.NDec(.Item("IppanKingaku15")), "##############").PadLeft(14))
                    '転記：申告書欄１６
                    Call Report.Text("SIN-16", Format(ShzNullReplace.NDec(.Item("IppanKingaku16")), "##############").PadLeft(14))
                    '転記：申告書欄１７
                    Call Report.Text("SIN-17", Format(ShzNullReplace.NDec(.Item("IppanKingaku17")), "##############").PadLeft(14))
                    '転記：申告書欄１８
                    Call Report.Text("SIN-18", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku18")) / 100), "############").PadLeft(12))
                    '転記：申告書欄１９
                    Call Report.Text("SIN-19", Format(ShzNullReplace.NDec(.Item("IppanKingaku19")), "##############").PadLeft(14))
                    '転記：申告書欄２０
                    Call Report.Text("SIN-20", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku20")) / 100), "############").PadLeft(12))


                    '************************************************************************************************
                    '割賦払い金額 割賦支払いチェック
                    '************************************************************************************************
                    If PrintWariKbn Then
                        '転記：申告書欄２１
                        Call Report.Text("SIN-21", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku21")) / 100), "############").PadLeft(12))
                    End If

                    '転記：申告書欄２２
                    Call Report.Text("SIN-22", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku22")) / 100), "############").PadLeft(12))


                    '************************************************************************************************
                    '申告書欄１２、２３　申告区分(中間申告以外の場合）出力
                    '************************************************************************************************
                    '転記：申告書欄１２
                    If shinkokushoKbnStr <> "2" AndAlso shinkokushoKbnStr <> "4" Then
                        ' This is reached only for codes other than "2" and "4", so interim and
                        ' amended-interim returns leave SIN-12 and SIN-23 blank. Amounts in this
                        ' style are divided by 100 and truncated toward zero by Fix before
                        ' formatting. For example, 123,456 becomes 1234, which the all-# pattern
                        ' prints without separators and PadLeft right-aligns to 12 characters. A
                        ' zero result formats as an empty string and prints as 12 spaces.
                        Call Report.Text("SIN-12", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku12")) / 100), "############").PadLeft(12))
                        '転記：申告書欄２３
                        Call Report.Text("SIN-23", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku23")) / 100), "############").PadLeft(12))
                    End If

                    '************************************************************************************************
                    '申告書欄１３、１４、２４、２５　申告区分(中間以外）出力
                    '************************************************************************************************
                    '転記：申告書欄１３
                    If shinkokushoKbnStr <> "2" Then
                        ' Code "4" reaches here but "2" does not, so amended-interim returns print
                        ' 13, 14, 24 and 25 but not 12 and 23. Fields with the 14-character
                        ' pattern are printed at full value, not divided.
                        Call Report.Text("SIN-13", Format(ShzNullReplace.NDec(.Item("IppanKingaku13")), "##############").PadLeft(14))
                        '転記：申告書欄１４
                        Call Report.Text("SIN-14", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku14")) / 100), "############").PadLeft(12))
                        '転記：申告書欄２４
                        Call Report.Text("SIN-24", Format(ShzNullReplace.NDec(.Item("IppanKingaku24")), "##############").PadLeft(14))
                        '転記：申告書欄２５
                        Call Report.Text("SIN-25", Format(Fix(ShzNullReplace.NDec(.Item("IppanKingaku25")) / 100), "############").PadLeft(12))
                    End If

                    '************************************************************************************************
                    '申告書欄２６　中間以外の場合出力、中間申告の場合は金額が0以上の場合のみ出力する
                    '************************************************************************************************
                    '転記：申告書欄２６
                    If shinkokushoKbnStr <> "2" Then
                        ' For every code other than "2", SIN-26 is printed whatever its sign. A
                        ' negative value keeps its minus sign, so -50000 prints as "-50000"
                        ' right-aligned in 14 characters.
                        Call Report.Text("SIN-26", Format(ShzNullReplace.NDec(.Item("IppanKingaku26")), "##############").PadLeft(14))
                    ElseIf ShzNullReplace.NDec(.IppanKingaku26) >= 0 Then
                        ' An interim return prints SIN-26 only when it is zero or positive, and a
                        ' negative interim value leaves the field blank. A zero value still
                        ' formats as an empty string.
                        Call Report.Text("SIN-26", Format(ShzNullReplace.NDec(.Item("IppanKingaku26")), "##############").PadLeft(14))
                    End If

                    ' Each of the eight method circles below is shown only when its column is
                    ' non-null and True, and hidden otherwise. Both circles of a pair can
                    ' therefore be shown, or both hidden; the code does not force exactly one.
                    If Not .IsKappuKijunYukoNull AndAlso .KappuKijunYuko Then
                        Call Report.Visible("CIRCLE-KATU(01)", True)
                    Else
                        Call Report.Visible("CIRCLE-KATU(01)", False)
                    End If
                    If Not .IsKappuKijunMukoNull AndAlso .KappuKijunMuko Then
                        Call Report.Visible("CIRCLE-KATU(02)", True)
                    Else
                        Call Report.Visible("CIRCLE-KATU(02)", False)
                    End If
                    If Not .IsNobebaraiKijunYukoNull AndAlso .NobebaraiKijunYuko Then
                        Call Report.Visible("CIRCLE-EN(01)", True)
                    Else
                        Call Report.Visible("CIRCLE-EN(01)", False)
                    End If
                    If Not .IsNobebaraiKijunMukoNull AndAlso .NobebaraiKijunMuko Then
                        Call Report.Visible("CIRCLE-EN(02)", True)
                    Else
                        Call Report.Visible("CIRCLE-EN(02)", False)
                    End If
                    If Not .IsKojiShinkoKijunYukoNull AndAlso .KojiShinkoKijunYuko Then
                        Call Report.Visible("CIRCLE-KOJI(01)", True)
                    Else
                        Call Report.Visible("CIRCLE-KOJI(01)", False)
                    End If
                    If Not .IsKojiShinkoKijunMukoNull AndAlso .KojiShinkoKijunMuko Then
                        Call Report.Visible("CIRCLE-KOJI(02)", True)
                    Else
                        Call Report.Visible("CIRCLE-KOJI(02)", False)
                    End If

                    ' The cash-basis and special-rule pairs follow the same independent show/hide
                    ' rule as the three pairs above.
                    If Not .IsGenkinShugiYukoNull AndAlso .GenkinShugiYuko Then
                        Call Report.Visible("CIRCLE-GENKIN(01)", True)
                    Else
                        Call Report.Visible("CIRCLE-GENKIN(01)", False)
                    End If
                    If Not .IsGenkinShugiMukoNull AndAlso .GenkinShugiMuko Then
                        Call Report.Visible("CIRCLE-GENKIN(02)", True)
                    Else
                        Call Report.Visible("CIRCLE-GENKIN(02)", False)
                    End If
                    If Not .IsTokureiYukoNull AndAlso .TokureiYuko Then
                        Call Report.Visible("CIRCLE-KISOK(01)", True)
                    Else
                        Call Report.Visible("CIRCLE-KISOK(01)", False)
                    End If
                    If Not .IsTokureiMukoNull AndAlso .TokureiMuko Then
                        Call Report.Visible("CIRCLE-KISOK(02)", True)
                    Else
                        Call Report.Visible("CIRCLE-KISOK(02)", False)
                    End If

                    ' KoujoZeigakuCalc codes "1" to "3" each show exactly one of three circles.
                    ' Any other value, including empty, hides all three.
                    Dim shinkokushoKbnKoujyo As String = ShzNullReplace.NStr(.Item("KoujoZeigakuCalc"))
                    If shinkokushoKbnKoujyo = "1" Then
                        Call Report.Visible("CIRCLE-KOJYO(01)", True)
                        Call Report.Visible("CIRCLE-KOJYO(02)", False)
                        Call Report.Visible("CIRCLE-KOJYO(03)", False)
                    ElseIf shinkokushoKbnKoujyo = "2" Then
                        Call Report.Visible("CIRCLE-KOJYO(01)", False)
                        Call Report.Visible("CIRCLE-KOJYO(02)", True)
                        Call Report.Visible("CIRCLE-KOJYO(03)", False)
                    ElseIf shinkokushoKbnKoujyo = "3" Then
                        Call Report.Visible("CIRCLE-KOJYO(01)", False)
                        Call Report.Visible("CIRCLE-KOJYO(02)", False)
                        Call Report.Visible("CIRCLE-KOJYO(03)", True)
                    Else
                        ' All three circles are set explicitly on every path, so none keeps a
                        ' state left by the form.
                        Call Report.Visible("CIRCLE-KOJYO(01)", False)
                        Call Report.Visible("CIRCLE-KOJYO(02)", False)
                        Call Report.Visible("CIRCLE-KOJYO(03)", False)
                    End If

                    '転記：課税標準額等の内訳書表示（個別設定）
                    Call Report.Text("URI-SIN", Format(ShzNullReplace.NDec(.Item("KazeiHyojun4PKingaku")), "##,###,###,###").PadLeft(14))
                    ' The breakdown amounts use a grouped pattern, so 1234567 prints as
                    ' "1,234,567" right-aligned to 14 characters. Zero prints blank, as with the
                    ' other patterns.
                    Call Report.Text("URI-KYU-1", Format(ShzNullReplace.NDec(.Item("KazeiHyojun3PKingaku")), "##,###,###,###").PadLeft(14))
                    ' The free-named breakdown row writes its label and its amount to separate
                    ' fields.
                    Call Report.Text("URI-KYU-2-MEI", ShzNullReplace.NStr(.Item("KazeiHyojunBlankName")))
                    Call Report.Text("URI-KYU-2", Format(ShzNullReplace.NDec(.Item("KazeiHyojunBlankKingaku")), "##,###,###,###").PadLeft(14))
                    '転記：税額又は都道府県民税の内訳書表示（個別設定）
                    Call Report.Text("ZEI-SIN", Format(ShzNullReplace.NDec(.Item("Shohizei4PKingaku")), "##,###,###,###,###").PadLeft(18))
                    ' The tax breakdown uses the wider 18-character grouped field, and the
                    ' trailing sales amount uses the same width.
                    Call Report.Text("ZEI-KYU-1", Format(ShzNullReplace.NDec(.Item("Shohizei3PKingaku")), "##,###,###,###,###").PadLeft(18))
                    Call Report.Text("ZEI-KYU-2-MEI", ShzNullReplace.NStr(.Item("ShohizeiBlankName")))
                    Call Report.Text("ZEI-KYU-2", Format(ShzNullReplace.NDec(.Item("ShohizeiBlankKingaku")), "##,###,###,###,###").PadLeft(18))
                    '転記：課税資産の譲渡等 の対価の額（個別設定）
                    Call Report.Text("URIAGE-KIN", Format(ShzNullReplace.NDec(.Item("KijunkikanKazeiuriage")), "##,###,###,###,###").PadLeft(18))

                    '************************************************************************************************
                    '銀行の出力　ただし還付以外の場合に出力しない
                    '************************************************************************************************
                    If ShzNullReplace.NStr(.Item("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(.Item("ShinkokushoKbn")) = "4" OrElse 0 <= ShzNullReplace.NDec(.Item("IppanKingaku26")) Then
                        '転記：チェックボックス（銀行）（個別設定）
                        Call Report.Visible("CIRCLE-GINKOU(01)", False)
                        ' The bank circles are hidden and no bank text is written for interim or
                        ' amended-interim returns, or when IppanKingaku26 is zero or positive.
                        ' Bank details print only for other return codes with a negative
                        ' IppanKingaku26, such as code "1" with -50,000.
                        Call Report.Visible("CIRCLE-GINKOU(02)", False)
                        Call Report.Visible("CIRCLE-GINKOU(03)", False)
                        Call Report.Visible("CIRCLE-GINKOU(04)", False)
                        Call Report.Visible("CIRCLE-GINKOU(05)", False)
                        '転記：チェックボックス（本店）（個別設定）
                        Call Report.Visible("CIRCLE-HONTEN(01)", False)
                        ' The branch-type circles are hidden together with the bank-type circles,
                        ' so the form shows no stale account marks.
                        Call Report.Visible("CIRCLE-HONTEN(02)", False)
                        Call Report.Visible("CIRCLE-HONTEN(03)", False)
                        Call Report.Visible("CIRCLE-HONTEN(04)", False)
                        Call Report.Visible("CIRCLE-HONTEN(05)", False)

                    Else
                        '転記：銀行名（個別設定）
                        Call Report.Text("GINKOU-P", ShzNullReplace.NStr(.Item("BankName")))
                        '転記：チェックボックス（銀行）（個別設定）
                        Dim bankKbn As String = ShzNullReplace.NStr(.Item("BankKbn"))
                        ' The bank name is written before this whatever the code is. BankKbn "1"
                        ' to "5" shows one of five bank-type circles.
                        If bankKbn = "1" Then
                            Call Report.Visible("CIRCLE-GINKOU(01)", True)
                            Call Report.Visible("CIRCLE-GINKOU(02)", False)
                            Call Report.Visible("CIRCLE-GINKOU(03)", False)
                            Call Report.Visible("CIRCLE-GINKOU(04)", False)
                            Call Report.Visible("CIRCLE-GINKOU(05)", False)
                        ElseIf bankKbn = "2" Then
                            Call Report.Visible("CIRCLE-GINKOU(01)", False)
                            Call Report.Visible("CIRCLE-GINKOU(02)", True)
                            Call Report.Visible("CIRCLE-GINKOU(03)", False)
                            Call Report.Visible("CIRCLE-GINKOU(04)", False)
                            Call Report.Visible("CIRCLE-GINKOU(05)", False)
                        ElseIf bankKbn = "3" Then
                            Call Report.Visible("CIRCLE-GINKOU(01)", False)
                            Call Report.Visible("CIRCLE-GINKOU(02)", False)
                            Call Report.Visible("CIRCLE-GINKOU(03)", True)
                            Call Report.Visible("CIRCLE-GINKOU(04)", False)
                            Call Report.Visible("CIRCLE-GINKOU(05)", False)
                        ElseIf bankKbn = "4" Then
                            Call Report.Visible("CIRCLE-GINKOU(01)", False)
                            Call Report.Visible("CIRCLE-GINKOU(02)", False)
                            Call Report.Visible("CIRCLE-GINKOU(03)", False)
                            Call Report.Visible("CIRCLE-GINKOU(04)", True)
                            Call Report.Visible("CIRCLE-GINKOU(05)", False)
                        ElseIf bankKbn = "5" Then
                            Call Report.Visible("CIRCLE-GINKOU(01)", False)
                            Call Report.Visible("CIRCLE-GINKOU(02)", False)
                            Call Report.Visible("CIRCLE-GINKOU(03)", False)
                            Call Report.Visible("CIRCLE-GINKOU(04)", False)
                            Call Report.Visible("CIRCLE-GINKOU(05)", True)
                        Else
                            ' Any BankKbn outside "1" to "5", including empty, hides all five bank
                            ' circles.
                            Call Report.Visible("CIRCLE-GINKOU(01)", False)
                            Call Report.Visible("CIRCLE-GINKOU(02)", False)
                            Call Report.Visible("CIRCLE-GINKOU(03)", False)
                            Call Report.Visible("CIRCLE-GINKOU(04)", False)
                            Call Report.Visible("CIRCLE-GINKOU(05)", False)
                        End If
                        '転記：本店（個別設定）
                        Call Report.Text("HONTEN", ShzNullReplace.NStr(.Item("ShitenName")))
                        'チェックボックス（本店）（個別設定）
                        Dim shitenKbn As String = ShzNullReplace.NStr(.Item("ShitenKbn"))
                        ' ShitenKbn follows the same one-of-five rule for the branch-type circles.
                        ' The branch name is written just before it whatever the code is.
                        If shitenKbn = "1" Then
                            Call Report.Visible("CIRCLE-HONTEN(01)", True)
                            Call Report.Visible("CIRCLE-HONTEN(02)", False)
                            Call Report.Visible("CIRCLE-HONTEN(03)", False)
                            Call Report.Visible("CIRCLE-HONTEN(04)", False)
                            Call Report.Visible("CIRCLE-HONTEN(05)", False)
                        ElseIf shitenKbn = "2" Then
                            Call Report.Visible("CIRCLE-HONTEN(01)", False)
                            Call Report.Visible("CIRCLE-HONTEN(02)", True)
                            Call Report.Visible("CIRCLE-HONTEN(03)", False)
                            Call Report.Visible("CIRCLE-HONTEN(04)", False)
                            Call Report.Visible("CIRCLE-HONTEN(05)", False)
                        ElseIf shitenKbn = "3" Then
                            Call Report.Visible("CIRCLE-HONTEN(01)", False)
                            Call Report.Visible("CIRCLE-HONTEN(02)", False)
                            Call Report.Visible("CIRCLE-HONTEN(03)", True)
                            Call Report.Visible("CIRCLE-HONTEN(04)", False)
                            Call Report.Visible("CIRCLE-HONTEN(05)", False)
                        ElseIf shitenKbn = "4" Then
                            Call Report.Visible("CIRCLE-HONTEN(01)", False)
                            Call Report.Visible("CIRCLE-HONTEN(02)", False)
                            Call Report.Visible("CIRCLE-HONTEN(03)", False)
                            Call Report.Visible("CIRCLE-HONTEN(04)", True)
                            Call Report.Visible("CIRCLE-HONTEN(05)", False)
                        ElseIf shitenKbn = "5" Then
                            Call Report.Visible("CIRCLE-HONTEN(01)", False)
                            Call Report.Visible("CIRCLE-HONTEN(02)", False)
                            Call Report.Visible("CIRCLE-HONTEN(03)", False)
                            Call Report.Visible("CIRCLE-HONTEN(04)", False)
                            Call Report.Visible("CIRCLE-HONTEN(05)", True)
                        Else
                            ' Any ShitenKbn outside "1" to "5" hides all five branch circles.
                            Call Report.Visible("CIRCLE-HONTEN(01)", False)
                            Call Report.Visible("CIRCLE-HONTEN(02)", False)
                            Call Report.Visible("CIRCLE-HONTEN(03)", False)
                            Call Report.Visible("CIRCLE-HONTEN(04)", False)
                            Call Report.Visible("CIRCLE-HONTEN(05)", False)
                        End If

                        '転記：預金（個別設定）
                        Call Report.Text("YOKIN", ShzNullReplace.NStr(.Item("YokinName")))
                        '転記：口座（個別設定）
                        Call Report.Text("KOUZA", ShzNullReplace.NStr(.Item("KozaBango")))
                        '転記：郵便局名（個別設定）
                        Call Report.Text("YUBIN-MEI", ShzNullReplace.NStr(.Item("YubinkyokuName")))
                        '転記：郵便局記号１（個別設定）
                        Call Report.Text("YUBIN-KIGO1", ShzNullReplace.NStr(.Item("YokinNo1")))
                        '転記：郵便局記号２（個別設定）
                        Call Report.Text("YUBIN-KIGO2", ShzNullReplace.NStr(.Item("YokinNo2")))
                    End If


                    '転記：計算税額、課税標準額に対する消費税額の転記（個別設定）
                    If PrintRanKbn Then
                        '計算額（消費税及び地方消費税の合計額）転記
                        Call Report.Text("R-SHITA-S1", ShzNullReplace.NStr(.Item("RangaiLower1")))
                        '（課税標準額に対する消費税額欄記載額）の転記
                        Call Report.Text("R-SHITA-S2", ShzNullReplace.NStr(.Item("RangaiLower2")))
                    End If


                    ' For e-filing output only, a flag text records whether account details apply.
                    ' It uses the same test as the bank block above, so the flag and the printed
                    ' bank section agree.
                    If Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
                        '************************************************************************************************
                        '表紙の口座情報の設定
                        '還付以外の場合、中間申告の場合は表紙の口座情報を出力しない
                        '************************************************************************************************
                        If ShzNullReplace.NStr(.Item("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(.Item("ShinkokushoKbn")) = "4" OrElse 0 <= ShzNullReplace.NDec(.Item("IppanKingaku26")) Then
                            ' The flag is "0" for interim, amended interim, or a zero or positive
                            ' IppanKingaku26.
                            Call Report.Text("DEN-ACCOUNT-OUT-KBN", "0")
                        Else
                            ' The flag is "1" only for other return codes whose IppanKingaku26 is
                            ' negative, the same case in which the bank section above is printed.
                            Call Report.Text("DEN-ACCOUNT-OUT-KBN", "1")
                        End If
                    End If

                End With
            End If

            ' KomonsakiInfoRow is always row 0 here, because an empty client table exits before
            ' any form is opened, so this block runs whenever the method gets this far.
            If Not KomonsakiInfoRow Is Nothing Then

                With KomonsakiInfoRow
                    '転記：整理番号（個別設定）
                    If PrintSeiKbn Then
                        ' The reference number is gated by PrintSeiKbn.
                        Call Report.Text("SEIRI-NO", ShzNullReplace.NStr(.Item("SeiriCode")))
                    End If


                    '転記:関与税理士事務所名
                    If (PrintZeiKbn) Then
                        ' PrintZeiKbn gates only the office name. The accountant's phone below is
                        ' printed whenever the master holds one.
                        Call Report.Text("ZEIRISHI-MEI", ShzNullReplace.NStr(.Item("KanyoZeirishi")))
                    End If

                    '電話番号の設定
                    Dim telNo As String = ShzNullReplace.NStr(.Item("KanyoZeirishiTel"))
                    ' An empty accountant phone leaves Z-TEL1 to Z-TEL3 unwritten.
                    If telNo <> "" Then
                        ' This uses the same hyphen split as the taxpayer phone: up to three parts
                        ' are printed, missing parts are padded with Nothing, and extra parts are
                        ' dropped.
                        Dim tels As String() = Split(telNo, "-")
                        If tels.Length < 3 Then ReDim Preserve tels(2)
                        Call Report.Text("Z-TEL1", ShzNullReplace.NStr(tels(0)))
                        Call Report.Text("Z-TEL2", ShzNullReplace.NStr(tels(1)))
                        Call Report.Text("Z-TEL3", ShzNullReplace.NStr(tels(2)))
                    End If

                    '法第３０条〜制の場合丸を設定
                    If Not .IsZeirishiho30JoNull AndAlso .Zeirishiho30Jo Then
                        ' The two accountant-act circles are shown only when their master column
                        ' is non-null and True.
                        Call Report.Visible("CIRCLE-ZEIRI-30", True)
                    Else
                        Call Report.Visible("CIRCLE-ZEIRI-30", False)
                    End If

                    '法第３３条２第１項制の場合丸を設定
                    If Not .IsZeirishiho33Jo2Null AndAlso .Zeirishiho33Jo2 Then
                        Call Report.Visible("CIRCLE-ZEIRI-33-2", True)
                    Else
                        Call Report.Visible("CIRCLE-ZEIRI-33-2", False)
                    End If

                    '送付区分により丸の表示を切り替える
                    If ShinkokushoIppanRow.ShinkokushoSofuKbn Then
                        ' This circle reads the return row, not the client row, and its logic is
                        ' inverted: a True send flag hides it and False shows it.
                        Call Report.Visible("CIRCLE-SOUHU", False)
                    Else
                        Call Report.Visible("CIRCLE-SOUHU", True)
                    End If
                End With
            End If

        Catch ex As Exception
            ' Throw without an argument passes on the same exception with its original stack
            ' trace, and the Finally block runs as the exception leaves the method.
            Throw
        Finally
            '個別差しこみ項目印字処理終了
            'フォームを閉じる
            Call Report.FormClose()

        End Try

    End Sub

    ''' <summary>
    ''' 印字の有無をカスタムサイズから取得する
    ''' </summary>
    ''' <param name="customInfo">カスタムサイズ汎用データホルダー</param>
    ''' <param name="info">情報</param>
    ''' <remarks></remarks>
    Private Sub GetPrintUmu(ByVal customInfo As ShzReportDataHolderData, ByVal info As Framework.Report.Engine.OutputInfoItem)

        '印字有無を設定するリストを宣言
        Dim itemlist As New ArrayList

        '印字設定サービスのゲートウェイをインスタンス化
        Dim gw As New Framework.UI.ServiceGateway.FwkPrintItemSettingLogicGW

        '申告書表紙(Res)のテーブル名をリストへ設定
        itemlist.Add(Me.ClassName)

        '印字設定サービスのメソッドを実行する
        Dim PrintSetting As Framework.Data.PrintItemSettingResultData
        ' The setting service is queried with this class name as its single key, and every flag
        ' read below uses the same key.
        PrintSetting = gw.GetPrintItemSetting(Me.UserContext, itemlist)

        'カスタムサイズの中身が無ければ抜ける
        If customInfo Is Nothing Then
            ' With no holder every flag keeps its current value. That value is True on first use,
            ' or whatever an earlier call on this instance left, because the fields are never
            ' reset.
            Exit Sub
        End If

        '印字区分が黒の場合には印字有無から取得
        If customInfo.PrintKbn Then
            ' blackFlag is passed to every PrintUmu call below.
            Dim blackFlag As Boolean
            Select Case info.ReportSyurui
                ' Confirmation and amended-final output read the settings with blackFlag True.
                Case Framework.Report.Engine.ReportSyurui.Kakunin, Framework.Report.Engine.ReportSyurui.Shuseikakutei
                    blackFlag = True
                ' Chusa reads them with blackFlag False. Flags change only when PrintKbn is set,
                ' the kind is one of these three and the print kind is not Syotei; in every other
                ' case OutputEdit uses the flags as they already stand.
                Case Framework.Report.Engine.ReportSyurui.Chusa
                    blackFlag = False
            End Select


            '個々の設定値更新
            If info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Kakunin Or info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Shuseikakutei Or info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Chusa Then
                '出力する



                'A4サイズ(申告書を出力しない)
                If Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui <> Framework.Report.Engine.PrintSyurui.Syotei Then
                    '参考資料のみ出力
                    '転記：中間納付税額（個別設定）
                    PrintCyuKbn = PrintSetting.PrintUmu(Me.ClassName, "CyuKbn", blackFlag)
                    '転記：課税期間（個別設定）
                    PrintKazKbn = PrintSetting.PrintUmu(Me.ClassName, "KazKbn", blackFlag)
                    '転記：割賦金利（個別設定）
                    PrintRanKbn = PrintSetting.PrintUmu(Me.ClassName, "RanKbn", blackFlag)
                    '転記：整理行号（個別設定）
                    PrintSeiKbn = PrintSetting.PrintUmu(Me.ClassName, "SeiKbn", blackFlag)
                    '転記：申告区分（個別設定）
                    PrintSinKbn = PrintSetting.PrintUmu(Me.ClassName, "SinKbn", blackFlag)
                    '転記：割賦金額（個別設定）
                    PrintWariKbn = PrintSetting.PrintUmu(Me.ClassName, "WariKbn", blackFlag)
                    '転記：税理士及び関与税理士（個別設定）
                    'PDF化されていない対象年度以前のレイアウトを指定する場合の処理
                    If Not (UserContext.Komonsaki.FromJigyoNendo.Date < Date.Parse("2012/04/01")) Then
                        ' Before the same cutoff date that picks the older layout, PrintZeiKbn is
                        ' not refreshed and keeps its previous value. From that date on it is read
                        ' like the other flags.
                        PrintZeiKbn = PrintSetting.PrintUmu(Me.ClassName, "ZeiKbn", blackFlag)
                    End If

                    '転記：続柄（個別設定）
                    PrintShokanKbn = PrintSetting.PrintUmu(Me.ClassName, "ShokanKbn", blackFlag)
                    '転記：項目（個別設定）
                    PrintYohiKbn = PrintSetting.PrintUmu(Me.ClassName, "Yohikbn", blackFlag)
                End If
            End If
        End If


    End Sub

End Class
