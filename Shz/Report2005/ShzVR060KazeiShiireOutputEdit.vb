' Prints one taxable-purchase summary form. OutputEdit opens the form template, picks print layers
' from the report kind in info, runs PositionSetting and then EditDataSet, and closes the form in
' a Finally block. EditDataSet copies the matching table from info.Data into a typed data object
' and writes the taxpayer name and the era and year of the taxation period. It then writes each
' amount of the table's first row into a named field through RSetFormat, with width 19. Most total
' fields choose between two format patterns, depending on whether the amounts that feed them are
' all zero.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 課税仕入総括表帳票の出力編集クラス。
''' </summary>
Public Class ShzVR060KazeiShiireOutputEdit
    Inherits EditBase
    ''' <summary>
    ''' 出力編集を行います。
    ''' </summary>
    ''' <param name="report">印刷サービス。</param>
    ''' <param name="info">出力情報。</param>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' FormOpen sits inside the Try, so FormClose in the Finally runs even when opening the
        ' form, setting layers, positioning or writing values throws. The exception itself still
        ' propagates to the caller.
        Try

            ' The form has to be open before LayerSet, PositionSetting and the Text calls in
            ' EditDataSet, because each of them works on the form this call opens.
            report.FormOpen("CorShzVR060KazeiShiire", False)

            '帳票種類によってレイヤを設定
            Dim LayerSetting As String = String.Empty
            ' Every layer string starts with A and B. The applicant-copy and recipient-copy kinds
            ' add E or F respectively. Any other ReportSyurui value matches no Case, so
            ' LayerSetting stays String.Empty and that empty string is what LayerSet receives.
            Select Case info.ReportSyurui
                Case Framework.Report.Engine.ReportSyurui.ShinkokushoYou
                    ' The filing kind prints only the two base layers.
                    LayerSetting = "A,B"
                Case Framework.Report.Engine.ReportSyurui.HonninyouSyorui
                    ' Same as the filing kind plus layer E.
                    LayerSetting = "A,B,E"
                Case Framework.Report.Engine.ReportSyurui.KaishinyouSyorui
                    ' Same as the filing kind plus layer F.
                    LayerSetting = "A,B,F"
            End Select
            ' Layers are set before any positioning or text, so they are fixed for the whole form
            ' before values are written into it.
            report.LayerSet(LayerSetting)

            '位置設定
            PositionSetting(report, info)

            '値設定
            EditDataSet(report, info)

        Finally
            '帳票クローズ
            report.FormClose()

        End Try

    End Sub
    ''' <summary>
    ''' 値設定
    ''' </summary>
    ''' <param name="report">印刷サービス。</param>
    ''' <param name="info">出力情報。</param>
    Private Sub EditDataSet(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' The typed data object is created fresh for each call and disposed when the Using block
        ' ends. Merge pulls in only the table whose name matches its own T_ShzVR060KazeiShiire
        ' table, so other tables in info.Data are ignored here.
        Using DataObj As New ShzVR060KazeiShiireData

            '作成されたデータオブジェクトにデータを追加する。
            DataObj.Merge(info.Data.Tables(DataObj.T_ShzVR060KazeiShiire.TableName))

            '納税義務者
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            '課税期間
            Dim Kikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            ' Era and YearString come from the same JapaneseEra value, so the era and year fields
            ' always describe one taxation period.
            report.Text("Era", Kikan.Era) '元号
            ' The year text is written as returned, without RSetFormat or padding.
            report.Text("Nenbun", Kikan.YearString) '年分

            ' Only row 0 of the merged table is printed. The table must hold at least one row, or
            ' this index throws before any amount is written.
            With DataObj.T_ShzVR060KazeiShiire(0)
                '課税仕入れ等の税額の合計額の計算方法(1)
                If .KazeiShiireKingaku1D = 0 _
                AndAlso .KazeiShiireKingaku1E = 0 _
                AndAlso .KazeiShiireKingaku1F = 0 _
                AndAlso .KazeiShiireKingaku1G = 0 Then
                    ' Zero rule used throughout: the two patterns differ only in their last
                    ' placeholder. In .NET custom numeric formats a final 0 prints a zero value as
                    ' "0", while all # leaves it blank. Here the row-1 total is blank when it and
                    ' its D, E, F and G amounts are all 0. If 1E is 500 and the total is 0, the
                    ' Else branch prints "0".
                    report.Text("KazeiShiireKingaku1", RSetFormat(.KazeiShiireKingaku1, "##,###,###,###,###", 19))
                Else
                    ' Reached when any of 1D to 1G is nonzero. A zero total then still shows as
                    ' "0", so a filled-in row never has a blank total.
                    report.Text("KazeiShiireKingaku1", RSetFormat(.KazeiShiireKingaku1, "##,###,###,###,##0", 19))
                End If
                ' The D to G columns of rows 1 to 3 always use the all-# pattern, so each zero
                ' column on its own prints blank.
                report.Text("KazeiShiireKingaku1D", RSetFormat(.KazeiShiireKingaku1D, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku1E", RSetFormat(.KazeiShiireKingaku1E, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku1F", RSetFormat(.KazeiShiireKingaku1F, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku1G", RSetFormat(.KazeiShiireKingaku1G, "##,###,###,###,###", 19))
                '課税仕入れ等の税額の合計額の計算方法(2)
                If .KazeiShiireKingaku2D = 0 _
                AndAlso .KazeiShiireKingaku2E = 0 _
                AndAlso .KazeiShiireKingaku2F = 0 _
                AndAlso .KazeiShiireKingaku2G = 0 Then
                    ' Row 2 follows the same rule as row 1: the total is blank only when it and
                    ' columns 2D to 2G are all zero.
                    report.Text("KazeiShiireKingaku2", RSetFormat(.KazeiShiireKingaku2, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku2", RSetFormat(.KazeiShiireKingaku2, "##,###,###,###,##0", 19))
                End If
                ' Row 2 column amounts, blank when zero.
                report.Text("KazeiShiireKingaku2D", RSetFormat(.KazeiShiireKingaku2D, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku2E", RSetFormat(.KazeiShiireKingaku2E, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku2F", RSetFormat(.KazeiShiireKingaku2F, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku2G", RSetFormat(.KazeiShiireKingaku2G, "##,###,###,###,###", 19))
                '課税仕入れ等の税額の合計額の計算方法(3)
                If .KazeiShiireKingaku3D = 0 _
                AndAlso .KazeiShiireKingaku3E = 0 _
                AndAlso .KazeiShiireKingaku3F = 0 _
                AndAlso .KazeiShiireKingaku3G = 0 Then
                    ' Row 3 follows the same rule, checked against columns 3D to 3G.
                    report.Text("KazeiShiireKingaku3", RSetFormat(.KazeiShiireKingaku3, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku3", RSetFormat(.KazeiShiireKingaku3, "##,###,###,###,##0", 19))
                End If
                ' Row 3 column amounts, blank when zero.
                report.Text("KazeiShiireKingaku3D", RSetFormat(.KazeiShiireKingaku3D, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku3E", RSetFormat(.KazeiShiireKingaku3E, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku3F", RSetFormat(.KazeiShiireKingaku3F, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku3G", RSetFormat(.KazeiShiireKingaku3G, "##,###,###,###,###", 19))

                '課税仕入れ等の特定収入に係る課税仕入れ等の税額名称
                report.Text("KazeiShiireShotokuName", .KazeiShiireShotokuName)
                '課税仕入れ等の特定収入に係る課税仕入れ等の税額の合計額（4)
                report.Text("KazeiShiireKingaku4", RSetFormat(.KazeiShiireKingaku4, "##,###,###,###,###", 19))
                ' Rows 4 and 5, including their totals, always use the all-# pattern, so every
                ' zero in these rows prints blank. Their values still decide how row 6 prints
                ' below.
                report.Text("KazeiShiireKingaku4D", RSetFormat(.KazeiShiireKingaku4D, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku4E", RSetFormat(.KazeiShiireKingaku4E, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku4F", RSetFormat(.KazeiShiireKingaku4F, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku4G", RSetFormat(.KazeiShiireKingaku4G, "##,###,###,###,###", 19))
                '課税仕入れ等の特定収入に係る課税仕入れ等の税額の合計額（5)
                report.Text("KazeiShiireKingaku5", RSetFormat(.KazeiShiireKingaku5, "##,###,###,###,###", 19))
                ' Row 5 column amounts, blank when zero. They feed the row-6 checks together with
                ' row 4.
                report.Text("KazeiShiireKingaku5D", RSetFormat(.KazeiShiireKingaku5D, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku5E", RSetFormat(.KazeiShiireKingaku5E, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku5F", RSetFormat(.KazeiShiireKingaku5F, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku5G", RSetFormat(.KazeiShiireKingaku5G, "##,###,###,###,###", 19))
                '課税仕入れ等の特定収入に係る課税仕入れ等の税額の合計額(4)-(5)
                If .KazeiShiireKingaku4 = 0 _
                AndAlso .KazeiShiireKingaku5 = 0 Then
                    ' Row 6 is decided column by column from rows 4 and 5 of the same column.
                    ' Example: if 4 is 300 and 5 is 300, the total may be 0 but prints "0",
                    ' because not both inputs are zero.
                    report.Text("KazeiShiireKingaku6", RSetFormat(.KazeiShiireKingaku6, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku6", RSetFormat(.KazeiShiireKingaku6, "##,###,###,###,##0", 19))
                End If
                ' Column D of row 6 checks only 4D and 5D, independent of the other columns.
                If .KazeiShiireKingaku4D = 0 _
                AndAlso .KazeiShiireKingaku5D = 0 Then
                    report.Text("KazeiShiireKingaku6D", RSetFormat(.KazeiShiireKingaku6D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku6D", RSetFormat(.KazeiShiireKingaku6D, "##,###,###,###,##0", 19))
                End If
                ' Column E of row 6 checks only 4E and 5E.
                If .KazeiShiireKingaku4E = 0 _
                AndAlso .KazeiShiireKingaku5E = 0 Then
                    report.Text("KazeiShiireKingaku6E", RSetFormat(.KazeiShiireKingaku6E, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku6E", RSetFormat(.KazeiShiireKingaku6E, "##,###,###,###,##0", 19))
                End If
                ' Column F of row 6 checks only 4F and 5F.
                If .KazeiShiireKingaku4F = 0 _
                AndAlso .KazeiShiireKingaku5F = 0 Then
                    report.Text("KazeiShiireKingaku6F", RSetFormat(.KazeiShiireKingaku6F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku6F", RSetFormat(.KazeiShiireKingaku6F, "##,###,###,###,##0", 19))
                End If
                ' Column G of row 6 checks only 4G and 5G.
                If .KazeiShiireKingaku4G = 0 _
                AndAlso .KazeiShiireKingaku5G = 0 Then
                    report.Text("KazeiShiireKingaku6G", RSetFormat(.KazeiShiireKingaku6G, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku6G", RSetFormat(.KazeiShiireKingaku6G, "##,###,###,###,##0", 19))
                End If
                ' Rows 7 and 8 always use the all-# pattern, like rows 4 and 5. They feed the
                ' row-9 checks.
                report.Text("KazeiShiireKingaku7", RSetFormat(.KazeiShiireKingaku7, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku7D", RSetFormat(.KazeiShiireKingaku7D, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku7E", RSetFormat(.KazeiShiireKingaku7E, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku7F", RSetFormat(.KazeiShiireKingaku7F, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku7G", RSetFormat(.KazeiShiireKingaku7G, "##,###,###,###,###", 19))
                ' Row 8 amounts, all blank when zero.
                report.Text("KazeiShiireKingaku8", RSetFormat(.KazeiShiireKingaku8, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku8D", RSetFormat(.KazeiShiireKingaku8D, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku8E", RSetFormat(.KazeiShiireKingaku8E, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku8F", RSetFormat(.KazeiShiireKingaku8F, "##,###,###,###,###", 19))
                report.Text("KazeiShiireKingaku8G", RSetFormat(.KazeiShiireKingaku8G, "##,###,###,###,###", 19))
                ' Row 9 is decided per column from rows 7 and 8 of the same column, the same way
                ' row 6 uses rows 4 and 5.
                If .KazeiShiireKingaku7 = 0 _
                AndAlso .KazeiShiireKingaku8 = 0 Then
                    report.Text("KazeiShiireKingaku9", RSetFormat(.KazeiShiireKingaku9, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku9", RSetFormat(.KazeiShiireKingaku9, "##,###,###,###,##0", 19))
                End If
                ' Column D of row 9 checks 7D and 8D.
                If .KazeiShiireKingaku7D = 0 _
                AndAlso .KazeiShiireKingaku8D = 0 Then
                    report.Text("KazeiShiireKingaku9D", RSetFormat(.KazeiShiireKingaku9D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku9D", RSetFormat(.KazeiShiireKingaku9D, "##,###,###,###,##0", 19))
                End If
                ' Column E of row 9 checks 7E and 8E.
                If .KazeiShiireKingaku7E = 0 _
                AndAlso .KazeiShiireKingaku8E = 0 Then
                    report.Text("KazeiShiireKingaku9E", RSetFormat(.KazeiShiireKingaku9E, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku9E", RSetFormat(.KazeiShiireKingaku9E, "##,###,###,###,##0", 19))
                End If
                ' Column F of row 9 checks 7F and 8F.
                If .KazeiShiireKingaku7F = 0 _
                AndAlso .KazeiShiireKingaku8F = 0 Then
                    report.Text("KazeiShiireKingaku9F", RSetFormat(.KazeiShiireKingaku9F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku9F", RSetFormat(.KazeiShiireKingaku9F, "##,###,###,###,##0", 19))
                End If
                ' Column G of row 9 checks 7G and 8G.
                If .KazeiShiireKingaku7G = 0 _
                AndAlso .KazeiShiireKingaku8G = 0 Then
                    report.Text("KazeiShiireKingaku9G", RSetFormat(.KazeiShiireKingaku9G, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku9G", RSetFormat(.KazeiShiireKingaku9G, "##,###,###,###,##0", 19))
                End If
                ' Row 10 prints its zero as "0" when any of rows 1, 2, 3, 6 or 9 is nonzero in the
                ' same column. Rows 4, 5, 7 and 8 do not take part directly, only through rows 6
                ' and 9. Example: rows 1 to 3 all zero and row 6 at 200 gives the Else branch.
                If .KazeiShiireKingaku1 = 0 _
                AndAlso .KazeiShiireKingaku2 = 0 _
                AndAlso .KazeiShiireKingaku3 = 0 _
                AndAlso .KazeiShiireKingaku6 = 0 _
                AndAlso .KazeiShiireKingaku9 = 0 Then
                    report.Text("KazeiShiireKingaku10", RSetFormat(.KazeiShiireKingaku10, "##,###,###,###,###", 19))
                Else
                    ' Reached when at least one of the five feeding totals is nonzero.
                    report.Text("KazeiShiireKingaku10", RSetFormat(.KazeiShiireKingaku10, "##,###,###,###,##0", 19))
                End If
                ' Column D of row 10, checked against 1D, 2D, 3D, 6D and 9D.
                If .KazeiShiireKingaku1D = 0 _
                AndAlso .KazeiShiireKingaku2D = 0 _
                AndAlso .KazeiShiireKingaku3D = 0 _
                AndAlso .KazeiShiireKingaku6D = 0 _
                AndAlso .KazeiShiireKingaku9D = 0 Then
                    report.Text("KazeiShiireKingaku10D", RSetFormat(.KazeiShiireKingaku10D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku10D", RSetFormat(.KazeiShiireKingaku10D, "##,###,###,###,##0", 19))
                End If
                ' Column E of row 10, checked against the E column of rows 1, 2, 3, 6 and 9.
                If .KazeiShiireKingaku1E = 0 _
                AndAlso .KazeiShiireKingaku2E = 0 _
                AndAlso .KazeiShiireKingaku3E = 0 _
                AndAlso .KazeiShiireKingaku6E = 0 _
                AndAlso .KazeiShiireKingaku9E = 0 Then
                    report.Text("KazeiShiireKingaku10E", RSetFormat(.KazeiShiireKingaku10E, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku10E", RSetFormat(.KazeiShiireKingaku10E, "##,###,###,###,##0", 19))
                End If
                ' Column F of row 10, checked against the F column of the same five rows.
                If .KazeiShiireKingaku1F = 0 _
                AndAlso .KazeiShiireKingaku2F = 0 _
                AndAlso .KazeiShiireKingaku3F = 0 _
                AndAlso .KazeiShiireKingaku6F = 0 _
                AndAlso .KazeiShiireKingaku9F = 0 Then
                    report.Text("KazeiShiireKingaku10F", RSetFormat(.KazeiShiireKingaku10F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku10F", RSetFormat(.KazeiShiireKingaku10F, "##,###,###,###,##0", 19))
                End If
                ' Column G of row 10, checked against the G column of the same five rows.
                If .KazeiShiireKingaku1G = 0 _
                AndAlso .KazeiShiireKingaku2G = 0 _
                AndAlso .KazeiShiireKingaku3G = 0 _
                AndAlso .KazeiShiireKingaku6G = 0 _
                AndAlso .KazeiShiireKingaku9G = 0 Then
                    report.Text("KazeiShiireKingaku10G", RSetFormat(.KazeiShiireKingaku10G, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku10G", RSetFormat(.KazeiShiireKingaku10G, "##,###,###,###,##0", 19))
                End If
                ' Rows 11 to 14 are two-step chains. Each tax-inclusive value shows a zero when
                ' its row-10 column or its own Karibarai value is nonzero. The row's Kingaku field
                ' then depends only on that tax-inclusive value. Row 11 pairs with column D.
                If .KazeiShiireKingaku10D = 0 _
                AndAlso .KazeiShiireKaribarai11 = 0 Then
                    report.Text("KazeiShiireZeikomi11", RSetFormat(.KazeiShiireZeikomi11, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireZeikomi11", RSetFormat(.KazeiShiireZeikomi11, "##,###,###,###,##0", 19))
                End If
                ' Example: if Zeikomi11 is 0, Kingaku11 prints blank even when Kingaku11 is itself
                ' nonzero-feeding elsewhere. If Zeikomi11 is 1,000 and Kingaku11 is 0, it prints
                ' "0".
                If .KazeiShiireZeikomi11 = 0 Then
                    report.Text("KazeiShiireKingaku11", RSetFormat(.KazeiShiireKingaku11, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku11", RSetFormat(.KazeiShiireKingaku11, "##,###,###,###,##0", 19))
                End If
                ' Row 12 pairs with column F of row 10, not E.
                If .KazeiShiireKingaku10F = 0 _
                AndAlso .KazeiShiireKaribarai12 = 0 Then
                    report.Text("KazeiShiireZeikomi12", RSetFormat(.KazeiShiireZeikomi12, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireZeikomi12", RSetFormat(.KazeiShiireZeikomi12, "##,###,###,###,##0", 19))
                End If
                ' Kingaku12 shows a zero only when Zeikomi12 is nonzero.
                If .KazeiShiireZeikomi12 = 0 Then
                    report.Text("KazeiShiireKingaku12", RSetFormat(.KazeiShiireKingaku12, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku12", RSetFormat(.KazeiShiireKingaku12, "##,###,###,###,##0", 19))
                End If
                ' Row 13 pairs with column E of row 10.
                If .KazeiShiireKingaku10E = 0 _
                AndAlso .KazeiShiireKaribarai13 = 0 Then
                    report.Text("KazeiShiireZeikomi13", RSetFormat(.KazeiShiireZeikomi13, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireZeikomi13", RSetFormat(.KazeiShiireZeikomi13, "##,###,###,###,##0", 19))
                End If
                ' Kingaku13 shows a zero only when Zeikomi13 is nonzero.
                If .KazeiShiireZeikomi13 = 0 Then
                    report.Text("KazeiShiireKingaku13", RSetFormat(.KazeiShiireKingaku13, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku13", RSetFormat(.KazeiShiireKingaku13, "##,###,###,###,##0", 19))
                End If
                ' Row 14 pairs with column G of row 10.
                If .KazeiShiireKingaku10G = 0 _
                AndAlso .KazeiShiireKaribarai14 = 0 Then
                    report.Text("KazeiShiireZeikomi14", RSetFormat(.KazeiShiireZeikomi14, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireZeikomi14", RSetFormat(.KazeiShiireZeikomi14, "##,###,###,###,##0", 19))
                End If
                ' Last step of the chain: Kingaku14 shows a zero only when Zeikomi14 is nonzero.
                ' This is the final value written before the data object is disposed.
                If .KazeiShiireZeikomi14 = 0 Then
                    report.Text("KazeiShiireKingaku14", RSetFormat(.KazeiShiireKingaku14, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiShiireKingaku14", RSetFormat(.KazeiShiireKingaku14, "##,###,###,###,##0", 19))
                End If

            End With

        End Using

    End Sub

End Class
