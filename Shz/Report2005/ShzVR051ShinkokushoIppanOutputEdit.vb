''' <summary>
''' Fills one printed return form from the data in an OutputInfoItem. OutputEdit picks the form name
''' from IsHojin and the layer list from info.ReportSyurui, opens the form, applies position
''' offsets, calls SetObjectData and always closes the form in its Finally block. SetObjectData
''' merges the report table, client table and base table from info.Data and reads row 0 of each. For
''' most fields, a Kbn flag on the report row chooses between that row's own value and the client
''' row's value. Amounts go through three private helpers that differ in format pattern, width and
''' how many trailing characters they cut. Optional print settings from info.Customize can suppress
''' the accountant's name, office, phone and the representative's name.
''' </summary>
Public Class ShzVR051ShinkokushoIppanOutputEdit
    Inherits Jalnorex.Ixvorio.Framework.Report.Engine.EditBase

    ''' <summary>
    ''' Set by OutputEdit before the form is chosen. It holds the negation of HojinKojinKbn from the
    ''' first client row, so it is True when that flag is False.
    ''' </summary>
    Private Property IsHojin As Boolean = False

    Public Overrides Sub OutputEdit(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)

        Dim formName As String
        Dim layerNames As String

        Dim baseData As New Jalnorex.Ixvorio.Shz.Data2005.ShzBaseData
        baseData.Merge(info.Data.Tables("T_ShzBase"))
        ' Reads row 0 directly, so the client table must hold at least one row before OutputEdit
        ' is called.
        IsHojin = Not Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(info.Data.Tables("M_CmmKomonsakiInfo").Rows(0)("HojinKojinKbn"))

        Dim reportData As New Jalnorex.Ixvorio.Shz.Data2005.ShzVR051ShinkokushoIppanData
        reportData.Merge(info.Data.Tables(reportData.T_ShzVR051ShinkokushoIppan.TableName))
        Dim row = reportData.T_ShzVR051ShinkokushoIppan(0)

        'フォーム名、レイヤー制御
        formName = String.Empty
        layerNames = String.Empty

        ' Layers depend on the form. A ReportSyurui outside the listed kinds leaves layerNames
        ' empty, and LayerSet then receives "". The non-IsHojin branch does not test AOIROZE, so
        ' that kind also gets an empty list there.
        If IsHojin Then
            formName = "CorShzVR051ShinkokushoIpnHojin"
            If info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.AOIROZE OrElse info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.AOIROKURO Then
                layerNames = "A,MNB,B"
            ElseIf info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.KAI_Zeimusho Then
                layerNames = "A,B,I"
            ElseIf info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.KAI_Nozeichi Then
                layerNames = "A,B,H,I"
            End If
        Else
            formName = "CorShzVR051ShinkokushoIpnKojin"
            If info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.AOIROKURO Then
                layerNames = "A,MNB,B"
            ElseIf info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.KAI_Zeimusho Then
                layerNames = "A,B,I"
            ElseIf info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.KAI_Nozeichi Then
                layerNames = "A,B,H,I"
            End If
        End If

        ' FormOpen must come before LayerSet, the offsets and any Text call. The Finally block
        ' closes the form even if filling throws.
        Try
            report.FormOpen(formName, False)
            report.LayerSet(layerNames)

            Me.PositionSetting(report, info)   ' 文字位置の微調整（オフセット値の設定）

            SetObjectData(report, info)

        Finally
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes every field of the open form. Each field name passed to report.Text has to exist on
    ''' the form that OutputEdit selected.
    ''' </summary>
    Private Sub SetObjectData(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)

        Dim komonsakiInfo As New Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData
        komonsakiInfo.Merge(info.Data.Tables(komonsakiInfo.M_CmmKomonsakiInfo.TableName))
        Dim komonsakiRow = komonsakiInfo.M_CmmKomonsakiInfo(0)

        Dim baseData As New Jalnorex.Ixvorio.Shz.Data2005.ShzBaseData
        baseData.Merge(info.Data.Tables(baseData.T_ShzBase.TableName))
        Dim baseRow = baseData.T_ShzBase(0)

        Dim seigyoDic As Dictionary(Of String, Boolean)

        Dim reportData As New Jalnorex.Ixvorio.Shz.Data2005.ShzVR051ShinkokushoIppanData
        reportData.Merge(info.Data.Tables(reportData.T_ShzVR051ShinkokushoIppan.TableName))
        Dim row = reportData.T_ShzVR051ShinkokushoIppan(0)

        Dim customize = CType(info.Customize, Jalnorex.Ixvorio.Shz.Data2005.ShzReportDataHolderData)

        Dim moneyStr As String
        Dim zeirishiInfo As Jalnorex.Ixvorio.Shz.Data2005.ShzZeirishiShomeiData
        Dim formName As String
        Dim SetKbn As Boolean
        Dim gengo As String


        ' All four switches default to True, so the accountant and representative fields print
        ' unless the settings lookup below returns False for them.
        seigyoDic = New Dictionary(Of String, Boolean)
        seigyoDic.Add("ZeiKbn", True)
        seigyoDic.Add("SimeiKbn", True)
        seigyoDic.Add("ZeiTelKbn", True)
        seigyoDic.Add("ZeiJimushoNameKbn", True)

        ' The stored settings are used only when a customize holder exists, PrintKbn is set and
        ' the report kind is one of the four listed. The returned dictionary replaces the
        ' defaults, so it must contain all four keys or the later Item lookups throw.
        If Not customize Is Nothing AndAlso customize.PrintKbn Then
            If info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.AOIROKURO _
                OrElse info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.AOIROZE _
                OrElse info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.KAI_Zeimusho _
                OrElse info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.KAI_Nozeichi Then
                ' SetKbn is True only for the two AOIRO kinds and False for the two KAI kinds.
                SetKbn = (info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.AOIROKURO _
                    OrElse info.ReportSyurui = Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.AOIROZE)
                ' The settings are keyed by this class's own type name.
                formName = Me.GetType.Name
                seigyoDic = ShzReportCommon.GetPrintItemSettings(UserContext _
                    , "ShzVR051ShinI", formName, seigyoDic.Keys.ToArray, SetKbn)
            End If
        End If

        '点線制御
        report.Text("R-UE-S1", row.RangaiUpper1)
        report.Text("R-UE-S2", row.RangaiUpper2)

        '作成日
        If Not customize Is Nothing AndAlso Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(customize.TeishutsuEra) <> "" Then
            report.Text("GG", customize.TeishutsuEra)
        Else
            ' Used when no customize holder exists or its era is blank: the era is taken from
            ' today's date.
            Dim ci = (New Jalnorex.Ixvorio.Framework.Library.DateUtil).ToJapaneseEra(DateTime.Now())
            gengo = ci.Era
            report.Text("GG", gengo)
        End If
        ' Year, month and day print only with a customize holder. RSet pads on the left to two
        ' characters, so month "4" becomes " 4".
        If Not customize Is Nothing Then
            report.Text("YY", customize.TeishutsuYear)
            report.Text("MM", RSet(customize.TeishutsuMonth, 2))
            report.Text("DD", RSet(customize.TeishutsuDay, 2))
        End If

        '税務署名
        report.Text("ZEIMU", If(row.ZeimuShochoNameKbn, row.ZeimuShochoName, komonsakiRow.TeishutsusakiZeimushoName))

        '納税地の郵便番号(全角)
        Dim zipCode As String = String.Empty
        ' The source is chosen in this order: the row's own zip when its flag is set; the client
        ' zip when HojinKojinKbn is False; the representative zip when NozeichiAddressInyoMotoKbn
        ' is "0"; otherwise the client zip. The furigana and address blocks below use the same
        ' order.
        If row.NozeichiYubinKbn Then
            zipCode = row.NozeichiYubin
        ElseIf Not komonsakiRow.HojinKojinKbn Then
            zipCode = komonsakiRow.ZipCode
        ElseIf row.NozeichiAddressInyoMotoKbn.Equals("0") Then
            zipCode = komonsakiRow.DaihyoshaZipCode
        Else
            zipCode = komonsakiRow.ZipCode
        End If

        ' The second part is printed only when the code contains a hyphen.
        ' Only half-width spaces count as blank here.
        If Not String.IsNullOrEmpty(zipCode.Replace(" ", "")) Then
            Dim zip = zipCode.Split("-"c)
            report.Text("YUBIN1", zip(0))
            ' With two or more hyphens, everything after the second part is dropped. For example,
            ' "123-4567-8" prints "123" and "4567".
            If zip.Length > 1 Then report.Text("YUBIN2", zip(1))
        End If

        '納税地のふりがな
        Dim NozeichiFurigana As String = String.Empty
        If row.NozeichiAddressFuriganaKbn Then
            NozeichiFurigana = row.NozeichiAddressFurigana1 + row.NozeichiAddressFurigana2
        ElseIf Not komonsakiRow.HojinKojinKbn Then
            NozeichiFurigana = komonsakiRow.AddressFurigana1 + komonsakiRow.AddressFurigana2
        ElseIf row.NozeichiAddressInyoMotoKbn.Equals("0") Then
            NozeichiFurigana = komonsakiRow.DaihyoshaAddressFurigana1 + komonsakiRow.DaihyoshaAddressFurigana2
        Else
            NozeichiFurigana = komonsakiRow.AddressFurigana1 + komonsakiRow.AddressFurigana2
        End If
        report.Text("NOUZEIFURIGANA", NozeichiFurigana)

        '納税地１・２
        Dim address1 As String = String.Empty
        Dim address2 As String = String.Empty

        If row.NozeichiAddressKbn Then
            address1 = row.NozeichiAddress1
            address2 = row.NozeichiAddress2
        ElseIf Not komonsakiRow.HojinKojinKbn Then
            address1 = komonsakiRow.Address1
            address2 = komonsakiRow.Address2
        ElseIf row.NozeichiAddressInyoMotoKbn.Equals("0") Then
            address1 = komonsakiRow.DaihyoshaAddress1
            address2 = komonsakiRow.DaihyoshaAddress2
        Else
            address1 = komonsakiRow.Address1
            address2 = komonsakiRow.Address2
        End If
        report.Text("NOUZEI-1", address1)
        report.Text("NOUZEI-2", address2)

        '納税地の電話番号
        Dim tel As String = String.Empty
        ' Unlike the zip and address blocks, the last branch has no default. If
        ' NozeichiAddressInyoMotoKbn is neither "0" nor "1", tel stays empty and no phone parts
        ' print.
        If row.NozeichiTelKbn Then
            tel = row.NozeichiTel
        ElseIf Not komonsakiRow.HojinKojinKbn Then
            tel = komonsakiRow.Tel1
        Else
            If "0".Equals(row.NozeichiAddressInyoMotoKbn) Then
                tel = komonsakiRow.DaihyoshaTel
            ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then
                tel = komonsakiRow.Tel1
            End If
        End If
        ' Only the parts present in a non-empty number are printed.
        If Not String.IsNullOrEmpty(tel) Then
            ' For example, "03-1234-5678" gives "03", "1234" and "5678". A fourth hyphenated part
            ' would be ignored.
            Dim telArray() As String = tel.Split("-"c)
            report.Text("TEL-1", telArray(0))
            If telArray.Length > 1 Then report.Text("TEL-2", telArray(1))
            If telArray.Length > 2 Then report.Text("TEL-3", telArray(2))
        End If

        '屋号／雅号・改名・フリガナ
        Dim yagoFurigana As String = String.Empty
        ' When HojinKojinKbn is False, the client's name furigana fills this field; when it is
        ' True, the client's Yago furigana does. The Yago block below follows the same split.
        If row.YagoFuriganaKbn Then
            yagoFurigana = row.YagoFurigana
        ElseIf Not komonsakiRow.HojinKojinKbn Then
            yagoFurigana = komonsakiRow.KomonsakiNameFurigana
        Else
            yagoFurigana = komonsakiRow.YagoFurigana
        End If
        report.Text("YAGO-1", yagoFurigana)

        '屋号／雅号・改名
        Dim yago As String = String.Empty
        If row.YagoKbn Then
            yago = row.Yago
        ElseIf Not komonsakiRow.HojinKojinKbn Then
            yago = komonsakiRow.KomonsakiName
        Else
            yago = komonsakiRow.Yago
        End If
        report.Text("YAGO-2", yago)

        '個人番号
        If Not customize Is Nothing Then
            ' The number prints only when a customize holder exists.
            report.Text("HojinKojinNumber", customize.MyNumber)
        End If

        '代表者氏名フリガナ
        Dim daihyoshaFurigana As String = String.Empty
        ' The furigana always prints, but the name below depends on the SimeiKbn switch.
        If row.DaihyoshaFuriganaKbn Then
            daihyoshaFurigana = row.DaihyoshaFurigana
        Else
            daihyoshaFurigana = komonsakiRow.DaihyoshaNameFurigana
        End If
        report.Text("DAIHYO-FURI", daihyoshaFurigana)

        '代表者氏名
        If seigyoDic.Item("SimeiKbn") Then
            Dim daihyosha As String = String.Empty
            If row.DaihyoshaNameKbn Then
                daihyosha = row.DaihyoshaName
            Else
                daihyosha = komonsakiRow.DaihyoshaName
            End If
            report.Text("DAIHYO", daihyosha)
        End If

        ' "1" needs both HojinKojinKbn and FurikaeKeizokuKbn to be True. Every other combination
        ' writes "2".
        If komonsakiRow.HojinKojinKbn AndAlso row.FurikaeKeizokuKbn Then
            report.Text("Furikae", "1")
        Else
            report.Text("Furikae", "2")
        End If

        '課税期間
        ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-" _
            , row.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
        ' Each call receives the period bound from the row plus the client's fiscal-year bound as
        ' its second value.
        ShzReportCommon.SetReportDateText(report, "KIKAN-IT-" _
            , row.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)

        '申告書の種類
        Dim Shinkokushokbn As String = Jalnorex.Ixvorio.Shz.Data2005.ShzCommon.ShinkokushoKbn.GetName(row.ShinkokushoKbn)
        If Not String.IsNullOrEmpty(Shinkokushokbn) Then
            report.Text("KBN", Shinkokushokbn)
        End If
        report.Text("SINKOKUKBN", row.ShinkokushoKbn)

        '確定申告中間申告
        If row.ShinkokushoKbn = "2" OrElse row.ShinkokushoKbn = "4" Then
            ' The interim period prints only for codes "2" and "4". Its companion bounds are the
            ' taxable period when the From date is a valid date, otherwise the client's fiscal
            ' year. Only the From value is tested; the To value is taken along with it.
            Dim FromJigyoNendo As Object
            Dim ToJigyoNendo As Object
            If IsDate(row.NFromKazeiKikan) Then
                FromJigyoNendo = row.NFromKazeiKikan
                ToJigyoNendo = row.NToKazeiKikan
            Else
                FromJigyoNendo = UserContext.Komonsaki.FromJigyoNendo
                ToJigyoNendo = UserContext.Komonsaki.ToJigyoNendo
            End If
            '課税期間
            ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-" _
                , row.NFromChukanShinkokuKikan, FromJigyoNendo)
            ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-" _
                , row.NToChukanShinkokuKikan, ToJigyoNendo)
        End If

        ' Item 1 uses its own pattern ending in "000". The last three characters of the formatted
        ' text are then cut off before printing.
        moneyStr = Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(row.IppanKingaku1, "##,###,###,###,000", 19, False)
        moneyStr = moneyStr.Substring(0, moneyStr.Length - 3)
        report.Text("SIN-1", moneyStr)

        ' These items print at full width with the plain pattern. Each column is read by name
        ' through the untyped DataRow and passed through NDec, so "IppanKingaku{n}" must exist for
        ' every listed n.
        For Each Shinkokubango As Integer In {2, 3, 4, 5, 6, 7, 8, 13, 15, 16, 17, 19, 24, 26}
            SetReportMoneyText(report,
                String.Format("SIN-{0}", Shinkokubango),
                Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(CType(row, DataRow)(String.Format("IppanKingaku{0}", Shinkokubango))))
        Next

        ' These items go through the helper that cuts the last two characters, so their low-order
        ' digits are not printed.
        For Each Shinkokubango As Integer In {9, 10, 11, 12, 14, 18, 20, 21, 22, 23, 25}
            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report,
                String.Format("SIN-{0}", Shinkokubango),
                Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(CType(row, DataRow)(String.Format("IppanKingaku{0}", Shinkokubango))))
        Next

        ' Each method pair writes "1" when valid or "2" when invalid. If neither flag is set the
        ' field stays blank, and if both are set the valid flag wins.
        If row.KappuKijunYuko Then
            report.Text("KATU", "1")
        ElseIf row.KappuKijunMuko Then
            report.Text("KATU", "2")
        End If
        If row.NobebaraiKijunYuko Then
            report.Text("EN", "1")
        ElseIf row.NobebaraiKijunMuko Then
            report.Text("EN", "2")
        End If
        If row.KojiShinkoKijunYuko Then
            report.Text("KOJI", "1")
        ElseIf row.KojiShinkoKijunMuko Then
            report.Text("KOJI", "2")
        End If
        If row.GenkinShugiYuko Then
            report.Text("GENKIN", "1")
        ElseIf row.GenkinShugiMuko Then
            report.Text("GENKIN", "2")
        End If
        If row.TokureiYuko Then
            report.Text("KISOK", "1")
        ElseIf row.TokureiMuko Then
            report.Text("KISOK", "2")
        End If
        ' With NiwaritokureiKbn set, "8" overrides whatever KoujoZeigakuCalc holds.
        If row.NiwaritokureiKbn Then
            report.Text("KOJYO", "8")
        Else
            report.Text("KOJYO", row.KoujoZeigakuCalc)
        End If

        '記載した期間につきその課税売上となる金額
        SetReportMoneyTextUnit1000Yen(report, "URIAGE-KIN", row.KijunkikanKazeiuriage)

        '＝＝＝口座振込依頼＝＝＝
        If komonsakiRow.HojinKojinKbn AndAlso row.KozaDoiKbn Then
            '口座振込依頼のチェックがON
        Else
            ' Bank details print only when the transfer-consent case above does not apply, the
            ' return code is "1" or "3", and item 26 is negative. For example, code "1" with -5000
            ' prints them, while code "1" with 0 does not.
            If New String() {"1", "3"}.Contains(row.ShinkokushoKbn) _
                AndAlso row.IppanKingaku26 < 0 Then

                '金融機関等の名称
                report.Text("GINKOU-P", row.BankName)

                ' Code "0" leaves the bank-type mark blank.
                If Not row.BankKbn = "0" Then
                    '銀行、金庫、組合
                    report.Text("GINKOU", row.BankKbn)
                End If

                '本店・支店名等
                report.Text("HONTEN", row.ShitenName)
                ' Codes "0" and "6" leave the branch-type mark blank, while the branch name above
                ' still prints.
                If Not row.ShitenKbn = "0" _
                AndAlso Not row.ShitenKbn = "6" Then

                    report.Text("HONTENKBN", row.ShitenKbn)
                End If
                '預金の種類
                report.Text("YOKINKBN", Jalnorex.Ixvorio.Shz.Data2005.ShzCommon.YokinKbn.GetName(row.YokinName))

                '口座番号
                report.Text("KOUZA", row.KozaBango)

                '郵貯振替口座の記号番号／左
                report.Text("YUBIN-KIGO1", row.YokinNo1)

                '郵貯振替口座の記号番号／右
                report.Text("YUBIN-KIGO2", row.YokinNo2)

                '郵便局等名
                report.Text("YUBIN-MEI", row.YubinkyokuName)
            End If
        End If

        ' "1" when HojinKojinKbn and consent are both set, "2" when only HojinKojinKbn is set, and
        ' an empty string otherwise.
        If komonsakiRow.HojinKojinKbn AndAlso row.KozaDoiKbn Then
            report.Text("Kokin", "1")
        ElseIf komonsakiRow.HojinKojinKbn Then
            report.Text("Kokin", "2")
        Else
            report.Text("Kokin", "")
        End If

        '税理士署名
        zeirishiInfo = New Jalnorex.Ixvorio.Shz.Data2005.ShzZeirishiShomeiData()
        ' The helper's result replaces the empty instance created just above. It uses the client
        ' and base datasets, which is why the base table is merged in this method.
        zeirishiInfo = Jalnorex.Ixvorio.Shz.UI2005.ShzUICommon.GetZeirishiShomeiData(Me.UserContext, komonsakiInfo, baseData)

        ''事務所名
        If seigyoDic.Item("ZeiJimushoNameKbn") Then
            report.Text("ZH-ZeirishiJimusho", zeirishiInfo.JimushoName)
        End If

        ''税理士名
        If seigyoDic.Item("ZeiKbn") Then
            ' The name's position depends on the office name. In VB a Nothing string compares
            ' equal to "", so a missing office name also routes the name to ZEIRISHI-MEI.
            If zeirishiInfo.JimushoName = "" Then
                report.Text("ZEIRISHI-MEI", zeirishiInfo.ZeirishiName)
            Else
                report.Text("ZH-Zeirishimei", zeirishiInfo.ZeirishiName)
            End If
        End If

        ''電話番号
        If seigyoDic.Item("ZeiTelKbn") Then
            ' As with the client phone, only the parts present in a non-empty number are printed.
            If Not String.IsNullOrEmpty(zeirishiInfo.ZeirishiTel) Then
                Dim telNumber = zeirishiInfo.ZeirishiTel.Split("-"c)
                report.Text("Z-TEL1", telNumber(0))
                If telNumber.Length > 1 Then report.Text("Z-TEL2", telNumber(1))
                If telNumber.Length > 2 Then report.Text("Z-TEL3", telNumber(2))
            End If
        End If

        ''税理士法第３０条の書面提出有
        If row.Zeirishiho30JoKbn Then
            ' The row's flag decides whether the row or the client master supplies the answer.
            ' Either way the field gets "1" for yes or "2" for no.
            If row.Zeirishiho30Jo Then
                report.Text("ZEIRI-30", "1")
            Else
                report.Text("ZEIRI-30", "2")
            End If
        Else
            If komonsakiRow.Zeirishiho30Jo Then
                report.Text("ZEIRI-30", "1")
            Else
                report.Text("ZEIRI-30", "2")
            End If
        End If

        ''税理士法第３３条の書面提出有１
        If row.Zeirishiho33Jo2Kbn Then
            ' Same pattern as the previous block: the row's flag selects the source, and the value
            ' maps to "1" or "2".
            If row.Zeirishiho33Jo2 Then
                report.Text("ZEIRI-33-2", "1")
            Else
                report.Text("ZEIRI-33-2", "2")
            End If
        Else
            If komonsakiRow.Zeirishiho33Jo2 Then
                report.Text("ZEIRI-33-2", "1")
            Else
                report.Text("ZEIRI-33-2", "2")
            End If
        End If

        ''点線制御
        report.Text("R-SHITA-S1", row.RangaiLower1)
        report.Text("R-SHITA-S2", row.RangaiLower2)

        ' Printed only for e-Tax output. The value is "1" only when the code is not "2" or "4" and
        ' item 26 is negative; code "1" with item 26 equal to 0 gives "0".
        If Jalnorex.Ixvorio.Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
            Dim moneyIn = "1"
            If New String() {"2", "4"}.Contains(row.ShinkokushoKbn) _
                OrElse 0 <= row.IppanKingaku26 Then
                moneyIn = "0"
            End If
            report.Text("DEN-ACCOUNT-OUT-KBN", moneyIn)
        End If

        ' The check mark needs both the e-Tax setting and TsuchiKiboKbn.
        If Jalnorex.Ixvorio.Framework.Report.Engine.ReportCommonInfo.Instance.Etax AndAlso row.TsuchiKiboKbn Then
            report.Text("KanpukinKbn", "レ")
        End If

        ' The local datasets are released here, at the end of a normal run. An exception thrown
        ' earlier in this method skips these lines.
        customize = Nothing
        row = Nothing
        reportData.Dispose()
        komonsakiRow = Nothing
        komonsakiInfo.Dispose()
        baseRow = Nothing
        baseData.Dispose()
    End Sub

    ''' <summary>
    ''' Formats the amount at width 19 with a pattern ending in "#00", then removes the last two
    ''' characters of the result before writing it to the field.
    ''' </summary>
    Private Sub SetReportMoneyTextUnit100YenWithoutKetaKugiri(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        Dim moneyStr As String
        moneyStr = Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(moneyValue, "##,###,###,###,#00", 19, False)
        moneyStr = moneyStr.Substring(0, moneyStr.Length - 2)
        report.Text(targetObjectName, moneyStr)
    End Sub

    ''' <summary>
    ''' 「１０００円単位の帳票」に金額を設定する。
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    Private Sub SetReportMoneyTextUnit1000Yen(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' Formats at width 14 with no trailing cut, unlike the other two helpers.
        Dim moneyStr As String
        moneyStr = Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(moneyValue, "##,###,###,###", 14, False)
        report.Text(targetObjectName, moneyStr)
    End Sub

    ''' <summary>
    ''' 基本の帳票に金額を設定する。
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    Private Sub SetReportMoneyText(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' Writes the amount at width 19 with the grouped pattern and no trimming; the formatted
        ' string goes to the field unchanged.
        report.Text(targetObjectName, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(moneyValue, "##,###,###,###,###", 19, False))
    End Sub

End Class
