' Fills an agricultural-income tax calculation form from one row of data. OutputEdit opens the
' form and picks which letter layers to show from the report type. It then applies positioning,
' has EditDataSet write every amount into its named field, and closes the form in a Finally block.
' Each amount goes through RSetFormat with one of two width-19 patterns that differ only in the
' last placeholder. For derived cells the zero-showing pattern is picked only when a cell that
' feeds it is nonzero, and IsCheckKomokuInput widens that test to a whole column letter across
' items 8 through 30.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Report editor for the VR060 agricultural tax form; the single public entry point inherited from
''' EditBase is OutputEdit, which drives everything else here.
''' </summary>
Public Class ShzVR060KazeiNogyoOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Prefix joined with an item number and a column letter in IsCheckKomokuInput to rebuild
    ''' typed-table column names, e.g. "NogyoKazei" with 12 and "D" gives NogyoKazei12D.
    ''' </summary>
    Private Const cmnColName As String = "NogyoKazei"
    ''' <summary>
    ''' These letters do two jobs: OutputEdit joins A, B and E into layer lists, and the item-31
    ''' cells pass A, B, D, E and G to IsCheckKomokuInput as column suffixes.
    ''' </summary>
    Private Const colNameA As String = "A"
    Private Const colNameB As String = "B"
    Private Const colNameD As String = "D"
    Private Const colNameE As String = "E"
    Private Const colNameG As String = "G"

    ''' <summary>
    ''' Order of work: open the form, select layers, apply positions, write data, then close; the
    ''' data step expects the input table to be present in info.Data.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Try
            ' Because this call sits inside the Try, any exception from here on, including from
            ' PositionSetting or EditDataSet, still reaches FormClose.
            report.FormOpen("CorShzVR060KazeiKeisanNogyo", False)
            ' For a report type not listed in the Select Case below, colname keeps this initial
            ' String.Empty and that is what LayerSet receives.
            Dim colname As String = String.Empty

            ' Builds a comma-separated list of layer letters; for example KazeiTouitsusiki gives
            ' "A,B,E" and KazeiKanagawa gives "A,B".
            Select Case info.ReportSyurui
                Case ReportSyurui.KazeiKanagawa
                    colname = colNameA & "," & colNameB
                Case ReportSyurui.KazeiTouitsusiki
                    colname = colNameA & "," & colNameB & "," & colNameE
                Case ReportSyurui.KazeiKazei
                    ' The third layer here is the literal "F"; no constant in this class holds it,
                    ' so renaming layers means editing this line as well.
                    colname = colNameA & "," & colNameB & "," & "F"
            End Select

            ' Only the layers named in colname are switched on before positions and data are
            ' applied.
            report.LayerSet(colname)
            '物理設定
            PositionSetting(report, info)

            'データセット
            EditDataSet(report, info)
        Finally
            ' Pairs with FormOpen so the form is closed on both normal and exceptional exit.
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the input table into a typed dataset, writes the header texts, then writes each
    ''' amount of row 0 into the field of the same name, choosing per field whether a zero should
    ''' appear as 0 or as nothing.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' The Using block disposes the typed dataset when filling ends, even if a Text call throws
        ' partway.
        Using nogyoKazeiVR060Data As New ShzVR060KazeiNogyoData
            ' The table is looked up in info.Data by the typed table's own name, so the two names
            ' must match for rows to reach T_ShzVR060KazeiNogyo.
            nogyoKazeiVR060Data.Merge(info.Data.Tables(nogyoKazeiVR060Data.T_ShzVR060KazeiNogyo.TableName))

            ' Header fields: the taxpayer name and the taxable period split into era and year
            ' text, both derived from info.Data by ShzReportCommon.
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))
            Dim kikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            report.Text("Era", kikan.Era)
            report.Text("Nenbun", kikan.YearString)

            ' Only the first row is printed, so the merged table needs at least one row; any
            ' further rows are ignored by this method.
            With nogyoKazeiVR060Data.T_ShzVR060KazeiNogyo(0)
                '総所得金額 1.
                report.Text("NogyoKazei1A", RSetFormat(.NogyoKazei1A, "##,###,###,###,###", 19))
                ' Input cells such as A, B and D always use the all-# pattern, while derived cells
                ' choose between it and the pattern ending in 0.
                report.Text("NogyoKazei1B", RSetFormat(.NogyoKazei1B, "##,###,###,###,###", 19))

                ' Under .NET custom numeric formatting an all-# pattern renders zero as no digits,
                ' while a final 0 forces one; so 1C prints "0" only if 1A or 1B is nonzero, e.g.
                ' 1A = 500 and 1B = -500.
                If (.NogyoKazei1A = 0 AndAlso .NogyoKazei1B = 0) Then
                    report.Text("NogyoKazei1C", RSetFormat(.NogyoKazei1C, "##,###,###,###,###", 19))
                Else
                    ' Example: 1A = 1,200,000 and 1B = 0 makes the test false, so 1C uses the
                    ' pattern ending in 0 and a zero 1C would show as "0".
                    report.Text("NogyoKazei1C", RSetFormat(.NogyoKazei1C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei1D", RSetFormat(.NogyoKazei1D, "##,###,###,###,###", 19))

                ' The F cell tests the values of C and D, not C's own sources: with 1A = 300, 1B =
                ' -300, 1C = 0 and 1D = 0, 1C prints "0" but 1F prints blank.
                If (.NogyoKazei1C = 0 AndAlso .NogyoKazei1D = 0) Then
                    report.Text("NogyoKazei1F", RSetFormat(.NogyoKazei1F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei1F", RSetFormat(.NogyoKazei1F, "##,###,###,###,##0", 19))
                End If

                '2.内訳
                'A.不動産所得 金額 
                report.Text("NogyoKazei2KajiA", RSetFormat(.NogyoKazei2KajiA, "##,###,###,###,###", 19))

                ' This row has no B cell, so its C cell depends on A alone.
                If (.NogyoKazei2KajiA = 0) Then
                    report.Text("NogyoKazei2KajiC", RSetFormat(.NogyoKazei2KajiC, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei2KajiC", RSetFormat(.NogyoKazei2KajiC, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei2KajiD", RSetFormat(.NogyoKazei2KajiD, "##,###,###,###,###", 19))

                ' Same rule as 1F: F of this row shows zero only when C or D holds a value.
                If (.NogyoKazei2KajiC = 0 AndAlso .NogyoKazei2KajiD = 0) Then
                    report.Text("NogyoKazei2KajiF", RSetFormat(.NogyoKazei2KajiF, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei2KajiF", RSetFormat(.NogyoKazei2KajiF, "##,###,###,###,##0", 19))
                End If
                'B.配当所得
                report.Text("NogyoKazei2JigyoA", RSetFormat(.NogyoKazei2JigyoA, "##,###,###,###,###", 19))
                report.Text("NogyoKazei2JigyoB", RSetFormat(.NogyoKazei2JigyoB, "##,###,###,###,###", 19))
                ' This row follows the full A, B, C, D, F shape of item 1.
                If (.NogyoKazei2JigyoA = 0 AndAlso .NogyoKazei2JigyoB = 0) Then
                    report.Text("NogyoKazei2JigyoC", RSetFormat(.NogyoKazei2JigyoC, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei2JigyoC", RSetFormat(.NogyoKazei2JigyoC, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei2JigyoD", RSetFormat(.NogyoKazei2JigyoD, "##,###,###,###,###", 19))

                ' F again depends on this row's C and D values.
                If (.NogyoKazei2JigyoC = 0 AndAlso .NogyoKazei2JigyoD = 0) Then
                    report.Text("NogyoKazei2JigyoF", RSetFormat(.NogyoKazei2JigyoF, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei2JigyoF", RSetFormat(.NogyoKazei2JigyoF, "##,###,###,###,##0", 19))
                End If

                '3.内訳　C.合計　金額
                report.Text("NogyoKazei3A", RSetFormat(.NogyoKazei3A, "##,###,###,###,###", 19))
                report.Text("NogyoKazei3B", RSetFormat(.NogyoKazei3B, "##,###,###,###,###", 19))

                ' Item 3 keeps the same two-level rule: C from A and B, then F from C and D.
                If (.NogyoKazei3A = 0 AndAlso .NogyoKazei3B = 0) Then
                    report.Text("NogyoKazei3C", RSetFormat(.NogyoKazei3C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei3C", RSetFormat(.NogyoKazei3C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei3D", RSetFormat(.NogyoKazei3D, "##,###,###,###,###", 19))

                ' Zero in both 3C and 3D leaves 3F blank even if 3A and 3B are nonzero but cancel
                ' in C.
                If (.NogyoKazei3C = 0 AndAlso .NogyoKazei3D = 0) Then
                    report.Text("NogyoKazei3F", RSetFormat(.NogyoKazei3F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei3F", RSetFormat(.NogyoKazei3F, "##,###,###,###,##0", 19))
                End If

                '4.内訳 D.未成熟果樹
                report.Text("NogyoKazeiMiseiC", RSetFormat(.NogyoKazeiMiseiC, "##,###,###,###,###", 19))

                ' The Misei row has no A or B cells; only C and D are input here.
                report.Text("NogyoKazeiMiseiD", RSetFormat(.NogyoKazeiMiseiD, "##,###,###,###,###", 19))

                ' Misei F depends on its C and D, matching the earlier rows.
                If (.NogyoKazeiMiseiC = 0 AndAlso .NogyoKazeiMiseiD = 0) Then
                    report.Text("NogyoKazeiMiseiF", RSetFormat(.NogyoKazeiMiseiF, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazeiMiseiF", RSetFormat(.NogyoKazeiMiseiF, "##,###,###,###,##0", 19))
                End If

                '５　計
                '計　A
                If (.NogyoKazei1A = 0 AndAlso _
                   .NogyoKazei2KajiA = 0 AndAlso .NogyoKazei2JigyoA = 0 AndAlso _
                    .NogyoKazei3A = 0) Then
                    ' 4A shows "0" when any of 1A, 2KajiA, 2JigyoA or 3A is nonzero; MiseiA is not
                    ' part of this test since that row has no A.
                    report.Text("NogyoKazei4A", RSetFormat(.NogyoKazei4A, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei4A", RSetFormat(.NogyoKazei4A, "##,###,###,###,##0", 19))
                End If
                '計　B
                If (.NogyoKazei1B = 0 AndAlso _
                                .NogyoKazei2JigyoB = 0 AndAlso _
                                .NogyoKazei3B = 0) Then
                    ' 4B checks 1B, 2JigyoB and 3B; the Kaji and Misei rows have no B cell to
                    ' include.
                    report.Text("NogyoKazei4B", RSetFormat(.NogyoKazei4B, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei4B", RSetFormat(.NogyoKazei4B, "##,###,###,###,##0", 19))
                End If
                '計　C
                If (.NogyoKazei4A = 0 AndAlso .NogyoKazei4B = 0) Then
                    ' 4C follows the same two-source rule as the row C cells, using the 4A and 4B
                    ' values.
                    report.Text("NogyoKazei4C", RSetFormat(.NogyoKazei4C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei4C", RSetFormat(.NogyoKazei4C, "##,###,###,###,##0", 19))
                End If
                '計　D
                If (.NogyoKazei1D = 0 AndAlso _
                    .NogyoKazei2KajiD = 0 AndAlso .NogyoKazei2JigyoD = 0 AndAlso _
                    .NogyoKazei3D = 0 AndAlso _
                    .NogyoKazeiMiseiD = 0) Then

                    ' 4D is the only total whose test includes the Misei row, giving five D
                    ' sources.
                    report.Text("NogyoKazei4D", RSetFormat(.NogyoKazei4D, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei4D", RSetFormat(.NogyoKazei4D, "##,###,###,###,##0", 19))
                End If
                '計　F
                If (.NogyoKazei4C = 0 AndAlso .NogyoKazei4D = 0) Then
                    ' 4F is decided by 4C and 4D, so a blank total row stays fully blank.
                    report.Text("NogyoKazei4F", RSetFormat(.NogyoKazei4F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei4F", RSetFormat(.NogyoKazei4F, "##,###,###,###,##0", 19))
                End If

                '６　山林所得
                '8.特別控除額 A
                report.Text("NogyoKazei5A", RSetFormat(.NogyoKazei5A, "##,###,###,###,###", 19))
                '９　課税山林所得 A
                report.Text("NogyoKazei6A", RSetFormat(.NogyoKazei6A, "##,###,###,###,###", 19))
                '課税山林所得金額に対する税額　A
                If (.NogyoKazei4A = 0 AndAlso _
                    .NogyoKazei5A = 0 AndAlso .NogyoKazei6A = 0) Then
                    ' 7A depends on 4A, 5A and 6A; 5A and 6A themselves always use the all-#
                    ' pattern.
                    report.Text("NogyoKazei7A", RSetFormat(.NogyoKazei7A, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei7A", RSetFormat(.NogyoKazei7A, "##,###,###,###,##0", 19))
                End If


                '3 (1) 調整控除後の所得税額 A
                report.Text("NogyoKazei8A", RSetFormat(.NogyoKazei8A, "##,###,###,###,###", 19))
                ' From item 8 on, most rows add a G cell that feeds into F along with C.
                report.Text("NogyoKazei8B", RSetFormat(.NogyoKazei8B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei8A = 0 AndAlso .NogyoKazei8B = 0) Then
                    ' 8C shows zero only when 8A or 8B is nonzero.
                    report.Text("NogyoKazei8C", RSetFormat(.NogyoKazei8C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei8C", RSetFormat(.NogyoKazei8C, "##,###,###,###,##0", 19))
                End If

                ' 8G is read here before its own Text call below; the order of Text calls does not
                ' matter because every test reads row values, not printed fields.
                If (.NogyoKazei8C = 0 AndAlso .NogyoKazei8G = 0) Then
                    report.Text("NogyoKazei8F", RSetFormat(.NogyoKazei8F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei8F", RSetFormat(.NogyoKazei8F, "##,###,###,###,##0", 19))
                End If

                ' 8G is written after 8F, yet it already took part in the 8F test above.
                report.Text("NogyoKazei8G", RSetFormat(.NogyoKazei8G, "##,###,###,###,###", 19))

                '3 (2) 調整控除後の復興特別所得税
                report.Text("NogyoKazei9A", RSetFormat(.NogyoKazei9A, "##,###,###,###,###", 19))
                ' Item 9 widens the F test to C, D, E and G.
                report.Text("NogyoKazei9B", RSetFormat(.NogyoKazei9B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei9A = 0 AndAlso .NogyoKazei9B = 0) Then
                    ' Same two-source rule for 9C as for 8C.
                    report.Text("NogyoKazei9C", RSetFormat(.NogyoKazei9C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei9C", RSetFormat(.NogyoKazei9C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei9D", RSetFormat(.NogyoKazei9D, "##,###,###,###,###", 19))
                report.Text("NogyoKazei9E", RSetFormat(.NogyoKazei9E, "##,###,###,###,###", 19))


                ' 9F shows "0" when any of 9C, 9D, 9E or 9G is nonzero; all four zero leaves it
                ' blank.
                If (.NogyoKazei9C = 0 AndAlso .NogyoKazei9D = 0 _
                 AndAlso .NogyoKazei9E = 0 AndAlso _
                 .NogyoKazei9G = 0) Then
                    report.Text("NogyoKazei9F", RSetFormat(.NogyoKazei9F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei9F", RSetFormat(.NogyoKazei9F, "##,###,###,###,##0", 19))
                End If

                ' 9G prints blank when zero because it is an input cell.
                report.Text("NogyoKazei9G", RSetFormat(.NogyoKazei9G, "##,###,###,###,###", 19))

                '3 (3)税額 外国税額控除後の所得税額 A
                report.Text("NogyoKazei10A", RSetFormat(.NogyoKazei10A, "##,###,###,###,###", 19))
                ' Item 10 has the item-8 shape: A and B feed C, then C and G feed F.
                report.Text("NogyoKazei10B", RSetFormat(.NogyoKazei10B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei10A = 0 AndAlso .NogyoKazei10B = 0) Then
                    report.Text("NogyoKazei10C", RSetFormat(.NogyoKazei10C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei10C", RSetFormat(.NogyoKazei10C, "##,###,###,###,##0", 19))
                End If

                ' 10F tests 10C and 10G, both taken from the row.
                If (.NogyoKazei10C = 0 AndAlso .NogyoKazei10G = 0) Then
                    report.Text("NogyoKazei10F", RSetFormat(.NogyoKazei10F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei10F", RSetFormat(.NogyoKazei10F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei10G", RSetFormat(.NogyoKazei10G, "##,###,###,###,###", 19))

                '3 (4)源泉徴収税額 A
                report.Text("NogyoKazei11A", RSetFormat(.NogyoKazei11A, "##,###,###,###,###", 19))
                ' Item 11 has the item-9 shape with D and E cells as well.
                report.Text("NogyoKazei11B", RSetFormat(.NogyoKazei11B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei11A = 0 AndAlso .NogyoKazei11B = 0) Then
                    report.Text("NogyoKazei11C", RSetFormat(.NogyoKazei11C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei11C", RSetFormat(.NogyoKazei11C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei11D", RSetFormat(.NogyoKazei11D, "##,###,###,###,###", 19))
                report.Text("NogyoKazei11E", RSetFormat(.NogyoKazei11E, "##,###,###,###,###", 19))

                ' 11F has four sources, C, D, E and G, like 9F.
                If (.NogyoKazei11C = 0 AndAlso .NogyoKazei11D = 0 _
                   AndAlso .NogyoKazei11E = 0 AndAlso _
                .NogyoKazei11G = 0) Then
                    report.Text("NogyoKazei11F", RSetFormat(.NogyoKazei11F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei11F", RSetFormat(.NogyoKazei11F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei11G", RSetFormat(.NogyoKazei11G, "##,###,###,###,###", 19))

                '3 (5)申告納税額 A 
                report.Text("NogyoKazei12A", RSetFormat(.NogyoKazei12A, "##,###,###,###,###", 19))

                ' Item 12 repeats the item-11 shape.
                report.Text("NogyoKazei12B", RSetFormat(.NogyoKazei12B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei12A = 0 AndAlso .NogyoKazei12B = 0) Then
                    report.Text("NogyoKazei12C", RSetFormat(.NogyoKazei12C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei12C", RSetFormat(.NogyoKazei12C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei12D", RSetFormat(.NogyoKazei12D, "##,###,###,###,###", 19))
                report.Text("NogyoKazei12E", RSetFormat(.NogyoKazei12E, "##,###,###,###,###", 19))

                ' 12F shows zero only when one of 12C, 12D, 12E or 12G is nonzero.
                If (.NogyoKazei12C = 0 AndAlso .NogyoKazei12D = 0 _
                   AndAlso .NogyoKazei12E = 0 AndAlso _
                .NogyoKazei12G = 0) Then
                    report.Text("NogyoKazei12F", RSetFormat(.NogyoKazei12F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei12F", RSetFormat(.NogyoKazei12F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei12G", RSetFormat(.NogyoKazei12G, "##,###,###,###,###", 19))

                '3 （６）差引第３表所得合計

                report.Text("NogyoKazei13A", RSetFormat(.NogyoKazei13A, "##,###,###,###,###", 19))

                ' Items 13 to 16 and 18 have no B cell, so their C cell depends on A alone.
                If (.NogyoKazei13A = 0) Then
                    report.Text("NogyoKazei13C", RSetFormat(.NogyoKazei13C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei13C", RSetFormat(.NogyoKazei13C, "##,###,###,###,##0", 19))
                End If

                ' F for these rows depends on C and G only.
                If (.NogyoKazei13C = 0 AndAlso .NogyoKazei13G = 0) Then
                    report.Text("NogyoKazei13F", RSetFormat(.NogyoKazei13F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei13F", RSetFormat(.NogyoKazei13F, "##,###,###,###,##0", 19))
                End If


                report.Text("NogyoKazei13G", RSetFormat(.NogyoKazei13G, "##,###,###,###,###", 19))

                '4 変動所得A
                report.Text("NogyoKazei14A", RSetFormat(.NogyoKazei14A, "##,###,###,###,###", 19))

                ' Item 14 follows the item-13 shape of A, C, F, G.
                If (.NogyoKazei14A = 0) Then
                    report.Text("NogyoKazei14C", RSetFormat(.NogyoKazei14C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei14C", RSetFormat(.NogyoKazei14C, "##,###,###,###,##0", 19))
                End If

                ' With 14C and 14G both zero, 14F is left blank.
                If (.NogyoKazei14C = 0 AndAlso .NogyoKazei14G = 0) Then
                    report.Text("NogyoKazei14F", RSetFormat(.NogyoKazei14F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei14F", RSetFormat(.NogyoKazei14F, "##,###,###,###,##0", 19))
                End If


                report.Text("NogyoKazei14G", RSetFormat(.NogyoKazei14G, "##,###,###,###,###", 19))

                '5 臨時所得 A
                report.Text("NogyoKazei15A", RSetFormat(.NogyoKazei15A, "##,###,###,###,###", 19))

                ' Item 15 again depends on A alone for its C cell.
                If (.NogyoKazei15A = 0) Then
                    report.Text("NogyoKazei15C", RSetFormat(.NogyoKazei15C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei15C", RSetFormat(.NogyoKazei15C, "##,###,###,###,##0", 19))
                End If

                If (.NogyoKazei15C = 0 AndAlso .NogyoKazei15G = 0) Then
                    report.Text("NogyoKazei15F", RSetFormat(.NogyoKazei15F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei15F", RSetFormat(.NogyoKazei15F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei15G", RSetFormat(.NogyoKazei15G, "##,###,###,###,###", 19))

                '6 譲所得　A
                report.Text("NogyoKazei16A", RSetFormat(.NogyoKazei16A, "##,###,###,###,###", 19))

                ' Item 16 keeps the same A, C, F, G shape.
                If (.NogyoKazei16A = 0) Then
                    report.Text("NogyoKazei16C", RSetFormat(.NogyoKazei16C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei16C", RSetFormat(.NogyoKazei16C, "##,###,###,###,##0", 19))
                End If

                ' 16F is decided by 16C and 16G.
                If (.NogyoKazei16C = 0 AndAlso .NogyoKazei16G = 0) Then
                    report.Text("NogyoKazei16F", RSetFormat(.NogyoKazei16F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei16F", RSetFormat(.NogyoKazei16F, "##,###,###,###,##0", 19))
                End If


                report.Text("NogyoKazei16G", RSetFormat(.NogyoKazei16G, "##,###,###,###,###", 19))

                '7 一時所得　A
                report.Text("NogyoKazei17A", RSetFormat(.NogyoKazei17A, "##,###,###,###,###", 19))
                ' Item 17 returns to the A, B, C, F, G shape of item 8.
                report.Text("NogyoKazei17B", RSetFormat(.NogyoKazei17B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei17A = 0 AndAlso .NogyoKazei17B = 0) Then
                    report.Text("NogyoKazei17C", RSetFormat(.NogyoKazei17C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei17C", RSetFormat(.NogyoKazei17C, "##,###,###,###,##0", 19))
                End If

                ' 17F tests 17C and 17G.
                If (.NogyoKazei17C = 0 AndAlso .NogyoKazei17G = 0) Then
                    report.Text("NogyoKazei17F", RSetFormat(.NogyoKazei17F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei17F", RSetFormat(.NogyoKazei17F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei17G", RSetFormat(.NogyoKazei17G, "##,###,###,###,###", 19))


                '８　退職所得　A
                report.Text("NogyoKazei18A", RSetFormat(.NogyoKazei18A, "##,###,###,###,###", 19))
                ' Item 18 depends on A alone for its C cell, like item 13.
                If (.NogyoKazei18A = 0) Then
                    report.Text("NogyoKazei18C", RSetFormat(.NogyoKazei18C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei18C", RSetFormat(.NogyoKazei18C, "##,###,###,###,##0", 19))
                End If
                ' 18F shows zero only if 18C or 18G is nonzero.
                If (.NogyoKazei18C = 0 AndAlso .NogyoKazei18G = 0) Then
                    report.Text("NogyoKazei18F", RSetFormat(.NogyoKazei18F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei18F", RSetFormat(.NogyoKazei18F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei18G", RSetFormat(.NogyoKazei18G, "##,###,###,###,###", 19))


                '9　（１）　所得税　予定納税額　第１期分　A
                report.Text("NogyoKazei19A", RSetFormat(.NogyoKazei19A, "##,###,###,###,###", 19))
                ' Items 19 and 20 have only A and B cells with no derived cell, so both always
                ' print blank when zero.
                report.Text("NogyoKazei19B", RSetFormat(.NogyoKazei19B, "##,###,###,###,###", 19))

                '9　（２）　所得税　予定納税額　第２期分　A

                report.Text("NogyoKazei20A", RSetFormat(.NogyoKazei20A, "##,###,###,###,###", 19))
                ' Same as item 19: plain A and B amounts.
                report.Text("NogyoKazei20B", RSetFormat(.NogyoKazei20B, "##,###,###,###,###", 19))

                '9　（３）　差引所得税　第３表　A
                report.Text("NogyoKazei21A", RSetFormat(.NogyoKazei21A, "##,###,###,###,###", 19))
                ' Item 21 has the item-8 shape.
                report.Text("NogyoKazei21B", RSetFormat(.NogyoKazei21B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei21A = 0 AndAlso .NogyoKazei21B = 0) Then
                    report.Text("NogyoKazei21C", RSetFormat(.NogyoKazei21C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei21C", RSetFormat(.NogyoKazei21C, "##,###,###,###,##0", 19))
                End If


                ' 21F is decided by 21C and 21G.
                If (.NogyoKazei21C = 0 AndAlso .NogyoKazei21G = 0) Then
                    report.Text("NogyoKazei21F", RSetFormat(.NogyoKazei21F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei21F", RSetFormat(.NogyoKazei21F, "##,###,###,###,##0", 19))
                End If


                report.Text("NogyoKazei21G", RSetFormat(.NogyoKazei21G, "##,###,###,###,###", 19))

                '9　（４）　所得税　記載不要額　A
                report.Text("NogyoKazei22A", RSetFormat(.NogyoKazei22A, "##,###,###,###,###", 19))
                ' Item 22 has the item-8 shape as well.
                report.Text("NogyoKazei22B", RSetFormat(.NogyoKazei22B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei22A = 0 AndAlso .NogyoKazei22B = 0) Then
                    report.Text("NogyoKazei22C", RSetFormat(.NogyoKazei22C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei22C", RSetFormat(.NogyoKazei22C, "##,###,###,###,##0", 19))
                End If

                ' 22F shows zero only when 22C or 22G is nonzero.
                If (.NogyoKazei22C = 0 AndAlso .NogyoKazei22G = 0) Then
                    report.Text("NogyoKazei22F", RSetFormat(.NogyoKazei22F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei22F", RSetFormat(.NogyoKazei22F, "##,###,###,###,##0", 19))
                End If


                report.Text("NogyoKazei22G", RSetFormat(.NogyoKazei22G, "##,###,###,###,###", 19))

                '21　１　総所得金額以外に
                '  A一時所得
                report.Text("NogyoKazei23A", RSetFormat(.NogyoKazei23A, "##,###,###,###,###", 19))
                ' Item 23 has only A and B cells, both with the all-# pattern.
                report.Text("NogyoKazei23B", RSetFormat(.NogyoKazei23B, "##,###,###,###,###", 19))

                '  B一時所得

                report.Text("NogyoKazei24A", RSetFormat(.NogyoKazei24A, "##,###,###,###,###", 19))
                ' Item 24 has the full A, B, C, F, G shape.
                report.Text("NogyoKazei24B", RSetFormat(.NogyoKazei24B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei24A = 0 AndAlso .NogyoKazei24B = 0) Then
                    report.Text("NogyoKazei24C", RSetFormat(.NogyoKazei24C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei24C", RSetFormat(.NogyoKazei24C, "##,###,###,###,##0", 19))
                End If

                ' 24F is decided by 24C and 24G.
                If (.NogyoKazei24C = 0 AndAlso .NogyoKazei24G = 0) Then
                    report.Text("NogyoKazei24F", RSetFormat(.NogyoKazei24F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei24F", RSetFormat(.NogyoKazei24F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei24G", RSetFormat(.NogyoKazei24G, "##,###,###,###,###", 19))

                '所得控
                ' A 短期譲渡所得
                report.Text("NogyoKazei25A", RSetFormat(.NogyoKazei25A, "##,###,###,###,###", 19))
                ' Item 25 has the same shape as item 24.
                report.Text("NogyoKazei25B", RSetFormat(.NogyoKazei25B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei25A = 0 AndAlso .NogyoKazei25B = 0) Then
                    report.Text("NogyoKazei25C", RSetFormat(.NogyoKazei25C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei25C", RSetFormat(.NogyoKazei25C, "##,###,###,###,##0", 19))
                End If

                ' 25F tests 25C and 25G.
                If (.NogyoKazei25C = 0 AndAlso .NogyoKazei25G = 0) Then
                    report.Text("NogyoKazei25F", RSetFormat(.NogyoKazei25F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei25F", RSetFormat(.NogyoKazei25F, "##,###,###,###,##0", 19))
                End If


                report.Text("NogyoKazei25G", RSetFormat(.NogyoKazei25G, "##,###,###,###,###", 19))

                ' B　長期譲渡の内訳　　Fのみ


                report.Text("NogyoKazei26A", RSetFormat(.NogyoKazei26A, "##,###,###,###,###", 19))
                ' Item 26 has only A and B cells, so no zero-showing choice is made for it.
                report.Text("NogyoKazei26B", RSetFormat(.NogyoKazei26B, "##,###,###,###,###", 19))

                '  （２）上記（1）以外　の内訳 F

                report.Text("NogyoKazeiName27", RemoveSpace(.NogyoKazeiName27))

                ' Items 27 to 29 each begin with a name text sent through RemoveSpace instead of
                ' an amount format.
                report.Text("NogyoKazei27A", RSetFormat(.NogyoKazei27A, "##,###,###,###,###", 19))
                report.Text("NogyoKazei27B", RSetFormat(.NogyoKazei27B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei27A = 0 AndAlso .NogyoKazei27B = 0) Then
                    report.Text("NogyoKazei27C", RSetFormat(.NogyoKazei27C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei27C", RSetFormat(.NogyoKazei27C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei27D", RSetFormat(.NogyoKazei27D, "##,###,###,###,###", 19))
                report.Text("NogyoKazei27E", RSetFormat(.NogyoKazei27E, "##,###,###,###,###", 19))


                ' 27F has four sources: C, D, E and G.
                If (.NogyoKazei27C = 0 AndAlso .NogyoKazei27D = 0 _
                 AndAlso .NogyoKazei27E = 0 AndAlso _
                 .NogyoKazei27G = 0) Then
                    report.Text("NogyoKazei27F", RSetFormat(.NogyoKazei27F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei27F", RSetFormat(.NogyoKazei27F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei27G", RSetFormat(.NogyoKazei27G, "##,###,###,###,###", 19))

                ' Name text for item 28, handled the same way as item 27.
                report.Text("NogyoKazeiName28", RemoveSpace(.NogyoKazeiName28))

                report.Text("NogyoKazei28A", RSetFormat(.NogyoKazei28A, "##,###,###,###,###", 19))
                report.Text("NogyoKazei28B", RSetFormat(.NogyoKazei28B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei28A = 0 AndAlso .NogyoKazei28B = 0) Then
                    report.Text("NogyoKazei28C", RSetFormat(.NogyoKazei28C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei28C", RSetFormat(.NogyoKazei28C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei28D", RSetFormat(.NogyoKazei28D, "##,###,###,###,###", 19))
                report.Text("NogyoKazei28E", RSetFormat(.NogyoKazei28E, "##,###,###,###,###", 19))


                ' 28F follows the 27F rule with its own C, D, E and G.
                If (.NogyoKazei28C = 0 AndAlso .NogyoKazei28D = 0 _
                 AndAlso .NogyoKazei28E = 0 AndAlso _
                 .NogyoKazei28G = 0) Then
                    report.Text("NogyoKazei28F", RSetFormat(.NogyoKazei28F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei28F", RSetFormat(.NogyoKazei28F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei28G", RSetFormat(.NogyoKazei28G, "##,###,###,###,###", 19))


                ' Name text for item 29.
                report.Text("NogyoKazeiName29", RemoveSpace(.NogyoKazeiName29))

                report.Text("NogyoKazei29A", RSetFormat(.NogyoKazei29A, "##,###,###,###,###", 19))
                report.Text("NogyoKazei29B", RSetFormat(.NogyoKazei29B, "##,###,###,###,###", 19))

                'C末満の時あらすひゃらす
                If (.NogyoKazei29A = 0 AndAlso .NogyoKazei29B = 0) Then
                    report.Text("NogyoKazei29C", RSetFormat(.NogyoKazei29C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei29C", RSetFormat(.NogyoKazei29C, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei29D", RSetFormat(.NogyoKazei29D, "##,###,###,###,###", 19))
                report.Text("NogyoKazei29E", RSetFormat(.NogyoKazei29E, "##,###,###,###,###", 19))


                ' 29F follows the same four-source rule.
                If (.NogyoKazei29C = 0 AndAlso .NogyoKazei29D = 0 _
                 AndAlso .NogyoKazei29E = 0 AndAlso _
                 .NogyoKazei29G = 0) Then
                    report.Text("NogyoKazei29F", RSetFormat(.NogyoKazei29F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei29F", RSetFormat(.NogyoKazei29F, "##,###,###,###,##0", 19))
                End If

                report.Text("NogyoKazei29G", RSetFormat(.NogyoKazei29G, "##,###,###,###,###", 19))

                ' （3）上記（1）（2）以外の合計額　A
                report.Text("NogyoKazei30A", RSetFormat(.NogyoKazei30A, "##,###,###,###,###", 19))
                ' Item 30 has the full A to G shape.
                report.Text("NogyoKazei30B", RSetFormat(.NogyoKazei30B, "##,###,###,###,###", 19))

                ' C末満の時あらすひゃらす
                If (.NogyoKazei30A = 0 AndAlso .NogyoKazei30B = 0) Then
                    report.Text("NogyoKazei30C", RSetFormat(.NogyoKazei30C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei30C", RSetFormat(.NogyoKazei30C, "##,###,###,###,##0", 19))
                End If

                ' D　短期　E長期
                report.Text("NogyoKazei30D", RSetFormat(.NogyoKazei30D, "##,###,###,###,###", 19))
                report.Text("NogyoKazei30E", RSetFormat(.NogyoKazei30E, "##,###,###,###,###", 19))

                ' 30F shows zero only when any of 30C, 30D, 30E or 30G is nonzero.
                If (.NogyoKazei30C = 0 AndAlso .NogyoKazei30D = 0 _
                  AndAlso .NogyoKazei30E = 0 AndAlso _
                    .NogyoKazei30G = 0) Then
                    report.Text("NogyoKazei30F", RSetFormat(.NogyoKazei30F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei30F", RSetFormat(.NogyoKazei30F, "##,###,###,###,##0", 19))
                End If

                ' 30G is the last input cell that IsCheckKomokuInput scans, since its loop ends at
                ' item 30.
                report.Text("NogyoKazei30G", RSetFormat(.NogyoKazei30G, "##,###,###,###,###", 19))
                '所得控後の所得税　及　復所興得

                '① 総所得金額　に対する税額
                If (Not IsCheckKomokuInput(nogyoKazeiVR060Data, colNameA)) Then
                    ' Item 31 uses a column-wide test: 31A shows "0" when any existing
                    ' NogyoKazei8A to NogyoKazei30A column holds a nonzero value; items 1 to 7 and
                    ' 31 itself are not scanned.
                    report.Text("NogyoKazei31A", RSetFormat(.NogyoKazei31A, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei31A", RSetFormat(.NogyoKazei31A, "##,###,###,###,##0", 19))
                End If
                ' 31B uses the same scan over the B columns of items 8 to 30.
                If (Not IsCheckKomokuInput(nogyoKazeiVR060Data, colNameB)) Then
                    report.Text("NogyoKazei31B", RSetFormat(.NogyoKazei31B, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei31B", RSetFormat(.NogyoKazei31B, "##,###,###,###,##0", 19))
                End If

                ' 31C returns to the row rule and tests the 31A and 31B values.
                If (.NogyoKazei31A = 0 AndAlso .NogyoKazei31B = 0) Then
                    report.Text("NogyoKazei31C", RSetFormat(.NogyoKazei31C, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei31C", RSetFormat(.NogyoKazei31C, "##,###,###,###,##0", 19))
                End If

                ' 31D is decided by a scan of the D columns.
                If (Not IsCheckKomokuInput(nogyoKazeiVR060Data, colNameD)) Then
                    report.Text("NogyoKazei31D", RSetFormat(.NogyoKazei31D, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei31D", RSetFormat(.NogyoKazei31D, "##,###,###,###,##0", 19))
                End If

                ' 31E is decided by a scan of the E columns.
                If (Not IsCheckKomokuInput(nogyoKazeiVR060Data, colNameE)) Then
                    report.Text("NogyoKazei31E", RSetFormat(.NogyoKazei31E, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei31E", RSetFormat(.NogyoKazei31E, "##,###,###,###,##0", 19))
                End If


                ' 31F tests 31C, 31D, 31E and 31G by value, not by column scan.
                If (.NogyoKazei31C = 0 AndAlso .NogyoKazei31D = 0 _
                 AndAlso .NogyoKazei31E = 0 AndAlso _
                 .NogyoKazei31G = 0) Then
                    report.Text("NogyoKazei31F", RSetFormat(.NogyoKazei31F, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei31F", RSetFormat(.NogyoKazei31F, "##,###,###,###,##0", 19))
                End If

                ' 31G is decided by a scan of the G columns; 31G also takes part in the 31F test
                ' above.
                If (Not IsCheckKomokuInput(nogyoKazeiVR060Data, colNameG)) Then
                    report.Text("NogyoKazei31G", RSetFormat(.NogyoKazei31G, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei31G", RSetFormat(.NogyoKazei31G, "##,###,###,###,##0", 19))
                End If

                ' ② 分離長期譲渡所得 に対する税額

                report.Text("NogyoKazei32A", RSetFormat(.NogyoKazei32A, "##,###,###,###,###", 19))

                ' ③ 分離長期譲渡　に対する税額

                report.Text("NogyoKazei33A", RSetFormat(.NogyoKazei33A, "##,###,###,###,###", 19))

                ' ④　分離短　に対する税額

                report.Text("NogyoKazei34A", RSetFormat(.NogyoKazei34A, "##,###,###,###,###", 19))

                ' A計
                If (.NogyoKazei31A = 0 AndAlso .NogyoKazei32A = 0 _
                 AndAlso .NogyoKazei33A = 0 AndAlso _
                 .NogyoKazei34A = 0) Then
                    ' 35A shows "0" when any of 31A, 32A, 33A or 34A is nonzero; 32A to 34A
                    ' themselves always use the all-# pattern.
                    report.Text("NogyoKazei35A", RSetFormat(.NogyoKazei35A, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei35A", RSetFormat(.NogyoKazei35A, "##,###,###,###,##0", 19))
                End If

                ' B　源泉徴収税額
                If (.NogyoKazei7A = 0 AndAlso .NogyoKazei35A = 0) Then
                    ' The last cell, 36A, depends on 7A and 35A.
                    report.Text("NogyoKazei36A", RSetFormat(.NogyoKazei36A, "##,###,###,###,###", 19))
                Else
                    report.Text("NogyoKazei36A", RSetFormat(.NogyoKazei36A, "##,###,###,###,##0", 19))
                End If
            End With
        End Using
    End Sub

    ''' <summary>
    ''' チェックが必要な項目ならtureを返す
    ''' </summary>
    ''' <param name="nogyoKazeiVR060Data"></param>
    ''' <param name="colName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsCheckKomokuInput(ByVal nogyoKazeiVR060Data As ShzVR060KazeiNogyoData, _
                                       ByVal colName As String) _
                                   As Boolean
        ' Scans items 8 through 30 of one column letter in row 0 and returns True at the first
        ' nonzero value. Example: colName "G" with 8G = 0, 9G = 0 and 10G = 1500 returns True at
        ' item 10, and items 11 to 30 are not read.
        Dim tempColName As String
        ' Reassigned each pass, so a zero in a later item cannot undo an earlier result; the
        ' method returns as soon as it turns True.
        Dim inputFlg As Boolean
        ' The range 8 to 30 fixes which items count, so fields added beyond item 30 need this
        ' bound changed to be included.
        For kazeiNO As Integer = 8 To 30
            ' The number passes through NullReplace.NStr to form the middle part of the name,
            ' producing names like NogyoKazei12D used in EditDataSet.
            tempColName = String.Format("{0}{1}{2}", _
                                         cmnColName, NullReplace.NStr(kazeiNO), _
                                         colName)
            ' Item numbers whose composed name is not a column of the table are skipped rather
            ' than failing.
            If (nogyoKazeiVR060Data.T_ShzVR060KazeiNogyo().Columns.Contains(tempColName)) Then
                ' Only row 0 is read, matching the single row EditDataSet prints; the value is
                ' read through NullReplace.NDec before the comparison with zero.
                inputFlg = (NullReplace.NDec(nogyoKazeiVR060Data.T_ShzVR060KazeiNogyo()(0) _
                                                 (tempColName)) <> 0)
                If (inputFlg) Then
                    Return inputFlg
                End If
            End If

        Next

        ' Reached when every existing column in the range is zero, or when none of the composed
        ' names exist.
        Return False
    End Function


End Class
