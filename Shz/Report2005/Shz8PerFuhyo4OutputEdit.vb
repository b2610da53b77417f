' Fills the fourth page of the consumption-tax shortfall refund statement form from a dataset.
' OutputEdit opens the form layout, picks the print layers from the report kind, then calls
' PositionSetting and EditDataSet before closing the form in a Finally block. EditDataSet copies
' three tables out of info.Data into typed datasets and takes the first row of each. It prints the
' taxable-period dates and an addressee name, then writes the amount cells row by row. The
' constants hold the engine field names that those amount cells are written to.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

'--------------------------------------------------------------------------------
' 消費税の不足額還付申告に係る明細書【第四面】[様式]帳票編集用クラス
'--------------------------------------------------------------------------------
Public Class Shz8PerFuhyo4OutputEdit
    Inherits EditBase

#Region " 定数定義 "

    '--------------------------------------------------------------------------------
    ' 定数定義
    '--------------------------------------------------------------------------------
    Const cNableitemZeiritsu1A As String = "ZeiritsuA(1)"       '項目名
    ''' <summary>
    ''' Field names are a column letter plus the row number in parentheses. Rows 1 to 9 have columns
    ''' A, B, C and total D, rows 11, 12, 14 and 15 have only B, C and D, and rows 10, 13 and 16
    ''' have only D.
    ''' </summary>
    Const cNableitemZeiritsu1B As String = "ZeiritsuB(1)"       '項目名
    Const cNableitemZeiritsu1C As String = "ZeiritsuC(1)"       '項目名
    Const cNableitemGokei1D As String = "GokeiD(1)"             '項目名
    Const cNableitemZeiritsu2A As String = "ZeiritsuA(2)"       '項目名
    Const cNableitemZeiritsu2B As String = "ZeiritsuB(2)"       '項目名
    Const cNableitemZeiritsu2C As String = "ZeiritsuC(2)"       '項目名
    Const cNableitemGokei2D As String = "GokeiD(2)"             '項目名
    Const cNableitemZeiritsu3A As String = "ZeiritsuA(3)"       '項目名
    Const cNableitemZeiritsu3B As String = "ZeiritsuB(3)"       '項目名
    Const cNableitemZeiritsu3C As String = "ZeiritsuC(3)"       '項目名
    Const cNableitemGokei3D As String = "GokeiD(3)"             '項目名
    Const cNableitemZeiritsu4A As String = "ZeiritsuA(4)"       '項目名
    Const cNableitemZeiritsu4B As String = "ZeiritsuB(4)"       '項目名
    Const cNableitemZeiritsu4C As String = "ZeiritsuC(4)"       '項目名
    Const cNableitemGokei4D As String = "GokeiD(4)"             '項目名
    Const cNableitemZeiritsu5A As String = "ZeiritsuA(5)"       '項目名
    Const cNableitemZeiritsu5B As String = "ZeiritsuB(5)"       '項目名
    Const cNableitemZeiritsu5C As String = "ZeiritsuC(5)"       '項目名
    Const cNableitemGokei5D As String = "GokeiD(5)"             '項目名
    Const cNableitemZeiritsu6A As String = "ZeiritsuA(6)"       '項目名
    Const cNableitemZeiritsu6B As String = "ZeiritsuB(6)"       '項目名
    Const cNableitemZeiritsu6C As String = "ZeiritsuC(6)"       '項目名
    Const cNableitemGokei6D As String = "GokeiD(6)"             '項目名
    Const cNableitemZeiritsu7A As String = "ZeiritsuA(7)"       '項目名
    Const cNableitemZeiritsu7B As String = "ZeiritsuB(7)"       '項目名
    Const cNableitemZeiritsu7C As String = "ZeiritsuC(7)"       '項目名
    Const cNableitemGokei7D As String = "GokeiD(7)"             '項目名
    Const cNableitemZeiritsu8A As String = "ZeiritsuA(8)"       '項目名
    Const cNableitemZeiritsu8B As String = "ZeiritsuB(8)"       '項目名
    Const cNableitemZeiritsu8C As String = "ZeiritsuC(8)"       '項目名
    Const cNableitemGokei8D As String = "GokeiD(8)"             '項目名
    Const cNableitemZeiritsu9A As String = "ZeiritsuA(9)"       '項目名
    Const cNableitemZeiritsu9B As String = "ZeiritsuB(9)"       '項目名
    Const cNableitemZeiritsu9C As String = "ZeiritsuC(9)"       '項目名
    Const cNableitemGokei9D As String = "GokeiD(9)"             '項目名
    ''' <summary>
    ''' Row 10 has only the total column D, so no A, B or C names exist for it.
    ''' </summary>
    Const cNableitemGokei10D As String = "GokeiD(10)"           '項目名
    ''' <summary>
    ''' Rows 11 and 12 start at column B; there is no column A field for them.
    ''' </summary>
    Const cNableitemZeiritsu11B As String = "ZeiritsuB(11)"     '項目名
    Const cNableitemZeiritsu11C As String = "ZeiritsuC(11)"     '項目名
    Const cNableitemGokei11D As String = "GokeiD(11)"           '項目名
    Const cNableitemZeiritsu12B As String = "ZeiritsuB(12)"     '項目名
    Const cNableitemZeiritsu12C As String = "ZeiritsuC(12)"     '項目名
    Const cNableitemGokei12D As String = "GokeiD(12)"           '項目名
    ''' <summary>
    ''' Row 13, like row 10 and row 16, has only the total column.
    ''' </summary>
    Const cNableitemGokei13D As String = "GokeiD(13)"           '項目名
    Const cNableitemZeiritsu14B As String = "ZeiritsuB(14)"     '項目名
    Const cNableitemZeiritsu14C As String = "ZeiritsuC(14)"     '項目名
    Const cNableitemGokei14D As String = "GokeiD(14)"           '項目名
    Const cNableitemZeiritsu15B As String = "ZeiritsuB(15)"     '項目名
    Const cNableitemZeiritsu15C As String = "ZeiritsuC(15)"     '項目名
    Const cNableitemGokei15D As String = "GokeiD(15)"           '項目名
    Const cNableitemGokei16D As String = "GokeiD(16)"           '項目名

#End Region

    '--------------------------------------------------------------------------------
    ' 帳票編集処理オーバーライド部
    '--------------------------------------------------------------------------------
    ' 機能：帳票編集処理を行う
    '   引数：report  帳票エンジンクラス
    '       ：info 出力情報クラス
    '--------------------------------------------------------------------------------
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '帳票ＩＤの設定
        report.FormOpen("CorShz8PerFuhyo4", False)

        ' FormOpen sits before the Try, so the Finally below closes the form whenever it was
        ' opened, even if positioning or data setting throws.
        Try

            '帳票種類より出力対象のレイヤーを選択
            '帳票出力区分の設定
            Select Case info.ReportSyurui
                ' The HonheyiKoudoudou and Teisei kinds print only layers A and B. A report kind
                ' not matched by any Case falls through with no layer set here.
                Case ReportSyurui.HonheyiKoudoudou, ReportSyurui.Teisei
                    report.LayerSet("A,B")

                ' The Hokyu kind adds layer E on top of A and B.
                Case ReportSyurui.Hokyu
                    report.LayerSet("A,B,E")

                ' The Zyutai kind adds layer F on top of A and B.
                Case ReportSyurui.Zyutai
                    report.LayerSet("A,B,F")

            End Select

            '位置のセット
            PositionSetting(report, info)

            'データをセット
            EditDataSet(report, info)

        Finally
            '帳票クラスの後処理：クローズ（必須）
            report.FormClose()
        End Try

    End Sub

    '--------------------------------------------------------------------------------
    ' 機能：帳票に値をセットする
    '   引数：report  帳票エンジンクラス
    '       ：info 出力情報クラス
    '--------------------------------------------------------------------------------
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Holds the single detail row whose Fhyo4Kingaku fields feed every amount cell.
        Dim reportData As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow

        ' Supplies the taxable-period dates and the flags that choose the addressee name.
        Dim reportHead As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow

        ' マスタデータセット
        Dim KomonsakiInfoData As New ShzKomonsakiInfoData
        ' Merge copies the named table from info.Data into the typed dataset so its rows can be
        ' read through typed properties.
        KomonsakiInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        ' Only the first row is read, and an empty master table makes this index throw before
        ' anything is printed.
        Dim FooterData As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = KomonsakiInfoData.M_CmmKomonsakiInfo(0)

        '帳票データセット
        Dim HeadData As New Shz8perShinkokushoKaniData
        HeadData.Merge(info.Data.Tables("T_Shz8perShinkokushoKani"))
        ' Only the first header row is used, and the same empty-table rule applies.
        reportHead = HeadData.T_Shz8perShinkokushoKani(0)

        '帳票データセット
        Dim DetailData As New Shz8perFhyo4KaniData
        DetailData.Merge(info.Data.Tables("T_Shz8perFhyo4Kani"))
        ' Only the first detail row is used; any further rows are ignored.
        reportData = DetailData.T_Shz8perFhyo4Kani(0)

        'ヘッダーをセット
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", reportHead.NFromKazeiKikan)
        ' The start date goes to fields prefixed KIKAN-ZI- and the end date to fields prefixed
        ' KIKAN-IT-, both through the shared helper.
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", reportHead.NToKazeiKikan)

        '宛先の判定 上から順に優先
        Dim Tgtstr As String
        ' A False HojinKojinKbn means a corporation. In that case the header's trade name is used
        ' when YagoKbn is set, otherwise the master's client name. When it is True, the header's
        ' representative name wins if DaihyoshaNameKbn is set, otherwise the master's
        ' representative name.
        If FooterData.HojinKojinKbn = False Then '法人・個人区分　法人
            'S107 マスタの法人・個人区分が法人の場合に,納税者・代理人区分（ABC）によって印字内容が決定されていたものを修正
            If reportHead.YagoKbn = True Then
                '屋号の指定がある場合
                Tgtstr = reportHead.Yago
            Else
                '顧問先名
                Tgtstr = FooterData.KomonsakiName
            End If
        Else
            If reportHead.DaihyoshaNameKbn = True Then
                '代表者の指定がある場合
                Tgtstr = reportHead.DaihyoshaName
            Else
                '事業主名
                Tgtstr = FooterData.DaihyoshaName
            End If
        End If

        Dim MojiCount As Integer
        ' Length is measured in Shift_JIS bytes, where a full-width character counts 2 and a
        ' half-width one counts 1. The 36-byte limit therefore fits 18 full-width characters.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")
        MojiCount = enc.GetByteCount(Tgtstr)

        ' Names up to 36 bytes go to the DAIHYO field and longer ones go to DaihyoshaName. For
        ' example, 20 full-width characters make 40 bytes and take the second field. Only one of
        ' the two fields is ever filled.
        If MojiCount <= 36 Then
            report.Text("DAIHYO", Tgtstr)
        Else
            report.Text("DaihyoshaName", Tgtstr)
        End If


        ' Row 1 is printed in thousands. Fix truncates toward zero, the result is formatted at
        ' width 16, and a trailing comma is appended. For example, 1,234,567 is passed as 1234 and
        ' -2,500 as -2. Amounts whose absolute value is under 1000, zero included, leave the cell
        ' blank.
        If Math.Abs(reportData.Fhyo4Kingaku1A) >= 1000 Then
            report.Text(cNableitemZeiritsu1A, RSetFormat(Fix(reportData.Fhyo4Kingaku1A / 1000), "##,###,###,###", 16) + ",")
        End If

        ' Column B of row 1 follows the same thousands rule and threshold.
        If Math.Abs(reportData.Fhyo4Kingaku1B) >= 1000 Then
            report.Text(cNableitemZeiritsu1B, RSetFormat(Fix(reportData.Fhyo4Kingaku1B / 1000), "##,###,###,###", 16) + ",")
        End If

        ' Column C of row 1 follows the same thousands rule and threshold.
        If Math.Abs(reportData.Fhyo4Kingaku1C) >= 1000 Then
            report.Text(cNableitemZeiritsu1C, RSetFormat(Fix(reportData.Fhyo4Kingaku1C / 1000), "##,###,###,###", 16) + ",")
        End If

        ' The row 1 total is scaled the same way, independently of A to C. Its truncation is
        ' applied to the stored total, not to the sum of the truncated cells.
        If Math.Abs(reportData.Fhyo4Kingaku1D) >= 1000 Then
            report.Text(cNableitemGokei1D, RSetFormat(Fix(reportData.Fhyo4Kingaku1D / 1000), "##,###,###,###", 16) + ",")
        End If
        ' From row 2 on, amounts are printed in full with no scaling and no threshold. The pattern
        ' has one more digit group and the width is 19, so zero values also reach the formatter.
        report.Text(cNableitemZeiritsu2A, RSetFormat(reportData.Fhyo4Kingaku2A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu2B, RSetFormat(reportData.Fhyo4Kingaku2B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu2C, RSetFormat(reportData.Fhyo4Kingaku2C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei2D, RSetFormat(reportData.Fhyo4Kingaku2D, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu3A, RSetFormat(reportData.Fhyo4Kingaku3A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu3B, RSetFormat(reportData.Fhyo4Kingaku3B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu3C, RSetFormat(reportData.Fhyo4Kingaku3C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei3D, RSetFormat(reportData.Fhyo4Kingaku3D, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu4A, RSetFormat(reportData.Fhyo4Kingaku4A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu4B, RSetFormat(reportData.Fhyo4Kingaku4B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu4C, RSetFormat(reportData.Fhyo4Kingaku4C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei4D, RSetFormat(reportData.Fhyo4Kingaku4D, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu5A, RSetFormat(reportData.Fhyo4Kingaku5A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu5B, RSetFormat(reportData.Fhyo4Kingaku5B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu5C, RSetFormat(reportData.Fhyo4Kingaku5C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei5D, RSetFormat(reportData.Fhyo4Kingaku5D, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu6A, RSetFormat(reportData.Fhyo4Kingaku6A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu6B, RSetFormat(reportData.Fhyo4Kingaku6B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu6C, RSetFormat(reportData.Fhyo4Kingaku6C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei6D, RSetFormat(reportData.Fhyo4Kingaku6D, "##,###,###,###,###", 19)) '項目名
        ' Rows 7 to 9 repeat the four-column layout of rows 2 to 6 with the same pattern and
        ' width.
        report.Text(cNableitemZeiritsu7A, RSetFormat(reportData.Fhyo4Kingaku7A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu7B, RSetFormat(reportData.Fhyo4Kingaku7B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu7C, RSetFormat(reportData.Fhyo4Kingaku7C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei7D, RSetFormat(reportData.Fhyo4Kingaku7D, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu8A, RSetFormat(reportData.Fhyo4Kingaku8A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu8B, RSetFormat(reportData.Fhyo4Kingaku8B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu8C, RSetFormat(reportData.Fhyo4Kingaku8C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei8D, RSetFormat(reportData.Fhyo4Kingaku8D, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu9A, RSetFormat(reportData.Fhyo4Kingaku9A, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu9B, RSetFormat(reportData.Fhyo4Kingaku9B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu9C, RSetFormat(reportData.Fhyo4Kingaku9C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei9D, RSetFormat(reportData.Fhyo4Kingaku9D, "##,###,###,###,###", 19)) '項目名
        ' Row 10 writes only its total; the data row has no A, B or C values read here.
        report.Text(cNableitemGokei10D, RSetFormat(reportData.Fhyo4Kingaku10D, "##,###,###,###,###", 19)) '項目名
        ' Rows 11 and 12 write columns B, C and D only.
        report.Text(cNableitemZeiritsu11B, RSetFormat(reportData.Fhyo4Kingaku11B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu11C, RSetFormat(reportData.Fhyo4Kingaku11C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei11D, RSetFormat(reportData.Fhyo4Kingaku11D, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu12B, RSetFormat(reportData.Fhyo4Kingaku12B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu12C, RSetFormat(reportData.Fhyo4Kingaku12C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei12D, RSetFormat(reportData.Fhyo4Kingaku12D, "##,###,###,###,###", 19)) '項目名
        ' Row 13 writes only its total.
        report.Text(cNableitemGokei13D, RSetFormat(reportData.Fhyo4Kingaku13D, "##,###,###,###,###", 19)) '項目名
        ' Rows 14 and 15 again write columns B, C and D only.
        report.Text(cNableitemZeiritsu14B, RSetFormat(reportData.Fhyo4Kingaku14B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu14C, RSetFormat(reportData.Fhyo4Kingaku14C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei14D, RSetFormat(reportData.Fhyo4Kingaku14D, "##,###,###,###,###", 19)) '項目名

        report.Text(cNableitemZeiritsu15B, RSetFormat(reportData.Fhyo4Kingaku15B, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemZeiritsu15C, RSetFormat(reportData.Fhyo4Kingaku15C, "##,###,###,###,###", 19)) '項目名
        report.Text(cNableitemGokei15D, RSetFormat(reportData.Fhyo4Kingaku15D, "##,###,###,###,###", 19)) '項目名

        ' Row 16 is the last cell written and holds only a total.
        report.Text(cNableitemGokei16D, RSetFormat(reportData.Fhyo4Kingaku16D, "##,###,###,###,###", 19)) '項目名

        'データセットの破棄
        KomonsakiInfoData.Dispose()
        ' The three typed datasets are disposed only after every field has been written, because
        ' the row variables read from them up to the last cell.
        KomonsakiInfoData = Nothing
        HeadData.Dispose()
        HeadData = Nothing
        DetailData.Dispose()
        DetailData = Nothing

    End Sub

End Class
