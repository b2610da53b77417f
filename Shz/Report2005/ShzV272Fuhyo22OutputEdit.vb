Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class ShzV272Fuhyo22OutputEdit

    Inherits EditBase

#Region " Method "

    ''' <summary>出力データ編集処理</summary>
    ''' <param name="report">出力エンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks>帳票に出力するデータの編集と設定を行う</remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        report.FormOpen("CorShzV272Fuhyo22", False)

        Try
            ' Result and ResultColor show layers A and B, All adds E and AllView adds F; any other
            ' report kind matches no case, so LayerSet is not called for it.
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

            ' Runs last inside the Try, so an exception from a missing table or an empty row
            ' propagates out of OutputEdit only after the Finally has closed the form.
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
        ' Merge copies the named table's rows into a fresh typed dataset so they can be read
        ' through typed properties; the table must exist in info.Data and hold at least one row,
        ' because Item(0) below indexes the first row with no emptiness check.
        M_CmmKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim komonsakiinfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        ' Only the first row is used; any further rows in this or the other two tables are
        ' ignored.
        komonsakiinfoRow = M_CmmKomonsakiInfo.M_CmmKomonsakiInfo.Item(0)

        '申告書（一般）取得
        Dim ShinkokushoIppan As New ShzV272ShinkokushoIppanData
        ShinkokushoIppan.Merge(info.Data.Tables("T_ShzV272ShinkokushoIppan"))
        Dim nShinkokushoIppanRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
        nShinkokushoIppanRow = ShinkokushoIppan.T_ShzV272ShinkokushoIppan.Item(0)

        '付表２－２(一般)取得
        Dim NFhyo2_2IppanData As New ShzV272Fhyo2_2IppanData
        NFhyo2_2IppanData.Merge(info.Data.Tables("T_ShzV272Fhyo2_2Ippan"))
        Dim NFhyo2_2IppanRow As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow
        NFhyo2_2IppanRow = NFhyo2_2IppanData.T_ShzV272Fhyo2_2Ippan.Item(0)

        '事業年度
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", nShinkokushoIppanRow.NFromKazeiKikan)
        '至
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", nShinkokushoIppanRow.NToKazeiKikan)

        '代表者のセット
        Dim daihyoname As String
        ' The name has four sources: when HojinKojinKbn is False, the return's Yago if YagoKbn is
        ' set, otherwise the client name; when True, the return's DaihyoshaName if
        ' DaihyoshaNameKbn is set, otherwise the master's DaihyoshaName, so the return-row value
        ' overrides the master only when its flag is on.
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
        ' Length is measured in Shift_JIS bytes rather than characters because full-width
        ' characters take two bytes each: 18 kanji are 36 bytes and go to DAIHYO, while 19 kanji
        ' are 38 bytes and go to DaihyoshaName.
        Dim byteCount As Integer = sjisEnc.GetByteCount(daihyoname)

        ' Exactly one of the two form fields receives the name; the other is left unwritten.
        If byteCount <= 36 Then
            report.Text("DAIHYO", daihyoname)
        Else
            report.Text("DaihyoshaName", daihyoname)
        End If

        '１‐（１）
        report.Text("ZeiritsuA(1)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku1A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(1)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku1B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(1)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku1C, "##,###,###,###,###", 19))
        '１‐（２）
        report.Text("GokeiD(1)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku1D, "##,###,###,###,###", 19))
        report.Text("GokeiD(2)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku2D, "##,###,###,###,###", 19))
        report.Text("GokeiD(3)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku3D, "##,###,###,###,###", 19))

        Dim strFormat As String

        If NFhyo2_2IppanRow.Fhyo2_2Kingaku1D <> 0 OrElse _
           NFhyo2_2IppanRow.Fhyo2_2Kingaku2D <> 0 OrElse _
           NFhyo2_2IppanRow.Fhyo2_2Kingaku3D <> 0 Then
            strFormat = "##,###,###,###,##0"    '--- 改訂-------2011.4.9
        Else
            strFormat = "##,###,###,###,###"    '--- 改訂-------2011.4.9
        End If

        report.Text("GokeiD(4)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku4D, strFormat, 19))
        report.Text("GokeiD(5)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku5D, "##,###,###,###,###", 19))
        report.Text("GokeiD(6)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku6D, "##,###,###,###,###", 19))

        If NFhyo2_2IppanRow.Fhyo2_2Kingaku5D <> 0 OrElse _
           NFhyo2_2IppanRow.Fhyo2_2Kingaku6D <> 0 Then
            strFormat = "##,###,###,###,##0"    '--- 改訂-------2011.4.9
        Else
            strFormat = "##,###,###,###,###"    '--- 改訂-------2011.4.9
        End If

        report.Text("GokeiD(7)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku7D, strFormat, 19))

        ' The ratio field is written only for a non-zero rate, so a zero rate leaves it empty
        ' instead of printing 0.00; a rate of 95.5 formatted with "##0.00" becomes 95.50.
        If NFhyo2_2IppanRow.KazeiUriageRate <> 0 Then
            report.Text("KazeiUriageWariai", RSetFormat(NFhyo2_2IppanRow.KazeiUriageRate, "##0.00", 6))
        End If

        '１‐（３）
        report.Text("ZeiritsuA(8)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku8A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(8)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku8B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(8)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku8C, "##,###,###,###,###", 19))
        report.Text("GokeiD(8)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku8D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(9)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku9A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(9)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku9B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(9)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku9C, "##,###,###,###,###", 19))
        report.Text("GokeiD(9)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku9D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuC(10)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku10C, "##,###,###,###,###", 19))
        report.Text("GokeiD(10)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku10D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuC(11)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku11C, "##,###,###,###,###", 19))
        report.Text("GokeiD(11)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku11D, "##,###,###,###,###", 19))
        '１‐（４）
        report.Text("ZeiritsuA(12)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku12A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(12)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku12B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(12)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku12C, "##,###,###,###,###", 19))
        report.Text("GokeiD(12)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku12D, "##,###,###,###,###", 19))
        '１‐（５）
        report.Text("ZeiritsuA(13)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku13A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(13)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku13B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(13)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku13C, "##,###,###,###,###", 19))
        report.Text("GokeiD(13)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku13D, "##,###,###,###,###", 19))
        '１‐（６）
        report.Text("ZeiritsuA(14)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku14A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(14)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku14B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(14)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku14C, "##,###,###,###,###", 19))
        report.Text("GokeiD(14)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku14D, "##,###,###,###,###", 19))
        '２‐（１）
        report.Text("ZeiritsuA(15)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku15A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(15)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku15B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(15)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku15C, "##,###,###,###,###", 19))
        report.Text("GokeiD(15)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku15D, "##,###,###,###,###", 19))
        '２‐（２）
        report.Text("ZeiritsuA(16)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku16A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(16)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku16B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(16)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku16C, "##,###,###,###,###", 19))
        report.Text("GokeiD(16)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku16D, "##,###,###,###,###", 19))
        '３‐（１）
        report.Text("ZeiritsuA(17)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku17A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(17)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku17B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(17)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku17C, "##,###,###,###,###", 19))
        report.Text("GokeiD(17)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku17D, "##,###,###,###,###", 19))
        '３‐（２）
        report.Text("ZeiritsuA(18)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku18A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(18)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku18B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(18)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku18C, "##,###,###,###,###", 19))
        report.Text("GokeiD(18)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku18D, "##,###,###,###,###", 19))
        '３‐（３）
        report.Text("ZeiritsuA(19)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku19A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(19)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku19B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(19)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku19C, "##,###,###,###,###", 19))
        report.Text("GokeiD(19)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku19D, "##,###,###,###,###", 19))
        '４‐（１）
        report.Text("ZeiritsuA(20)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku20A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(20)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku20B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(20)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku20C, "##,###,###,###,###", 19))
        report.Text("GokeiD(20)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku20D, "##,###,###,###,###", 19))
        '４‐（２）
        report.Text("ZeiritsuA(21)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku21A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(21)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku21B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(21)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku21C, "##,###,###,###,###", 19))
        report.Text("GokeiD(21)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku21D, "##,###,###,###,###", 19))
        '４‐（３）
        report.Text("ZeiritsuA(22)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku22A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(22)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku22B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(22)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku22C, "##,###,###,###,###", 19))
        report.Text("GokeiD(22)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku22D, "##,###,###,###,###", 19))
        '４‐（４）
        report.Text("ZeiritsuA(23)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku23A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(23)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku23B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(23)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku23C, "##,###,###,###,###", 19))
        report.Text("GokeiD(23)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku23D, "##,###,###,###,###", 19))
        '４‐（５）
        report.Text("ZeiritsuA(24)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku24A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(24)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku24B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(24)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku24C, "##,###,###,###,###", 19))
        report.Text("GokeiD(24)", RSetFormat(NFhyo2_2IppanRow.Fhyo2_2Kingaku24D, "##,###,###,###,###", 19))

        ' The note is printed only when ShirekojoAnbunKbn is set and JunzuruWariai is non-zero;
        ' the ratio is formatted with "#0.00" and inserted into the fixed sentence, so a ratio of
        ' 80 shows as 80.00 before the percent sign.
        If komonsakiinfoRow.ShirekojoAnbunKbn AndAlso _
            komonsakiinfoRow.JunzuruWariai <> 0 Then

            report.Text("Junzuruwariai", _
                        String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", _
                                       RSetFormat(komonsakiinfoRow.JunzuruWariai, "#0.00", 5)))
        End If

        ' The three datasets hold only the copies merged in this method and are disposed after the
        ' last field is written; these calls are not in a Finally, so they run only when every
        ' step above completes.
        M_CmmKomonsakiInfo.Dispose()
        M_CmmKomonsakiInfo = Nothing

        ShinkokushoIppan.Dispose()
        ShinkokushoIppan = Nothing

        NFhyo2_2IppanData.Dispose()
        NFhyo2_2IppanData = Nothing
    End Sub
#End Region

End Class
