' Fills three printed forms of the tenth table, one class per form, each overriding OutputEdit.
' OutputEdit opens the named form, picks a layer list from the report kind, runs PositionSetting
' and then EditDataSet, and closes the form in a Finally. EditDataSet copies the tables it needs
' out of info.Data into typed datasets and reads only row 0 of each. It then writes the period
' dates, the representative name, the business names and every amount and rate to named form
' fields. The first two classes get the period and name through ShzReportCommon; the third reads
' the period from its own typed row and picks the name itself.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Text


''' <summary>
''' 帳票出力・内容設定クラス（第十表　課税売上割合・控除対象仕入税額等の計算表(一)・控除対象仕入税額等の計算表(一)の六）
''' </summary>
''' <remarks></remarks>
Public Class Shz10PerT05x01xOutputEdit
    Inherits EditBase

    '----------------------------------------------------------
    '内容設定処理
    '----------------------------------------------------------
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, _
                                    ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' FormOpen sits inside the Try, so FormClose runs even when opening itself fails. With no
        ' Catch, any exception from layer setting, positioning or field writing still reaches the
        ' caller, but only after the form has been closed.
        Try

            ' The form name pairs with the T_Shz10PerT05x01x table read in EditDataSet. Opening
            ' comes first because LayerSet and every field write that follow act on this form.
            report.FormOpen("CorShz10PerT05x01x", False)

            'レイヤー設定
            Dim scanNoKiridashiData As String = String.Empty
            ' Layers A and B are set for every kind handled here; the cut-out kind adds E and the
            ' filing kind adds F. A kind not listed leaves the string at its initial empty value,
            ' and that value is still passed to LayerSet.
            Select Case info.ReportSyurui
                Case ReportSyurui.TukiSyorui, ReportSyurui.BlankTukiSyorui
                    scanNoKiridashiData = "A,B"
                Case ReportSyurui.KiridasiSyorui
                    scanNoKiridashiData = "A,B,E"
                Case ReportSyurui.SinkokuSyorui
                    scanNoKiridashiData = "A,B,F"
            End Select
            ' LayerSet takes the comma-separated list built above, for example "A,B,F" when
            ' ReportSyurui is SinkokuSyorui. It runs before PositionSetting and EditDataSet, so
            ' the layer choice is fixed before any field is placed.
            report.LayerSet(scanNoKiridashiData)

            '-------------
            '   位置調整
            '-------------
            PositionSetting(report, info)

            '-------------
            '帳票帳票編集
            '-------------
            EditDataSet(report, info)

        Finally
            ' Closing in the Finally gives each FormOpen exactly one FormClose, so the engine is
            ' never left holding this form open when an exception escapes.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 申告書データを帳票にセットする
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '顧問先情報
        Dim komonsakiInfo = New ShzKomonsakiInfoData
        ' Merge copies M_CmmKomonsakiInfo into a typed dataset so its row can be read through
        ' typed properties. Indexing row 0 needs at least one row; on an empty table the row index
        ' throws, and OutputEdit's Finally then closes the form.
        komonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim komonsakiInfoRow = komonsakiInfo.M_CmmKomonsakiInfo(0)

        '申告書期間をセット
        Dim shinkoku As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

        '個表データ取得
        Dim csvData As New Shz10PerT05x01xData
        ' The per-form data is expected as a single row. Only row 0 is read, so any further rows
        ' in T_Shz10PerT05x01x are ignored.
        csvData.Merge(info.Data.Tables("T_Shz10PerT05x01x"))
        ' Every field written below comes from this row, except the filing period taken from
        ' shinkoku and the name that SetFuhyoReportDaihyoshaName reads from info.Data. Amounts
        ' pass through Strings.RSetFormat with the mask "##,###,###,###,###" and width 19; rates
        ' use "###" and width 3. This form has three business columns, JigyoName1 to JigyoName3,
        ' with amounts suffixed _1 to _3.
        Dim csvDataRow = csvData.T_Shz10PerT05x01x(0)

        '期間(自)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkoku("FromKazeiKikan"))
        '期間(至)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkoku("ToKazeiKikan"))

        '自
        ShzReportCommon.SetFuhyoReportDateText(report, "FromTaishoKikan-", csvDataRow.NFromTaishoKikan)
        '至
        ShzReportCommon.SetFuhyoReportDateText(report, "ToTaishoKikan-", csvDataRow.NToTaishoKikan)
        '代表者氏名 or 屋号
        ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")
        '事業区分1
        report.Text("JigyoName1", csvDataRow.JigyoName1)
        '事業区分2
        report.Text("JigyoName2", csvDataRow.JigyoName2)
        '事業区分3
        report.Text("JigyoName3", csvDataRow.JigyoName3)
        '課税売上高（税込）0
        report.Text("Kingaku1_1", Strings.RSetFormat(csvDataRow.Kingaku1_1, "##,###,###,###,###", 19))
        '課税売上高（税込）1
        report.Text("Kingaku1_2", Strings.RSetFormat(csvDataRow.Kingaku1_2, "##,###,###,###,###", 19))
        '課税売上高（税込）2
        report.Text("Kingaku1_3", Strings.RSetFormat(csvDataRow.Kingaku1_3, "##,###,###,###,###", 19))
        '課税対象期間(自)
        ShzReportCommon.SetFuhyoReportDateText(report, "FromEigyoDate1-", csvDataRow.NFromEigyoDate1)
        '課税対象期間(至)
        ShzReportCommon.SetFuhyoReportDateText(report, "ToEigyoDate1-", csvDataRow.NToEigyoDate1)
        '課税対象期間(自)
        ShzReportCommon.SetFuhyoReportDateText(report, "FromEigyoDate2-", csvDataRow.NFromEigyoDate2)
        '課税対象期間(至)
        ShzReportCommon.SetFuhyoReportDateText(report, "ToEigyoDate2-", csvDataRow.NToEigyoDate2)
        '課税対象期間(自)
        ShzReportCommon.SetFuhyoReportDateText(report, "FromEigyoDate3-", csvDataRow.NFromEigyoDate3)
        '課税対象期間(至)
        ShzReportCommon.SetFuhyoReportDateText(report, "ToEigyoDate3-", csvDataRow.NToEigyoDate3)
        '課税仕入に係る支払対価の額（税込）0
        report.Text("Kingaku3_1", Strings.RSetFormat(csvDataRow.Kingaku3_1, "##,###,###,###,###", 19))
        '課税仕入に係る支払対価の額（税込）1
        report.Text("Kingaku3_2", Strings.RSetFormat(csvDataRow.Kingaku3_2, "##,###,###,###,###", 19))
        '課税仕入に係る支払対価の額（税込）2
        report.Text("Kingaku3_3", Strings.RSetFormat(csvDataRow.Kingaku3_3, "##,###,###,###,###", 19))
        '課税売上に係る消費税額0
        report.Text("Kingaku4_1", Strings.RSetFormat(csvDataRow.Kingaku4_1, "##,###,###,###,###", 19))
        '課税売上に係る消費税額1
        report.Text("Kingaku4_2", Strings.RSetFormat(csvDataRow.Kingaku4_2, "##,###,###,###,###", 19))
        '課税売上に係る消費税額2
        report.Text("Kingaku4_3", Strings.RSetFormat(csvDataRow.Kingaku4_3, "##,###,###,###,###", 19))
        '課税売上割合0
        report.Text("KazeiUriageRate5_1", Strings.RSetFormat(csvDataRow.KazeiUriageRate5_1, "###", 3))
        '課税売上割合1
        report.Text("KazeiUriageRate5_2", Strings.RSetFormat(csvDataRow.KazeiUriageRate5_2, "###", 3))
        '課税売上割合2
        report.Text("KazeiUriageRate5_3", Strings.RSetFormat(csvDataRow.KazeiUriageRate5_3, "###", 3))
        '控除対象仕入税額計算式第二の計算金額(控除対象消費税額5）0
        report.Text("Kingaku6_1", Strings.RSetFormat(csvDataRow.Kingaku6_1, "##,###,###,###,###", 19))
        '控除対象仕入税額計算式第二の計算金額(控除対象消費税額5）1
        report.Text("Kingaku6_2", Strings.RSetFormat(csvDataRow.Kingaku6_2, "##,###,###,###,###", 19))
        '控除対象仕入税額計算式第二の計算金額(控除対象消費税額5）2
        report.Text("Kingaku6_3", Strings.RSetFormat(csvDataRow.Kingaku6_3, "##,###,###,###,###", 19))
        '控除対象仕入税額計算式第二の計算金額(控除対象消費税額5）
        report.Text("Kingaku6", Strings.RSetFormat(csvDataRow.Kingaku6, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「18」の混入計上金額0
        report.Text("Kingaku7_1", Strings.RSetFormat(csvDataRow.Kingaku7_1, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「18」の混入計上金額1
        report.Text("Kingaku7_2", Strings.RSetFormat(csvDataRow.Kingaku7_2, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「18」の混入計上金額2
        report.Text("Kingaku7_3", Strings.RSetFormat(csvDataRow.Kingaku7_3, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「18」の混入計上金額
        report.Text("Kingaku7", Strings.RSetFormat(csvDataRow.Kingaku7, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「19」の混入計上金額
        report.Text("Kingaku8", Strings.RSetFormat(csvDataRow.Kingaku8, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「22」の混入計上金額
        report.Text("Kingaku9", Strings.RSetFormat(csvDataRow.Kingaku9, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「45」の混入計上金額
        report.Text("Kingaku10", Strings.RSetFormat(csvDataRow.Kingaku10, "##,###,###,###,###", 19))
        '控除対象仕入税額計算表（一）「46」の混入計上金額
        report.Text("Kingaku11", Strings.RSetFormat(csvDataRow.Kingaku11, "##,###,###,###,###", 19))

        ' Only the two datasets created in this method are disposed here. The shinkoku row comes
        ' from the table returned by GetOutputShinkokuData and is left alone.
        komonsakiInfo.Dispose()
        komonsakiInfo = Nothing
        csvData.Dispose()
        csvData = Nothing

    End Sub

End Class

''' <summary>
''' 帳票出力・内容設定クラス（第十表　課税売上割合・控除対象仕入税額等の計算表(一)・控除対象仕入税額等の計算表(一)の七）
''' </summary>
''' <remarks></remarks>
Public Class Shz10PerT05x02xOutputEdit
    Inherits EditBase

    '----------------------------------------------------------
    '内容設定処理
    '----------------------------------------------------------
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, _
                                    ByVal info As Framework.Report.Engine.OutputInfoItem)

        Try

            ' CorShz10PerT05x02x pairs with the table T_Shz10PerT05x02x read in this class's
            ' EditDataSet. The layer lists below match the other two classes letter for letter, so
            ' a change to the layer letters has to be made in all three.
            report.FormOpen("CorShz10PerT05x02x", False)

            'レイヤー設定
            Dim scanNoKiridashiData As String = String.Empty
            Select Case info.ReportSyurui
                Case ReportSyurui.TukiSyorui, ReportSyurui.BlankTukiSyorui
                    scanNoKiridashiData = "A,B"
                Case ReportSyurui.KiridasiSyorui
                    scanNoKiridashiData = "A,B,E"
                Case ReportSyurui.SinkokuSyorui
                    scanNoKiridashiData = "A,B,F"
            End Select
            report.LayerSet(scanNoKiridashiData)

            '-------------
            '   位置調整
            '-------------
            PositionSetting(report, info)

            '-------------
            '帳票帳票編集
            '-------------
            EditDataSet(report, info)

        Finally
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 申告書データを帳票にセットする
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '顧問先情報
        Dim komonsakiInfo = New ShzKomonsakiInfoData
        komonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim komonsakiInfoRow = komonsakiInfo.M_CmmKomonsakiInfo(0)

        '申告書期間をセット
        Dim shinkoku As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

        '個表データ取得
        Dim csvData As New Shz10PerT05x02xData
        ' This form has only two business columns. Only JigyoName1 and JigyoName2 are written,
        ' amounts use the suffixes _1 and _2, and the rate goes to KazeiUriageRate6_1 and
        ' KazeiUriageRate6_2. Field names here follow this form's own layout and are not
        ' interchangeable with those of the other classes.
        csvData.Merge(info.Data.Tables("T_Shz10PerT05x02x"))
        Dim csvDataRow = csvData.T_Shz10PerT05x02x(0)

        '期間(自)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkoku("FromKazeiKikan"))
        '期間(至)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkoku("ToKazeiKikan"))

        '自
        ShzReportCommon.SetFuhyoReportDateText(report, "FromTaishoKikan-", csvDataRow.NFromTaishoKikan)
        '至
        ShzReportCommon.SetFuhyoReportDateText(report, "ToTaishoKikan-", csvDataRow.NToTaishoKikan)
        '代表者氏名 or 屋号
        ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")
        '事業区分1
        report.Text("JigyoName1", csvDataRow.JigyoName1)
        '事業区分2
        report.Text("JigyoName2", csvDataRow.JigyoName2)
        '売上高（税込）0
        report.Text("Kingaku1_1", Strings.RSetFormat(csvDataRow.Kingaku1_1, "##,###,###,###,###", 19))
        '売上高（税込）1
        report.Text("Kingaku1_2", Strings.RSetFormat(csvDataRow.Kingaku1_2, "##,###,###,###,###", 19))
        '販売返品等を行った課税資産の譲渡等に係る消費税額（税込）0
        report.Text("Kingaku2_1", Strings.RSetFormat(csvDataRow.Kingaku2_1, "##,###,###,###,###", 19))
        '販売返品等を行った課税資産の譲渡等に係る消費税額（税込）1
        report.Text("Kingaku2_2", Strings.RSetFormat(csvDataRow.Kingaku2_2, "##,###,###,###,###", 19))
        '課税資産の譲渡等の対価の額の計（1-2）（税込）0
        report.Text("Kingaku3_1", Strings.RSetFormat(csvDataRow.Kingaku3_1, "##,###,###,###,###", 19))
        '課税資産の譲渡等の対価の額の計（1-2）（税込）1
        report.Text("Kingaku3_2", Strings.RSetFormat(csvDataRow.Kingaku3_2, "##,###,###,###,###", 19))
        '課税売上額0(消費税額）
        report.Text("Kingaku4_1", Strings.RSetFormat(csvDataRow.Kingaku4_1, "##,###,###,###,###", 19))
        '課税売上額1(消費税額）
        report.Text("Kingaku4_2", Strings.RSetFormat(csvDataRow.Kingaku4_2, "##,###,###,###,###", 19))
        '売上返品等に係る消費税額0
        report.Text("Kingaku5_1", Strings.RSetFormat(csvDataRow.Kingaku5_1, "##,###,###,###,###", 19))
        '売上返品等に係る消費税額1
        report.Text("Kingaku5_2", Strings.RSetFormat(csvDataRow.Kingaku5_2, "##,###,###,###,###", 19))
        '課税売上割合0
        report.Text("KazeiUriageRate6_1", Strings.RSetFormat(csvDataRow.KazeiUriageRate6_1, "###", 3))
        '課税売上割合1
        report.Text("KazeiUriageRate6_2", Strings.RSetFormat(csvDataRow.KazeiUriageRate6_2, "###", 3))
        '課税標準額対する消費税額か４項目0
        report.Text("Kingaku7_1", Strings.RSetFormat(csvDataRow.Kingaku7_1, "##,###,###,###,###", 19))
        '課税標準額対する消費税額か４項目1
        report.Text("Kingaku7_2", Strings.RSetFormat(csvDataRow.Kingaku7_2, "##,###,###,###,###", 19))
        '消費税額0（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku8_1", Strings.RSetFormat(csvDataRow.Kingaku8_1, "##,###,###,###,###", 19))
        '消費税額1（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku8_2", Strings.RSetFormat(csvDataRow.Kingaku8_2, "##,###,###,###,###", 19))
        '消費税額（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku8", Strings.RSetFormat(csvDataRow.Kingaku8, "##,###,###,###,###", 19))
        '消費税額0(3-4-8)
        report.Text("Kingaku9_1", Strings.RSetFormat(csvDataRow.Kingaku9_1, "##,###,###,###,###", 19))
        '消費税額1(3-4-8)
        report.Text("Kingaku9_2", Strings.RSetFormat(csvDataRow.Kingaku9_2, "##,###,###,###,###", 19))
        '消費税額(3-4-8)
        report.Text("Kingaku9", Strings.RSetFormat(csvDataRow.Kingaku9, "##,###,###,###,###", 19))
        '課税標準額に対する消費税額
        report.Text("Kingaku10", Strings.RSetFormat(csvDataRow.Kingaku10, "##,###,###,###,###", 19))
        '（課税売上等に係る消費税額-売上返品等に係る消費税額）
        report.Text("Kingaku11", Strings.RSetFormat(csvDataRow.Kingaku11, "##,###,###,###,###", 19))
        '控除対象仕入税額等の計算表（一）の「29」を足した額
        report.Text("Kingaku12", Strings.RSetFormat(csvDataRow.Kingaku12, "##,###,###,###,###", 19))
        '控除対象仕入税額等の計算表（一）「39」
        report.Text("Kingaku13", Strings.RSetFormat(csvDataRow.Kingaku13, "##,###,###,###,###", 19))

        ' Disposal follows the last field write and is not inside a Finally, so it is reached only
        ' when every write above completes.
        komonsakiInfo.Dispose()
        komonsakiInfo = Nothing
        csvData.Dispose()
        csvData = Nothing

    End Sub

End Class

''' <summary>
''' 帳票出力・内容設定クラス（第十表　課税売上割合・控除対象仕入税額等の計算表(一)・控除対象仕入税額等の計算表(一)の八）
''' </summary>
''' <remarks></remarks>
Public Class Shz10PerT05x03xOutputEdit
    Inherits EditBase

    '----------------------------------------------------------
    '内容設定処理
    '----------------------------------------------------------
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, _
                                    ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' As in the other classes, FormClose runs from the Finally even if the name selection or
        ' the Shift_JIS lookup in EditDataSet throws.
        Try

            ' This form name pairs with the T_Shz10PerT05x03x table read in EditDataSet.
            report.FormOpen("CorShz10PerT05x03x", False)

            'レイヤー設定
            Dim scanNoKiridashiData As String = String.Empty
            Select Case info.ReportSyurui
                Case ReportSyurui.TukiSyorui, ReportSyurui.BlankTukiSyorui
                    scanNoKiridashiData = "A,B"
                Case ReportSyurui.KiridasiSyorui
                    scanNoKiridashiData = "A,B,E"
                Case ReportSyurui.SinkokuSyorui
                    scanNoKiridashiData = "A,B,F"
            End Select
            report.LayerSet(scanNoKiridashiData)

            '-------------
            '   位置調整
            '-------------
            PositionSetting(report, info)

            '-------------
            '帳票帳票編集
            '-------------
            EditDataSet(report, info)

        Finally
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 申告書データを帳票にセットする
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '顧問先情報
        Dim komonsakiInfo = New ShzKomonsakiInfoData
        ' Unlike the other two classes, the client row is used here. HojinKojinKbn selects the
        ' name branch, and KomonsakiName or DaihyoshaName from this row serves as the fallback
        ' name.
        komonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim komonsakiInfoRow = komonsakiInfo.M_CmmKomonsakiInfo(0)

        '署名分離用
        Dim daihyoshaName As String

        '申告書期間をセット
        Dim shinkoku = New Shz10PerShinkokushoIppanData
        ' The filing period comes from row 0 of T_Shz10PerShinkokushoIppan through NFromKazeiKikan
        ' and NToKazeiKikan, not from GetOutputShinkokuData. This form therefore needs that table
        ' present with at least one row.
        shinkoku.Merge(info.Data.Tables("T_Shz10PerShinkokushoIppan"))
        Dim shinkokuRow = shinkoku.T_Shz10PerShinkokushoIppan(0)

        ' The per-form row supplies the target period, the two business names and every amount and
        ' rate written below; only row 0 is read.
        Dim csvData As New Shz10PerT05x03xData
        csvData.Merge(info.Data.Tables("T_Shz10PerT05x03x"))
        Dim csvDataRow = csvData.T_Shz10PerT05x03x(0)

        '期間(自)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokuRow.NFromKazeiKikan)
        '期間(至)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokuRow.NToKazeiKikan)

        '自
        ShzReportCommon.SetFuhyoReportDateText(report, "FromTaishoKikan-", csvDataRow.NFromTaishoKikan)
        '至
        ShzReportCommon.SetFuhyoReportDateText(report, "ToTaishoKikan-", csvDataRow.NToTaishoKikan)
        '代表者氏名 or 屋号
        If Not komonsakiInfoRow.HojinKojinKbn Then
            '法人
            If shinkokuRow.YagoKbn Then
                ' HojinKojinKbn False takes the branch labelled corporate. When YagoKbn is set
                ' there, the trade name Yago from the filing row is printed instead of the client
                ' name.
                daihyoshaName = shinkokuRow.Yago
            Else
                ' Without YagoKbn, the client master's KomonsakiName is printed.
                daihyoshaName = komonsakiInfoRow.KomonsakiName
            End If
        Else
            '個人
            If shinkokuRow.DaihyoshaNameKbn Then
                ' In the individual branch, DaihyoshaNameKbn makes the representative name stored
                ' on the filing row win over the one in the client master.
                daihyoshaName = shinkokuRow.DaihyoshaName
            Else
                ' All four branches assign daihyoshaName, so it is always set before the byte
                ' count below.
                daihyoshaName = komonsakiInfoRow.DaihyoshaName
            End If
        End If

        ' The length is measured in Shift_JIS bytes, where half-width characters take one byte and
        ' full-width characters take two. The limit therefore counts full-width characters double.
        Dim enc As Encoding = Encoding.GetEncoding("Shift_Jis")
        Dim byteCount As Integer = enc.GetByteCount(daihyoshaName)

        ' For example, 18 full-width characters give 36 bytes and go to DAIHYO, while 19 give 38
        ' bytes and go to DaihyoshaName. The limit 36 and both field names match the arguments the
        ' other two classes pass to SetFuhyoReportDaihyoshaName.
        If byteCount <= 36 Then
            report.Text("DAIHYO", daihyoshaName)
        Else
            ' Exactly one of the two name fields is written; this method never writes the other
            ' one.
            report.Text("DaihyoshaName", daihyoshaName)
        End If

        '事業区分1
        report.Text("JigyoName1", csvDataRow.JigyoName1)
        '事業区分2
        report.Text("JigyoName2", csvDataRow.JigyoName2)
        '売上高（税込）0
        report.Text("Kingaku1_1", Strings.RSetFormat(csvDataRow.Kingaku1_1, "##,###,###,###,###", 19))
        '売上高（税込）1
        report.Text("Kingaku1_2", Strings.RSetFormat(csvDataRow.Kingaku1_2, "##,###,###,###,###", 19))
        '課売仕入高（税込）0
        report.Text("Kingaku2_1", Strings.RSetFormat(csvDataRow.Kingaku2_1, "##,###,###,###,###", 19))
        '課売仕入高（税込）1
        report.Text("Kingaku2_2", Strings.RSetFormat(csvDataRow.Kingaku2_2, "##,###,###,###,###", 19))
        '課税売上割合0
        report.Text("KazeiUriageRate3_1", Strings.RSetFormat(csvDataRow.KazeiUriageRate3_1, "###", 3))
        '課税売上割合1
        report.Text("KazeiUriageRate3_2", Strings.RSetFormat(csvDataRow.KazeiUriageRate3_2, "###", 3))
        '課税標準額に対する消費税額3-7)0
        report.Text("Kingaku4_1", Strings.RSetFormat(csvDataRow.Kingaku4_1, "##,###,###,###,###", 19))
        '課税標準額に対する消費税額3-7)1
        report.Text("Kingaku4_2", Strings.RSetFormat(csvDataRow.Kingaku4_2, "##,###,###,###,###", 19))
        '消費税額0（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku5_1", Strings.RSetFormat(csvDataRow.Kingaku5_1, "##,###,###,###,###", 19))
        '消費税額1（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku5_2", Strings.RSetFormat(csvDataRow.Kingaku5_2, "##,###,###,###,###", 19))

        '原則課税の計算式第２二の計算金額0
        report.Text("Kingaku6_1", Strings.RSetFormat(csvDataRow.Kingaku6_1, "##,###,###,###,###", 19))
        '原則課税の計算式第２二の計算金額1
        report.Text("Kingaku6_2", Strings.RSetFormat(csvDataRow.Kingaku6_2, "##,###,###,###,###", 19))
        '課売上5の消費税額0
        report.Text("Kingaku7_1", Strings.RSetFormat(csvDataRow.Kingaku7_1, "##,###,###,###,###", 19))
        '課売上5の消費税額1
        report.Text("Kingaku7_2", Strings.RSetFormat(csvDataRow.Kingaku7_2, "##,###,###,###,###", 19))
        '課売上5の消費税額
        report.Text("Kingaku7", Strings.RSetFormat(csvDataRow.Kingaku7, "##,###,###,###,###", 19))
        '消費税額0（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku8_1", Strings.RSetFormat(csvDataRow.Kingaku8_1, "##,###,###,###,###", 19))
        '消費税額1（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku8_2", Strings.RSetFormat(csvDataRow.Kingaku8_2, "##,###,###,###,###", 19))
        '消費税額（課税売上割合が95%以上で課税期間中の課税売上高が５億円以下の事業者）
        report.Text("Kingaku8", Strings.RSetFormat(csvDataRow.Kingaku8, "##,###,###,###,###", 19))
        '調整、個入
        report.Text("Kingaku9", Strings.RSetFormat(csvDataRow.Kingaku9, "##,###,###,###,###", 19))
        '課税標準額に対する消費税額
        report.Text("Kingaku10", Strings.RSetFormat(csvDataRow.Kingaku10, "##,###,###,###,###", 19))

        '控除対象仕入税額0
        report.Text("Kingaku11_1", Strings.RSetFormat(csvDataRow.Kingaku11_1, "##,###,###,###,###", 19))
        '控除対象仕入税額1
        report.Text("Kingaku11_2", Strings.RSetFormat(csvDataRow.Kingaku11_2, "##,###,###,###,###", 19))
        '返還等対価に係る消費税額0
        report.Text("Kingaku12_1", Strings.RSetFormat(csvDataRow.Kingaku12_1, "##,###,###,###,###", 19))
        '返還等対価に係る消費税額1
        report.Text("Kingaku12_2", Strings.RSetFormat(csvDataRow.Kingaku12_2, "##,###,###,###,###", 19))
        '控除対象消費税額に係る税額0
        report.Text("Kingaku13_2", Strings.RSetFormat(csvDataRow.Kingaku13_2, "##,###,###,###,###", 19))
        '控除対象消費税額に係る税額控除不足税額0
        report.Text("Kingaku14_2", Strings.RSetFormat(csvDataRow.Kingaku14_2, "##,###,###,###,###", 19))
        '控除対象消費税額の調整（加算又は減算額）0
        report.Text("Kingaku15_1", Strings.RSetFormat(csvDataRow.Kingaku15_1, "##,###,###,###,###", 19))
        '控除対象消費税額の調整（加算又は減算額）1
        report.Text("Kingaku15_2", Strings.RSetFormat(csvDataRow.Kingaku15_2, "##,###,###,###,###", 19))
        '控除対象消費税額の調整（加算又は減算額）0
        report.Text("Kingaku16_1", Strings.RSetFormat(csvDataRow.Kingaku16_1, "##,###,###,###,###", 19))
        '控除対象消費税額の調整（加算又は減算額）1
        report.Text("Kingaku16_2", Strings.RSetFormat(csvDataRow.Kingaku16_2, "##,###,###,###,###", 19))
        '控除対象仕入額に係る消費税額（8-9-:10-11＋12）
        report.Text("Kingaku17", Strings.RSetFormat(csvDataRow.Kingaku17, "##,###,###,###,###", 19))
        '実額か概算か＝概算の適用を受ける法人は
        report.Text("Kingaku18", Strings.RSetFormat(csvDataRow.Kingaku18, "##,###,###,###,###", 19))
        '控除過大調整税額
        report.Text("Kingaku19", Strings.RSetFormat(csvDataRow.Kingaku19, "##,###,###,###,###", 19))
        '返還等対価対価に係る税額又は控除過大調整税額
        report.Text("Kingaku20", Strings.RSetFormat(csvDataRow.Kingaku20, "##,###,###,###,###", 19))

        ' Three datasets are created in this method, including the filing data, and each is
        ' disposed here once every field has been written.
        komonsakiInfo.Dispose()
        komonsakiInfo = Nothing
        shinkoku.Dispose()
        shinkoku = Nothing
        csvData.Dispose()
        csvData = Nothing

    End Sub

End Class
