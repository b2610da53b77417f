' Fills one report form from the tables carried in the output info. OutputEdit opens the form and
' picks the visible layers for the output kind. It then runs the inherited position correction and
' EditDataSet, and closes the form in Finally. EditDataSet copies three tables into typed data
' sets and reads only the first row of each. From these rows it writes the period dates, a name
' chosen by entity type and flags, and a grid of amounts keyed by row number and column letter A
' to D.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class Shz6ShuFuhyo4OutputEdit
    Inherits EditBase

    ''' <summary>
    ''' EditBaseクラスのOutputEditメソッドをオーバーライドする奴です。
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The form is opened before the Try block, so if FormOpen itself throws, FormClose is not
        ' reached. Every later call draws on this open form.
        report.FormOpen("CorShz6ShuFuhyo4", False)

        Try
            ' The two PDF kinds share layers A and B. The two Excel kinds add E or F on top. Any
            ' other ReportSyurui value matches no Case, so no LayerSet call is made.
            Select Case info.ReportSyurui
                Case ReportSyurui.PDF, ReportSyurui.連番PDF
                    'PDFの場合
                    report.LayerSet("A,B")
                Case ReportSyurui.Excel
                    'Excelの場合
                    report.LayerSet("A,B,E")
                Case ReportSyurui.Excel_1P
                    report.LayerSet("A,B,F")
            End Select

            '位置補正---------------------------------------
            PositionSetting(report, info)
            '-----------------------------------------------

            'テキストデータのセット
            EditDataSet(report, info)
        Finally
            ' Closing in Finally keeps the form from staying open when PositionSetting or
            ' EditDataSet throws partway through.
            report.FormClose() 'フォームクローズ
        End Try

    End Sub

    ''' <summary>
    ''' テキストデータのセット
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        'テーブルの結合・・・
        Dim hdl As New ShzKomonsakiInfoData
        ' Merge copies the named table into the typed data set so its row can be read through
        ' typed properties. Only row 0 is used, and an empty table makes that index fail.
        hdl.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        '顧問先情報取得
        Dim komon As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = hdl.M_CmmKomonsakiInfo(0)

        ' This row supplies the period start and end dates, plus the name and representative flags
        ' used below.
        Dim wshiharaiData As New Shz6ShuShinkokushoKaniData
        wshiharaiData.Merge(info.Data.Tables("T_Shz6ShuShinkokushoKani"))
        Dim wshiharai As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow = wshiharaiData.T_Shz6ShuShinkokushoKani(0)

        ' This row holds every amount printed on the form. Field names follow the pattern
        ' Fhyo4Kingaku plus a row number plus a column letter.
        Dim Fhyo4Data As New Shz8perFhyo4KaniData
        Fhyo4Data.Merge(info.Data.Tables("T_Shz8perFhyo4Kani"))
        '第４表(国内分)情報取得
        Dim Fhyo4 As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = Fhyo4Data.T_Shz8perFhyo4Kani(0)

        ' How the name is chosen: if HojinKojinKbn is False, it is Yago when YagoKbn is True, else
        ' the KomonsakiName. If HojinKojinKbn is True, it is this row's DaihyoshaName when
        ' DaihyoshaNameKbn is True, else the representative name held in the komon row.
        Dim DaihyoshaName1 As String '名称または代表者名

        ' The shared helper writes each date into fields whose names begin with the given prefix.
        ' KIKAN-ZI- takes the start date and KIKAN-IT- the end date.
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", wshiharai.NFromKazeiKikan)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", wshiharai.NToKazeiKikan)

        '名称略称 = 個人/法人区分(法人)
        If komon.HojinKojinKbn = False Then

            '●名称(会社名)を表示
            If wshiharai.YagoKbn = True Then

                '略称印字区分=1(印字する)
                DaihyoshaName1 = wshiharai.Yago
            Else

                'それ以外
                DaihyoshaName1 = komon.KomonsakiName
            End If

        Else
            '名称略称 = 個人/法人区分(上記以外)

            '●代表者を表示
            If wshiharai.DaihyoshaNameKbn = True Then

                '代表者区分=1(印字する)
                DaihyoshaName1 = wshiharai.DaihyoshaName
            Else

                'それ以外
                DaihyoshaName1 = komon.DaihyoshaName
            End If
        End If

        ' The length check counts Shift_JIS bytes, not characters. Most full-width characters take
        ' 2 bytes and half-width ASCII takes 1.
        Dim DaihyoShift As Text.Encoding = Text.Encoding.GetEncoding("Shift_Jis")
        Dim DaihyoLen As Integer = DaihyoShift.GetByteCount(DaihyoshaName1)
        ' Names of 36 bytes or less go to the DAIHYO field, and longer ones go to DaihyoshaName.
        ' For example, 18 full-width characters are 36 bytes and land in DAIHYO, while 19 are 38
        ' bytes and land in DaihyoshaName.
        If DaihyoLen <= 36 Then
            report.Text("DAIHYO", DaihyoshaName1)
        Else
            report.Text("DaihyoshaName", DaihyoshaName1)
        End If

        ' Row 1 is printed in thousands, and only when the absolute value is at least 1000;
        ' smaller values leave the field unwritten. Fix truncates toward zero, so 1,234,567
        ' becomes 1234 and -2,500 becomes -2. The result is formatted to width 16 and a comma is
        ' appended.
        If 1000 <= Math.Abs(Fhyo4.Fhyo4Kingaku1A) Then
            report.Text("ZeiritsuA(1)", RSetFormat(Fix(Fhyo4.Fhyo4Kingaku1A / 1000), "##,###,###,###", 16) + ",")
        End If

        If 1000 <= Math.Abs(Fhyo4.Fhyo4Kingaku1B) Then
            report.Text("ZeiritsuB(1)", RSetFormat(Fix(Fhyo4.Fhyo4Kingaku1B / 1000), "##,###,###,###", 16) + ",")
        End If

        If 1000 <= Math.Abs(Fhyo4.Fhyo4Kingaku1C) Then
            report.Text("ZeiritsuC(1)", RSetFormat(Fix(Fhyo4.Fhyo4Kingaku1C / 1000), "##,###,###,###", 16) + ",")
        End If

        If 1000 <= Math.Abs(Fhyo4.Fhyo4Kingaku1D) Then
            report.Text("GokeiD(1)", RSetFormat(Fix(Fhyo4.Fhyo4Kingaku1D / 1000), "##,###,###,###", 16) + ",")
        End If

        ' Rows 2 to 9 fill all four columns, row 11 fills B, C and D, and row 12 fills B, C and D.
        ' Rows 10, 13 and 16 fill D only. Unlike row 1, these rows are always written in full
        ' units with width 19, even when the amount is zero.
        report.Text("ZeiritsuA(2)", RSetFormat(Fhyo4.Fhyo4Kingaku2A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(2)", RSetFormat(Fhyo4.Fhyo4Kingaku2B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(2)", RSetFormat(Fhyo4.Fhyo4Kingaku2C, "##,###,###,###,###", 19))
        report.Text("GokeiD(2)", RSetFormat(Fhyo4.Fhyo4Kingaku2D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(3)", RSetFormat(Fhyo4.Fhyo4Kingaku3A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(3)", RSetFormat(Fhyo4.Fhyo4Kingaku3B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(3)", RSetFormat(Fhyo4.Fhyo4Kingaku3C, "##,###,###,###,###", 19))
        report.Text("GokeiD(3)", RSetFormat(Fhyo4.Fhyo4Kingaku3D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(4)", RSetFormat(Fhyo4.Fhyo4Kingaku4A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(4)", RSetFormat(Fhyo4.Fhyo4Kingaku4B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(4)", RSetFormat(Fhyo4.Fhyo4Kingaku4C, "##,###,###,###,###", 19))
        report.Text("GokeiD(4)", RSetFormat(Fhyo4.Fhyo4Kingaku4D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(5)", RSetFormat(Fhyo4.Fhyo4Kingaku5A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(5)", RSetFormat(Fhyo4.Fhyo4Kingaku5B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(5)", RSetFormat(Fhyo4.Fhyo4Kingaku5C, "##,###,###,###,###", 19))
        report.Text("GokeiD(5)", RSetFormat(Fhyo4.Fhyo4Kingaku5D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(6)", RSetFormat(Fhyo4.Fhyo4Kingaku6A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(6)", RSetFormat(Fhyo4.Fhyo4Kingaku6B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(6)", RSetFormat(Fhyo4.Fhyo4Kingaku6C, "##,###,###,###,###", 19))
        report.Text("GokeiD(6)", RSetFormat(Fhyo4.Fhyo4Kingaku6D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(7)", RSetFormat(Fhyo4.Fhyo4Kingaku7A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(7)", RSetFormat(Fhyo4.Fhyo4Kingaku7B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(7)", RSetFormat(Fhyo4.Fhyo4Kingaku7C, "##,###,###,###,###", 19))
        report.Text("GokeiD(7)", RSetFormat(Fhyo4.Fhyo4Kingaku7D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(8)", RSetFormat(Fhyo4.Fhyo4Kingaku8A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(8)", RSetFormat(Fhyo4.Fhyo4Kingaku8B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(8)", RSetFormat(Fhyo4.Fhyo4Kingaku8C, "##,###,###,###,###", 19))
        report.Text("GokeiD(8)", RSetFormat(Fhyo4.Fhyo4Kingaku8D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(9)", RSetFormat(Fhyo4.Fhyo4Kingaku9A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(9)", RSetFormat(Fhyo4.Fhyo4Kingaku9B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(9)", RSetFormat(Fhyo4.Fhyo4Kingaku9C, "##,###,###,###,###", 19))
        report.Text("GokeiD(9)", RSetFormat(Fhyo4.Fhyo4Kingaku9D, "##,###,###,###,###", 19))
        report.Text("GokeiD(10)", RSetFormat(Fhyo4.Fhyo4Kingaku10D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(11)", RSetFormat(Fhyo4.Fhyo4Kingaku11B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(11)", RSetFormat(Fhyo4.Fhyo4Kingaku11C, "##,###,###,###,###", 19))
        report.Text("GokeiD(11)", RSetFormat(Fhyo4.Fhyo4Kingaku11D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(12)", RSetFormat(Fhyo4.Fhyo4Kingaku12B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(12)", RSetFormat(Fhyo4.Fhyo4Kingaku12C, "##,###,###,###,###", 19))
        report.Text("GokeiD(12)", RSetFormat(Fhyo4.Fhyo4Kingaku12D, "##,###,###,###,###", 19))
        report.Text("GokeiD(13)", RSetFormat(Fhyo4.Fhyo4Kingaku13D, "##,###,###,###,###", 19))
        ' Rows 14 and 15 again fill only columns B, C and D.
        report.Text("ZeiritsuB(14)", RSetFormat(Fhyo4.Fhyo4Kingaku14B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(14)", RSetFormat(Fhyo4.Fhyo4Kingaku14C, "##,###,###,###,###", 19))
        report.Text("GokeiD(14)", RSetFormat(Fhyo4.Fhyo4Kingaku14D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(15)", RSetFormat(Fhyo4.Fhyo4Kingaku15B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(15)", RSetFormat(Fhyo4.Fhyo4Kingaku15C, "##,###,###,###,###", 19))
        report.Text("GokeiD(15)", RSetFormat(Fhyo4.Fhyo4Kingaku15D, "##,###,###,###,###", 19))
        report.Text("GokeiD(16)", RSetFormat(Fhyo4.Fhyo4Kingaku16D, "##,###,###,###,###", 19))

        ' The three typed data sets are disposed only after every field has been written from
        ' their rows.
        hdl.Dispose()
        hdl = Nothing
        wshiharaiData.Dispose()
        wshiharaiData = Nothing
        Fhyo4Data.Dispose()
        Fhyo4Data = Nothing
    End Sub

End Class
