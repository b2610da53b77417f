' Fills the fixed print form CorShz8PerKazeiKeisanJigyo from one data table. OutputEdit opens the
' form, picks print layers from the report kind, applies print positions, fills the fields and
' always closes the form. EditDataSet copies the source table into a local typed dataset and
' writes the header fields (name, era, year). It then writes each numbered row's A to E columns
' from the table's first row as right-aligned masked amounts. Column C of most rows switches its
' mask depending on whether that row's A and B values are both zero.
Imports Jalnorex.Ixvorio.Framework.Report

''' <summary>
''' Has no fields of its own, so all state between FormOpen and FormClose lives in the report engine
''' passed in. The Japanese-era lookup relies on the inherited UserContext.
''' </summary>
Public Class Shz8PerKazeiKeisanJigyoOutputEdit
    Inherits Framework.Report.Engine.EditBase
    ''' <summary>キック印刷</summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    Public Overrides Sub OutputEdit(ByVal report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)
        ' Opened before the Try, so FormClose runs only after an open has succeeded. If FormOpen
        ' throws, no close is attempted and nothing else runs.
        report.FormOpen("CorShz8PerKazeiKeisanJigyo", False)
        Try
            ' Layers A and B are set for every handled kind; SkaRecover adds E and Tokki adds F.
            ' Any other ReportSyurui value matches no Case, so LayerSet is not called and the
            ' method goes straight on to positioning and data.
            Select Case info.ReportSyurui
                Case Engine.ReportSyurui.Zissyu  'A,B
                    report.LayerSet("A,B")
                Case Engine.ReportSyurui.SkaRecover 'A,B,E
                    ' Layer names go in one comma-separated string, and this case differs from
                    ' Zissyu only by the extra E.
                    report.LayerSet("A,B,E")
                Case Engine.ReportSyurui.Tokki   'A,B,F
                    ' Same form and data as the other cases; only the added F layer sets this kind
                    ' apart in this method.
                    report.LayerSet("A,B,F")
            End Select

            '印刷位置フィードバック
            PositionSetting(report, info)

            '印刷データの設定を行う
            EditDataSet(report, info)
        Finally
            ' Runs even if PositionSetting or EditDataSet throws, for example when the source
            ' table has no rows, so an opened form is never left open by this method.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 印刷データの設定を行う
    ''' </summary>
    Private Sub EditDataSet(ByVal report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)
        'データテーブルのインスタンス生成
        Using data As New Data2005.Shz8perJigyoKazeiData
            'データを取得
            data.Merge(info.Data.Tables(data.T_Shz8perJigyoKazei.TableName))


            '表題反映データ
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))
            ' The period comes from the user context combined with the dataset. Only its era and
            ' year-string parts are printed, to the Era and Nenbun fields, and no month or day is
            ' written here.
            Dim kazeiki As Framework.Library.JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(Me.UserContext, info.Data)
            report.Text("Era", kazeiki.Era)
            report.Text("Nenbun", kazeiki.YearString)

            ' The local table was filled by merging the table of the same name from info.Data.
            ' Only row 0 is read, and extra rows are ignored. An empty table makes this index
            ' access throw after the header fields are written, and the caller's Finally still
            ' closes the form.
            With data.T_Shz8perJigyoKazei.Item(0)
                '事業所得 1行目
                report.Text("JigyoKazei1A", Framework.Library.Strings.RSetFormat(.JigyoKazei1A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei1B", Framework.Library.Strings.RSetFormat(.JigyoKazei1B, "##,###,###,###,###", 19))
                ' C's mask depends on whether the row has any input in A or B. If both are 0, the
                ' mask ends in "###"; otherwise it ends in "##0". In .NET custom numeric formats a
                ' final 0 forces a digit where # does not. So with A=0 and B=0, a C of 0 uses the
                ' all-# mask, while A=1200 and B=0 selects the mask that forces a units digit.
                If .JigyoKazei1A = 0 AndAlso .JigyoKazei1B = 0 Then
                    ' Both branches write to the same field name. Only the last character of the
                    ' mask differs, so any width or mask change must be made in both branches.
                    report.Text("JigyoKazei1C", Framework.Library.Strings.RSetFormat(.JigyoKazei1C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei1C", Framework.Library.Strings.RSetFormat(.JigyoKazei1C, "##,###,###,###,##0", 19))
                End If
                ' D and E are not part of the zero test and always use the all-# mask, whatever A,
                ' B or C hold.
                report.Text("JigyoKazei1D", Framework.Library.Strings.RSetFormat(.JigyoKazei1D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei1E", Framework.Library.Strings.RSetFormat(.JigyoKazei1E, "##,###,###,###,###", 19))
                '事業所得 2行目
                report.Text("JigyoKazei2A", Framework.Library.Strings.RSetFormat(.JigyoKazei2A, "##,###,###,###,###", 19))
                '事業所得 3行目
                report.Text("JigyoKazei3A", Framework.Library.Strings.RSetFormat(.JigyoKazei3A, "##,###,###,###,###", 19))
                ' Row 3 repeats row 1's five-column pattern. Row 2, written just before, has only
                ' column A, so no C mask choice applies to it.
                report.Text("JigyoKazei3B", Framework.Library.Strings.RSetFormat(.JigyoKazei3B, "##,###,###,###,###", 19))
                ' Same A-and-B test as row 1. For example, A=0 and B=450 is not both zero, so C
                ' gets the "##0" mask.
                If .JigyoKazei3A = 0 AndAlso .JigyoKazei3B = 0 Then
                    report.Text("JigyoKazei3C", Framework.Library.Strings.RSetFormat(.JigyoKazei3C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei3C", Framework.Library.Strings.RSetFormat(.JigyoKazei3C, "##,###,###,###,##0", 19))
                End If
                ' Rows 4 to 7, which follow, each write column A alone and have no zero test.
                report.Text("JigyoKazei3D", Framework.Library.Strings.RSetFormat(.JigyoKazei3D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei3E", Framework.Library.Strings.RSetFormat(.JigyoKazei3E, "##,###,###,###,###", 19))
                '事業所得 4行目
                report.Text("JigyoKazei4A", Framework.Library.Strings.RSetFormat(.JigyoKazei4A, "##,###,###,###,###", 19))
                '事業所得 5行目
                report.Text("JigyoKazei5A", Framework.Library.Strings.RSetFormat(.JigyoKazei5A, "##,###,###,###,###", 19))
                '事業所得 6行目
                report.Text("JigyoKazei6A", Framework.Library.Strings.RSetFormat(.JigyoKazei6A, "##,###,###,###,###", 19))
                '事業所得 7行目
                report.Text("JigyoKazei7A", Framework.Library.Strings.RSetFormat(.JigyoKazei7A, "##,###,###,###,###", 19))
                '事業所得 8行目
                report.Text("JigyoKazei8A", Framework.Library.Strings.RSetFormat(.JigyoKazei8A, "##,###,###,###,###", 19))
                ' Row 8 returns to the five-column pattern. B is written before the test, but the
                ' test reads the row values directly, so output order does not affect the mask
                ' chosen.
                report.Text("JigyoKazei8B", Framework.Library.Strings.RSetFormat(.JigyoKazei8B, "##,###,###,###,###", 19))
                ' Both values must be exactly 0 for the all-# mask. A=0 and B=1 already selects
                ' "##0" for C.
                If .JigyoKazei8A = 0 AndAlso .JigyoKazei8B = 0 Then
                    report.Text("JigyoKazei8C", Framework.Library.Strings.RSetFormat(.JigyoKazei8C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei8C", Framework.Library.Strings.RSetFormat(.JigyoKazei8C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei8D", Framework.Library.Strings.RSetFormat(.JigyoKazei8D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei8E", Framework.Library.Strings.RSetFormat(.JigyoKazei8E, "##,###,###,###,###", 19))
                '事業所得 9行目
                report.Text("JigyoKazei9A", Framework.Library.Strings.RSetFormat(.JigyoKazei9A, "##,###,###,###,###", 19))
                ' Row 9 keeps the A-and-B test for C exactly like rows 1, 3 and 8.
                report.Text("JigyoKazei9B", Framework.Library.Strings.RSetFormat(.JigyoKazei9B, "##,###,###,###,###", 19))
                If .JigyoKazei9A = 0 AndAlso .JigyoKazei9B = 0 Then
                    report.Text("JigyoKazei9C", Framework.Library.Strings.RSetFormat(.JigyoKazei9C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei9C", Framework.Library.Strings.RSetFormat(.JigyoKazei9C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei9D", Framework.Library.Strings.RSetFormat(.JigyoKazei9D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei9E", Framework.Library.Strings.RSetFormat(.JigyoKazei9E, "##,###,###,###,###", 19))
                '事業所得 10行目
                report.Text("JigyoKazei10A", Framework.Library.Strings.RSetFormat(.JigyoKazei10A, "##,###,###,###,###", 19))
                ' Row 10 has no B column, so C's mask depends on A alone. A=0 keeps the all-#
                ' mask, and A=3000 selects "##0".
                If .JigyoKazei10A = 0 Then
                    report.Text("JigyoKazei10C", Framework.Library.Strings.RSetFormat(.JigyoKazei10C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei10C", Framework.Library.Strings.RSetFormat(.JigyoKazei10C, "##,###,###,###,##0", 19))
                End If
                ' D and E of row 10 follow the usual all-# mask, even though the row has no B.
                report.Text("JigyoKazei10D", Framework.Library.Strings.RSetFormat(.JigyoKazei10D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei10E", Framework.Library.Strings.RSetFormat(.JigyoKazei10E, "##,###,###,###,###", 19))
                '事業所得 11行目
                report.Text("JigyoKazei11A", Framework.Library.Strings.RSetFormat(.JigyoKazei11A, "##,###,###,###,###", 19))
                ' Rows 11 to 14 are identical in shape to row 1: five columns, with the C mask
                ' chosen from A and B.
                report.Text("JigyoKazei11B", Framework.Library.Strings.RSetFormat(.JigyoKazei11B, "##,###,###,###,###", 19))
                If .JigyoKazei11A = 0 AndAlso .JigyoKazei11B = 0 Then
                    report.Text("JigyoKazei11C", Framework.Library.Strings.RSetFormat(.JigyoKazei11C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei11C", Framework.Library.Strings.RSetFormat(.JigyoKazei11C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei11D", Framework.Library.Strings.RSetFormat(.JigyoKazei11D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei11E", Framework.Library.Strings.RSetFormat(.JigyoKazei11E, "##,###,###,###,###", 19))
                '事業所得 12行目
                report.Text("JigyoKazei12A", Framework.Library.Strings.RSetFormat(.JigyoKazei12A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei12B", Framework.Library.Strings.RSetFormat(.JigyoKazei12B, "##,###,###,###,###", 19))
                ' For row 12, A=0 and B=0 gives the all-# mask for C, and any nonzero A or B gives
                ' the "##0" mask.
                If .JigyoKazei12A = 0 AndAlso .JigyoKazei12B = 0 Then
                    report.Text("JigyoKazei12C", Framework.Library.Strings.RSetFormat(.JigyoKazei12C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei12C", Framework.Library.Strings.RSetFormat(.JigyoKazei12C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei12D", Framework.Library.Strings.RSetFormat(.JigyoKazei12D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei12E", Framework.Library.Strings.RSetFormat(.JigyoKazei12E, "##,###,###,###,###", 19))
                '事業所得 13行目
                report.Text("JigyoKazei13A", Framework.Library.Strings.RSetFormat(.JigyoKazei13A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei13B", Framework.Library.Strings.RSetFormat(.JigyoKazei13B, "##,###,###,###,###", 19))
                ' Same rule for row 13. The test compares the stored values, not the formatted
                ' strings just written.
                If .JigyoKazei13A = 0 AndAlso .JigyoKazei13B = 0 Then
                    report.Text("JigyoKazei13C", Framework.Library.Strings.RSetFormat(.JigyoKazei13C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei13C", Framework.Library.Strings.RSetFormat(.JigyoKazei13C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei13D", Framework.Library.Strings.RSetFormat(.JigyoKazei13D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei13E", Framework.Library.Strings.RSetFormat(.JigyoKazei13E, "##,###,###,###,###", 19))
                '事業所得 14行目
                report.Text("JigyoKazei14A", Framework.Library.Strings.RSetFormat(.JigyoKazei14A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei14B", Framework.Library.Strings.RSetFormat(.JigyoKazei14B, "##,###,###,###,###", 19))
                ' Row 14's test follows the same pattern. A new row with a C column needs both
                ' branches added with a matching field name.
                If .JigyoKazei14A = 0 AndAlso .JigyoKazei14B = 0 Then
                    report.Text("JigyoKazei14C", Framework.Library.Strings.RSetFormat(.JigyoKazei14C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei14C", Framework.Library.Strings.RSetFormat(.JigyoKazei14C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei14D", Framework.Library.Strings.RSetFormat(.JigyoKazei14D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei14E", Framework.Library.Strings.RSetFormat(.JigyoKazei14E, "##,###,###,###,###", 19))
                '事業所得 15行目
                report.Text("JigyoKazei15A", Framework.Library.Strings.RSetFormat(.JigyoKazei15A, "##,###,###,###,###", 19))
                ' Row 15 writes only A and B, with no C, D or E field and no mask choice.
                report.Text("JigyoKazei15B", Framework.Library.Strings.RSetFormat(.JigyoKazei15B, "##,###,###,###,###", 19))
                '事業所得 16行目
                report.Text("JigyoKazei16A", Framework.Library.Strings.RSetFormat(.JigyoKazei16A, "##,###,###,###,###", 19))
                ' Row 16, like row 10, has no B column, so only A decides C's mask. A=0 keeps
                ' "###", and A=75 selects "##0".
                If .JigyoKazei16A = 0 Then
                    report.Text("JigyoKazei16C", Framework.Library.Strings.RSetFormat(.JigyoKazei16C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei16C", Framework.Library.Strings.RSetFormat(.JigyoKazei16C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei16D", Framework.Library.Strings.RSetFormat(.JigyoKazei16D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei16E", Framework.Library.Strings.RSetFormat(.JigyoKazei16E, "##,###,###,###,###", 19))
                '事業所得 17行目
                report.Text("JigyoKazei17A", Framework.Library.Strings.RSetFormat(.JigyoKazei17A, "##,###,###,###,###", 19))
                ' Row 17 also tests A alone. D and E are written unconditionally after the branch.
                If .JigyoKazei17A = 0 Then
                    report.Text("JigyoKazei17C", Framework.Library.Strings.RSetFormat(.JigyoKazei17C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei17C", Framework.Library.Strings.RSetFormat(.JigyoKazei17C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei17D", Framework.Library.Strings.RSetFormat(.JigyoKazei17D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei17E", Framework.Library.Strings.RSetFormat(.JigyoKazei17E, "##,###,###,###,###", 19))
                '事業所得 18行目
                report.Text("JigyoKazei18A", Framework.Library.Strings.RSetFormat(.JigyoKazei18A, "##,###,###,###,###", 19))
                ' Row 18 writes A and B only, like row 15.
                report.Text("JigyoKazei18B", Framework.Library.Strings.RSetFormat(.JigyoKazei18B, "##,###,###,###,###", 19))
                '事業所得 19行目
                report.Text("JigyoKazei19A", Framework.Library.Strings.RSetFormat(.JigyoKazei19A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei19B", Framework.Library.Strings.RSetFormat(.JigyoKazei19B, "##,###,###,###,###", 19))
                ' Rows 19 to 21 go back to the five-column pattern with the A-and-B test.
                If .JigyoKazei19A = 0 AndAlso .JigyoKazei19B = 0 Then
                    report.Text("JigyoKazei19C", Framework.Library.Strings.RSetFormat(.JigyoKazei19C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei19C", Framework.Library.Strings.RSetFormat(.JigyoKazei19C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei19D", Framework.Library.Strings.RSetFormat(.JigyoKazei19D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei19E", Framework.Library.Strings.RSetFormat(.JigyoKazei19E, "##,###,###,###,###", 19))
                '事業所得 20行目
                report.Text("JigyoKazei20A", Framework.Library.Strings.RSetFormat(.JigyoKazei20A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei20B", Framework.Library.Strings.RSetFormat(.JigyoKazei20B, "##,###,###,###,###", 19))
                ' With A=200 and B=0 for row 20, the test fails and C uses the "##0" mask.
                If .JigyoKazei20A = 0 AndAlso .JigyoKazei20B = 0 Then
                    report.Text("JigyoKazei20C", Framework.Library.Strings.RSetFormat(.JigyoKazei20C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei20C", Framework.Library.Strings.RSetFormat(.JigyoKazei20C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei20D", Framework.Library.Strings.RSetFormat(.JigyoKazei20D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei20E", Framework.Library.Strings.RSetFormat(.JigyoKazei20E, "##,###,###,###,###", 19))
                '事業所得 21行目
                report.Text("JigyoKazei21A", Framework.Library.Strings.RSetFormat(.JigyoKazei21A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei21B", Framework.Library.Strings.RSetFormat(.JigyoKazei21B, "##,###,###,###,###", 19))
                ' Row 21 has the same test. Rows 22 and 24 after it print only A and B, and row 23
                ' between them has all five columns.
                If .JigyoKazei21A = 0 AndAlso .JigyoKazei21B = 0 Then
                    report.Text("JigyoKazei21C", Framework.Library.Strings.RSetFormat(.JigyoKazei21C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei21C", Framework.Library.Strings.RSetFormat(.JigyoKazei21C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei21D", Framework.Library.Strings.RSetFormat(.JigyoKazei21D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei21E", Framework.Library.Strings.RSetFormat(.JigyoKazei21E, "##,###,###,###,###", 19))
                '事業所得 22行目
                report.Text("JigyoKazei22A", Framework.Library.Strings.RSetFormat(.JigyoKazei22A, "##,###,###,###,###", 19))
                ' Row 22 has no C, D or E fields, so no mask choice is made for it.
                report.Text("JigyoKazei22B", Framework.Library.Strings.RSetFormat(.JigyoKazei22B, "##,###,###,###,###", 19))
                '事業所得 23行目
                report.Text("JigyoKazei23A", Framework.Library.Strings.RSetFormat(.JigyoKazei23A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei23B", Framework.Library.Strings.RSetFormat(.JigyoKazei23B, "##,###,###,###,###", 19))
                ' Row 23 uses the standard A-and-B test on C.
                If .JigyoKazei23A = 0 AndAlso .JigyoKazei23B = 0 Then
                    report.Text("JigyoKazei23C", Framework.Library.Strings.RSetFormat(.JigyoKazei23C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei23C", Framework.Library.Strings.RSetFormat(.JigyoKazei23C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei23D", Framework.Library.Strings.RSetFormat(.JigyoKazei23D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei23E", Framework.Library.Strings.RSetFormat(.JigyoKazei23E, "##,###,###,###,###", 19))
                '事業所得 24行目
                report.Text("JigyoKazei24A", Framework.Library.Strings.RSetFormat(.JigyoKazei24A, "##,###,###,###,###", 19))
                ' Row 24 is the last row with only A and B. The rows after it add a name field.
                report.Text("JigyoKazei24B", Framework.Library.Strings.RSetFormat(.JigyoKazei24B, "##,###,###,###,###", 19))
                '事業所得 25行目
                report.Text("JigyoKazeiName25", Framework.Library.Strings.RemoveSpace(.JigyoKazeiName25))
                ' Rows 25 to 30 each print a name before their amounts. The name goes through
                ' RemoveSpace instead of a number mask, and its amount columns follow the
                ' five-column pattern with the A-and-B test for C.
                report.Text("JigyoKazei25A", Framework.Library.Strings.RSetFormat(.JigyoKazei25A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei25B", Framework.Library.Strings.RSetFormat(.JigyoKazei25B, "##,###,###,###,###", 19))
                ' The name field does not affect the test: a row with a name but A=0 and B=0 still
                ' gets the all-# mask for C.
                If .JigyoKazei25A = 0 AndAlso .JigyoKazei25B = 0 Then
                    report.Text("JigyoKazei25C", Framework.Library.Strings.RSetFormat(.JigyoKazei25C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei25C", Framework.Library.Strings.RSetFormat(.JigyoKazei25C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei25D", Framework.Library.Strings.RSetFormat(.JigyoKazei25D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei25E", Framework.Library.Strings.RSetFormat(.JigyoKazei25E, "##,###,###,###,###", 19))
                '事業所得 26行目
                report.Text("JigyoKazeiName26", Framework.Library.Strings.RemoveSpace(.JigyoKazeiName26))
                report.Text("JigyoKazei26A", Framework.Library.Strings.RSetFormat(.JigyoKazei26A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei26B", Framework.Library.Strings.RSetFormat(.JigyoKazei26B, "##,###,###,###,###", 19))
                ' Row 26 follows the same name-plus-five-columns layout as row 25.
                If .JigyoKazei26A = 0 AndAlso .JigyoKazei26B = 0 Then
                    report.Text("JigyoKazei26C", Framework.Library.Strings.RSetFormat(.JigyoKazei26C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei26C", Framework.Library.Strings.RSetFormat(.JigyoKazei26C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei26D", Framework.Library.Strings.RSetFormat(.JigyoKazei26D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei26E", Framework.Library.Strings.RSetFormat(.JigyoKazei26E, "##,###,###,###,###", 19))
                '事業所得 27行目
                report.Text("JigyoKazeiName27", Framework.Library.Strings.RemoveSpace(.JigyoKazeiName27))
                report.Text("JigyoKazei27A", Framework.Library.Strings.RSetFormat(.JigyoKazei27A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei27B", Framework.Library.Strings.RSetFormat(.JigyoKazei27B, "##,###,###,###,###", 19))
                ' Row 27 uses the same test. Its field names differ only by the row number, so
                ' copying a row block needs every number updated, including in both C branches.
                If .JigyoKazei27A = 0 AndAlso .JigyoKazei27B = 0 Then
                    report.Text("JigyoKazei27C", Framework.Library.Strings.RSetFormat(.JigyoKazei27C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei27C", Framework.Library.Strings.RSetFormat(.JigyoKazei27C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei27D", Framework.Library.Strings.RSetFormat(.JigyoKazei27D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei27E", Framework.Library.Strings.RSetFormat(.JigyoKazei27E, "##,###,###,###,###", 19))
                '事業所得 28行目
                report.Text("JigyoKazeiName28", Framework.Library.Strings.RemoveSpace(.JigyoKazeiName28))
                report.Text("JigyoKazei28A", Framework.Library.Strings.RSetFormat(.JigyoKazei28A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei28B", Framework.Library.Strings.RSetFormat(.JigyoKazei28B, "##,###,###,###,###", 19))
                ' Row 28 uses the same rule. For A=0 and B=80, C uses "##0".
                If .JigyoKazei28A = 0 AndAlso .JigyoKazei28B = 0 Then
                    report.Text("JigyoKazei28C", Framework.Library.Strings.RSetFormat(.JigyoKazei28C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei28C", Framework.Library.Strings.RSetFormat(.JigyoKazei28C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei28D", Framework.Library.Strings.RSetFormat(.JigyoKazei28D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei28E", Framework.Library.Strings.RSetFormat(.JigyoKazei28E, "##,###,###,###,###", 19))
                '事業所得 29行目
                report.Text("JigyoKazeiName29", Framework.Library.Strings.RemoveSpace(.JigyoKazeiName29))
                report.Text("JigyoKazei29A", Framework.Library.Strings.RSetFormat(.JigyoKazei29A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei29B", Framework.Library.Strings.RSetFormat(.JigyoKazei29B, "##,###,###,###,###", 19))
                ' Row 29 keeps the name-plus-five-columns pattern.
                If .JigyoKazei29A = 0 AndAlso .JigyoKazei29B = 0 Then
                    report.Text("JigyoKazei29C", Framework.Library.Strings.RSetFormat(.JigyoKazei29C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei29C", Framework.Library.Strings.RSetFormat(.JigyoKazei29C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei29D", Framework.Library.Strings.RSetFormat(.JigyoKazei29D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei29E", Framework.Library.Strings.RSetFormat(.JigyoKazei29E, "##,###,###,###,###", 19))
                '事業所得 30行目
                report.Text("JigyoKazeiName30", Framework.Library.Strings.RemoveSpace(.JigyoKazeiName30))
                report.Text("JigyoKazei30A", Framework.Library.Strings.RSetFormat(.JigyoKazei30A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei30B", Framework.Library.Strings.RSetFormat(.JigyoKazei30B, "##,###,###,###,###", 19))
                ' Row 30 is the last row with a name. Rows 31 and 32 return to amounts only.
                If .JigyoKazei30A = 0 AndAlso .JigyoKazei30B = 0 Then
                    report.Text("JigyoKazei30C", Framework.Library.Strings.RSetFormat(.JigyoKazei30C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei30C", Framework.Library.Strings.RSetFormat(.JigyoKazei30C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei30D", Framework.Library.Strings.RSetFormat(.JigyoKazei30D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei30E", Framework.Library.Strings.RSetFormat(.JigyoKazei30E, "##,###,###,###,###", 19))
                '事業所得 31行目
                report.Text("JigyoKazei31A", Framework.Library.Strings.RSetFormat(.JigyoKazei31A, "##,###,###,###,###", 19))
                ' Row 31 has no name field but keeps all five amount columns and the A-and-B test.
                report.Text("JigyoKazei31B", Framework.Library.Strings.RSetFormat(.JigyoKazei31B, "##,###,###,###,###", 19))
                If .JigyoKazei31A = 0 AndAlso .JigyoKazei31B = 0 Then
                    report.Text("JigyoKazei31C", Framework.Library.Strings.RSetFormat(.JigyoKazei31C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei31C", Framework.Library.Strings.RSetFormat(.JigyoKazei31C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei31D", Framework.Library.Strings.RSetFormat(.JigyoKazei31D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei31E", Framework.Library.Strings.RSetFormat(.JigyoKazei31E, "##,###,###,###,###", 19))
                '事業所得 32行目
                report.Text("JigyoKazei32A", Framework.Library.Strings.RSetFormat(.JigyoKazei32A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei32B", Framework.Library.Strings.RSetFormat(.JigyoKazei32B, "##,###,###,###,###", 19))
                ' Row 32 follows the same rule as row 31.
                If .JigyoKazei32A = 0 AndAlso .JigyoKazei32B = 0 Then
                    report.Text("JigyoKazei32C", Framework.Library.Strings.RSetFormat(.JigyoKazei32C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei32C", Framework.Library.Strings.RSetFormat(.JigyoKazei32C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei32D", Framework.Library.Strings.RSetFormat(.JigyoKazei32D, "##,###,###,###,###", 19))
                ' After this, only row 33's column A is written, with no companion columns.
                ' Leaving the With and Using blocks then disposes the local dataset before the
                ' caller closes the form.
                report.Text("JigyoKazei32E", Framework.Library.Strings.RSetFormat(.JigyoKazei32E, "##,###,###,###,###", 19))
                '事業所得 33行目
                report.Text("JigyoKazei33A", Framework.Library.Strings.RSetFormat(.JigyoKazei33A, "##,###,###,###,###", 19))
            End With
        End Using
    End Sub
End Class
