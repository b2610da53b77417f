' Fills the general-purpose consumption tax return form through the report engine. OutputEdit
' derives a corporate flag from the client record and picks the form name and layer list from the
' print type and the report kind. It then opens the form, applies layers and positioning, hands
' the data writing to SetObjectData, and closes the form in a Finally block. SetObjectData copies
' three tables from the output data into typed datasets, reads the first row of each, and works
' out which optional items may print. It then writes texts and circle visibility to named form
' objects. Three private helpers turn amounts into right-aligned strings of fixed width, with or
' without thousands separators.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI2005

''' <summary>
'''  消費税 確定申告書 一般用
''' </summary>
Public Class ShzV272ShinkokushoIppanOutputEdit
    Inherits EditBase

#Region " プライベートメソッド "
    '20090422 ----ここから
    Private _IsHojin As Boolean = False
    ''' <summary>
    ''' Set once per OutputEdit call as the negation of the client's HojinKojinKbn, so True here
    ''' means HojinKojinKbn is False. It only chooses the Hojin or Kojin form and layer variants;
    ''' SetObjectData reads HojinKojinKbn directly instead.
    ''' </summary>
    Private Property IsHojin() As Boolean
        Get
            Return _IsHojin
        End Get
        Set(ByVal value As Boolean)
            _IsHojin = value
        End Set
    End Property
    '20090422 ----ここまで


    ''' <summary>
    '''  帳票オブジェクトへのテキスト設定
    ''' </summary>
    ''' <param name="report">帳票エンジンオブジェクト</param>
    ''' <param name="info">帳票出力時の情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        '情報が存在する場合のみ設定（FRB定義の順に設定）
        '20090422 ----ここから
        Me.IsHojin = Not NullReplace.NBool(info.Data.Tables("M_CmmKomonsakiInfo").Rows(0).Item("HojinKojinKbn"))
        '20090422 ----ここまで

        'ページ構成情報（コスモシステムの帳票集計．帳票通番）の設定
        Dim formName As String = String.Empty
        ' Both strings start empty and keep that value when no branch below matches. That happens
        ' when the print type is neither frame PDF, e-Tax nor direct PDF, or when the report kind
        ' has no case (for example Kozoubun on the Kojin form). The empty values are then passed
        ' to FormOpen and LayerSet as they are.
        Dim layerSettingStr As String = String.Empty

        ' OrElse makes e-Tax output take the frame-PDF branch whatever PrintSyurui holds, so the
        ' e-Tax case never reaches the direct-PDF branch.
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.FramePrintAreaData OrElse ReportCommonInfo.Instance.Etax Then      '外枠ＰＤＦの場合

            ' Only the corporate form has a Kozoubun case. Color changes the layers only for
            ' Honbun, swapping AM for AC and selecting colour-specific layers.
            If Me.IsHojin Then
                formName = "CorShzV272ShinkokushoIppanHojin"
                If info.ReportSyurui = ReportSyurui.Kozoubun Then
                    layerSettingStr = "A,MNB,AM,B,E,L"
                ElseIf info.ReportSyurui = ReportSyurui.Kansatsu Then
                    layerSettingStr = "A,AM,B,E,I,L"
                ElseIf info.ReportSyurui = ReportSyurui.Pob Then
                    layerSettingStr = "A,AM,B,E,H,I,L"
                ElseIf info.ReportSyurui = ReportSyurui.Honbun Then
                    If ReportCommonInfo.Instance.Color Then
                        layerSettingStr = "A,MNB,AC,B,F,K,M"
                    Else
                        layerSettingStr = "A,MNB,AM,B,J,M"
                    End If
                End If
            Else
                ' The individual form lists Honbun first but handles only Honbun, Kansatsu and
                ' Pob. Any other report kind leaves the layer string empty.
                formName = "CorShzV272ShinkokushoIppanKojin"
                If info.ReportSyurui = ReportSyurui.Honbun Then
                    If ReportCommonInfo.Instance.Color Then
                        layerSettingStr = "A,MNB,AC,B,F,K,M"
                    Else
                        layerSettingStr = "A,MNB,AM,B,J,M"
                    End If
                ElseIf info.ReportSyurui = ReportSyurui.Kansatsu Then
                    layerSettingStr = "A,AM,B,E,I,L"
                ElseIf info.ReportSyurui = ReportSyurui.Pob Then
                    layerSettingStr = "A,AM,B,E,H,I,L"
                End If
            End If

        ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.DirectPDFMakeData Then       'ダイレクトＰＤＦの場合

            ' Direct PDF uses separate Direct form variants, and the layer list does not depend on
            ' the corporate flag.
            If Me.IsHojin Then
                formName = "CorShzV272ShinkokushoIppanHojinDirect"
            Else
                formName = "CorShzV272ShinkokushoIppanKojinDirect"
            End If
            ' Kansatsu gets only layer A, and every other report kind, Honbun included, gets A and
            ' MNB.
            If info.ReportSyurui = ReportSyurui.Kansatsu Then
                layerSettingStr = "A"
            Else
                layerSettingStr = "A,MNB"
            End If

        End If

        ' The form must be open before layers, positions and data are applied. The Finally makes
        ' FormClose run even when FormOpen, positioning or SetObjectData throws, so the engine is
        ' not left with an open form.
        Try
            '帳票オープン処理
            report.FormOpen(formName, False)

            'レイヤ設定
            report.LayerSet(layerSettingStr)

            '医療法人対応 
            '----ここから
            'ポジション設定
            MyBase.PositionSetting(report, info)
            '----ここまで

            '帳票オブジェクトへのデータ設定
            SetObjectData(report, info)
        Finally
            'フォームクローズ
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    '''  帳票オブジェクトへのデータ設定
    ''' </summary>
    ''' <param name="report">帳票エンジンオブジェクト</param>
    ''' <param name="info">帳票出力時の情報</param>
    ''' <remarks></remarks>
    Private Sub SetObjectData(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        '単一行取得
        Dim shzKomonsakiInfoData As New Shz.Data2005.ShzKomonsakiInfoData
        ' Merge copies the named table into a typed dataset so its rows can be read with typed
        ' members. Indexing row 0 requires the table to hold at least one row, and only the first
        ' row is used; the same applies to the two tables below.
        shzKomonsakiInfoData.Merge(info.Data.Tables(shzKomonsakiInfoData.M_CmmKomonsakiInfo.TableName))
        Dim mCmmKomonsaki As Shz.Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow _
         = shzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

        Dim shzBaseData As New Shz.Data2005.ShzBaseData
        shzBaseData.Merge(info.Data.Tables(shzBaseData.T_ShzBase.TableName))
        ' The base row is read only for the specified taxable purchase circle. The whole base
        ' dataset is also passed to GetZeirishiShomeiData further down.
        Dim tShzBase As Shz.Data2005.ShzBaseData.T_ShzBaseRow = shzBaseData.T_ShzBase(0)

        Dim shzV272ShinkokushoIppanData As New Shz.Data2005.ShzV272ShinkokushoIppanData
        shzV272ShinkokushoIppanData.Merge(info.Data.Tables(shzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan.TableName))
        Dim tData As Shz.Data2005.ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = shzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan(0)

        '2015.10.28 カスタマイズデータ内包対応（会計・申告） START
        '2016.01.21 外枠カスタマイズ対応 START
        Dim customizeContainsData As ShzReportDataHolderData = DirectCast(info.Customize, ShzReportDataHolderData)
        '2016.01.21 外枠カスタマイズ対応 END
        '2015.10.28 カスタマイズデータ内包対応（会計・申告） END

        Dim commonPrintItemNames As New Dictionary(Of String, Boolean)
        ' Every key starts True, so when no print-item settings are fetched every optional item
        ' prints. Each key is read later with .Item, so a key missing from a replacement
        ' dictionary would throw.
        commonPrintItemNames.Add("CyuKbn", True)    '中間申告
        commonPrintItemNames.Add("KazKbn", True)    '課税期間
        commonPrintItemNames.Add("RanKbn", True)    '欄外記入
        commonPrintItemNames.Add("SeiKbn", True)    '整理番号
        commonPrintItemNames.Add("SinKbn", True)    '申告区分
        commonPrintItemNames.Add("WariKbn", True)   '割賦基準等の適用
        commonPrintItemNames.Add("ZeiKbn", True)    '税理士
        commonPrintItemNames.Add("ShokanKbn", True) '署数
        commonPrintItemNames.Add("Yohikbn", True)   '予備
        commonPrintItemNames.Add("SimeiKbn", True)  '申告人
        commonPrintItemNames.Add("ZeiTelKbn", True) '税理士電話
        commonPrintItemNames.Add("ZeiJimushoNameKbn", True) '税理士事務所

        ' This is the same dictionary object, not a copy. It is replaced only when the settings
        ' service is called below.
        Dim commonPrintItemFlags As Dictionary(Of String, Boolean) = commonPrintItemNames

        '20170731 税理士法２条書面対応 START
        ' 20160808 印字項目設定サービスの利用（フラグのみ対応） START
        If Not customizeContainsData Is Nothing AndAlso customizeContainsData.PrintKbn Then
            ' Settings are fetched only when customize data exists, asks for it through PrintKbn,
            ' and the report kind is one of these four. All other cases keep the all-True
            ' defaults.
            If info.ReportSyurui = ReportSyurui.Honbun OrElse info.ReportSyurui = ReportSyurui.Kozoubun OrElse info.ReportSyurui = ReportSyurui.Kansatsu OrElse info.ReportSyurui = ReportSyurui.Pob Then
                ' Honbun and Kozoubun count as frame printing for the settings lookup; Kansatsu
                ' and Pob do not.
                Dim isFramePrint As Boolean = (info.ReportSyurui = ReportSyurui.Honbun OrElse info.ReportSyurui = ReportSyurui.Kozoubun)
                Dim typeName As String = Me.GetType.Name
                Dim isDirectPdf As Boolean = (ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.DirectPDFMakeData)

                ' All twelve keys are passed to the service, and the dictionary it returns
                ' replaces the defaults for the rest of the method.
                commonPrintItemFlags = ShzReportCommon.GetPrintItemSettings(Me.UserContext, "ShzV272ShinI", typeName, commonPrintItemFlags.Keys.ToArray, isFramePrint)

                ' 2016.05.02 印字図鑑対応 START
                ' 印刷種類が手書きならば、個々に印字項目設定データを指定
                If Not isDirectPdf Then
                    ' Outside direct PDF, eight of the twelve items are forced back to True
                    ' whatever the service returned. So only SimeiKbn, ZeiKbn, ZeiTelKbn and
                    ' ZeiJimushoNameKbn can be turned off there.
                    For Each commonPrintItemKind As String In {"RanKbn", "SeiKbn", "ShokanKbn", "Yohikbn", "KazKbn", "SinKbn", "CyuKbn", "WariKbn"}
                        commonPrintItemFlags(commonPrintItemKind) = True
                    Next
                End If
                ' 2016.05.02 印字図鑑対応 END
            End If
        End If
        ' 20160808 印字項目設定サービスの利用（フラグのみ対応） END
        '20170731 税理士法２条書面対応 END

        '欄外記入の値を設定
        If commonPrintItemFlags.Item("RanKbn") Then
            ' The lower margin lines further down are controlled by the same RanKbn flag, so upper
            ' and lower margins print or hide together.
            report.Text("R-UE-S1", tData.RangaiUpper1)
            report.Text("R-UE-S2", tData.RangaiUpper2)
        End If

        '提出日（提出時代）
        '2015.06.19 提出日印字内容の変更工数対応 START
        If Not customizeContainsData Is Nothing AndAlso Not NullReplace.NStr(customizeContainsData.TeishutsuEra) = "" Then
            '2015.06.19 提出日印字内容の変更工数対応 END
            '提出日設定フォームで設定された日付を優先的に使用する
            report.Text("GG", customizeContainsData.TeishutsuEra)
        Else
            '2013/5/13 本和暦・外国元号の追加対応――ここまで――
            '本元号
            Dim jpCalendar As New Framework.Library.DateUtil()
            ' When no era was supplied, the era of today's date is printed. The year, month and
            ' day below still come only from customize data, so without it the era prints with
            ' blank date boxes.
            Dim gengouDate As Framework.Library.JapaneseEra
            gengouDate = jpCalendar.ToJapaneseEra(DateTime.Now)

            Dim gengou As String = gengouDate.Era

            report.Text("GG", gengou)
        End If

        '2016.01.21 外枠カスタマイズ対応 START
        If Not customizeContainsData Is Nothing Then
            ' RSet right-aligns the month and day in two characters padded with spaces, for
            ' example "5" becomes " 5" while "12" stays as it is.
            report.Text("YY", customizeContainsData.TeishutsuYear)
            report.Text("MM", RSet(customizeContainsData.TeishutsuMonth, 2))
            report.Text("DD", RSet(customizeContainsData.TeishutsuDay, 2))
        End If
        '2016.01.21 外枠カスタマイズ対応 END

        '所轄税務署
        '20100108 税理士用税務署設定の参照に修正 ------ここから
        report.Text("ZEIMU", If(tData.ZeimuShochoNameKbn, tData.ZeimuShochoName, mCmmKomonsaki.TeishutsusakiZeimushoName))
        '20100108 税理士用税務署設定の参照に修正 ------ここまで

        Dim NzAddress1 As String = String.Empty
        ' The address is picked in a fixed order. First comes the override on the return row when
        ' NozeichiAddressKbn is set. Next, when HojinKojinKbn is False, the client address is
        ' used. Otherwise source code "0" selects the representative's address and any other code
        ' the client address.
        Dim NzAddress2 As String = String.Empty
        '20170301 住所優先順位変更
        If tData.NozeichiAddressKbn Then
            NzAddress1 = tData.NozeichiAddress1
            NzAddress2 = tData.NozeichiAddress2
            '2017/08/07 ③　外枠印字対応　限定的個別　START
            '代表者住所
        ElseIf mCmmKomonsaki.HojinKojinKbn = False Then
            NzAddress1 = mCmmKomonsaki.Address1
            NzAddress2 = mCmmKomonsaki.Address2
        Else
            ' The source code "0" chooses the representative's address; every other value,
            ' including codes other than "1", falls to the client address.
            If tData.NozeichiAddressInyoMotoKbn.Equals("0") Then
                NzAddress1 = mCmmKomonsaki.DaihyoshaAddress1
                NzAddress2 = mCmmKomonsaki.DaihyoshaAddress2
                '納付先住所
            Else
                NzAddress1 = mCmmKomonsaki.Address1
                NzAddress2 = mCmmKomonsaki.Address2
            End If
        End If
        '2017/08/07 ③　外枠印字対応　限定的個別　END
        '納税地住所
        report.Text("NOUZEI-1", NzAddress1)
        report.Text("NOUZEI-2", NzAddress2)

        ''phoneNumber1, 2 and 3
        Dim NzPhoneNumber As String = String.Empty
        '20170301 住所優先順位変更
        If tData.NozeichiTelKbn Then
            ' The phone number follows the same order as the address, but for a client whose
            ' HojinKojinKbn is True, a source code other than "0" or "1" leaves the number empty.
            ' In that case no TEL box is written.
            NzPhoneNumber = tData.NozeichiTel
        Else
            '2017/08/07 ③　外枠印字対応　限定的個別　START
            If mCmmKomonsaki.HojinKojinKbn = False Then
                NzPhoneNumber = mCmmKomonsaki.Tel1
            ElseIf "0".Equals(tData.NozeichiAddressInyoMotoKbn) Then
                NzPhoneNumber = mCmmKomonsaki.DaihyoshaTel
            ElseIf tData.NozeichiAddressInyoMotoKbn.Equals("1") Then
                NzPhoneNumber = mCmmKomonsaki.Tel1
            End If
            '2017/08/07 ③　外枠印字対応　限定的個別　END
        End If
        If Not String.IsNullOrEmpty(NzPhoneNumber) Then
            ' The number is split at hyphens; missing parts leave their boxes blank. For
            ' example "03-1234-5678" gives "03", "1234" and "5678". Parts after the third are
            ' ignored.
            Dim telArray() As String = NzPhoneNumber.Split(New Char() {"-"c})
            ' A number with no hyphen fills only TEL-1 with the whole string.
            report.Text("TEL-1", telArray(0))
            If telArray.Length > 1 Then report.Text("TEL-2", telArray(1))
            If telArray.Length > 2 Then report.Text("TEL-3", telArray(2))
        End If

        '屋号（ふりがな）
        Dim Yagou1 As String = String.Empty
        '20170301 住所優先順位変更
        If tData.YagoFuriganaKbn Then
            ' When HojinKojinKbn is False, the trade-name furigana falls back to the client's name
            ' furigana rather than its trade-name furigana.
            Yagou1 = tData.YagoFurigana
        Else
            '2017/08/07 ③　外枠印字対応　限定的個別　START
            If mCmmKomonsaki.HojinKojinKbn = False Then
                Yagou1 = mCmmKomonsaki.KomonsakiNameFurigana
            Else
                Yagou1 = mCmmKomonsaki.YagoFurigana
            End If
            '2017/08/07 ③　外枠印字対応　限定的個別　END
        End If
        report.Text("YAGO-1", Yagou1)

        '屋号
        Dim Yagou As String = String.Empty
        '20170301 住所優先順位変更
        If tData.YagoKbn Then
            ' Uses the same fallback as the furigana: the client name when HojinKojinKbn is False,
            ' otherwise the trade name.
            Yagou = tData.Yago
        Else
            '2017/08/07 ③　外枠印字対応　限定的個別　START
            If mCmmKomonsaki.HojinKojinKbn = False Then
                Yagou = mCmmKomonsaki.KomonsakiName
            Else
                Yagou = mCmmKomonsaki.Yago
            End If
            '2017/08/07 ③　外枠印字対応　限定的個別　END
        End If
        report.Text("YAGO-2", Yagou)

        '代表者（ふりがな）
        Dim Daihyou1 As String = String.Empty
        '20170301 住所優先順位変更
        If tData.DaihyoshaFuriganaKbn Then
            ' The representative's furigana is written whatever the print-item flags say, while
            ' the representative's name below prints only under SimeiKbn.
            Daihyou1 = tData.DaihyoshaFurigana
        Else
            Daihyou1 = mCmmKomonsaki.DaihyoshaNameFurigana
        End If
        report.Text("DAIHYO-FURI", Daihyou1)

        '20180319 番号制度対応 START
        'マイナンバー
        If Not customizeContainsData Is Nothing Then
            ' The number is written only when customize data exists; otherwise the box is left
            ' untouched.
            report.Text("HojinKojinNumber", customizeContainsData.MyNumber)
        End If
        '20180319 番号制度対応 END

        '代表者（氏名）
        If commonPrintItemFlags.Item("SimeiKbn") Then
            Dim Daihyou As String = String.Empty
            '20170301 住所優先順位変更
            If tData.DaihyoshaNameKbn Then
                Daihyou = tData.DaihyoshaName
            Else
                Daihyou = mCmmKomonsaki.DaihyoshaName
            End If
            report.Text("DAIHYO", Daihyou)
        End If

        '署数
        If commonPrintItemFlags.Item("ShokanKbn") Then
            report.Text("SHOKAN", tData.Shokan)
        End If

        '予備
        If commonPrintItemFlags.Item("Yohikbn") Then
            report.Text("YOHI", tData.Yohi)
        End If

        '整理番号
        If commonPrintItemFlags.Item("SeiKbn") Then
            ' The reference number comes from the client record, not from the return row.
            report.Text("SEIRI-NO", mCmmKomonsaki.SeiriCode)
        End If

        '自期間
        Call ShzReportCommon.SetReportDateEraCircle(report, "KIKAN-ZI-", tData.NFromKazeiKikan, True)
        '至期間
        Call ShzReportCommon.SetReportDateEraCircle(report, "KIKAN-IT-", tData.NToKazeiKikan, True)

        '課税期間
        If commonPrintItemFlags.Item("KazKbn") Then
            '自期間
            Call ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", tData.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
            '至期間
            Call ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", tData.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)
        End If

        '個人　申告区分
        If commonPrintItemFlags.Item("SinKbn") Then
            ' The code is turned into a display name, and an empty name leaves the KBN box
            ' untouched.
            Dim shinkokushoKbnName As String = ShzCommon.ShinkokushoKbn.GetName(tData.ShinkokushoKbn)
            If Not String.IsNullOrEmpty(shinkokushoKbnName) Then
                report.Text("KBN", shinkokushoKbnName)
            End If
        End If

        '中間申告対象期間
        Call ShzReportCommon.SetReportDateEraCircle(report, "TYUKAN-ZI-", tData.NFromChukanShinkokuKikan, True)
        ' The era circles for the taxable and interim periods are set whatever the flags say,
        ' while their date texts depend on KazKbn and on CanChukanGengoOutput.
        Call ShzReportCommon.SetReportDateEraCircle(report, "TYUKAN-IT-", tData.NToChukanShinkokuKikan, True)

        '2024.09.09 中間申告対象期間に課税期間を表示（仕様書に無いため変更禁止） START
        If ShzReportCommon.CanChukanGengoOutput(tData.ShinkokushoKbn) Then
            ' The fourth argument of SetReportDateText receives the taxable period when its start
            ' is a date. Otherwise it receives the fiscal-year bounds from the user context, the
            ' same values used for the taxable-period text. This block ignores the CyuKbn flag.
            Dim fromAry As Object
            Dim toAry As Object
            If IsDate(tData.NFromKazeiKikan) Then
                fromAry = tData.NFromKazeiKikan
                toAry = tData.NToKazeiKikan
            Else
                fromAry = UserContext.Komonsaki.FromJigyoNendo
                toAry = UserContext.Komonsaki.ToJigyoNendo
            End If
            Call ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", tData.NFromChukanShinkokuKikan, fromAry)
            Call ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", tData.NToChukanShinkokuKikan, toAry)
        End If
        '2024.09.09 中間申告対象期間に課税期間を表示（仕様書に無いため変更禁止） END

        report.Text("SIN-1", Framework.Library.Strings.RSetFormat(Fix(Decimal.Divide(tData.IppanKingaku1, 1000)), "###########", 11))

        '1　課税標準額スクエア＜上段＞
        For Each targetNo As Integer In {2, 3, 4, 5, 6, 7, 8, 13, 15, 16, 17, 19, 24, 26}
            ' Each amount is read by its built column name, for example IppanKingaku13 goes to
            ' SIN-13. It is printed in full with 14 digits and no separators.
            SetReportMoneyText(report, String.Format("SIN-{0}", targetNo), NullReplace.NDec(tData.Item(String.Format("IppanKingaku{0}", targetNo))), True)
        Next
        '1　課税標準額スクエア＜下段＞
        For Each targetNo As Integer In {9, 11, 12, 14, 18, 20, 22, 23, 25}
            ' These boxes hold hundreds of yen: the value is divided by 100 and Fix truncates
            ' toward zero. For example 123,456 becomes 1234 and -150 becomes -1. The result is
            ' printed 12 wide without separators.
            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report, String.Format("SIN-{0}", targetNo), Fix(Decimal.Divide(NullReplace.NDec(tData.Item(String.Format("IppanKingaku{0}", targetNo))), 100)))
        Next
        If commonPrintItemFlags.Item("CyuKbn") Then
            ' SIN-10 and SIN-21 use the same hundred-yen scaling but print only when their flags
            ' allow. Otherwise they stay blank.
            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report, "SIN-10", Fix(Decimal.Divide(tData.IppanKingaku10, 100)))
        End If
        If commonPrintItemFlags.Item("WariKbn") Then
            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report, "SIN-21", Fix(Decimal.Divide(tData.IppanKingaku21, 100)))
        End If

        '割賦販売等の記入
        report.Visible("CIRCLE-KATU(01)", tData.KappuKijunYuko)
        ' Each method has an applied circle and a not-applied circle driven by separate booleans,
        ' so both or neither may show.
        report.Visible("CIRCLE-KATU(02)", tData.KappuKijunMuko)
        report.Visible("CIRCLE-EN(01)", tData.NobebaraiKijunYuko)
        report.Visible("CIRCLE-EN(02)", tData.NobebaraiKijunMuko)
        report.Visible("CIRCLE-KOJI(01)", tData.KojiShinkoKijunYuko)
        report.Visible("CIRCLE-KOJI(02)", tData.KojiShinkoKijunMuko)
        report.Visible("CIRCLE-GENKIN(01)", tData.GenkinShugiYuko)
        report.Visible("CIRCLE-GENKIN(02)", tData.GenkinShugiMuko)
        report.Visible("CIRCLE-KISOK(01)", tData.TokureiYuko)
        report.Visible("CIRCLE-KISOK(02)", tData.TokureiMuko)

        ' At most one of the three circles shows, chosen by code "1", "2" or "3"; any other code
        ' hides all three.
        report.Visible("CIRCLE-KOJYO(01)", "1".Equals(tData.KoujoZeigakuCalc))
        report.Visible("CIRCLE-KOJYO(02)", "2".Equals(tData.KoujoZeigakuCalc))
        report.Visible("CIRCLE-KOJYO(03)", "3".Equals(tData.KoujoZeigakuCalc))

        '特定課税仕入の有無
        report.Visible("CIRCLE-TOKUTEIKAZEI", tShzBase.TokuKazeiShiireKbn)
        ' The helper formats the amount as stored, with no division, in a 14-character field with
        ' separators.
        SetReportMoneyTextUnit1000Yen(report, "URIAGE-KIN", tData.KijunkikanKazeiuriage)
        '税額の計算方法　空欄
        report.Text("KazeiHyojyunKbn", tData.KazeiHyojunBlankKbn)
        '税額の計算方法　課税取引金額計算表の区分1
        SetReportMoneyTextUnit1000Yen(report, "KazeiHyojyun(1)", tData.KazeiHyojun3PKingaku)
        '税額の計算方法　課税取引金額計算表の区分2
        SetReportMoneyTextUnit1000Yen(report, "KazeiHyojyun(2)", tData.KazeiHyojun4PKingaku)
        '税額の計算方法　課税取引金額計算表の区分3
        SetReportMoneyTextUnit1000Yen(report, "KazeiHyojyun(3)", tData.KazeiHyojun6_3PKingaku)
        '税額の計算方法　課税取引金額計算表の区分4
        SetReportMoneyTextUnit1000Yen(report, "KazeiHyojyun(4)", tData.KazeiHyojunBlankKingaku)
        '消費税額　課税取引金額計算表の区分1
        SetReportMoneyText(report, "Shohizei(1)", tData.Shohizei3PKingaku)
        '消費税額　課税取引金額計算表の区分2
        SetReportMoneyText(report, "Shohizei(2)", tData.Shohizei4PKingaku)
        '消費税額　課税取引金額計算表の区分3
        SetReportMoneyText(report, "Shohizei(3)", tData.Shohizei6_3PKingaku)
        '消費税額　空欄
        SetReportMoneyText(report, "Shohizei(4)", tData.ShohizeiBlankKingaku)
        '地方消費税額　空欄
        report.Text("ChihoShohizeiKbn", tData.ChihoShohizeiBlankKbn)
        '地方消費税額　区分1
        SetReportMoneyText(report, "ChihoShohizei(1)", tData.ChihoShohizei4PKingaku)
        '地方消費税額　区分2
        SetReportMoneyText(report, "ChihoShohizei(2)", tData.ChihoShohizei6_3PKingaku)
        '地方消費税額　空欄
        SetReportMoneyText(report, "ChihoShohizei(3)", tData.ChihoShohizeiBlankKingaku)

        '還付税額の受取場所
        '20240416 しんこく-248 還付金融機関印字項目対応 START
        Dim ginkouYuuFlg As Boolean = False
        ' All ten circle flags start False and change only for a refund, that is return kind "1"
        ' or "3" with a negative IppanKingaku26. The Visible calls below run in every case, so
        ' outside a refund all bank and branch circles are explicitly hidden.
        Dim ginkou1Flg As Boolean = False
        Dim ginkou2Flg As Boolean = False
        Dim ginkou3Flg As Boolean = False
        Dim ginkou4Flg As Boolean = False
        Dim honten1Flg As Boolean = False
        Dim honten2Flg As Boolean = False
        Dim honten3Flg As Boolean = False
        Dim honten4Flg As Boolean = False
        Dim honten5Flg As Boolean = False
        '20240416 しんこく-248 還付金融機関印字項目対応 END
        If {"1", "3"}.Contains(tData.ShinkokushoKbn) AndAlso tData.IppanKingaku26 < 0 Then

            '金融機関名，銀行以外の場合前部に　金融機関及び店（所）名
            report.Text("GINKOU-P", tData.BankName)

            '20240416 しんこく-248 還付金融機関印字項目対応 START
            '金融機関の種類（丸印）
            ginkouYuuFlg = ("1" = tData.BankKbn)
            ' BankKbn "1" to "5" maps to circles 01 to 05, so at most one is True; other codes
            ' leave all hidden.
            ginkou1Flg = ("2" = tData.BankKbn)
            ginkou2Flg = ("3" = tData.BankKbn)
            ginkou3Flg = ("4" = tData.BankKbn)
            ginkou4Flg = ("5" = tData.BankKbn)
            '20240416 しんこく-248 還付金融機関印字項目対応 END

            '店舗の種類(丸印）
            report.Text("HONTEN", tData.ShitenName)

            '20240416 しんこく-248 還付金融機関印字項目対応 START
            honten1Flg = ("1" = tData.ShitenKbn)
            ' ShitenKbn "1" to "5" maps to branch circles 01 to 05 in the same way.
            honten2Flg = ("2" = tData.ShitenKbn)
            honten3Flg = ("3" = tData.ShitenKbn)
            honten4Flg = ("4" = tData.ShitenKbn)
            honten5Flg = ("5" = tData.ShitenKbn)
            '20240416 しんこく-248 還付金融機関印字項目対応 END

            '預金・
            report.Text("YOKIN", tData.YokinName)

            '口座
            report.Text("KOUZA", tData.KozaBango)

            '郵便番号（記号）
            report.Text("YUBIN-KIGO1", tData.YokinNo1)
            ' These bank texts, like the others in this block, are written only for a refund, so
            ' the boxes stay blank otherwise.
            report.Text("YUBIN-KIGO2", tData.YokinNo2)

            '銀行以外の金融機関の場合　郵便局名
            report.Text("YUBIN-MEI", tData.YubinkyokuName)
        End If
        '20240416 しんこく-248 還付金融機関印字項目対応 START
        report.Visible("CIRCLE-GINKOU(01)", ginkouYuuFlg)
        ' These calls are outside the refund block so the circles are set even when no refund is
        ' claimed.
        report.Visible("CIRCLE-GINKOU(02)", ginkou1Flg)
        report.Visible("CIRCLE-GINKOU(03)", ginkou2Flg)
        report.Visible("CIRCLE-GINKOU(04)", ginkou3Flg)
        report.Visible("CIRCLE-GINKOU(05)", ginkou4Flg)
        report.Visible("CIRCLE-HONTEN(01)", honten1Flg)
        report.Visible("CIRCLE-HONTEN(02)", honten2Flg)
        report.Visible("CIRCLE-HONTEN(03)", honten3Flg)
        report.Visible("CIRCLE-HONTEN(04)", honten4Flg)
        report.Visible("CIRCLE-HONTEN(05)", honten5Flg)
        '20240416 しんこく-248 還付金融機関印字項目対応 END

        Dim objShzZeirishiShomeiData As New Shz.Data2005.ShzZeirishiShomeiData

        'T_ShzBaseから直接取得していた項目をメソッド化（ShzCommon.GetShzZeirishiShomei）20160608


        objShzZeirishiShomeiData = Shz.UI2005.ShzUICommon.GetZeirishiShomeiData(UserContext, shzKomonsakiInfoData, shzBaseData)

        '署名
        If commonPrintItemFlags.Item("ZeiJimushoNameKbn") Then
            ' The signature values come from GetZeirishiShomeiData, which is given the user
            ' context, the client dataset and the base dataset.
            report.Text("ZH-ZeirishiJimusho", objShzZeirishiShomeiData.JimushoName)
        End If
        If commonPrintItemFlags.Item("ZeiKbn") Then
            ' The target object name comes from the signature data, so the field that receives the
            ' tax accountant's name can vary.
            report.Text(objShzZeirishiShomeiData.ZeirishiNameObj, objShzZeirishiShomeiData.ZeirishiName)
        End If


        '税理士連絡先電話番号
        If commonPrintItemFlags.Item("ZeiTelKbn") AndAlso Not String.IsNullOrEmpty(objShzZeirishiShomeiData.ZeirishiTel) Then
            ' Same rule as the client phone: missing hyphen-separated parts leave their boxes blank.
            Dim telArray() As String = objShzZeirishiShomeiData.ZeirishiTel.Split(New Char() {"-"c})
            ' The box group is skipped entirely when ZeiTelKbn is off or the number is empty.
            report.Text("Z-TEL1", telArray(0))
            If telArray.Length > 1 Then report.Text("Z-TEL2", telArray(1))
            If telArray.Length > 2 Then report.Text("Z-TEL3", telArray(2))
        End If

        ''[法第30条の規定による届出書]　提出の有無フラグ
        report.Visible("CIRCLE-ZEIRI-30", mCmmKomonsaki.Zeirishiho30Jo)
        '[法第33条の２第２項の規定による届出書]　提出の有無フラグ
        report.Visible("CIRCLE-ZEIRI-33-2", mCmmKomonsaki.Zeirishiho33Jo2)
        '欄外記入の値を設定
        If commonPrintItemFlags.Item("RanKbn") Then
            ' These are the lower margin lines, shown or hidden by the same flag as the upper
            ' ones.
            report.Text("R-SHITA-S1", tData.RangaiLower1)
            report.Text("R-SHITA-S2", tData.RangaiLower2)
        End If

        'e-Tax転送用情報
        '独自納付区分（1：口座振替、2：振替納税）を制御する
        If ReportCommonInfo.Instance.Etax Then
            ' The e-Tax code defaults to "1" and becomes "0" for return kind "2" or "4", or when
            ' IppanKingaku26 is zero or more. For example, kind "1" with -5000 keeps "1", while
            ' kind "1" with 0 gives "0".
            Dim DenAccountOutKbn As String = "1"
            If {"2", "4"}.Contains(tData.ShinkokushoKbn) OrElse 0 <= tData.IppanKingaku26 Then
                DenAccountOutKbn = "0"
            End If
            report.Text("DEN-ACCOUNT-OUT-KBN", DenAccountOutKbn)
        End If

        ' Cleanup runs only after every write, since the rows belong to these typed datasets. It
        ' is reached only when no earlier step throws.
        customizeContainsData = Nothing
        tData = Nothing
        shzV272ShinkokushoIppanData.Dispose()
        mCmmKomonsaki = Nothing
        shzKomonsakiInfoData.Dispose()
        tShzBase = Nothing
        shzBaseData.Dispose()

    End Sub

    ''' <summary>
    ''' 金額スクエアへの設定(単位：１００円スクエアのフォーマットで設定する)。
    ''' 金額のケタが多い場合を考慮し桁区切りなし
    ''' 桁区切り項目で桁数を減らすと桁数あふれする項目
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyTextUnit100YenWithoutKetaKugiri(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' The value prints right-aligned in 12 characters with no separators, so a 12-digit amount
        ' still fits in the box.
        report.Text(targetObjectName, Framework.Library.Strings.RSetFormat(moneyValue, "############", 12, False))
    End Sub

    ''' <summary>
    ''' 金額スクエアへの設定(単位：１０００円スクエアのフォーマットで設定する)
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyTextUnit1000Yen(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' The field is 14 characters wide and holds up to 11 digits with separators; the amount is
        ' not scaled.
        report.Text(targetObjectName, Framework.Library.Strings.RSetFormat(moneyValue, "##,###,###,###", 14, False))
    End Sub

    ''' <summary>
    ''' 金額スクエアへの設定
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyText(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal, Optional withoutKetaKugiri As Boolean = False)

        ' Both formats hold 14 digits: without separators the width is 14, and with them 14 digits
        ' plus 4 commas make 18. For example 1234567 prints as "1,234,567" right-aligned in 18
        ' characters.
        Dim displayKeta As Integer = If(withoutKetaKugiri, 14, 18)
        Dim displayKetaKugiriFormat As String = If(withoutKetaKugiri, "##############", "##,###,###,###,###")

        report.Text(targetObjectName, Framework.Library.Strings.RSetFormat(moneyValue, displayKetaKugiriFormat, displayKeta))
    End Sub

#End Region

End Class
