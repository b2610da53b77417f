' Fills a consumption tax return report in its general form: OutputEdit reads the client master
' row, opens one of four forms and sets layers by print type, e-Tax mode, report kind and
' HojinKojinKbn, then sets offsets and calls EditDataSet before the form is closed. EditDataSet
' reads the return row and the accounting-contact table from info.Data and writes each form field.
' For most fields it takes the return row's value when the matching Kbn flag is True, and the
' client master value otherwise. The twelve print flags start True and SetPrintUmu may turn some
' off from the print-item settings. EditDataSet then skips each field whose flag is False.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税申告書(SHZ08PER)一般用のレポート帳票の出力編集をおこなうクラスです
''' </summary>
''' <remarks></remarks>
Public Class Shz8PerShinkokushoIppanOutputEdit
    Inherits EditBase

#Region "フィールド"
    ''' <summary>
    ''' Each flag below starts True, so every gated field prints unless SetPrintUmu clears it. They
    ''' are instance fields that OutputEdit never resets, so a value set by one call stays for later
    ''' calls on the same instance. This flag gates SIN-10.
    ''' </summary>
    Private printCyuKbn As Boolean = True
    ''' <summary>
    ''' Gates the KIKAN-ZI/KIKAN-IT taxable-period dates.
    ''' </summary>
    Private printKazKbn As Boolean = True
    ''' <summary>
    ''' Gates both the upper (R-UE) and lower (R-SHITA) margin texts.
    ''' </summary>
    Private printRanKbn As Boolean = True
    ''' <summary>
    ''' Gates SEIRI-NO.
    ''' </summary>
    Private printSeiKbn As Boolean = True
    ''' <summary>
    ''' Gates the KBN name; SetPrintUmu fills it from the setting keyed "SinKbn".
    ''' </summary>
    Private printShinKbn As Boolean = True
    ''' <summary>
    ''' Gates SIN-21.
    ''' </summary>
    Private printWariKbn As Boolean = True
    ''' <summary>
    ''' Gates the tax accountant name, in either ZEIRISHI-MEI or ZeirishimeiLong.
    ''' </summary>
    Private printZeiKbn As Boolean = True
    ''' <summary>
    ''' Gates SHOKAN.
    ''' </summary>
    Private printShokanKbn As Boolean = True
    ''' <summary>
    ''' Gates YOHI.
    ''' </summary>
    Private printYohiKbn As Boolean = True
    ''' <summary>
    ''' Gates DAIHYO. The DAIHYO-FURI reading is printed without this check.
    ''' </summary>
    Private printShimeiKbn As Boolean = True
    ''' <summary>
    ''' Gates KEIRI.
    ''' </summary>
    Private printKeiriKbn As Boolean = True
    ''' <summary>
    ''' Gates the three Z-TEL parts.
    ''' </summary>
    Private printZeiTelKbn As Boolean = True

    ''' <summary>
    ''' Set by OutputEdit before EditDataSet runs. Nearly every fallback value in EditDataSet is
    ''' read from this row.
    ''' </summary>
    Private shzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
#End Region

    ''' <summary>
    ''' 出力編集処理をおこないます
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">角形枠文字編集情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally block closes the form whether editing completes or throws.
        Try
            Dim dtShzKom As New ShzKomonsakiInfoData
            ' The master table is merged into a typed dataset so that its first row can be read as
            ' a typed row.
            dtShzKom.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            ' Only the first row is used. An empty table makes Item(0) throw before any form is
            ' opened.
            Me.shzKomonsakiInfoRow = dtShzKom.M_CmmKomonsakiInfo.Item(0)

            'ASPのみ向けのEtaxがor一般印刷は画面を使用
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Syuturyoku OrElse ReportCommonInfo.Instance.Etax = True Then

                ' HojinKojinKbn False selects the Hojin form and True the Kojin form. The same
                ' split is used in the Direct branch below.
                If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    'フォームオープン
                    report.FormOpen("CorShz8PerShinkokushoIppanHojin", False)
                Else
                    'フォームオープン
                    report.FormOpen("CorShz8PerShinkokushoIppanKojin", False)
                End If

                ' Only these four report kinds set layers. Any other kind leaves the form with no
                ' LayerSet call in this branch.
                Select Case info.ReportSyurui
                    Case ReportSyurui.ShKohoYou
                        ' Only ShKohoYou depends on the Color setting, choosing between two layer
                        ' lists.
                        If ReportCommonInfo.Instance.Color = True Then
                            'レイヤセット
                            report.LayerSet("A,P05,AC,B,F,K,M")
                        Else
                            'レイヤセット
                            report.LayerSet("A,P05,AM,B,J,M")
                        End If
                    Case ReportSyurui.TourokuYou
                        'レイヤセット
                        report.LayerSet("A,P05,AM,B,E,L")
                    Case ReportSyurui.Syomen
                        If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                            'レイヤセット
                            report.LayerSet("A,P05,AM,B,E,G,L")
                        Else
                            'レイヤセット
                            report.LayerSet("A,P05,AM,B,E,I,L")
                        End If
                    Case ReportSyurui.Check
                        If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                            'レイヤセット
                            report.LayerSet("A,P05,AM,B,E,H,L")
                        Else
                            'レイヤセット
                            report.LayerSet("A,P05,AM,B,E,H,I,L")
                        End If
                End Select
            Else
                'フォームオープン
                If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                    'フォームオープン
                    report.FormOpen("CorShz8PerShinkokushoIppanHojinDirect", False)
                Else
                    'フォームオープン
                    report.FormOpen("CorShz8PerShinkokushoIppanKojinDirect", False)
                End If
                'レイヤセット
                report.LayerSet("A,P05")
            End If

            'フォームオフセット、レイヤオフセットの設定
            Me.PositionSetting(report, info)

            'データセット編集
            Me.EditDataSet(report, info)

        Finally
            ' Runs even when EditDataSet throws, so a failed edit does not leave the form open.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 帳票データセットの編集をおこないます
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Stays Nothing when info.Customize is Nothing. The era and date blocks below test for
        ' that.
        Dim customize As ShzReportDataHolderData
        ' Starts empty so the check before splitting skips printing when no branch below assigns a
        ' number.
        Dim tel As String = String.Empty


        '顧問先担当者
        Dim dtShzKomKeiriTantosha As New ShzKomonsakiKeiriTantoshaData
        ' Loaded here because the KEIRI fallback reads its first row.
        dtShzKomKeiriTantosha.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha"))

        Dim dt As New Shz8perShinkokushoIppanData
        dt.Merge(info.Data.Tables("T_Shz8perShinkokushoIppan"))
        Dim row As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
        ' Only the first return row is printed. An empty table makes Item(0) throw.
        row = dt.T_Shz8perShinkokushoIppan.Item(0)

        If (Not info.Customize Is Nothing) Then
            customize = CType(info.Customize, ShzReportDataHolderData)
            ' Print flags are narrowed only when customize data exists. Otherwise every flag keeps
            ' its True default.
            SetPrintUmu(info, customize.PrintKbn)
        End If

        '欄外上段
        If Me.printRanKbn Then
            report.Text("R-UE-S1", row.RangaiUpper1)
            report.Text("R-UE-S2", row.RangaiUpper2)
        End If

        '提出和暦
        Dim teishutuWaVal As String
        ' A non-blank customize era is printed as given. With no customize data, or a blank era,
        ' the era of the current date is used.
        If Not customize Is Nothing AndAlso NullReplace.NStr(customize.TeishutsuEra) <> "" Then
            report.Text("GG", customize.TeishutsuEra)
        Else
            'デフォルト値
            teishutuWaVal = (New DateUtil).ToJapaneseEra(Date.Now).Era
            report.Text("GG", teishutuWaVal)
        End If
        '提出年月日
        If Not customize Is Nothing Then
            ' Year, month and day print only with customize data. The year is printed as is, while
            ' RSet right-aligns month and day in two characters, e.g. "3" becomes " 3".
            report.Text("YY", customize.TeishutsuYear)
            report.Text("MM", RSet(customize.TeishutsuMonth, 2))
            report.Text("DD", RSet(customize.TeishutsuDay, 2))
        End If

        '税務署長
        If row.ZeimuShochoNameKbn Then
            ' When ZeimuShochoNameKbn is True the name stored on the return row wins. Otherwise
            ' the master row's submission office name is used.
            report.Text("ZEIMU", row.ZeimuShochoName)
        Else
            report.Text("ZEIMU", Me.shzKomonsakiInfoRow.TeishutsusakiZeimushoName)
        End If

        '納税地
        If row.NozeichiAddressKbn Then
            report.Text("NOUZEI-1", row.NozeichiAddress1)
            report.Text("NOUZEI-2", row.NozeichiAddress2)
        Else
            ' With no override, HojinKojinKbn False takes the master address. True picks the
            ' source by NozeichiAddressInyoMotoKbn.
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                'すでに法人個人区分がかわっちゃってたら違う住所がはいるけど・・・
                report.Text("NOUZEI-1", Me.shzKomonsakiInfoRow.Address1)
                report.Text("NOUZEI-2", Me.shzKomonsakiInfoRow.Address2)
            Else
                ' "0" takes the representative's address and "1" the master address. Any other
                ' value leaves both NOUZEI fields blank.
                If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    report.Text("NOUZEI-1", Me.shzKomonsakiInfoRow.DaihyoshaAddress1)
                    report.Text("NOUZEI-2", Me.shzKomonsakiInfoRow.DaihyoshaAddress2)
                ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    report.Text("NOUZEI-1", Me.shzKomonsakiInfoRow.Address1)
                    report.Text("NOUZEI-2", Me.shzKomonsakiInfoRow.Address2)
                End If
            End If
        End If

        '電話番号
        If row.NozeichiTelKbn Then
            ' The phone source follows the same order as the address above: override first, then
            ' HojinKojinKbn, then NozeichiAddressInyoMotoKbn.
            tel = row.NozeichiTel
        Else
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                tel = Me.shzKomonsakiInfoRow.Tel1
            Else
                If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    tel = Me.shzKomonsakiInfoRow.DaihyoshaTel
                ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    tel = Me.shzKomonsakiInfoRow.Tel1
                End If
            End If
        End If
        ' tel stays empty when NozeichiAddressInyoMotoKbn is neither "0" nor "1", and then no TEL
        ' field is written.
        If Not tel.Equals(String.Empty) Then
            Dim tels As String()
            ' The number is split at hyphens; missing parts are left blank. For example,
            ' 03-1234-5678 gives 03, 1234 and 5678.
            tels = Split(tel, "-")
            report.Text("TEL-1", tels(0))
            If tels.Length > 1 Then report.Text("TEL-2", tels(1))
            If tels.Length > 2 Then report.Text("TEL-3", tels(2))
        End If

        '屋号フリガナ
        If row.YagoFuriganaKbn Then
            ' When HojinKojinKbn is False, the fallback for YAGO-1 is the client name reading
            ' rather than the yago reading. YAGO-2 below works the same way.
            report.Text("YAGO-1", row.YagoFurigana)
        Else
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("YAGO-1", Me.shzKomonsakiInfoRow.KomonsakiNameFurigana)
            Else
                report.Text("YAGO-1", Me.shzKomonsakiInfoRow.YagoFurigana)
            End If
        End If


        '屋号漢字
        If row.YagoKbn Then
            report.Text("YAGO-2", row.Yago)
        Else
            If Me.shzKomonsakiInfoRow.HojinKojinKbn = False Then
                report.Text("YAGO-2", Me.shzKomonsakiInfoRow.KomonsakiName)
            Else
                report.Text("YAGO-2", Me.shzKomonsakiInfoRow.Yago)
            End If
        End If

        '代表者フリガナ
        If row.DaihyoshaFuriganaKbn Then
            report.Text("DAIHYO-FURI", row.DaihyoshaFurigana)
        Else
            ' The reading has no print-flag check, unlike DAIHYO below.
            report.Text("DAIHYO-FURI", Me.shzKomonsakiInfoRow.DaihyoshaNameFurigana)
        End If

        '代表者
        If Me.printShimeiKbn Then
            If row.DaihyoshaNameKbn Then
                report.Text("DAIHYO", row.DaihyoshaName)
            Else
                report.Text("DAIHYO", Me.shzKomonsakiInfoRow.DaihyoshaName)
            End If
        End If

        '経理担当者
        If Me.printKeiriKbn = True Then
            If row.KeiriTantoshaNameKbn Then
                report.Text("KEIRI", row.KeiriTantoshaName)
            Else
                ' Only the first contact row is used, and nothing prints when the table has no
                ' rows.
                If dtShzKomKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Count > 0 Then
                    report.Text("KEIRI", dtShzKomKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName)
                End If
            End If
        End If

        '申告書送付
        If row.ShinkokushoSofuKbn Then
            ' The circle is inverted from the flag: True hides CIRCLE-SOUHU and False shows it.
            report.Visible("CIRCLE-SOUHU", False)
        Else
            report.Visible("CIRCLE-SOUHU", True)
        End If

        '書面
        If Me.printShokanKbn Then
            report.Text("SHOKAN", row.Shokan)
        End If

        '予備
        If Me.printYohiKbn Then
            report.Text("YOHI", row.Yohi)
        End If

        '整理ナンバー
        If Me.printSeiKbn Then
            report.Text("SEIRI-NO", Me.shzKomonsakiInfoRow.SeiriCode)
        End If

        '課税機関
        If Me.printKazKbn Then
            ' Each call receives a field-name prefix, the return row's period bound and the
            ' client's fiscal-year bound for that end.
            ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", row.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
            ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", row.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
        End If

        '申請区分
        If Me.printShinKbn Then
            Dim shinkokuKbn As String = ShzCommon.ShinkokushoKbn.GetName(row.ShinkokushoKbn)
            If Not shinkokuKbn.Equals(String.Empty) Then
                report.Text("KBN", shinkokuKbn)
            End If
        End If

        '中間申告期間開始・至
        If ShzReportCommon.CanChukanGengoOutput(row.ShinkokushoKbn) Then
            Dim FromKazeiKikan As Object, ToKazeiKikan As Object

            ' Only the start date is tested. When it is a valid date both bounds come from the
            ' row, otherwise both come from the client's fiscal year.
            If IsDate(row.NFromKazeiKikan) Then
                FromKazeiKikan = row.NFromKazeiKikan
                ToKazeiKikan = row.NToKazeiKikan
            Else
                FromKazeiKikan = UserContext.Komonsaki.FromJigyoNendo
                ToKazeiKikan = UserContext.Komonsaki.ToJigyoNendo
            End If

            ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", row.NFromChukanShinkokuKikan, FromKazeiKikan)
            ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", row.NToChukanShinkokuKikan, ToKazeiKikan)
        End If

        ' SIN-1 is divided by 1000 and Fix truncates toward zero, so 12,345,678 prints as 12345.
        ' Lines marked / 100 drop two digits the same way, e.g. -1,250 becomes -12. The other
        ' lines print the full amount in 14 places.
        report.Text("SIN-1", Strings.RSetFormat(Fix(row.IppanKingaku1 / 1000), "###########", 11))
        report.Text("SIN-2", Strings.RSetFormat(row.IppanKingaku2, "##############", 14))
        report.Text("SIN-3", Strings.RSetFormat(row.IppanKingaku3, "##############", 14))
        report.Text("SIN-4", Strings.RSetFormat(row.IppanKingaku4, "##############", 14))
        report.Text("SIN-5", Strings.RSetFormat(row.IppanKingaku5, "##############", 14))
        report.Text("SIN-6", Strings.RSetFormat(row.IppanKingaku6, "##############", 14))
        report.Text("SIN-7", Strings.RSetFormat(row.IppanKingaku7, "##############", 14))
        report.Text("SIN-8", Strings.RSetFormat(row.IppanKingaku8, "##############", 14))
        report.Text("SIN-9", Strings.RSetFormat(Fix(row.IppanKingaku9 / 100), "###########", 12))
        ' SIN-10 and SIN-21 are the only amount fields gated by print flags.
        If Me.printCyuKbn Then
            report.Text("SIN-10", Strings.RSetFormat(Fix(row.IppanKingaku10 / 100), "############", 12))
        End If
        report.Text("SIN-11", Strings.RSetFormat(Fix(row.IppanKingaku11 / 100), "############", 12))
        report.Text("SIN-12", Strings.RSetFormat(Fix(row.IppanKingaku12 / 100), "############", 12))
        report.Text("SIN-13", Strings.RSetFormat(row.IppanKingaku13, "##############", 14))
        report.Text("SIN-14", Strings.RSetFormat(Fix(row.IppanKingaku14 / 100), "############", 12))
        report.Text("SIN-15", Strings.RSetFormat(row.IppanKingaku15, "##############", 14))
        report.Text("SIN-16", Strings.RSetFormat(row.IppanKingaku16, "##############", 14))
        report.Text("SIN-17", Strings.RSetFormat(row.IppanKingaku17, "##############", 14))
        report.Text("SIN-18", Strings.RSetFormat(Fix(row.IppanKingaku18 / 100), "############", 12))
        report.Text("SIN-19", Strings.RSetFormat(row.IppanKingaku19, "##############", 14))
        report.Text("SIN-20", Strings.RSetFormat(Fix(row.IppanKingaku20 / 100), "############", 12))
        If Me.printWariKbn Then
            report.Text("SIN-21", Strings.RSetFormat(Fix(row.IppanKingaku21 / 100), "############", 12))
        End If
        report.Text("SIN-22", Strings.RSetFormat(Fix(row.IppanKingaku22 / 100), "############", 12))
        report.Text("SIN-23", Strings.RSetFormat(Fix(row.IppanKingaku23 / 100), "############", 12))
        report.Text("SIN-24", Strings.RSetFormat(row.IppanKingaku24, "##############", 14))
        report.Text("SIN-25", Strings.RSetFormat(Fix(row.IppanKingaku25 / 100), "############", 12))
        report.Text("SIN-26", Strings.RSetFormat(row.IppanKingaku26, "##############", 14))

        'それぞれ選択
        report.Visible("CIRCLE-KATU(01)", row.KappuKijunYuko)
        report.Visible("CIRCLE-KATU(02)", row.KappuKijunMuko)
        report.Visible("CIRCLE-EN(01)", row.NobebaraiKijunYuko)
        report.Visible("CIRCLE-EN(02)", row.NobebaraiKijunMuko)
        report.Visible("CIRCLE-KOJI(01)", row.KojiShinkoKijunYuko)
        report.Visible("CIRCLE-KOJI(02)", row.KojiShinkoKijunMuko)
        report.Visible("CIRCLE-GENKIN(01)", row.GenkinShugiYuko)
        report.Visible("CIRCLE-GENKIN(02)", row.GenkinShugiMuko)
        report.Visible("CIRCLE-KISOK(01)", row.TokureiYuko)
        report.Visible("CIRCLE-KISOK(02)", row.TokureiMuko)

        '控除税額の計算方法
        If row.KoujoZeigakuCalc.Equals("1") Then
            report.Visible("CIRCLE-KOJYO(01)", True)
        Else
            report.Visible("CIRCLE-KOJYO(01)", False)
        End If
        If row.KoujoZeigakuCalc.Equals("2") Then
            report.Visible("CIRCLE-KOJYO(02)", True)
        Else
            report.Visible("CIRCLE-KOJYO(02)", False)
        End If
        If row.KoujoZeigakuCalc.Equals("3") Then
            report.Visible("CIRCLE-KOJYO(03)", True)
        Else
            report.Visible("CIRCLE-KOJYO(03)", False)
        End If


        ' These fields use comma-grouped masks, unlike the plain SIN masks above.
        report.Text("URIAGE-KIN", Strings.RSetFormat(row.KijunkikanKazeiuriage, "##,###,###,###,###", 18))
        report.Text("KazeiHyojyunKbn", row.KazeiHyojunBlankKbn)
        report.Text("KazeiHyojyun(1)", Strings.RSetFormat(row.KazeiHyojun3PKingaku, "##,###,###,###", 14))
        report.Text("KazeiHyojyun(2)", Strings.RSetFormat(row.KazeiHyojun4PKingaku, "##,###,###,###", 14))
        report.Text("KazeiHyojyun(3)", Strings.RSetFormat(row.KazeiHyojun6_3PKingaku, "##,###,###,###", 14))
        report.Text("KazeiHyojyun(4)", Strings.RSetFormat(row.KazeiHyojunBlankKingaku, "##,###,###,###", 14))
        report.Text("Shohizei(1)", Strings.RSetFormat(row.Shohizei3PKingaku, "##,###,###,###,###", 18))
        report.Text("Shohizei(2)", Strings.RSetFormat(row.Shohizei4PKingaku, "##,###,###,###,###", 18))
        report.Text("Shohizei(3)", Strings.RSetFormat(row.Shohizei6_3PKingaku, "##,###,###,###,###", 18))
        report.Text("Shohizei(4)", Strings.RSetFormat(row.ShohizeiBlankKingaku, "##,###,###,###,###", 18))
        report.Text("ChihoShohizeiKbn", row.ChihoShohizeiBlankKbn)
        report.Text("ChihoShohizei(1)", Strings.RSetFormat(row.ChihoShohizei4PKingaku, "##,###,###,###,###", 18))
        report.Text("ChihoShohizei(2)", Strings.RSetFormat(row.ChihoShohizei6_3PKingaku, "##,###,###,###,###", 18))
        report.Text("ChihoShohizei(3)", Strings.RSetFormat(row.ChihoShohizeiBlankKingaku, "##,###,###,###,###", 18))

        ' Decimal.Compare(0D, x) <= 0 holds when IppanKingaku26 is zero or positive. The bank
        ' block prints only when ShinkokushoKbn is neither "2" nor "4" and IppanKingaku26 is
        ' negative, e.g. -5000. In every other case all ten circles are hidden and no bank text is
        ' written.
        If row.ShinkokushoKbn.Equals("2") OrElse row.ShinkokushoKbn.Equals("4") OrElse Decimal.Compare(0D, row.IppanKingaku26) <= 0 Then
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
            '銀行
            report.Text("GINKOU-P", row.BankName)
            ' Each of BankKbn "1"–"5" shows one circle. Other values leave all five hidden, and
            ' ShitenKbn works the same way.
            report.Visible("CIRCLE-GINKOU(01)", row.BankKbn.Equals("1"))
            report.Visible("CIRCLE-GINKOU(02)", row.BankKbn.Equals("2"))
            report.Visible("CIRCLE-GINKOU(03)", row.BankKbn.Equals("3"))
            report.Visible("CIRCLE-GINKOU(04)", row.BankKbn.Equals("4"))
            report.Visible("CIRCLE-GINKOU(05)", row.BankKbn.Equals("5"))
            '本店
            report.Text("HONTEN", row.ShitenName)
            report.Visible("CIRCLE-HONTEN(01)", row.ShitenKbn.Equals("1"))
            report.Visible("CIRCLE-HONTEN(02)", row.ShitenKbn.Equals("2"))
            report.Visible("CIRCLE-HONTEN(03)", row.ShitenKbn.Equals("3"))
            report.Visible("CIRCLE-HONTEN(04)", row.ShitenKbn.Equals("4"))
            report.Visible("CIRCLE-HONTEN(05)", row.ShitenKbn.Equals("5"))
            '預金等
            report.Text("YOKIN", row.YokinName)
            '口座番号
            report.Text("KOUZA", row.KozaBango)

            '郵便局
            '郵便記号
            report.Text("YUBIN-KIGO1", row.YokinNo1)
            '郵便番号２
            report.Text("YUBIN-KIGO2", row.YokinNo2)
            '郵便局名
            report.Text("YUBIN-MEI", row.YubinkyokuName)
        End If

        '税理士名
        If Me.printZeiKbn Then
            'ある程度の全角数を超えると長いやつに出力
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.shzKomonsakiInfoRow.KanyoZeirishi) < 21 Then
                report.Text("ZEIRISHI-MEI", Me.shzKomonsakiInfoRow.KanyoZeirishi)
            Else
                report.Text("ZeirishimeiLong", Me.shzKomonsakiInfoRow.KanyoZeirishi)
            End If
        End If

        If Me.printZeiTelKbn Then
            ' An empty accountant phone writes none of the Z-TEL parts.
            If Not Me.shzKomonsakiInfoRow.KanyoZeirishiTel.Equals(String.Empty) Then

                Dim shzTel As String()
                ' This follows the same hyphen rule as the filer's phone: missing parts are
                ' left blank.
                shzTel = Split(Me.shzKomonsakiInfoRow.KanyoZeirishiTel, "-")
                report.Text("Z-TEL1", shzTel(0))
                If shzTel.Length > 1 Then report.Text("Z-TEL2", shzTel(1))
                If shzTel.Length > 2 Then report.Text("Z-TEL3", shzTel(2))
            End If
        End If


        '税理士法第30条,第33条の2規定による書面
        report.Visible("CIRCLE-ZEIRI-30", Me.shzKomonsakiInfoRow.Zeirishiho30Jo)
        report.Visible("CIRCLE-ZEIRI-33-2", Me.shzKomonsakiInfoRow.Zeirishiho33Jo2)

        '欄外下段
        If Me.printRanKbn Then
            report.Text("R-SHITA-S1", row.RangaiLower1)
            report.Text("R-SHITA-S2", row.RangaiLower2)
        End If

        'ASPのみ向けのEtaxがor一般印刷は画面を使用
        If ReportCommonInfo.Instance.Etax = True Then
            '頁コード編集
            If row.ShinkokushoKbn.Equals("2") OrElse row.ShinkokushoKbn.Equals("4") OrElse Decimal.Compare(0D, row.IppanKingaku26) <= 0 Then
                ' The condition matches the bank block above. "0" is written when bank details
                ' were hidden and "1" when they were printed, so the two tests must stay the same.
                report.Text("DEN-ACCOUNT-OUT-KBN", "0")
            Else
                report.Text("DEN-ACCOUNT-OUT-KBN", "1")
            End If
        End If

        ' The local datasets are disposed only after the last read from row and the contact table.
        If Not dtShzKomKeiriTantosha Is Nothing Then dtShzKomKeiriTantosha.Dispose()
        dtShzKomKeiriTantosha = Nothing

        If Not dt Is Nothing Then dt.Dispose()
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Each call fetches the settings for the single key "Shz8PerShinI", even when printKbn is
    ''' False and no flag is changed.
    ''' </summary>
    Private Sub SetPrintUmu(ByVal info As OutputInfoItem, ByVal printKbn As Boolean)
        Dim lst As New ArrayList
        lst.Add("Shz8PerShinI")
        Dim result As PrintItemSettingResultData = New FwkPrintItemSettingLogicGW().GetPrintItemSetting(Me.UserContext, lst)

        If printKbn Then
            Dim zenkaku As Boolean = False
            ' zenkaku is True only for ShKohoYou and TourokuYou, and is passed unchanged to every
            ' PrintUmu lookup.
            If info.ReportSyurui = ReportSyurui.ShKohoYou OrElse info.ReportSyurui = ReportSyurui.TourokuYou Then
                zenkaku = True
            End If
            ' Report kinds outside these four leave every flag as it was.
            If info.ReportSyurui = ReportSyurui.ShKohoYou OrElse info.ReportSyurui = ReportSyurui.TourokuYou OrElse info.ReportSyurui = ReportSyurui.Syomen OrElse info.ReportSyurui = ReportSyurui.Check Then
                ' When PrintSyurui is Syuturyoku, only the last four flags are read from the
                ' settings and the first eight keep their current values.
                If ReportCommonInfo.Instance.PrintSyurui <> PrintSyurui.Syuturyoku Then
                    Me.printCyuKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "CyuKbn", zenkaku) '①:中間
                    Me.printKazKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "KazKbn", zenkaku) '②:課税機関
                    Me.printRanKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "RanKbn", zenkaku) ' 該当無し:欄外
                    Me.printSeiKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "SeiKbn", zenkaku) '②:整理CD/品川CD
                    Me.printShinKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "SinKbn", zenkaku) '②:申請区分
                    Me.printWariKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "WariKbn", zenkaku) '①:割合計算課税標準額等
                    Me.printShokanKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "ShokanKbn", zenkaku) '②:書面
                    Me.printYohiKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "Yohikbn", zenkaku) '②:予備
                End If
                Me.printShimeiKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "SimeiKbn", zenkaku) '該当無し:氏名等
                Me.printKeiriKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "KeiriKbn", zenkaku) '②:経理担当者名
                Me.printZeiKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "ZeiKbn", zenkaku) '②:顧問先税理士名
                Me.printZeiTelKbn = result.PrintUmu("Shz8PerShinkokushoIppanOutputEdit", "ZeiTelKbn", zenkaku) '②:顧問先税理士名
            End If
        End If
    End Sub

End Class
