Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class ShzV272Fuhyo2OutputEdit

    Inherits EditBase

#Region " Method "

    ''' <summary>出力データ編集処理</summary>
    ''' <param name="report">出力エンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks>帳票に出力するデータの編集と設定を行う</remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        report.FormOpen("CorShzV272Fuhyo2", False)

        Try
            ' Only Result, ResultColor, All and AllView set layers (A,B; A,B,E; A,B,F); any other
            ' kind skips LayerSet.
            Select Case info.ReportSyurui

                Case ReportSyurui.Result, ReportSyurui.ResultColor
                    'レイヤーを全て表示する
                    report.LayerSet("A,B")

                Case ReportSyurui.All
                    'レイヤーを全て表示する
                    report.LayerSet("A,B,E")

                Case ReportSyurui.AllView
                    'レイヤーを全て表示する
                    report.LayerSet("A,B,F")

            End Select

            '出力位置調整
            PositionSetting(report, info)

            ' Runs inside the Try, so an exception from a missing table or empty row still lets
            ' the Finally close the form before propagating.
            EditDataSet(report, info)

        Finally
            report.FormClose()
        End Try

    End Sub


    ''' <summary>
    ''' 出力データ設定
    ''' </summary>
    ''' <param name="report">出力エンジンクラス</param>
    ''' <param name="info">出力情報クラス</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' 顧問先
        Dim M_CmmKomonsakiInfo As New ShzKomonsakiInfoData
        M_CmmKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim komonsakiinfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        ' Item(0) reads the first merged row with no check; an absent or empty M_CmmKomonsakiInfo
        ' table makes this method fail before any field is written.
        komonsakiinfoRow = M_CmmKomonsakiInfo.M_CmmKomonsakiInfo.Item(0)

        '申告書（一般）取得
        Dim ShinkokushoIppan As New ShzV272ShinkokushoIppanData
        ShinkokushoIppan.Merge(info.Data.Tables("T_ShzV272ShinkokushoIppan"))
        Dim nShinkokushoIppanRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
        nShinkokushoIppanRow = ShinkokushoIppan.T_ShzV272ShinkokushoIppan.Item(0)

        '付表２(一般)取得
        Dim NFhyo2IppanData As New ShzV272Fhyo2IppanData
        NFhyo2IppanData.Merge(info.Data.Tables("T_ShzV272Fhyo2Ippan"))
        Dim NFhyo2IppanRow As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow
        NFhyo2IppanRow = NFhyo2IppanData.T_ShzV272Fhyo2Ippan.Item(0)

        '事業年度
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", nShinkokushoIppanRow.NFromKazeiKikan)
        '至
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", nShinkokushoIppanRow.NToKazeiKikan)

        '代表者のセット
        Dim daihyoname As String
        ' HojinKojinKbn False picks Yago when YagoKbn is set, else the client name; True picks the
        ' return's DaihyoshaName when DaihyoshaNameKbn is set, else the master's.
        If Not komonsakiinfoRow.HojinKojinKbn Then
            If nShinkokushoIppanRow.YagoKbn Then
                daihyoname = nShinkokushoIppanRow.Yago
            Else
                daihyoname = komonsakiinfoRow.KomonsakiName
            End If
        Else

            '氏名・名称（代表者）
            If nShinkokushoIppanRow.DaihyoshaNameKbn Then
                daihyoname = nShinkokushoIppanRow.DaihyoshaName
            Else
                daihyoname = komonsakiinfoRow.DaihyoshaName
            End If

        End If

        '文字列をバイト配列に変換する
        Dim sjisEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")
        Dim byteCount As Integer = sjisEnc.GetByteCount(daihyoname)

        ' Up to 36 Shift_JIS bytes goes to DAIHYO and longer names to DaihyoshaName: 10 full-width
        ' characters plus 16 ASCII characters make 36 bytes and stay in DAIHYO.
        If byteCount <= 36 Then
            report.Text("DAIHYO", daihyoname)
        Else
            report.Text("DaihyoshaName", daihyoname)
        End If

        '１の(一)の特殊売上額
        report.Text("FY22-SIN1(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku1, "##,###,###,###,###", 19))
        report.Text("FY22-SIN2(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku2, "##,###,###,###,###", 19))
        report.Text("FY22-SIN3(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku3, "##,###,###,###,###", 19))

        Dim strFormat As String

        If NFhyo2IppanRow.Fhyo2Kingaku1 <> 0 OrElse _
           NFhyo2IppanRow.Fhyo2Kingaku2 <> 0 OrElse _
           NFhyo2IppanRow.Fhyo2Kingaku3 <> 0 Then
            strFormat = "##,###,###,###,##0"    '--- 改訂-------2011.4.9
        Else
            strFormat = "##,###,###,###,###"    '--- 改訂-------2011.4.9
        End If

        report.Text("FY22-SIN4(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku4, strFormat, 19))

        report.Text("FY22-SIN5(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku5, "##,###,###,###,###", 19))
        report.Text("FY22-SIN6(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku6, "##,###,###,###,###", 19))

        If NFhyo2IppanRow.Fhyo2Kingaku5 <> 0 OrElse _
           NFhyo2IppanRow.Fhyo2Kingaku6 <> 0 Then
            strFormat = "##,###,###,###,##0"    '--- 改訂-------2011.4.9
        Else
            strFormat = "##,###,###,###,###"    '--- 改訂-------2011.4.9
        End If

        report.Text("FY22-SIN7(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku7, strFormat, 19))

        ' A zero rate leaves FY22-URIWARI unwritten instead of printing 0.00.
        If NFhyo2IppanRow.KazeiUriageRate <> 0 Then
            report.Text("FY22-URIWARI", RSetFormat(NFhyo2IppanRow.KazeiUriageRate, "##0.00", 6))
        End If

        '１の(二)原則課税分
        report.Text("FY22-SIN8(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku8, "##,###,###,###,###", 19))
        report.Text("FY22-SIN9(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku9, "##,###,###,###,###", 19))
        report.Text("FY22-SIN10(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku10, "##,###,###,###,###", 19))
        report.Text("FY22-SIN11(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku11, "##,###,###,###,###", 19))
        report.Text("FY22-SIN12(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku12, "##,###,###,###,###", 19))
        report.Text("FY22-SIN13(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku13, "##,###,###,###,###", 19))
        report.Text("FY22-SIN14(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku14, "##,###,###,###,###", 19))
        '２の(一)１項目
        report.Text("FY22-SIN15(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku15, "##,###,###,###,###", 19))
        '２の(一)２項目
        report.Text("FY22-SIN16(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku16, "##,###,###,###,###", 19))
        '３の(一)１項目
        report.Text("FY22-SIN17(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku17, "##,###,###,###,###", 19))
        '３の(一)２項目
        report.Text("FY22-SIN18(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku18, "##,###,###,###,###", 19))
        '３の(一)３項目
        report.Text("FY22-SIN19(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku19, "##,###,###,###,###", 19))
        '４の(一)１項目
        report.Text("FY22-SIN20(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku20, "##,###,###,###,###", 19))
        '４の(一)２項目
        report.Text("FY22-SIN21(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku21, "##,###,###,###,###", 19))
        '４の(一)３項目
        report.Text("FY22-SIN22(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku22, "##,###,###,###,###", 19))
        '４の(一)４項目
        report.Text("FY22-SIN23(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku23, "##,###,###,###,###", 19))
        '４の(一)５項目
        report.Text("FY22-SIN24(2)", RSetFormat(NFhyo2IppanRow.Fhyo2Kingaku24, "##,###,###,###,###", 19))

        ' The note with the JunzuruWariai ratio, formatted with "#0.00" so that 75 becomes 75.00,
        ' appears only when ShirekojoAnbunKbn is set and the ratio is non-zero.
        If komonsakiinfoRow.ShirekojoAnbunKbn AndAlso _
            komonsakiinfoRow.JunzuruWariai <> 0 Then

            report.Text("FY22-JYNZURU", _
                        String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", _
                                       RSetFormat(komonsakiinfoRow.JunzuruWariai, "#0.00", 5)))
        End If

        ' Disposal of the three local datasets follows the last write and is not in a Finally, so
        ' it runs only when every step above completes.
        M_CmmKomonsakiInfo.Dispose()
        M_CmmKomonsakiInfo = Nothing

        ShinkokushoIppan.Dispose()
        ShinkokushoIppan = Nothing

        NFhyo2IppanData.Dispose()
        NFhyo2IppanData = Nothing
    End Sub
#End Region

End Class
