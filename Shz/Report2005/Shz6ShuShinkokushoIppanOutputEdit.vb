' Fills the general consumption tax return form for output. OutputEdit takes the first client-info
' row into a field, opens a corporate or individual form file (layered forms for paper printing or
' e-Tax, the Direct forms otherwise), picks layers by report kind, then calls PositionSetting and
' EditDataSet, closing the form in a Finally block. EditDataSet merges the remaining tables from
' info.Data and, when customization data is present, calls SetPrintUmu first, so that the print
' flags it may overwrite are already set before any section they gate is written. The print-flag
' fields start True and change only in SetPrintUmu.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 修正申告書（一般用）の出力
''' </summary>
Public Class Shz6ShuShinkokushoIppanOutputEdit
    Inherits Framework.Report.Engine.EditBase

#Region "内部変数"
    ''' <summary>印字有無項目：中間／法定中間</summary>
    Private printCyuKbn As Boolean = True
    ''' <summary>印字有無項目：計算期間</summary>
    Private printKazKbn As Boolean = True
    ''' <summary>印字有無項目：電話番号</summary>
    Private printTelKbn As Boolean = True
    ''' <summary>印字有無項目：欄外上</summary>
    Private printRanKbn As Boolean = True
    ''' <summary>印字有無項目：整理番号</summary>
    Private printSeiKbn As Boolean = True
    ''' <summary>印字有無項目：申告区分</summary>
    Private printShinKbn As Boolean = True
    ''' <summary>印字有無項目：税の課税標準額の3％・4％、6.3％単位の業種名</summary>
    Private printWariKbn As Boolean = True
    ''' <summary>印字有無項目：税理士署名</summary>
    Private printZeiKbn As Boolean = True
    ''' <summary>印字有無項目：欄外下B：所管</summary>
    Private printShokanKbn As Boolean = True
    ''' <summary>印字有無項目：欄外下B：摘要</summary>
    Private printYohiKbn As Boolean = True
    ''' <summary>印字有無項目：欄外下B：代表者</summary>
    Private printShimeiKbn As Boolean = True
    ''' <summary>印字有無項目：欄外下B：経理担当</summary>
    Private printKeiriKbn As Boolean = True
    ''' <summary>印字有無項目：税理士の電話番号</summary>
    Private printZeiTelKbn As Boolean = True

    ''' <summary>顧問先情報データ行</summary>
    Private shzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
#End Region

#Region "編集メイン"
    ''' <summary>
    ''' 帳票の編集を行います。
    ''' </summary>
    ''' <param name="report">編集するフォームを保持するクラス</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' Keeping the whole edit inside Try/Finally means FormClose runs even when merging, layer
        ' selection or field editing throws.
        Try
            ' The client-info table must hold at least one row: the (0) index below throws on an
            ' empty table, and then no form has been opened yet. The row is stored in a field
            ' because EditDataSet reads it again.
            Dim infoDs As New ShzKomonsakiInfoData()
            infoDs.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            Me.shzKomonsakiInfoRow = infoDs.M_CmmKomonsakiInfo(0)


            '紙への印刷の場合
            If Jalnorex.Ixvorio.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui = Framework.Report.Engine.PrintSyurui.Pape OrElse Jalnorex.Ixvorio.Framework.Report.Engine.ReportCommonInfo.Instance.Etax = True Then

                'フォームファイルを開く
                If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    ' HojinKojinKbn False selects the corporate form and True the individual one;
                    ' the same flag drives the address, phone and name fallbacks in EditDataSet.
                    report.FormOpen("CorShz8PerShinkokushoIppanHojin", False)
                Else
                    ' This branch runs when the print kind is paper or e-Tax mode is on; every
                    ' other print kind takes the Direct forms further down.
                    report.FormOpen("CorShz8PerShinkokushoIppanKojin", False)
                End If


                ' Each LayerSet call passes a comma-separated list of layer names. A report kind
                ' not listed here gets no LayerSet call at all.
                Select Case info.ReportSyurui
                    Case Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.Shinkokusho
                        ' The colour setting matters only for the return itself: colour uses AC
                        ' with F and K, monochrome uses AM with J.
                        If Jalnorex.Ixvorio.Framework.Report.Engine.ReportCommonInfo.Instance.Color Then
                            'レイヤー設定
                            report.LayerSet("A,P05,AC,B,F,K,M")
                        Else
                            'レイヤー設定
                            report.LayerSet("A,P05,AM,B,J,M")
                        End If

                    Case Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.Sample
                        report.LayerSet("A,P05,AM,B,E,L")
                    Case Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.Etax
                        ' For e-Tax, corporate returns add layer G and individual returns add
                        ' layer I.
                        If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                            'レイヤー設定
                            report.LayerSet("A,P05,AM,B,E,G,L")
                        Else
                            'レイヤー設定
                            report.LayerSet("A,P05,AM,B,E,I,L")
                        End If
                    Case Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.Pape
                        ' For this kind both variants add H, and individual returns also add I.
                        If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                            'レイヤー設定
                            report.LayerSet("A,P05,AM,B,E,H,L")
                        Else
                            'レイヤー設定
                            report.LayerSet("A,P05,AM,B,E,H,I,L")
                        End If
                End Select

            Else
                'フォームファイルを開く
                If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    ' Direct output ignores the report kind and the colour setting, and always
                    ' uses only layers A and P05.
                    report.FormOpen("CorShz8PerShinkokushoIppanHojinDirect", False)
                Else
                    report.FormOpen("CorShz8PerShinkokushoIppanKojinDirect", False)
                End If

                'レイヤー設定
                report.LayerSet("A,P05")

            End If


            '共通項目設定
            PositionSetting(report, info)

            'データセットへの編集
            EditDataSet(report, info)

        Finally
            ' Runs after both success and failure, so the form is released on every path through
            ' OutputEdit.
            report.FormClose()

        End Try

    End Sub
#End Region

#Region "編集項目メイン"
    ''' <summary>
    ''' データセットの項目に値の編集を行います
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>
    ''' 項目に値をセットするには、
    ''' report.Text("セットする項目(外為コード)", データ)
    ''' </remarks>
    Private Sub EditDataSet(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)


#Region "データセットよりテーブル取得"
        '出力するデータ・ヘッドフッターより値取得
        Dim customDs As Shz.Data2005.ShzReportDataHolderData

        ' The accountant-contact table may be empty; the KEIRI field checks its row count before
        ' it reads row 0.
        Dim keiriTantoshaDs As New ShzKomonsakiKeiriTantoshaData()
        keiriTantoshaDs.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha"))

        Dim shzIppanDs As New Shz8perShinkokushoIppanData
        shzIppanDs.Merge(info.Data.Tables("T_Shz8perShinkokushoIppan"))
        ' Only the first return row is printed, and an empty return table throws here.
        Dim dataRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow = shzIppanDs.T_Shz8perShinkokushoIppan(0)

#End Region

#Region "印字制御項目"

        ' When Customize is Nothing, customDs stays Nothing. Every print flag then keeps its
        ' current value, and the submission year, month and day are not printed.
        If Not info.Customize Is Nothing Then
            ' DirectCast requires Customize to be exactly this holder type and throws
            ' InvalidCastException for any other type.
            customDs = DirectCast(info.Customize, Shz.Data2005.ShzReportDataHolderData)

            SetPrintUmu(info, customDs.PrintKbn)

        End If

#End Region

#Region "欄外上"
        ' The printRanKbn flag also gates the lower margin lines near the end of this method.
        If Me.printRanKbn = True Then
            report.Text("R-UE-S1", dataRow.RangaiUpper1)
            report.Text("R-UE-S2", dataRow.RangaiUpper2)
        End If
#End Region

#Region "ヘッダ"
        '------------------------------------
        ' 作成日付印字
        '------------------------------------
        If Not customDs Is Nothing AndAlso NullReplace.NStr(customDs.TeishutsuEra) <> "" Then
            ' A non-blank era from the customization data takes priority. Otherwise the era of the
            ' current system date is printed, so the era can appear even when the year, month and
            ' day cannot.
            report.Text("GG", customDs.TeishutsuEra)
        Else
            Dim dateuti As New Framework.Library.DateUtil
            Dim nowDateJapanese = dateuti.ToJapaneseEra(DateTime.Now)
            Dim era = nowDateJapanese.Era
            report.Text("GG", era)
        End If
        ' RSet right-aligns each value in two characters, so a month of "3" prints as " 3", while
        ' a value longer than two characters is cut to its first two.
        If Not customDs Is Nothing Then
            report.Text("YY", customDs.TeishutsuYear)
            report.Text("MM", RSet(customDs.TeishutsuMonth, 2))
            report.Text("DD", RSet(customDs.TeishutsuDay, 2))
        End If
        ' Each *Kbn flag on the return row works the same way: True prints the value typed on the
        ' return, and False falls back to the client master.
        If dataRow.ZeimuShochoNameKbn = True Then
            report.Text("ZEIMU", dataRow.ZeimuShochoName)
        Else
            report.Text("ZEIMU", shzKomonsakiInfoRow.TeishutsusakiZeimushoName)
        End If
        If dataRow.NozeichiAddressKbn = True Then
            report.Text("NOUZEI-1", dataRow.NozeichiAddress1)
            report.Text("NOUZEI-2", dataRow.NozeichiAddress2)
        Else
            ' Corporations fall back to the client address. For individuals,
            ' NozeichiAddressInyoMotoKbn "0" takes the representative's address and "1" the
            ' business address; any other value leaves both address lines unprinted.
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("NOUZEI-1", shzKomonsakiInfoRow.Address1)
                report.Text("NOUZEI-2", shzKomonsakiInfoRow.Address2)
            Else
                If dataRow.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    report.Text("NOUZEI-1", shzKomonsakiInfoRow.DaihyoshaAddress1)
                    report.Text("NOUZEI-2", shzKomonsakiInfoRow.DaihyoshaAddress2)
                ElseIf dataRow.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    report.Text("NOUZEI-1", shzKomonsakiInfoRow.Address1)
                    report.Text("NOUZEI-2", shzKomonsakiInfoRow.Address2)
                End If
            End If

        End If
        ' The phone number is chosen by the same rules as the address. It stays empty for an
        ' individual whose source code is neither "0" nor "1", and in that case no phone field is
        ' printed.
        Dim tel As String = String.Empty
        If dataRow.NozeichiTelKbn = True Then
            tel = dataRow.NozeichiTel
        Else
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                tel = shzKomonsakiInfoRow.Tel1
            Else

                If dataRow.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    tel = shzKomonsakiInfoRow.DaihyoshaTel
                ElseIf dataRow.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    tel = shzKomonsakiInfoRow.Tel1
                End If
            End If
        End If

        ' The phone is split at hyphens, for example "03-1234-5678" becomes "03", "1234"
        ' and "5678". Missing parts are left blank; parts after the third are not printed.
        If Not tel.Equals(String.Empty) Then

            ' A number written without hyphens, such as "0312345678", comes back from Split as one
            ' element and prints entirely in TEL-1.
            Dim telArray As String() = Split(tel, "-")

            report.Text("TEL-1", telArray(0))
            If telArray.Length > 1 Then report.Text("TEL-2", telArray(1))
            If telArray.Length > 2 Then report.Text("TEL-3", telArray(2))
        End If

        ' For the reading and the name, corporations fall back to the client name and individuals
        ' to the trade name.
        If dataRow.YagoFuriganaKbn = True Then
            report.Text("YAGO-1", dataRow.YagoFurigana)
        Else
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("YAGO-1", shzKomonsakiInfoRow.KomonsakiNameFurigana)
            Else
                report.Text("YAGO-1", shzKomonsakiInfoRow.YagoFurigana)
            End If

        End If
        If dataRow.YagoKbn = True Then
            report.Text("YAGO-2", dataRow.Yago)
        Else
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("YAGO-2", shzKomonsakiInfoRow.KomonsakiName)
            Else
                report.Text("YAGO-2", shzKomonsakiInfoRow.Yago)
            End If
        End If

        ' The representative's reading is printed whatever printShimeiKbn says; only the name
        ' below depends on that flag.
        If dataRow.DaihyoshaFuriganaKbn = True Then
            report.Text("DAIHYO-FURI", dataRow.DaihyoshaFurigana)
        Else
            report.Text("DAIHYO-FURI", shzKomonsakiInfoRow.DaihyoshaNameFurigana)

        End If

        If Me.printShimeiKbn = True Then
            If dataRow.DaihyoshaNameKbn = True Then
                report.Text("DAIHYO", dataRow.DaihyoshaName)
            Else
                report.Text("DAIHYO", shzKomonsakiInfoRow.DaihyoshaName)
            End If
        End If

        ' With no override on the return and no accountant-contact row, KEIRI is left unprinted.
        If Me.printKeiriKbn = True Then
            If dataRow.KeiriTantoshaNameKbn = True Then
                report.Text("KEIRI", dataRow.KeiriTantoshaName)
            Else
                If 0 < keiriTantoshaDs.M_CmmKomonsakiKeiriTantosha.Count Then
                    report.Text("KEIRI", keiriTantoshaDs.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName)
                End If
            End If
        End If

        ' The flag works in reverse: ShinkokushoSofuKbn True hides the mailing circle, and False
        ' shows it.
        If dataRow.ShinkokushoSofuKbn = True Then
            report.Visible("CIRCLE-SOUHU", False)
        Else
            report.Visible("CIRCLE-SOUHU", True)
        End If

        If Me.printShokanKbn = True Then
            report.Text("SHOKAN", dataRow.Shokan)
        End If

        If Me.printYohiKbn = True Then
            report.Text("YOHI", dataRow.Yohi)
        End If

        If Me.printSeiKbn = True Then
            report.Text("SEIRI-NO", shzKomonsakiInfoRow.SeiriCode)
        End If

        ' Each call receives a field-name prefix, the period date from the return, and the
        ' matching fiscal-year bound from UserContext.
        If Me.printKazKbn = True Then
            '申告対象期間
            ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", dataRow.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
            ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", dataRow.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
        End If

        If Me.printShinKbn = True Then
            ' GetName turns the return-kind code into a display name; an empty name leaves KBN
            ' untouched.
            Dim kbn As String = ShzCommon.ShinkokushoKbn.GetName(dataRow.ShinkokushoKbn)
            If Not kbn.Equals(String.Empty) Then
                report.Text("KBN", kbn)
            End If
        End If

        '------------------------------------
        ' 中間申告対象期間印字
        '------------------------------------

        If ShzReportCommon.CanChukanGengoOutput(dataRow.ShinkokushoKbn) = True Then
            ' 中間申告対象期間印字

            Dim syoriJigyoStartDate As Object
            Dim syoriJigyoEndDate As Object
            ' Only the start date is checked. If it is a date, both bounds come from the return
            ' even when the end date is not one; otherwise both come from the client's fiscal
            ' year.
            If IsDate(dataRow.NFromKazeiKikan) Then
                '事業期間が入力されている場合
                syoriJigyoStartDate = dataRow.NFromKazeiKikan
                syoriJigyoEndDate = dataRow.NToKazeiKikan
            Else
                '事業期間が入力されていない場合
                syoriJigyoStartDate = UserContext.Komonsaki.FromJigyoNendo
                syoriJigyoEndDate = UserContext.Komonsaki.ToJigyoNendo
            End If


            '中間申告対象期間印字
            ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", dataRow.NFromChukanShinkokuKikan, syoriJigyoStartDate)
            ' The interim period is printed together with the business-period bounds chosen above.
            ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", dataRow.NToChukanShinkokuKikan, syoriJigyoEndDate)

        End If


#End Region
        '------------------------------------
        '申告書金額
        '------------------------------------
        report.Text("SIN-1", Strings.RSetFormat(Fix(dataRow.IppanKingaku1 / 1000), "###########", 11))
        ' SIN-1 just above drops its last three digits with Fix, which cuts toward zero:
        ' 12,345,678 prints as 12345 and -1,500 as -1. Items 2 to 8 are passed whole with a
        ' 14-character format.
        report.Text("SIN-2", Strings.RSetFormat(dataRow.IppanKingaku2, "##############", 14))
        report.Text("SIN-3", Strings.RSetFormat(dataRow.IppanKingaku3, "##############", 14))
        report.Text("SIN-4", Strings.RSetFormat(dataRow.IppanKingaku4, "##############", 14))
        report.Text("SIN-5", Strings.RSetFormat(dataRow.IppanKingaku5, "##############", 14))
        report.Text("SIN-6", Strings.RSetFormat(dataRow.IppanKingaku6, "##############", 14))
        report.Text("SIN-7", Strings.RSetFormat(dataRow.IppanKingaku7, "##############", 14))
        report.Text("SIN-8", Strings.RSetFormat(dataRow.IppanKingaku8, "##############", 14))


        ' The items divided by 100 drop their last two digits, so 123,456 prints as 1234. SIN-9
        ' alone uses an 11-digit pattern in a 12-character width.
        report.Text("SIN-9", Strings.RSetFormat(Fix(dataRow.IppanKingaku9 / 100), "###########", 12))
        ' SIN-10 is the only amount controlled by printCyuKbn; every other SIN amount except
        ' SIN-21 is always written.
        If Me.printCyuKbn Then
            report.Text("SIN-10", Strings.RSetFormat(Fix(dataRow.IppanKingaku10 / 100), "############", 12))
        End If
        report.Text("SIN-11", Strings.RSetFormat(Fix(dataRow.IppanKingaku11 / 100), "############", 12))
        report.Text("SIN-12", Strings.RSetFormat(Fix(dataRow.IppanKingaku12 / 100), "############", 12))
        report.Text("SIN-13", Strings.RSetFormat(dataRow.IppanKingaku13, "##############", 14))
        report.Text("SIN-14", Strings.RSetFormat(Fix(dataRow.IppanKingaku14 / 100), "############", 12))
        report.Text("SIN-15", Strings.RSetFormat(dataRow.IppanKingaku15, "##############", 14))
        report.Text("SIN-16", Strings.RSetFormat(dataRow.IppanKingaku16, "##############", 14))
        report.Text("SIN-17", Strings.RSetFormat(dataRow.IppanKingaku17, "##############", 14))
        report.Text("SIN-18", Strings.RSetFormat(Fix(dataRow.IppanKingaku18 / 100), "############", 12))
        report.Text("SIN-19", Strings.RSetFormat(dataRow.IppanKingaku19, "##############", 14))
        report.Text("SIN-20", Strings.RSetFormat(Fix(dataRow.IppanKingaku20 / 100), "############", 12))


        ' printWariKbn controls SIN-21 only.
        If Me.printWariKbn Then
            report.Text("SIN-21", Strings.RSetFormat(Fix(dataRow.IppanKingaku21 / 100), "############", 12))
        End If
        report.Text("SIN-22", Strings.RSetFormat(Fix(dataRow.IppanKingaku22 / 100), "############", 12))
        report.Text("SIN-23", Strings.RSetFormat(Fix(dataRow.IppanKingaku23 / 100), "############", 12))
        report.Text("SIN-24", Strings.RSetFormat(dataRow.IppanKingaku24, "##############", 14))
        report.Text("SIN-25", Strings.RSetFormat(Fix(dataRow.IppanKingaku25 / 100), "############", 12))
        report.Text("SIN-26", Strings.RSetFormat(dataRow.IppanKingaku26, "##############", 14))

        '割賦基準の適用  ○を印字する
        report.Visible("CIRCLE-KATU(01)", dataRow.KappuKijunYuko)
        ' Each circle in these pairs follows its own boolean, so both circles of a pair, or
        ' neither, may show.
        report.Visible("CIRCLE-KATU(02)", dataRow.KappuKijunMuko)

        '延払基準等の適用  ○を印字する
        report.Visible("CIRCLE-EN(01)", dataRow.NobebaraiKijunYuko)
        report.Visible("CIRCLE-EN(02)", dataRow.NobebaraiKijunMuko)

        '工事進行基準の適用  ○を印字する
        report.Visible("CIRCLE-KOJI(01)", dataRow.KojiShinkoKijunYuko)
        report.Visible("CIRCLE-KOJI(02)", dataRow.KojiShinkoKijunMuko)

        '現金主義会計の適用  ○を印字する
        report.Visible("CIRCLE-GENKIN(01)", dataRow.GenkinShugiYuko)
        report.Visible("CIRCLE-GENKIN(02)", dataRow.GenkinShugiMuko)

        '特例の適用  ○を印字する
        report.Visible("CIRCLE-KISOK(01)", dataRow.TokureiYuko)
        report.Visible("CIRCLE-KISOK(02)", dataRow.TokureiMuko)

        '控除税額の計算方法(1)  ○を印字する
        If dataRow.KoujoZeigakuCalc.Equals("1") Then
            ' Codes "1", "2" and "3" light exactly one of the three deduction-method circles; any
            ' other value hides all three.
            report.Visible("CIRCLE-KOJYO(01)", True)
        Else
            report.Visible("CIRCLE-KOJYO(01)", False)
        End If

        '控除税額の計算方法(2)  ○を印字する
        If dataRow.KoujoZeigakuCalc.Equals("2") Then
            report.Visible("CIRCLE-KOJYO(02)", True)
        Else
            report.Visible("CIRCLE-KOJYO(02)", False)
        End If

        '控除税額の計算方法(3)  ○を印字する
        If dataRow.KoujoZeigakuCalc.Equals("3") Then
            report.Visible("CIRCLE-KOJYO(03)", True)
        Else
            report.Visible("CIRCLE-KOJYO(03)", False)
        End If

        '基準期間の課税売上高
        report.Text("URIAGE-KIN", Strings.RSetFormat(dataRow.KijunkikanKazeiuriage, "##,###,###,###,###", 18))

        '課税標準額の内訳
        report.Text("KazeiHyojyunKbn", dataRow.KazeiHyojunBlankKbn)

        '(1)3％適用分
        report.Text("KazeiHyojyun(1)", Strings.RSetFormat(dataRow.KazeiHyojun3PKingaku, "##,###,###,###", 14))
        '(2)4％適用分
        report.Text("KazeiHyojyun(2)", Strings.RSetFormat(dataRow.KazeiHyojun4PKingaku, "##,###,###,###", 14))
        '(3)6.3％適用分
        report.Text("KazeiHyojyun(3)", Strings.RSetFormat(dataRow.KazeiHyojun6_3PKingaku, "##,###,###,###", 14))
        '(4)空欄
        report.Text("KazeiHyojyun(4)", Strings.RSetFormat(dataRow.KazeiHyojunBlankKingaku, "##,###,###,###", 14))

        '消費税額
        '(1)3％適用分
        report.Text("Shohizei(1)", Strings.RSetFormat(dataRow.Shohizei3PKingaku, "##,###,###,###,###", 18))
        '(2)4％適用分
        report.Text("Shohizei(2)", Strings.RSetFormat(dataRow.Shohizei4PKingaku, "##,###,###,###,###", 18))
        '(3)6.3％適用分
        report.Text("Shohizei(3)", Strings.RSetFormat(dataRow.Shohizei6_3PKingaku, "##,###,###,###,###", 18))
        '(4)空欄
        report.Text("Shohizei(4)", Strings.RSetFormat(dataRow.ShohizeiBlankKingaku, "##,###,###,###,###", 18))


        '地方消費税の課税標準となる消費税額の内訳
        report.Text("ChihoShohizeiKbn", dataRow.ChihoShohizeiBlankKbn)

        '(1)4％適用分
        report.Text("ChihoShohizei(1)", Strings.RSetFormat(dataRow.ChihoShohizei4PKingaku, "##,###,###,###,###", 18))
        '(2)6.3％適用分
        report.Text("ChihoShohizei(2)", Strings.RSetFormat(dataRow.ChihoShohizei6_3PKingaku, "##,###,###,###,###", 18))
        '(3)空欄
        report.Text("ChihoShohizei(3)", Strings.RSetFormat(dataRow.ChihoShohizeiBlankKingaku, "##,###,###,###,###", 18))


        ' The refund-account section is filled only when the return kind is neither "2" nor "4"
        ' and IppanKingaku26 is negative. For example, kind "1" with -50,000 prints the bank,
        ' while 0 or any positive amount hides all ten circles and leaves the bank text unwritten.
        If dataRow.ShinkokushoKbn.Equals("2") OrElse dataRow.ShinkokushoKbn.Equals("4") = True OrElse 0 <= dataRow.IppanKingaku26 Then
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
            '------------------------------------
            '還付金額の受取場所
            '------------------------------------
            report.Text("GINKOU-P", dataRow.BankName)

            'ラベル○を印字する
            report.Visible("CIRCLE-GINKOU(01)", dataRow.BankKbn.Equals("1"))
            ' BankKbn codes "1" to "5" each light one circle, and any other code hides all five;
            ' ShitenKbn works the same way for the branch circles.
            report.Visible("CIRCLE-GINKOU(02)", dataRow.BankKbn.Equals("2"))
            report.Visible("CIRCLE-GINKOU(03)", dataRow.BankKbn.Equals("3"))
            report.Visible("CIRCLE-GINKOU(04)", dataRow.BankKbn.Equals("4"))
            report.Visible("CIRCLE-GINKOU(05)", dataRow.BankKbn.Equals("5"))

            report.Text("HONTEN", dataRow.ShitenName)

            'ラベル○を印字する
            report.Visible("CIRCLE-HONTEN(01)", dataRow.ShitenKbn.Equals("1"))
            report.Visible("CIRCLE-HONTEN(02)", dataRow.ShitenKbn.Equals("2"))
            report.Visible("CIRCLE-HONTEN(03)", dataRow.ShitenKbn.Equals("3"))
            report.Visible("CIRCLE-HONTEN(04)", dataRow.ShitenKbn.Equals("4"))
            report.Visible("CIRCLE-HONTEN(05)", dataRow.ShitenKbn.Equals("5"))

            ' The deposit type and account number are printed as stored, with no formatting.
            report.Text("YOKIN", dataRow.YokinName)
            report.Text("KOUZA", dataRow.KozaBango)

            '------------------------------------
            '    郵便貯金通帳等の記号番号
            '------------------------------------
            report.Text("YUBIN-KIGO1", dataRow.YokinNo1)
            report.Text("YUBIN-KIGO2", dataRow.YokinNo2)

            '------------------------------------
            '      郵便局の名称
            '------------------------------------
            report.Text("YUBIN-MEI", dataRow.YubinkyokuName)


        End If


        '------------------------------------
        '税理士署名
        '------------------------------------
        If Me.printZeiKbn = True Then
            ' Length is measured in Shift_JIS bytes, where full-width characters count 2. Ten
            ' full-width characters (20 bytes) go to ZEIRISHI-MEI, while eleven (22 bytes) go to
            ' the long field ZeirishimeiLong.
            If Encoding.GetEncoding("Shift_JIS").GetByteCount(shzKomonsakiInfoRow.KanyoZeirishi) < 21 Then
                report.Text("ZEIRISHI-MEI", shzKomonsakiInfoRow.KanyoZeirishi)
            Else
                report.Text("ZeirishimeiLong", shzKomonsakiInfoRow.KanyoZeirishi)
            End If

        End If

        '------------------------------------
        '      税理士の電話番号
        '------------------------------------
        If Me.printZeiTelKbn = True Then
            ' An empty accountant phone number prints nothing. Otherwise at most the first three
            ' hyphen-separated parts are written.
            If Not shzKomonsakiInfoRow.KanyoZeirishiTel.Equals(String.Empty) Then

                ' Same hyphen split as the client phone: missing parts are left blank.
                Dim telArray As String() = Split(shzKomonsakiInfoRow.KanyoZeirishiTel, "-")

                report.Text("Z-TEL1", telArray(0))
                If telArray.Length > 1 Then report.Text("Z-TEL2", telArray(1))
                If telArray.Length > 2 Then report.Text("Z-TEL3", telArray(2))
            End If
        End If


        'CIRCLE-ZEIRI-30,CIRCLE-ZEIRI-33-2 は 顧問先の情報を使用する
        report.Visible("CIRCLE-ZEIRI-30", shzKomonsakiInfoRow.Zeirishiho30Jo)
        ' These two circles follow the client master alone; no print flag controls them.
        report.Visible("CIRCLE-ZEIRI-33-2", shzKomonsakiInfoRow.Zeirishiho33Jo2)

        ' This uses the same printRanKbn flag as the upper margin, so the two margin areas are
        ' always printed or skipped together.
        If Me.printRanKbn = True Then
            report.Text("R-SHITA-S1", dataRow.RangaiLower1)
            report.Text("R-SHITA-S2", dataRow.RangaiLower2)
        End If

        ' In e-Tax mode the output flag repeats the refund-section condition above: "0" when no
        ' bank details were printed and "1" when they were, which keeps the two consistent.
        If Jalnorex.Ixvorio.Framework.Report.Engine.ReportCommonInfo.Instance.Etax = True Then
            If dataRow.ShinkokushoKbn.Equals("2") OrElse dataRow.ShinkokushoKbn.Equals("4") = True OrElse 0 <= dataRow.IppanKingaku26 Then
                'e-Tax（勘定科目コード出力区分（網羅） ）
                report.Text("DEN-ACCOUNT-OUT-KBN", "0")
            Else
                'e-Tax（勘定科目コード出力区分（網羅） ）
                report.Text("DEN-ACCOUNT-OUT-KBN", "1")
            End If
        End If


        'メモリの開放
        keiriTantoshaDs.Dispose()
        ' Only the two datasets created in this method are disposed; the client-info row is still
        ' held in its field.
        keiriTantoshaDs = Nothing
        shzIppanDs.Dispose()
        shzIppanDs = Nothing

    End Sub
#End Region

#Region "印字有無設定"

    ''' <summary>
    ''' 印字有無制御項目設定処理
    ''' </summary>
    ''' <param name="info">出力情報</param>
    ''' <param name="printKbn">印字有無フラグ</param>
    ''' <remarks>
    ''' ProgramId:Shz.6.修正申告書（一般用）の出力
    ''' </remarks>
    Private Sub SetPrintUmu(ByVal info As Framework.Report.Engine.OutputInfoItem, ByVal printKbn As Boolean)

        '印字有無制御項目が設定されている場合

        Dim attrValue As New ArrayList
        ' The single attribute key below is the only search condition passed to the print-item
        ' settings lookup.
        attrValue.Add("Shz6ShuShinI")

        '印字項目設定マスター検索ロジック
        Dim printUmuResultData As PrintItemSettingResultData =
                        New FwkPrintItemSettingLogicGW() _
                            .GetPrintItemSetting(UserContext, attrValue)

        ' When printKbn is False, the looked-up settings are not applied and every flag keeps its
        ' current value.
        If printKbn = True Then
            '帳票種類が、申告書 or サンプル なら、摘要欄を印字する
            Dim hojinDs As Boolean = False

            ' hojinDs is True only for the return and the sample, and it is passed as the third
            ' argument to every PrintUmu call.
            If info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Shinkokusho OrElse
            info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Sample Then
                hojinDs = True
            End If
            '帳票種類が、申告書・サンプル or e-Tax or 別紙
            If info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Shinkokusho OrElse
            info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Sample OrElse
            info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Etax OrElse
            info.ReportSyurui = Framework.Report.Engine.ReportSyurui.Pape Then


                ' During paper printing these eight flags are not reloaded and keep their current
                ' values. The four name and contact flags below are loaded for every one of the
                ' four report kinds.
                If Jalnorex.Ixvorio.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui <> Framework.Report.Engine.PrintSyurui.Pape Then
                    '一般
                    Me.printCyuKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "CyuKbn", hojinDs)
                    Me.printKazKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "KazKbn", hojinDs)
                    Me.printRanKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "RanKbn", hojinDs)
                    Me.printSeiKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "SeiKbn", hojinDs)
                    Me.printShinKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "SinKbn", hojinDs)
                    Me.printWariKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "WariKbn", hojinDs)
                    Me.printShokanKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "ShokanKbn", hojinDs)
                    Me.printYohiKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "Yohikbn", hojinDs)

                End If

                ' The item keys must be used exactly as written, including "SimeiKbn", "SinKbn"
                ' and "Yohikbn". printTelKbn is not loaded in this method.
                Me.printShimeiKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "SimeiKbn", hojinDs)
                Me.printKeiriKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "KeiriKbn", hojinDs)
                Me.printZeiKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "ZeiKbn", hojinDs)
                Me.printZeiTelKbn = printUmuResultData.PrintUmu("Shz6ShuShinkokushoIppanOutputEdit", "ZeiTelKbn", hojinDs)

            End If
        End If

    End Sub

#End Region
End Class
