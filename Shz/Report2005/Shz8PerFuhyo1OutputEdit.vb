' Fills a one-page attachment form from three tables carried in the output info. OutputEdit opens
' the form, picks which layers to show from the report kind, calls PositionSetting and then
' EditDataSet, and closes the form in a Finally block. EditDataSet copies each table into its own
' typed dataset and reads only the first row of each. From those rows it writes the taxable period
' dates, a name chosen by flags on the client and return rows, and a grid of amounts. The first
' amount row is shown in thousands and the other rows in full units.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 消費税及び地方消費税の確定申告書(一般用)（様式第十四号(八の二))
''' </summary>
Public Class Shz8PerFuhyo1OutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Opens the form first, sets layers, then runs PositionSetting before EditDataSet, so every
    ''' later call works on the open form.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        report.FormOpen("CorShz8PerFuhyo1", False)

        ' The Finally block closes the form even when layer setup, positioning or data editing
        ' throws, and the exception still propagates to the caller.
        Try
            ' Any report kind not listed here makes no LayerSet call, so the form keeps whatever
            ' layers it opened with.
            Select Case info.ReportSyurui
                Case Framework.Report.Engine.ReportSyurui.Souzai, _
                     Framework.Report.Engine.ReportSyurui.送信用
                    ' Souzai and 送信用 share the base layers A and B. The two Yobi sets add layer E
                    ' or layer F on top of those.
                    report.LayerSet("A,B")
                Case Framework.Report.Engine.ReportSyurui.Yobi_Set1
                    report.LayerSet("A,B,E")
                Case Framework.Report.Engine.ReportSyurui.Yobi_Set2
                    report.LayerSet("A,B,F")
            End Select

            PositionSetting(report, info)
            EditDataSet(report, info)
        Finally
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' Each dataset is built by merging the named table out of info.Data and then taking row 0. A
    ''' missing table makes Merge throw, and an empty table makes the row-0 index throw. Either
    ''' exception leaves this method and reaches the Finally block in OutputEdit.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        '申告書
        Dim Shz8perShinkokushoIppanData As Shz8perShinkokushoIppanData
        Dim Shz8perShinkokushoIppanRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
        '付表1
        Dim Shz8perFhyo1IppanData As Shz8perFhyo1IppanData
        Dim Shz8perFhyo1IppanRow As Shz8perFhyo1IppanData.T_Shz8perFhyo1IppanRow
        Dim ShzKomonsakiInfoData As New ShzKomonsakiInfoData
        ShzKomonsakiInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        ' Only the first client row is read, and any further rows are ignored.
        Dim KomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        '申告書
        Shz8perShinkokushoIppanData = New Shz8perShinkokushoIppanData
        Shz8perShinkokushoIppanData.Merge(info.Data.Tables("T_Shz8perShinkokushoIppan"))
        Shz8perShinkokushoIppanRow = Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppan(0)
        '付表1
        Shz8perFhyo1IppanData = New Shz8perFhyo1IppanData
        Shz8perFhyo1IppanData.Merge(info.Data.Tables("T_Shz8perFhyo1Ippan"))
        Shz8perFhyo1IppanRow = Shz8perFhyo1IppanData.T_Shz8perFhyo1Ippan(0)
        '課税期間
        '期間‐自
        Call ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", Shz8perShinkokushoIppanRow.NFromKazeiKikan)
        '期間‐至
        Call ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", Shz8perShinkokushoIppanRow.NToKazeiKikan)

        Dim str摘要 As String
        ' When HojinKojinKbn is not True, the name is Yago if YagoKbn is set, otherwise
        ' KomonsakiName. When HojinKojinKbn is True, the name is the return row's DaihyoshaName if
        ' its flag is set, otherwise the client's DaihyoshaName.
        If Not KomonsakiInfoRow.HojinKojinKbn = True Then
            If Shz8perShinkokushoIppanRow.YagoKbn = True Then
                str摘要 = Shz8perShinkokushoIppanRow.Yago
            Else
                str摘要 = KomonsakiInfoRow.KomonsakiName
            End If
        Else
            ' 個人選択時
            If Shz8perShinkokushoIppanRow.DaihyoshaNameKbn = True Then
                str摘要 = Shz8perShinkokushoIppanRow.DaihyoshaName
            Else
                str摘要 = KomonsakiInfoRow.DaihyoshaName
            End If
        End If
        '文字数カウント用エンコード
        Dim enc As Encoding = Encoding.GetEncoding("Shift_Jis")
        ' Shift_JIS counts a full-width character as 2 bytes and an ASCII character as 1. So 18
        ' full-width characters (36 bytes) still fit the DAIHYO field, while 19 (38 bytes) go to
        ' the DaihyoshaName field instead.
        Dim int名称 As Integer = enc.GetByteCount(str摘要)
        If int名称 <= 36 Then '36バイト以下
            report.Text("DAIHYO", str摘要)
        Else
            report.Text("DaihyoshaName", str摘要)
        End If

        ' Row 1 is printed in thousands with a trailing comma. Fix truncates toward zero, so
        ' 1,234,567 becomes 1234 and -2,500 becomes -2. Any value whose absolute size is under
        ' 1000 leaves the field unwritten rather than printing 0.
        If Math.Abs(Shz8perFhyo1IppanRow.Fhyo1Kingaku1A) >= 1000 Then
            report.Text("ZeiritsuA(1)", RSetFormat(Fix(Shz8perFhyo1IppanRow.Fhyo1Kingaku1A / 1000), "##,###,###,###", 16) & _
                                                 ",")
        End If
        ' Same thousands rule as column A, applied to column B.
        If Math.Abs(Shz8perFhyo1IppanRow.Fhyo1Kingaku1B) >= 1000 Then
            report.Text("ZeiritsuB(1)", RSetFormat(Fix(Shz8perFhyo1IppanRow.Fhyo1Kingaku1B / 1000), "##,###,###,###", 16) & _
                                                 ",")
        End If
        ' Same thousands rule, applied to column C.
        If Math.Abs(Shz8perFhyo1IppanRow.Fhyo1Kingaku1C) >= 1000 Then
            report.Text("ZeiritsuC(1)", RSetFormat(Fix(Shz8perFhyo1IppanRow.Fhyo1Kingaku1C / 1000), "##,###,###,###", 16) & _
                                                 ",")
        End If
        ' The total column D follows the same rule and is written to a Gokei field instead of a
        ' Zeiritsu one.
        If Math.Abs(Shz8perFhyo1IppanRow.Fhyo1Kingaku1D) >= 1000 Then
            report.Text("GokeiD(1)", RSetFormat(Fix(Shz8perFhyo1IppanRow.Fhyo1Kingaku1D / 1000), "##,###,###,###", 16) & _
                                                 ",")
        End If
        ' Rows 2 to 16 are passed in full units at width 19, with no threshold. Zero and small
        ' values therefore reach RSetFormat too, unlike row 1.
        report.Text("ZeiritsuA(2)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku2A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(2)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku2B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(2)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku2C, "##,###,###,###,###", 19))
        report.Text("GokeiD(2)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku2D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(3)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku3A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(3)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku3B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(3)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku3C, "##,###,###,###,###", 19))
        report.Text("GokeiD(3)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku3D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(4)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku4A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(4)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku4B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(4)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku4C, "##,###,###,###,###", 19))
        report.Text("GokeiD(4)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku4D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(5)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku5A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(5)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku5B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(5)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku5C, "##,###,###,###,###", 19))
        report.Text("GokeiD(5)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku5D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(6)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku6A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(6)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku6B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(6)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku6C, "##,###,###,###,###", 19))
        report.Text("GokeiD(6)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku6D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(7)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku7A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(7)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku7B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(7)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku7C, "##,###,###,###,###", 19))
        report.Text("GokeiD(7)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku7D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(8)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku8A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(8)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku8B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(8)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku8C, "##,###,###,###,###", 19))
        report.Text("GokeiD(8)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku8D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuA(9)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku9A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(9)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku9B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(9)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku9C, "##,###,###,###,###", 19))
        report.Text("GokeiD(9)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku9D, "##,###,###,###,###", 19))
        ' Row 10 has only a D field. Rows 13 and 16 below are the same.
        report.Text("GokeiD(10)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku10D, "##,###,###,###,###", 19))
        ' Rows 11, 12, 14 and 15 have B, C and D fields but no A field.
        report.Text("ZeiritsuB(11)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku11B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(11)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku11C, "##,###,###,###,###", 19))
        report.Text("GokeiD(11)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku11D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(12)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku12B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(12)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku12C, "##,###,###,###,###", 19))
        report.Text("GokeiD(12)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku12D, "##,###,###,###,###", 19))
        report.Text("GokeiD(13)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku13D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(14)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku14B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(14)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku14C, "##,###,###,###,###", 19))
        report.Text("GokeiD(14)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku14D, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(15)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku15B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(15)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku15C, "##,###,###,###,###", 19))
        report.Text("GokeiD(15)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku15D, "##,###,###,###,###", 19))
        report.Text("GokeiD(16)", RSetFormat(Shz8perFhyo1IppanRow.Fhyo1Kingaku16D, "##,###,###,###,###", 19))

        ' These Dispose calls run only when every step above completes. After this point the typed
        ' rows are no longer read.
        ShzKomonsakiInfoData.Dispose()
        ShzKomonsakiInfoData = Nothing
        Shz8perShinkokushoIppanData.Dispose()
        Shz8perShinkokushoIppanData = Nothing
        Shz8perFhyo1IppanData.Dispose()
        Shz8perFhyo1IppanData = Nothing
    End Sub
End Class
