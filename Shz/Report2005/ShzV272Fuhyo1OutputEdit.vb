' Fills one report form from a data set, opening the named form, choosing its layers from the
' report kind, then writing a period, a name and a grid of amounts into named fields. OutputEdit
' owns the form's lifetime: it opens the form, selects layers, calls PositionSetting and then
' EditDataSet, and closes the form in a Finally block. EditDataSet reads only the first row of
' three tables from info.Data, copied into typed data sets, and releases those copies once every
' field is written.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' V272Form附表１の帳票編集クラスです
''' </summary>
''' <remarks></remarks>
Public Class ShzV272Fuhyo1OutputEdit
    Inherits Framework.Report.Engine.EditBase

    ''' <summary>
    ''' 帳票編集処理を行います
    ''' </summary>
    ''' <param name="report">レポートエンジン基本クラス</param>
    ''' <param name="info">レポート出力編集クラスパラメータ情報</param>
    ''' <remarks>帳票を編集する場合オーバーライドして下さい。</remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' The Finally block closes the form even if layer setup, positioning or data editing
        ' throws; the exception itself is not caught and still reaches the caller.
        Try
            report.FormOpen("CorShzV272Fuhyo1", False)

            ' sLayer stays empty for any report kind not listed below, so LayerSet then receives
            ' an empty string.
            Dim sLayer As String = String.Empty
            Select Case info.ReportSyurui
                Case ReportSyurui.ReportSyurui1, ReportSyurui.ReportSyurui5
                    ' Kinds 1 and 5 use only the two base layers A and B.
                    sLayer = "A,B"

                Case ReportSyurui.ReportSyurui2
                    ' Kind 2 adds layer E to the base layers A and B.
                    sLayer = "A,B,E"

                Case ReportSyurui.ReportSyurui3
                    ' Kind 3 adds layer F to the base layers A and B.
                    sLayer = "A,B,F"
            End Select

            ' The layer list is passed as one comma-separated string, after the form is open and
            ' before any field text is written.
            report.LayerSet(sLayer)

            '位置情報を文字変換バッファに設定
            PositionSetting(report, info)

            '帳票データをセットする
            EditDataSet(report, info)
        Finally
            ' Matches the FormOpen call at the top of the Try, so each OutputEdit call opens and
            ' closes exactly one form.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 帳票データをセットする
    ''' </summary>
    ''' <param name="report">レポートエンジン基本クラス</param>
    ''' <param name="info">レポート出力編集クラスパラメータ情報</param>
    ''' <remarks>帳票を編集する場合作成して下さい。</remarks>
    Private Sub EditDataSet(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' Holds the Shift_JIS byte length of the chosen name, which decides which of two name
        ' fields receives it.
        Dim lngByte As Integer                      'バイト数
        Dim strRow1 As String
        Dim enc As System.Text.Encoding
        '共通項目
        Dim komonsakiInfoData As ShzKomonsakiInfoData = New ShzKomonsakiInfoData
        ' Merge copies the source table into a typed data set; the (0) index on the next line
        ' requires at least one row, and an empty table makes that index throw before anything is
        ' written.
        komonsakiInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoData.M_CmmKomonsakiInfo(0)

        'ヘッダー情報（共通）フォーム
        Dim shinkokushoIppanData = New ShzV272ShinkokushoIppanData()
        ' Same pattern as above: only row 0 of the header table is read, and it supplies the
        ' period dates and the name override flags.
        shinkokushoIppanData.Merge(info.Data.Tables("T_ShzV272ShinkokushoIppan"))
        Dim shinkokushoIppanRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = shinkokushoIppanData.T_ShzV272ShinkokushoIppan(0)

        '附表１
        Dim fhyo1IppanData As ShzV272Fhyo1IppanData = New ShzV272Fhyo1IppanData
        ' Only row 0 of this table is read; every amount written below comes from it.
        fhyo1IppanData.Merge(info.Data.Tables("T_ShzV272Fhyo1Ippan"))
        Dim fhyo1IppanRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow = fhyo1IppanData.T_ShzV272Fhyo1Ippan(0)

        '課税期間(自)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokushoIppanRow.NFromKazeiKikan)
        '課税期間(至)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokushoIppanRow.NToKazeiKikan)

        ' When HojinKojinKbn is False the name is Yago if YagoKbn is set, else KomonsakiName; when
        ' True it is the header row's DaihyoshaName if DaihyoshaNameKbn is set, else the other
        ' row's DaihyoshaName.
        If Not komonsakiInfoRow.HojinKojinKbn Then

            If shinkokushoIppanRow.YagoKbn Then
                strRow1 = shinkokushoIppanRow.Yago
            Else
                strRow1 = komonsakiInfoRow.KomonsakiName
            End If

        Else

            If shinkokushoIppanRow.DaihyoshaNameKbn Then
                strRow1 = shinkokushoIppanRow.DaihyoshaName
            Else
                strRow1 = komonsakiInfoRow.DaihyoshaName
            End If

        End If
        ' Shift_JIS counts full-width characters as two bytes and half-width ASCII as one, so the
        ' limit below is in bytes rather than characters.
        enc = System.Text.Encoding.GetEncoding("Shift_Jis")
        lngByte = enc.GetByteCount(strRow1)
        ' The limit is inclusive: 18 full-width characters make 36 bytes and go to DAIHYO, while
        ' 19 make 38 bytes and go to DaihyoshaName instead.
        If lngByte <= 36 Then
            report.Text("DAIHYO", strRow1)
        Else
            report.Text("DaihyoshaName", strRow1)
        End If
        ' Row 1 amounts are shown in thousands. Fix truncates toward zero, so 1,234,567 becomes
        ' 1234 and is printed right-aligned in 16 characters as "1,234" followed by an appended
        ' comma. Math.Abs lets negatives through too, so -1,500 prints as -1. Any value whose
        ' absolute value is under 1000 leaves the field unwritten.
        If Math.Abs(fhyo1IppanRow.Fhyo1Kingaku1A) >= 1000 Then
            report.Text("ZeiritsuA(1)", Strings.RSetFormat(Fix(fhyo1IppanRow.Fhyo1Kingaku1A / 1000), "##,###,###,###", 16) & ",")
        End If
        If Math.Abs(fhyo1IppanRow.Fhyo1Kingaku1B) >= 1000 Then
            report.Text("ZeiritsuB(1)", Strings.RSetFormat(Fix(fhyo1IppanRow.Fhyo1Kingaku1B / 1000), "##,###,###,###", 16) & ",")
        End If
        If Math.Abs(fhyo1IppanRow.Fhyo1Kingaku1C) >= 1000 Then
            report.Text("ZeiritsuC(1)", Strings.RSetFormat(Fix(fhyo1IppanRow.Fhyo1Kingaku1C / 1000), "##,###,###,###", 16) & ",")
        End If
        If Math.Abs(fhyo1IppanRow.Fhyo1Kingaku1D) >= 1000 Then
            report.Text("GokeiD(1)", Strings.RSetFormat(Fix(fhyo1IppanRow.Fhyo1Kingaku1D / 1000), "##,###,###,###", 16) & ",")
        End If

        ' From row 1-1 onward each amount is written whole, without division, right-aligned in 19
        ' characters with a pattern that groups up to 15 digits in threes.
        report.Text("ZeiritsuA(1-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku1_1A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(1-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku1_1B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(1-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku1_1C, "##,###,###,###,###", 19))
        report.Text("GokeiD(1-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku1_1D, "##,###,###,###,###", 19))

        ' Rows 1-2 and 5-2 write only columns C and D; column A and B fields for these rows are
        ' left untouched.
        report.Text("ZeiritsuC(1-2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku1_2C, "##,###,###,###,###", 19))
        report.Text("GokeiD(1-2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku1_2D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku2A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku2B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku2C, "##,###,###,###,###", 19))
        report.Text("GokeiD(2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku2D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(3)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku3A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(3)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku3B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(3)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku3C, "##,###,###,###,###", 19))
        report.Text("GokeiD(3)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku3D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(4)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku4A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(4)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku4B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(4)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku4C, "##,###,###,###,###", 19))
        report.Text("GokeiD(4)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku4D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(5)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(5)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(5)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5C, "##,###,###,###,###", 19))
        report.Text("GokeiD(5)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(5-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5_1A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(5-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5_1B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(5-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5_1C, "##,###,###,###,###", 19))
        report.Text("GokeiD(5-1)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5_1D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuC(5-2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5_2C, "##,###,###,###,###", 19))
        report.Text("GokeiD(5-2)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku5_2D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(6)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku6A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(6)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku6B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(6)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku6C, "##,###,###,###,###", 19))
        report.Text("GokeiD(6)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku6D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(7)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku7A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(7)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku7B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(7)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku7C, "##,###,###,###,###", 19))
        report.Text("GokeiD(7)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku7D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(8)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku8A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(8)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku8B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(8)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku8C, "##,###,###,###,###", 19))
        report.Text("GokeiD(8)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku8D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(9)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku9A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(9)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku9B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(9)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku9C, "##,###,###,###,###", 19))
        report.Text("GokeiD(9)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku9D, "##,###,###,###,###", 19))

        ' Row 10 has only the D total written.
        report.Text("GokeiD(10)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku10D, "##,###,###,###,###", 19))


        ' Rows 11, 12, 14 and 15 write columns B, C and D, with no column A field.
        report.Text("ZeiritsuB(11)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku11B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(11)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku11C, "##,###,###,###,###", 19))
        report.Text("GokeiD(11)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku11D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuB(12)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku12B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(12)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku12C, "##,###,###,###,###", 19))
        report.Text("GokeiD(12)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku12D, "##,###,###,###,###", 19))

        ' Row 13 has only the D total written.
        report.Text("GokeiD(13)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku13D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuB(14)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku14B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(14)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku14C, "##,###,###,###,###", 19))
        report.Text("GokeiD(14)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku14D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuB(15)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku15B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(15)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku15C, "##,###,###,###,###", 19))
        report.Text("GokeiD(15)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku15D, "##,###,###,###,###", 19))

        ' Row 16 is the last field written and has only the D total.
        report.Text("GokeiD(16)", Strings.RSetFormat(fhyo1IppanRow.Fhyo1Kingaku16D, "##,###,###,###,###", 19))

        'データセットの解放
        komonsakiInfoData.Dispose()
        ' The three copies are disposed only when every earlier statement succeeds, because this
        ' method has no Finally; the row variables read from them are not used after this point.
        komonsakiInfoData = Nothing
        shinkokushoIppanData.Dispose()
        shinkokushoIppanData = Nothing
        fhyo1IppanData.Dispose()
        fhyo1IppanData = Nothing
    End Sub

End Class
