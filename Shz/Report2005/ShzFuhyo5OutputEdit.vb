Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Prints the simplified-taxation attachment on form CORZA46G from the typed rows merged out of the
''' output data set.
''' </summary>
Public Class ShzFuhyo5OutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Only the first row of each table is read. Extra rows are ignored.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Dim Data As DataSet = info.Data

        ' The whole input data set is merged into each typed data set, and each one reads only its
        ' own table. This row stays Nothing when the advisory-client table is empty, and then the
        ' period dates, the representative name and the line-5 circles are all skipped.
        Dim dtKomonsakiInfo As New ShzKomonsakiInfoData
        dtKomonsakiInfo.Merge(Data)
        Dim KomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = Nothing
        If 0 < dtKomonsakiInfo.M_CmmKomonsakiInfo.Count Then
            KomonsakiInfoRow = dtKomonsakiInfo.M_CmmKomonsakiInfo.Item(0)
        End If

        ' This table and the next never leave their row as Nothing. With no data they fall back to
        ' a new empty row, so the later Nothing checks on FhyoKaniHurikomiRow always pass.
        Dim dtFhyoHurikomi As New ShzFhyo5KaniData
        dtFhyoHurikomi.Merge(Data)
        Dim FhyoKaniHurikomiRow As ShzFhyo5KaniData.T_ShzFhyo5KaniRow
        If 0 < dtFhyoHurikomi.T_ShzFhyo5Kani.Count Then
            FhyoKaniHurikomiRow = dtFhyoHurikomi.T_ShzFhyo5Kani.Item(0)
        Else
            ' With no row, a detached empty row stands in so later reads go through NDec and NStr
            ' and print as blank instead of failing.
            FhyoKaniHurikomiRow = dtFhyoHurikomi.T_ShzFhyo5Kani.NewT_ShzFhyo5KaniRow
        End If

        Dim dttmp As New ShzShinkokushoKaniData
        dttmp.Merge(Data)
        Dim ShinkokushoKaniRow As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
        If 0 < dttmp.T_ShzShinkokushoKani.Count Then
            ShinkokushoKaniRow = dttmp.T_ShzShinkokushoKani.Item(0)
        Else
            ' This uses the same empty-row fallback as the attachment table, so the date and name
            ' reads below always have a row to read from.
            ShinkokushoKaniRow = dttmp.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
        End If

        ' The form is opened before the layer choice and positioning. Those calls and FormOpen
        ' itself sit outside the Try, so the closing Finally does not cover them.
        Report.FormOpen("CORZA46G", False)
        ' Any other output type sets no layer here.
        Select Case info.ReportSyurui
            ' The two PDF kinds print layers A and B only. KYOUKAI adds layer E to those and 事務所控
            ' adds layer F, so the three cases share A and B.
            Case ReportSyurui.PDF, ReportSyurui.ALLPDF
                Report.LayerSet("A,B")
            Case ReportSyurui.KYOUKAI
                Report.LayerSet("A,B,E")
            Case ReportSyurui.事務所控
                Report.LayerSet("A,B,F")
        End Select

        ' Positioning is applied after the layers are chosen and before any field is written.
        PositionSetting(Report, info)

        ' The form is closed on every path, including after an error.
        Try

            If Not KomonsakiInfoRow Is Nothing Then
                With KomonsakiInfoRow
                    ' The period dates come from ShinkokushoKaniRow but are printed only when an
                    ' advisory-client row exists.
                    ShzReportCommon.SetFuhyoReportDateText(Report, "KIKAN-ZI-", ShinkokushoKaniRow.NFromKazeiKikan)
                    ShzReportCommon.SetFuhyoReportDateText(Report, "KIKAN-IT-", ShinkokushoKaniRow.NToKazeiKikan)

                    ' A null flag is treated as an individual.
                    If Not .IsHojinKojinKbnNull AndAlso .HojinKojinKbn = True Then
                        '法人
                        If ShinkokushoKaniRow.DaihyoshaNameKbn Then
                            ' With DaihyoshaNameKbn set, the representative comes from the filing
                            ' row. Otherwise it comes from the advisory-client row's own
                            ' DaihyoshaName, which is the row the With block points at.
                            Report.Text("DAIHYO", ShinkokushoKaniRow!DaihyoshaName)
                        Else
                            Report.Text("DAIHYO", !DaihyoshaName)
                        End If
                    Else
                        '個人
                        If ShinkokushoKaniRow.YagoKbn Then
                            ' Only the individual's names are cut to 30 bytes. The corporate
                            ' representative name prints as stored.
                            Report.Text("DAIHYO", Strings.MidB2(NStr(ShinkokushoKaniRow!Yago), 1, 30).Value) 'バイト数指定
                        Else
                            ' MidB2 keeps at most the first 30 bytes, starting at byte 1. The
                            ' trade name is used when YagoKbn is set, otherwise the client name.
                            ' NStr is applied before the cut.
                            Report.Text("DAIHYO", Strings.MidB2(NStr(!KomonsakiName), 1, 30).Value) 'バイト数指定
                        End If
                    End If
                End With
            End If

            If Not FhyoKaniHurikomiRow Is Nothing Then
                With FhyoKaniHurikomiRow
                    ' Every digit in this pattern is "#", so zero prints as nothing and 1234567
                    ' prints as "1,234,567".
                    Report.Text("FY52-SIN1(2)", Format(NDec(!Fhyo5Kingaku1), "##,###,###,###,###"))
                    Report.Text("FY52-SIN2(2)", Format(NDec(!Fhyo5Kingaku2), "##,###,###,###,###"))
                    Report.Text("FY52-SIN3(2)", Format(NDec(!Fhyo5Kingaku3), "##,###,###,###,###"))
                    Report.Text("FY52-SIN4(2)", Format(NDec(!Fhyo5Kingaku4), "##,###,###,###,###"))
                End With
            End If

            ' This second block reads the same attachment row again. It also reads the client row,
            ' so each circle test checks KomonsakiInfoRow for Nothing on its own.
            If Not FhyoKaniHurikomiRow Is Nothing Then
                With FhyoKaniHurikomiRow

                    ' Each of the five line-5 circles needs four things: a client row,
                    ' JigyobunruiKbn false, a nonzero line-5 amount, and its own JigyoKbn flag (1
                    ' to 5 map to 90 down to 50). More than one circle can show. For example, with
                    ' Kingaku5 = 500 and JigyoKbn2 and JigyoKbn4 true, CIRCLE5-80 and CIRCLE5-60
                    ' show and the other three are hidden.
                    If Not KomonsakiInfoRow Is Nothing AndAlso NBool(KomonsakiInfoRow!JigyobunruiKbn) = False AndAlso NDec(!Fhyo5Kingaku5) <> 0 AndAlso NBool(KomonsakiInfoRow!JigyoKbn1) = True Then
                        ' Every circle is set explicitly to True or False, so its shown state
                        ' never depends on what the form held before.
                        Report.Visible("CIRCLE5-90", True)
                    Else
                        Report.Visible("CIRCLE5-90", False)
                    End If

                    If Not KomonsakiInfoRow Is Nothing AndAlso NBool(KomonsakiInfoRow!JigyobunruiKbn) = False AndAlso NDec(!Fhyo5Kingaku5) <> 0 AndAlso NBool(KomonsakiInfoRow!JigyoKbn2) = True Then
                        Report.Visible("CIRCLE5-80", True)
                    Else
                        Report.Visible("CIRCLE5-80", False)
                    End If

                    If Not KomonsakiInfoRow Is Nothing AndAlso NBool(KomonsakiInfoRow!JigyobunruiKbn) = False AndAlso NDec(!Fhyo5Kingaku5) <> 0 AndAlso NBool(KomonsakiInfoRow!JigyoKbn3) = True Then
                        Report.Visible("CIRCLE5-70", True)
                    Else
                        Report.Visible("CIRCLE5-70", False)
                    End If

                    If Not KomonsakiInfoRow Is Nothing AndAlso NBool(KomonsakiInfoRow!JigyobunruiKbn) = False AndAlso NDec(!Fhyo5Kingaku5) <> 0 AndAlso NBool(KomonsakiInfoRow!JigyoKbn4) = True Then
                        Report.Visible("CIRCLE5-60", True)
                    Else
                        Report.Visible("CIRCLE5-60", False)
                    End If

                    If Not KomonsakiInfoRow Is Nothing AndAlso NBool(KomonsakiInfoRow!JigyobunruiKbn) = False AndAlso NDec(!Fhyo5Kingaku5) <> 0 AndAlso NBool(KomonsakiInfoRow!JigyoKbn5) = True Then
                        Report.Visible("CIRCLE5-50", True)
                    Else
                        Report.Visible("CIRCLE5-50", False)
                    End If

                    ' The line-5 amount is printed after its circles, whatever the circle outcome.
                    Report.Text("FY52-SIN5(2)", Format(NDec(!Fhyo5Kingaku5), "##,###,###,###,###"))
                    Report.Text("FY52-SIN6(2)", Format(NDec(!Fhyo5KazeiUriage6), "##,###,###,###,###"))
                    Report.Text("FY52-SIN7(2)", Format(NDec(!Fhyo5KazeiUriage7), "##,###,###,###,###"))

                    ' A ratio is printed only when positive, with one decimal. For example, 82.14
                    ' prints as "82.1". Zero or negative leaves the field untouched.
                    If NDec(!Fhyo5UriageRate7) > 0 Then
                        ' Values below 1 keep a leading zero under "##0.0", so 0.5 prints as
                        ' "0.5".
                        Report.Text("FY52-SIN7-WAR(2)", Format(NDec(!Fhyo5UriageRate7), "##0.0"))
                    End If

                    Report.Text("FY52-SIN8(2)", Format(NDec(!Fhyo5KazeiUriage8), "##,###,###,###,###"))

                    ' Rates 8 to 11 follow the same positive-only rule as rate 7, each paired with
                    ' the taxable sales amount printed just before it.
                    If NDec(!Fhyo5UriageRate8) > 0 Then
                        Report.Text("FY52-SIN8-WAR(2)", Format(NDec(!Fhyo5UriageRate8), "##0.0"))
                    End If

                    Report.Text("FY52-SIN9(2)", Format(NDec(!Fhyo5KazeiUriage9), "##,###,###,###,###"))

                    If NDec(!Fhyo5UriageRate9) > 0 Then
                        Report.Text("FY52-SIN9-WAR(2)", Format(NDec(!Fhyo5UriageRate9), "##0.0"))
                    End If

                    Report.Text("FY52-SIN10(2)", Format(NDec(!Fhyo5KazeiUriage10), "##,###,###,###,###"))

                    If NDec(!Fhyo5UriageRate10) > 0 Then
                        Report.Text("FY52-SIN10-WAR(2)", Format(NDec(!Fhyo5UriageRate10), "##0.0"))
                    End If

                    Report.Text("FY52-SIN11(2)", Format(NDec(!Fhyo5KazeiUriage11), "##,###,###,###,###"))

                    If NDec(!Fhyo5UriageRate11) > 0 Then
                        Report.Text("FY52-SIN11-WAR(2)", Format(NDec(!Fhyo5UriageRate11), "##0.0"))
                    End If

                    Report.Text("FY52-SIN12(2)", Format(NDec(!Fhyo5Shouhizei12), "##,###,###,###,###"))
                    Report.Text("FY52-SIN13(2)", Format(NDec(!Fhyo5Shouhizei13), "##,###,###,###,###"))
                    Report.Text("FY52-SIN14(2)", Format(NDec(!Fhyo5Shouhizei14), "##,###,###,###,###"))
                    Report.Text("FY52-SIN15(2)", Format(NDec(!Fhyo5Shouhizei15), "##,###,###,###,###"))
                    Report.Text("FY52-SIN16(2)", Format(NDec(!Fhyo5Shouhizei16), "##,###,###,###,###"))
                    Report.Text("FY52-SIN17(2)", Format(NDec(!Fhyo5Shouhizei17), "##,###,###,###,###"))
                    Report.Text("FY52-SIN18(2)", Format(NDec(!Fhyo5Sanshutsu18), "##,###,###,###,###"))

                    ' The line-19 circles match Fhyo5Sanshutsu19MinashiKbn against the texts "1"
                    ' to "5" and pair each with rates 7 to 11. Because the flag holds one value,
                    ' at most one circle can show. For example, flag "3", UriageRate9 = 80 and
                    ' Sanshutsu19 = 1000 show only CIRCLE19-70. With UriageRate9 = 74.9, none
                    ' shows.
                    If NDec(!Fhyo5Sanshutsu19) <> 0 AndAlso NStr(NStr(!Fhyo5Sanshutsu19MinashiKbn)).Equals("1") = True AndAlso NDec(!Fhyo5UriageRate7) >= 75 Then
                        Report.Visible("CIRCLE19-90", True)
                    Else
                        Report.Visible("CIRCLE19-90", False)
                    End If

                    ' Equals compares the exact text, so a flag stored with padding or another
                    ' form such as " 2" matches none of the five cases.
                    If NDec(!Fhyo5Sanshutsu19) <> 0 AndAlso NStr(NStr(!Fhyo5Sanshutsu19MinashiKbn)).Equals("2") = True AndAlso NDec(!Fhyo5UriageRate8) >= 75 Then
                        Report.Visible("CIRCLE19-80", True)
                    Else
                        Report.Visible("CIRCLE19-80", False)
                    End If

                    If NDec(!Fhyo5Sanshutsu19) <> 0 AndAlso NStr(NStr(!Fhyo5Sanshutsu19MinashiKbn)).Equals("3") = True AndAlso NDec(!Fhyo5UriageRate9) >= 75 Then
                        Report.Visible("CIRCLE19-70", True)
                    Else
                        Report.Visible("CIRCLE19-70", False)
                    End If

                    If NDec(!Fhyo5Sanshutsu19) <> 0 AndAlso NStr(NStr(!Fhyo5Sanshutsu19MinashiKbn)).Equals("4") = True AndAlso NDec(!Fhyo5UriageRate10) >= 75 Then
                        Report.Visible("CIRCLE19-60", True)
                    Else
                        Report.Visible("CIRCLE19-60", False)
                    End If

                    If NDec(!Fhyo5Sanshutsu19) <> 0 AndAlso NStr(NStr(!Fhyo5Sanshutsu19MinashiKbn)).Equals("5") = True AndAlso NDec(!Fhyo5UriageRate11) >= 75 Then
                        Report.Visible("CIRCLE19-50", True)
                    Else
                        Report.Visible("CIRCLE19-50", False)
                    End If
                    ' The line-19 amount prints whether or not a circle was shown.
                    Report.Text("FY52-SIN19(2)", Format(NDec(!Fhyo5Sanshutsu19), "##,###,###,###,###"))
                    Report.Text("FY52-SIN20(2)", Format(NDec(!Fhyo5Sanshutsu20), "##,###,###,###,###"))
                    Report.Text("FY52-SIN21(2)", Format(NDec(!Fhyo5Sanshutsu21), "##,###,###,###,###"))
                    Report.Text("FY52-SIN22(2)", Format(NDec(!Fhyo5Sanshutsu22), "##,###,###,###,###"))
                    Report.Text("FY52-SIN23(2)", Format(NDec(!Fhyo5Sanshutsu23), "##,###,###,###,###"))
                    Report.Text("FY52-SIN24(2)", Format(NDec(!Fhyo5Sanshutsu24), "##,###,###,###,###"))
                    Report.Text("FY52-SIN25(2)", Format(NDec(!Fhyo5Sanshutsu25), "##,###,###,###,###"))
                    Report.Text("FY52-SIN26(2)", Format(NDec(!Fhyo5Sanshutsu26), "##,###,###,###,###"))
                    Report.Text("FY52-SIN27(2)", Format(NDec(!Fhyo5Sanshutsu27), "##,###,###,###,###"))
                    Report.Text("FY52-SIN28(2)", Format(NDec(!Fhyo5Sanshutsu28), "##,###,###,###,###"))
                    Report.Text("FY52-SIN29(2)", Format(NDec(!Fhyo5Sanshutsu29), "##,###,###,###,###"))
                    Report.Text("FY52-SIN30(2)", Format(NDec(!Fhyo5Sanshutsu30), "##,###,###,###,###"))
                End With
            End If

        Catch ex As Exception
            ' Throw without an argument passes on the same exception with its original stack
            ' trace. The Finally still runs first.
            Throw
        Finally
            ' FormClose runs whether the Try block finishes or the exception is passed on, so the
            ' form opened above is closed once per call that reaches the Try.
            Report.FormClose()
        End Try
    End Sub

End Class
