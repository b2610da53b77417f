' Fills one report form for the 別表二 statement from the DataSet in info. The incoming data is
' merged into three typed datasets: client info, the 別表二 amounts and the return header. The first
' row of each is used, with a detached blank row standing in for the last two when they are empty.
' A form is then opened according to the client's fiscal-year start, its layers are chosen by
' report kind and positions are set. Texts are written inside a Try whose Finally closes the form,
' so FormOpen must come before every Text call.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Edit
Imports Jalnorex.Ixvorio.Framework.Validation
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

'************************************************************
''' <summary>別表二明細書出力編集クラス</summary>
''' <remarks></remarks>
'************************************************************
Public Class ShzFuhyo2OutputEdit
    Inherits EditBase

    '*****************************************************
    ''' <summary>帳票データ編集処理</summary>
    ''' <param name="Report">ReportEngine</param>
    ''' <param name="info">編集データ</param>
    ''' <remarks></remarks>
    '*****************************************************
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        'レポート用Data取得処理

        'データセットを取得する
        Dim ds As DataSet = info.Data

        '顧問先情報の先頭行を取得する
        Dim ksaki As New ShzKomonsakiInfoData
        ' Merge pulls the matching tables out of ds. If ds holds no client rows, ksakiRow stays
        ' Nothing, and the whole client block below is skipped, including the period dates.
        ksaki.Merge(ds)
        Dim ksakiRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = Nothing
        If 0 < ksaki.M_CmmKomonsakiInfo.Count Then
            ksakiRow = ksaki.M_CmmKomonsakiInfo(0)
        End If

        Dim fhyo2Row As ShzFhyo2IppanData.T_ShzFhyo2IppanRow
        Dim fhyo2Ippan As New ShzFhyo2IppanData
        fhyo2Ippan.Merge(ds)

        If 0 < fhyo2Ippan.T_ShzFhyo2Ippan.Count Then
            fhyo2Row = fhyo2Ippan.T_ShzFhyo2Ippan(0)
        Else
            ' NewT_ShzFhyo2IppanRow builds a row that is not added to the table. fhyo2Row is
            ' therefore never Nothing, and its amount columns pass through the NDec null handling
            ' below.
            fhyo2Row = fhyo2Ippan.T_ShzFhyo2Ippan.NewT_ShzFhyo2IppanRow
        End If

        ''静的テキスト出力（年度開始年月日・終了年月日)
        Dim pShinkokushoData As New ShzShinkokushoIppanData
        pShinkokushoData.Merge(ds)
        Dim shinkRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
        If 0 < pShinkokushoData.T_ShzShinkokushoIppan.Count Then
            shinkRow = pShinkokushoData.T_ShzShinkokushoIppan(0)
        Else
            ' The same fallback keeps shinkRow non-null, because the client block reads its period
            ' and name flags.
            shinkRow = pShinkokushoData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
        End If
        '2012.05.17正式対応
        If UserContext.Komonsaki.FromJigyoNendo.Date < DateTime.Parse("2012/04/01") Then
            ' A client whose fiscal year starts before the fixed cutoff date gets this older form
            ' layout. Later years get the form on the Else branch.
            Report.FormOpen("CORZA45J", False)
        Else
            Report.FormOpen("CorShzFuhyo2", False)
        End If

        ' Input and Imajin show layers A and B only. Kobetu adds E and Ruikei adds F. Any other
        ' report kind sets no layer here.
        Select Case info.ReportSyurui
            Case ReportSyurui.Input, ReportSyurui.Imajin
                Report.LayerSet("A,B")
            Case ReportSyurui.Kobetu
                Report.LayerSet("A,B,E")
            Case ReportSyurui.Ruikei
                Report.LayerSet("A,B,F")
        End Select

        'ポジションID設定処理
        '帳票ポジション設定処理
        Me.PositionSetting(Report, info)

        ' Exceptions are passed on to the caller. Finally always closes the form, even
        ' when a field fails partway through.
        Try


            '動的テキスト出力（顧問先１）
            If Not ksakiRow Is Nothing Then
                With ksakiRow
                    '動的テキスト出力（期間）
                    Call ShzReportCommon.SetFuhyoReportDateText(Report, "KIKAN-ZI-", shinkRow.NFromKazeiKikan)
                    ' The start of the taxable period goes to fields prefixed KIKAN-ZI- and the
                    ' end to fields prefixed KIKAN-IT-, both taken from the return row.
                    Call ShzReportCommon.SetFuhyoReportDateText(Report, "KIKAN-IT-", shinkRow.NToKazeiKikan)

                    '動的テキスト出力（会社名）
                    '顧問先.法人個人区分
                    If .IsHojinKojinKbnNull = False AndAlso .HojinKojinKbn = True Then
                        '申告書［一般］.代表者名
                        If shinkRow.DaihyoshaNameKbn = True Then
                            ' When HojinKojinKbn is set, DAIHYO takes the representative name. It
                            ' comes from the return if DaihyoshaNameKbn is set, and otherwise from
                            ' the client record.
                            Report.Text("DAIHYO", shinkRow.Item("DaihyoshaName"))
                        Else
                            '顧問先.代表者名
                            Report.Text("DAIHYO", .Item("DaihyoshaName"))
                        End If
                    Else
                        '屋号区分が「1:屋号使用」の場合「申告書.屋号」を出力
                        If shinkRow.YagoKbn = True Then
                            ' Otherwise the trade name or the client name is used, cut by MidB2
                            ' from position 1 with length 30 so it fits the field.
                            Report.Text("DAIHYO", Strings.MidB2(ShzNullReplace.NStr(shinkRow.Item("Yago"), False), 1, 30).Value)
                        Else
                            Report.Text("DAIHYO", Strings.MidB2(ShzNullReplace.NStr(.Item("KomonsakiName"), False), 1, 30).Value)
                        End If
                    End If

                    ' The note is added only when ShirekojoAnbunKbn is true and JunzuruWariai is
                    ' nonzero. For example, a value of 75.5 prints as "（75.50%）".
                    If ShzNullReplace.NBool(.Item("ShirekojoAnbunKbn")) Then
                        If ShzNullReplace.NDec(.Item("JunzuruWariai"), False) <> 0 Then
                            Report.Text("FY22-JYNZURU", "※個別対応方式の計算は課税売上割合に準ずる割合（" & Format(ShzNullReplace.NDec(.Item("JunzuruWariai"), False), "##0.00") & "%）を使用しています。")
                        End If
                    End If


                End With
            End If

            '別表二申告書
            If Not fhyo2Row Is Nothing Then
                With fhyo2Row
                    ' With only # placeholders, Format prints a zero amount as an empty string, so
                    ' blank lines stay blank. For example, 1234567 gives "1,234,567" and 0 gives
                    ' "".
                    Report.Text("FY22-SIN1(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku1"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN2(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku2"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN3(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku3"), False), "##,###,###,###,###"))
                    Dim sFormat As String
                    If ((.Fhyo2Kingaku1 <> 0) OrElse (.Fhyo2Kingaku2 <> 0) OrElse (.Fhyo2Kingaku3 <> 0)) Then
                        sFormat = "##,###,###,###,##0"
                    Else
                        sFormat = "##,###,###,###,###"
                    End If
                    Report.Text("FY22-SIN4(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku4"), False), sFormat))
                    Report.Text("FY22-SIN5(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku5"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN6(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku6"), False), "##,###,###,###,###"))
                    If ((.Fhyo2Kingaku5 <> 0) OrElse (.Fhyo2Kingaku6 <> 0)) Then
                        sFormat = "##,###,###,###,##0"
                    Else
                        sFormat = "##,###,###,###,###"
                    End If
                    Report.Text("FY22-SIN7(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku7"), False), sFormat))
                    '22年版追加
                    '2012.06.21 正式対応
                    If ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) <> 0 Then
                        Report.Text("FY22-URIWARI", Format(ShzNullReplace.NDec(.Item("KazeiUriageRate"), False), "##0.00"))
                    End If
                    Report.Text("FY22-SIN8(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku8"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN9(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku9"), False), "##,###,###,###,###"))
                    ' From here the field numbers run one ahead of the amount columns.
                    ' Fhyo2Kingaku10 goes to SIN11, and so on up to Fhyo2Kingaku22 in SIN23. No
                    ' SIN10 field is written in this method.
                    Report.Text("FY22-SIN11(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku10"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN12(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku11"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN13(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku12"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN14(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku13"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN15(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku14"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN16(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku15"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN17(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku16"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN18(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku17"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN19(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku18"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN20(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN21(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku20"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN22(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku21"), False), "##,###,###,###,###"))
                    Report.Text("FY22-SIN23(2)", Format(ShzNullReplace.NDec(.Item("Fhyo2Kingaku22"), False), "##,###,###,###,###"))
                End With
            End If

        Catch ex As Exception
            ' Throw without an argument rethrows the original exception with its stack trace kept.
            ' The Finally still closes the form first.
            Throw
        Finally
            'レポートクローズ
            Report.FormClose()
        End Try
    End Sub


End Class
