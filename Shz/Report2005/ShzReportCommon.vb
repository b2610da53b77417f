' Shared helpers for consumption-tax return reports: they read print-item settings through the
' framework gateway, pick the one return row to print from a report DataSet, and write names and
' Japanese-era dates into named tags of a report engine. GetOutputShinkokuData is the hub:
' GetOutputShimei, GetOutputKazeiKikan and SetFuhyoReportDaihyoshaName all call it first and then
' read columns from the row it picks. The DataSet must therefore already hold M_CmmKomonsakiInfo,
' T_ShzBase and the return table that matches both codes, each with at least one row. The date
' helpers build tag names by appending fixed suffixes to a caller-supplied prefix, so layouts must
' define tags with exactly those names.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports System.Text

Public Class ShzReportCommon
    ''' <summary>
    ''' The private constructor blocks instantiation; every member is Shared and called on the
    ''' class.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' 印字項目設定を取得する
    ''' </summary> 
    ''' <param name="userContext">ユーザーログイン情報</param>
    ''' <param name="targetGroupCodes">対象とする帳票・科目のコード</param>
    ''' <returns>印字項目設定情報</returns>
    ''' <remarks></remarks>
    Public Shared Function GetPrintSettingInfoData(ByVal userContext As UserContextData, ByVal targetGroupCodes As String()) As PrintItemSettingResultData
        ' A new gateway is made on each call, so every call queries the settings again instead of
        ' reusing an earlier result.
        Dim printSettingLogicGW As New FwkPrintItemSettingLogicGW()
        ' The array is copied into an ArrayList for the gateway call; passing Nothing makes the
        ' ArrayList constructor throw.
        Return printSettingLogicGW.GetPrintItemSetting(userContext, New ArrayList(targetGroupCodes))
    End Function

    ''' <summary>
    ''' 複数の印字項目設定値を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーログイン情報</param>
    ''' <param name="targetGroupCode">帳票・科目分類コード</param>
    ''' <param name="targetEditClassName">帳票・科目-編集クラス名</param>
    ''' <param name="settingItemNames">印字項目設定元フィールド(任意複数)</param>
    ''' <param name="isTeishutsuSetting">提出時設定</param>
    Public Shared Function GetPrintItemSettings(ByVal userContext As UserContextData, ByVal targetGroupCode As String, ByVal targetEditClassName As String, ByVal settingItemNames As String(), ByVal isTeishutsuSetting As Boolean) As Dictionary(Of String, Boolean)
        ' Settings are fetched for the single group code, wrapped in a one-element array for
        ' GetPrintSettingInfoData.
        Dim printSettingInfoData As PrintItemSettingResultData = GetPrintSettingInfoData(userContext, {targetGroupCode})

        ' 印字項目設定値を取得
        Dim printItemSettings As New Dictionary(Of String, Boolean)(settingItemNames.Length)
        ' Each requested name becomes a key; a name given twice is simply overwritten with the
        ' same lookup, so the dictionary may hold fewer entries than settingItemNames.Length.
        For Each settingItemName As String In settingItemNames
            ' The Boolean comes from PrintUmu for this edit class and field, and
            ' isTeishutsuSetting chooses whether the submission-time setting is read.
            printItemSettings(settingItemName) = printSettingInfoData.PrintUmu(targetEditClassName, settingItemName, isTeishutsuSetting)
        Next
        Return printItemSettings
    End Function

    ''' <summary>
    ''' 帳表（確定申告書帳表）
    ''' </summary>
    ''' <param name="ds">帳票データセット</param>
    ''' <returns>帳票データ行</returns>
    ''' <remarks></remarks>
    Public Shared Function GetOutputShinkokuData(ByVal ds As DataSet) As DataRow
        Dim outputShinkoku As DataRow
        ' Both codes come from the first row of their tables; a missing table or empty Rows
        ' throws, and a DBNull value makes CStr throw.
        Dim kazeiKbn As String = CStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn"))
        Dim yoshikiKbn As String = CStr(ds.Tables("T_ShzBase").Rows(0)("ShinkokushoYoshikiKbn"))

        ' KazeiKbn "1" selects the Kani family of tables; any other value, including an unexpected
        ' one, falls through to the Ippan family.
        If "1".Equals(kazeiKbn) Then
            ' 課税方式
            Select Case yoshikiKbn
                ' Within a family, ShinkokushoYoshikiKbn picks the table; several codes share one
                ' table, for example "4" and "5" both read T_Shz10PerShinkokushoKani.
                Case "0"
                    '「一般簡易」の場合
                    outputShinkoku = ds.Tables("T_ShzShinkokushoKani").Rows(0)
                Case "1"
                    '「8%個人」の場合
                    outputShinkoku = ds.Tables("T_Shz8perShinkokushoKani").Rows(0)
                ' Codes "2" and "3" both read T_Shz6ShuShinkokushoKani in this branch.
                Case "2"
                    '「8%法人」の場合
                    outputShinkoku = ds.Tables("T_Shz6ShuShinkokushoKani").Rows(0)
                Case "3"
                    '「6%個人」の場合
                    outputShinkoku = ds.Tables("T_Shz6ShuShinkokushoKani").Rows(0)
                Case "4"
                    '「10%法人(8-3)」の場合
                    outputShinkoku = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)
                Case "5"
                    '「10%法人」の場合
                    outputShinkoku = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)
                Case "6"
                    '「10%法人(5-1)」の場合
                    outputShinkoku = ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
            End Select
        Else
            ' Same code set as the Kani branch, but here "1" and "2" share
            ' T_Shz8perShinkokushoIppan and "4" and "5" share T_Shz10PerShinkokushoIppan.
            Select Case yoshikiKbn
                Case "0"
                    '「一般課税」の場合
                    outputShinkoku = ds.Tables("T_ShzShinkokushoIppan").Rows(0)

                Case "1"
                    '「8%個人」の場合
                    outputShinkoku = ds.Tables("T_Shz8perShinkokushoIppan").Rows(0)

                Case "2"
                    '「8%法人」の場合
                    outputShinkoku = ds.Tables("T_Shz8perShinkokushoIppan").Rows(0)

                Case "3"
                    '「6%個人」の場合
                    outputShinkoku = ds.Tables("T_ShzV272ShinkokushoIppan").Rows(0)

                Case "4"
                    '「10%法人(8-3)」の場合
                    outputShinkoku = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)

                Case "5"
                    '「10%法人」の場合
                    outputShinkoku = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)

                Case "6"
                    '「10%法人(5-1)」の場合
                    outputShinkoku = ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)
            End Select
        End If

        ' If yoshikiKbn matches no Case, outputShinkoku was never assigned and Nothing is
        ' returned, so callers indexing the row then throw a NullReferenceException.
        Return outputShinkoku
    End Function

    ''' <summary>
    ''' 代表者氏名（出力）
    ''' </summary>
    ''' <param name="ds">帳票データセット</param>
    ''' <returns>出力値</returns>
    ''' <remarks></remarks>
    Public Shared Function GetOutputShimei(ByVal ds As DataSet) As String
        Dim outputShinkoku As DataRow = GetOutputShinkokuData(ds)
        Dim daihyoshaNameOut As String
        ' DaihyoshaNameKbn set on the return row means the name typed on the return is used;
        ' otherwise the name from the client master row is printed.
        If (NullReplace.NBool(outputShinkoku("DaihyoshaNameKbn"))) Then
            daihyoshaNameOut = NullReplace.NStr(outputShinkoku("DaihyoshaName"))
        Else
            daihyoshaNameOut =
            NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("DaihyoshaName"))
        End If

        Return daihyoshaNameOut
    End Function

    ''' <summary>
    ''' 課税期間_至
    ''' </summary>
    ''' <param name="usercontext">usercontext</param>
    ''' <param name="ds">帳票データセット</param>
    ''' <returns>課税期間_至</returns>
    ''' <remarks></remarks>
    Public Shared Function GetOutputKazeiKikan(ByVal usercontext As UserContextData, ByVal ds As DataSet) As JapaneseEra
        Dim outputShinkoku As DataRow = GetOutputShinkokuData(ds)
        Dim dateUtil As New DateUtil()
        Dim retJapaneseEra As JapaneseEra
        ' The return's ToKazeiKikan is used when IsDate accepts it; a DBNull or non-date value
        ' falls back to the client's ToJigyoNendo from the user context.
        If IsDate(outputShinkoku("ToKazeiKikan")) Then
            retJapaneseEra = dateUtil.ToJapaneseEra(Convert.ToDateTime(outputShinkoku("ToKazeiKikan")))
        Else
            retJapaneseEra = dateUtil.ToJapaneseEra(Convert.ToDateTime(usercontext.Komonsaki.ToJigyoNendo))
        End If

        Return retJapaneseEra
    End Function

    ''' <summary>
    ''' 和暦かAD利用法人 "GG" "YY" "MM" "DD"に日付をセット
    ''' </summary>
    ''' <param name="report">帳票Engine</param>
    ''' <param name="tagName">セットしたい日付の各タグ名</param>
    ''' <param name="outDate">データの日付</param>
    ''' <param name="outNDate">元号を月末までに変換できなかった場合元号だけでも出したいのと
    ''' 法人の設立から初年度の期間を出力したい</param>
    ''' <remarks></remarks>
    Public Shared Sub SetReportDateText(ByVal report As EngineBase, _
                                        ByVal tagName As String, _
                                        ByVal outDate As Object, _
                                        ByVal outNDate As Object)
        Dim dateUtil As New DateUtil()
        Dim japaneseEra As JapaneseEra
        ' When outDate is a date, all five tags are written; with tagName "Kikan" they are
        ' KikanGG, KikanGG-C, KikanYY, KikanMM and KikanDD.
        If IsDate(outDate) Then
            japaneseEra = dateUtil.ToJapaneseEra(Convert.ToDateTime(outDate))
            ' The era name goes to both the GG and GG-C tags, so either layout variant shows it.
            report.Text(String.Format("{0}GG", tagName), japaneseEra.Era)
            report.Text(String.Format("{0}GG-C", tagName), japaneseEra.Era)

            ' Year, month and day are passed to RSetFormat with pattern "##" and width 2 so each
            ' fills a two-character field.
            report.Text(String.Format("{0}YY", tagName), Strings.RSetFormat(japaneseEra.Year, "##", 2))
            report.Text(String.Format("{0}MM", tagName), Strings.RSetFormat(japaneseEra.Month, "##", 2))
            report.Text(String.Format("{0}DD", tagName), Strings.RSetFormat(japaneseEra.Day, "##", 2))
        Else
            ' Without a usable outDate only the two era tags are written from outNDate, and the
            ' YY, MM and DD tags keep whatever they already held; if outNDate is not convertible,
            ' Convert.ToDateTime throws.
            japaneseEra = dateUtil.ToJapaneseEra(Convert.ToDateTime(outNDate))
            report.Text(String.Format("{0}GG", tagName), japaneseEra.Era)
            report.Text(String.Format("{0}GG-C", tagName), japaneseEra.Era)
        End If
    End Sub

    ''' <summary>
    ''' 和暦利用法人 "CIRCLE-*ERA-H/R"
    ''' </summary>
    ''' <param name="report">帳票Engine</param>
    ''' <param name="tagName">セットしたい日付の各タグ名</param>
    ''' <param name="outDate">日付</param>
    ''' <param name="canOutput">
    '''   項目に出力が可能かを判定します
    '''   False:印字抑止
    '''   True:IsDateで判定
    ''' </param>
    ''' <remarks></remarks>
    Public Shared Sub SetReportDateEraCircle(ByVal report As EngineBase, ByVal tagName As String, _
        ByVal outDate As Object, ByVal canOutput As Boolean)
        ' Both flags start False so that, unless a Heisei or Reiwa date is printable, both circles
        ' are hidden.
        Dim isHeisei As Boolean = False
        Dim isReiwa As Boolean = False
        If IsDate(outDate) Then
            If canOutput Then
                Dim dateUtil As New DateUtil()
                Dim japaneseEra As JapaneseEra
                japaneseEra = dateUtil.ToJapaneseEra(Convert.ToDateTime(outDate))

                ' Only these two era names turn a circle on; any other era leaves both flags
                ' False.
                Select Case japaneseEra.Era '和暦を○
                    Case "平成"
                        isHeisei = True
                    Case "令和"
                        isReiwa = True
                End Select
            End If
        End If

        ' Both Visible calls run on every path, so a circle shown by an earlier call is hidden
        ' again when this call's date is absent, suppressed or of another era.
        report.Visible(String.Format("CIRCLE-{0}ERA-H", tagName), isHeisei)
        report.Visible(String.Format("CIRCLE-{0}ERA-R", tagName), isReiwa)
    End Sub

    ''' <summary>
    ''' 和暦利用法人 "GG" "YY" "MM" "DD"に日付をセット
    ''' </summary>
    ''' <param name="report">帳票Engine</param>
    ''' <param name="tagName">セットしたい日付の各タグ名</param>
    ''' <param name="outDate">データの日付</param>
    ''' <remarks></remarks>
    Public Shared Sub SetFuhyoReportDateText(ByVal report As EngineBase, _
                                        ByVal tagName As String, _
                                        ByVal outDate As Object)
        ' Unlike SetReportDateText, nothing is written when outDate is not a date, there is no
        ' fallback date and no GG-C tag.
        If IsDate(outDate) Then
            Dim dateUtil As New DateUtil()
            Dim japaneseEra As JapaneseEra = dateUtil.ToJapaneseEra(Convert.ToDateTime(outDate))
            report.Text(String.Format("{0}GG", tagName), japaneseEra.Era)
            ' The year uses the era object's YearString instead of the padded numeric Year used by
            ' SetReportDateText.
            report.Text(String.Format("{0}YY", tagName), japaneseEra.YearString)
            report.Text(String.Format("{0}MM", tagName), Strings.RSetFormat(japaneseEra.Month, "##", 2))
            report.Text(String.Format("{0}DD", tagName), Strings.RSetFormat(japaneseEra.Day, "##", 2))
        End If
    End Sub

    ''' <summary>
    ''' 「e-Tax： 申告書、付表の中間欄に元号を出力する」
    ''' e-Taxの場合、8%申告書(個人)、6%２段（個人）申告書の中間欄に元号を出力しないようにする
    ''' </summary>
    ''' <param name="shinkokushoKbn">shinkokushoKbn</param>
    ''' <returns>bool</returns>
    ''' <remarks></remarks>
    Public Shared Function CanChukanGengoOutput(ByVal shinkokushoKbn As String) As Boolean
        ' ReportCommonInfo.Instance is shared state, so the result depends on the e-Tax flag set
        ' there before this call.
        If ReportCommonInfo.Instance.Etax Then
            Select Case shinkokushoKbn
                ' Only codes "1" and "3" suppress the era when e-Tax is on; every other code, and
                ' every code without e-Tax, returns True.
                Case "1", "3"   ' 8%申告書(個人) 、6%２段（個人）申告書
                    Return False
                Case Else
                    ' 何もしない
            End Select
        End If

        Return True
    End Function

    ''' <summary>
    ''' 代表者氏名（出力）を設定します。
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="ds">帳票データセット</param>
    ''' <param name="byteCount">バイト数</param>
    ''' <param name="tagNameUnder">バイト数以内の場合のタグ名</param>
    ''' <param name="tagNameOver">バイト数超過の場合のタグ名</param>
    ''' <remarks></remarks>
    Public Shared Sub SetFuhyoReportDaihyoshaName(ByVal report As EngineBase, _
    ByVal ds As DataSet, ByVal byteCount As Integer, _
    ByVal tagNameUnder As String, ByVal tagNameOver As String)

        Dim outputShinkoku As DataRow = GetOutputShinkokuData(ds)
        Dim groupRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        Dim daihyoshaNameOut As String
        ' HojinKojinKbn False selects the trade name (Yago) when YagoKbn is set and the client
        ' name otherwise; True uses the representative-name rule shared with GetOutputShimei.
        If (Not NullReplace.NBool(groupRow("HojinKojinKbn"))) Then
            If (NullReplace.NBool(outputShinkoku("YagoKbn"))) Then
                daihyoshaNameOut = NullReplace.NStr(outputShinkoku("Yago"))
            Else
                daihyoshaNameOut = _
                NullReplace.NStr(groupRow("KomonsakiName"))
            End If
        Else

            If (NullReplace.NBool(outputShinkoku("DaihyoshaNameKbn"))) Then
                daihyoshaNameOut = NullReplace.NStr(outputShinkoku("DaihyoshaName"))
            Else
                daihyoshaNameOut = NullReplace.NStr(groupRow("DaihyoshaName"))
            End If
        End If

        '// 6.代表者氏名（出力）の編集を行う
        ' -- バイト数を取得する --
        Dim sjisEncoding As Encoding = Encoding.GetEncoding("Shift_Jis")
        ' Length is measured in Shift_JIS bytes, where full-width characters usually take two
        ' bytes and ASCII takes one; four kanji give 8 bytes.
        Dim byteNames As Integer = sjisEncoding.GetByteCount(daihyoshaNameOut)
        ' A name exactly at the limit goes to tagNameUnder: with byteCount 8, four kanji (8 bytes)
        ' use tagNameUnder while five kanji (10 bytes) use tagNameOver.
        If byteNames <= byteCount Then
            report.Text(tagNameUnder, daihyoshaNameOut)
        Else
            report.Text(tagNameOver, daihyoshaNameOut)
        End If
    End Sub
End Class
