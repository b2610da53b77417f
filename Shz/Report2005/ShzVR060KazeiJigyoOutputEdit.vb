Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
''' <summary>
''' Fills the taxable business sales worksheet from the T_ShzVR060KazeiJigyo table. The form is
''' opened and closed within a single OutputEdit call on the EngineBase passed in.
''' </summary>
Public Class ShzVR060KazeiJigyoOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Common prefix of the amount column names. IsCheckKomokuInput appends a row number and a
    ''' column letter to it.
    ''' </summary>
    Private Const cmnColName As String = "JigyoKazei"
    ''' <summary>
    ''' The five letter constants hold single column letters; A, B and E are joined with commas into
    ''' the layer list in OutputEdit, while the F layer is written there as a literal.
    ''' </summary>
    Private Const colNameA As String = "A"
    Private Const colNameB As String = "B"
    Private Const colNameD As String = "D"
    Private Const colNameE As String = "E"
    Private Const colNameG As String = "G"

    ''' <summary>
    ''' The form must be open before LayerSet, PositionSetting and EditDataSet act on it, and
    ''' EditDataSet runs last, so every cell is written after the layers and positions have been
    ''' set. The method returns nothing and catches nothing.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' The Finally closes the form even when layer selection, positioning or data editing
        ' throws. There is no Catch, so the exception still reaches the caller after FormClose.
        Try
            ' FormOpen sits inside the Try, so if FormOpen itself throws, the Finally still calls
            ' FormClose on the same report before the exception moves on.
            report.FormOpen("CorShzVR060KazeiKeisanJigyo", False)

            ' The variable starts as String.Empty, so a ReportSyurui value matched by none of the
            ' three Case branches still hands LayerSet a defined string instead of Nothing.
            Dim kCol As String = String.Empty

            ' Layers A and B are always included. E is added for KakutaikaReport and F for
            ' KanzennaiReport. Any other ReportSyurui leaves kCol as String.Empty, which is passed
            ' to LayerSet unchanged.
            Select Case info.ReportSyurui
                ' KakuteiReport gives the list "A,B", the two layers that all three handled report
                ' kinds share.
                Case ReportSyurui.KakuteiReport
                    kCol = colNameA + "," + colNameB
                Case ReportSyurui.KakutaikaReport
                    ' The list is comma-separated with no spaces, for example "A,B,E".
                    kCol = colNameA + "," + colNameB + "," + colNameE
                ' KanzennaiReport puts F where KakutaikaReport puts E, giving "A,B,F", so no list
                ' built here holds both E and F.
                Case ReportSyurui.KanzennaiReport
                    kCol = colNameA + "," + colNameB + "," + "F"
            End Select

            ' LayerSet is called once per OutputEdit with the whole list in one string. For
            ' KakutaikaReport the call is LayerSet("A,B,E").
            report.LayerSet(kCol)
            ' PositionSetting receives the same report and info. It is called after the layers are
            ' fixed and before any text is written.
            PositionSetting(report, info)

            ' EditDataSet reads info and UserContext but not kCol, so the same cell names are
            ' written for every report kind.
            EditDataSet(report, info)

        Finally
            ' This is the one FormClose for the FormOpen above. It runs once per OutputEdit call,
            ' on both the normal path and the exception path.
            report.FormClose()

        End Try
    End Sub

    ''' <summary>
    ''' Each amount goes through one of two patterns. "##,###,###,###,###" leaves a zero blank,
    ''' while "##,###,###,###,##0" prints it as "0". For example, 1234567 prints as 1,234,567 under
    ''' either pattern, but 0 prints as "0" only under the second. A cell takes the second pattern
    ''' when a line named in its condition holds a non-zero value.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' A new typed dataset is created on each call, so no values carry over between two
        ' OutputEdit calls. IsCheckKomokuInput is handed this local dataset, so every call to it
        ' has to happen before End Using.
        Using jigyoKazeiVR060Data As New ShzVR060KazeiJigyoData()
            ' Only the worksheet table is copied in from info.Data, found by the typed table's own
            ' name. The local dataset is disposed at End Using, after every cell has been written.
            jigyoKazeiVR060Data.Merge(info.Data.Tables(jigyoKazeiVR060Data.T_ShzVR060KazeiJigyo.TableName))

            '氏名の編集
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            '期間の編集
            Dim JigyoKazeiKikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(Me.UserContext, info.Data)
            ' The name and the period come from info.Data itself, not from the merged local copy,
            ' and the period also depends on Me.UserContext. One JapaneseEra value fills two
            ' separate cells.
            report.Text("Era", JigyoKazeiKikan.Era)
            ' YearString is written as returned. No amount pattern is applied to it.
            report.Text("Nenbun", JigyoKazeiKikan.YearString)

            'データ行の編集
            With jigyoKazeiVR060Data.T_ShzVR060KazeiJigyo(0)

                ' Every amount in the With block comes from row 0 only, and any further rows in
                ' the table are ignored. Each cell name matches the column it reads; for example,
                ' cell JigyoKazei1A gets column JigyoKazei1A. Each pattern string is 18 characters
                ' long, and 19 is passed as the third argument in every call.
                report.Text("JigyoKazei1A", Strings.RSetFormat(.JigyoKazei1A, "##,###,###,###,###", 19))
                ' Every B cell except 32B, and most A, D, E and G cells, use the zero-blank
                ' pattern unconditionally. Only a cell placed behind an If can print "0".
                report.Text("JigyoKazei1B", Strings.RSetFormat(.JigyoKazei1B, "##,###,###,###,###", 19))
                ' C shows "0" when A or B on the same row is non-zero, and stays blank when both
                ' are zero. The same A-or-B rule repeats for the C cell of rows 3, 8, 9, 11 to 14,
                ' 19 to 21, 23 and 25 to 32.
                If .JigyoKazei1A = 0 AndAlso .JigyoKazei1B = 0 Then
                    ' The test reads stored values, not printed text. With 1A = 0 and 1B = 0, a
                    ' non-zero 1C such as 2500 still prints in full as 2,500, and only a zero 1C
                    ' is left blank.
                    report.Text("JigyoKazei1C", Strings.RSetFormat(.JigyoKazei1C, "##,###,###,###,###", 19))
                Else
                    ' Worked case: 1A = 300000, 1B = 0 and 1C = 0. The AndAlso test fails on 1A,
                    ' so this branch runs and 1C prints as "0" instead of blank.
                    report.Text("JigyoKazei1C", Strings.RSetFormat(.JigyoKazei1C, "##,###,###,###,##0", 19))
                End If
                ' 1D feeds only the row 1 F test below. No E or G cell is written for row 1.
                report.Text("JigyoKazei1D", Strings.RSetFormat(.JigyoKazei1D, "##,###,###,###,###", 19))
                ' Row 1 F tests C and D only. Rows 3, 12 to 14, 17, 19, 25 to 32 and 34 test C, D,
                ' E and G for F. Rows 8 to 11, 16, 20, 21 and 23 test C and G.
                If .JigyoKazei1C = 0 AndAlso .JigyoKazei1D = 0 Then
                    ' With 1C = 0 and 1D = 0, F takes the blank pattern even when a non-zero 1A
                    ' made 1C print "0". The test reads 1C's stored zero, not what was shown for
                    ' it.
                    report.Text("JigyoKazei1F", Strings.RSetFormat(.JigyoKazei1F, "##,###,###,###,###", 19))
                Else
                    ' For example, 1C = 0 and 1D = 40000 select this branch, so a zero 1F prints
                    ' as "0".
                    report.Text("JigyoKazei1F", Strings.RSetFormat(.JigyoKazei1F, "##,###,###,###,##0", 19))
                End If
                ' Row 2 has only an A cell, and it always uses the blank pattern. 2A matters again
                ' only as an input to the 4A test.
                report.Text("JigyoKazei2A", Strings.RSetFormat(.JigyoKazei2A, "##,###,###,###,###", 19))
                ' Apart from the 3C test, 3A is read again by the 4A test and the 34A test.
                report.Text("JigyoKazei3A", Strings.RSetFormat(.JigyoKazei3A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei3B", Strings.RSetFormat(.JigyoKazei3B, "##,###,###,###,###", 19))
                If .JigyoKazei3A = 0 AndAlso .JigyoKazei3B = 0 Then
                    report.Text("JigyoKazei3C", Strings.RSetFormat(.JigyoKazei3C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei3C", Strings.RSetFormat(.JigyoKazei3C, "##,###,###,###,##0", 19))
                End If
                ' Row 3 is the first row with D and E cells. 3D and 3E are read again by the 34D
                ' and 34E tests.
                report.Text("JigyoKazei3D", Strings.RSetFormat(.JigyoKazei3D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei3E", Strings.RSetFormat(.JigyoKazei3E, "##,###,###,###,###", 19))
                ' All four values must be zero for the blank pattern. AndAlso stops at the first
                ' non-zero value, so with 3C = 0, 3D = 0 and 3E = 7, 3G is never read and a zero
                ' 3F prints "0".
                If .JigyoKazei3C = 0 AndAlso .JigyoKazei3D = 0 AndAlso .JigyoKazei3E = 0 AndAlso .JigyoKazei3G = 0 Then
                    report.Text("JigyoKazei3F", Strings.RSetFormat(.JigyoKazei3F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei3F", Strings.RSetFormat(.JigyoKazei3F, "##,###,###,###,##0", 19))
                End If
                ' 3G is written after 3F even though the 3F test reads it. Every test reads stored
                ' values, so the order in which cells are written never changes a condition.
                report.Text("JigyoKazei3G", Strings.RSetFormat(.JigyoKazei3G, "##,###,###,###,###", 19))
                ' 4A, 6A and 7A form a chain: 4A tests 2A and 3A, 6A tests 4A and 5A, and 7A tests
                ' 1A and 6A. Each link tests stored values, so a blank 4A does not stop 6A from
                ' showing "0" when 5A is non-zero.
                If .JigyoKazei2A = 0 AndAlso .JigyoKazei3A = 0 Then
                    ' For example, 2A = 0 and 3A = 0 leave a zero 4A blank.
                    report.Text("JigyoKazei4A", Strings.RSetFormat(.JigyoKazei4A, "##,###,###,###,###", 19))
                Else
                    ' With 2A = 0 and 3A = 150000, the test fails on 3A and a zero 4A prints as
                    ' "0".
                    report.Text("JigyoKazei4A", Strings.RSetFormat(.JigyoKazei4A, "##,###,###,###,##0", 19))
                End If
                ' 5A always uses the blank pattern. Its value is read only by the 6A test.
                report.Text("JigyoKazei5A", Strings.RSetFormat(.JigyoKazei5A, "##,###,###,###,###", 19))
                ' Worked chain: 4A = 0 and 5A = 0 leave a zero 6A blank. Because 6A's stored value
                ' is then zero, 7A turns on only if 1A is non-zero.
                If .JigyoKazei4A = 0 AndAlso .JigyoKazei5A = 0 Then
                    report.Text("JigyoKazei6A", Strings.RSetFormat(.JigyoKazei6A, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei6A", Strings.RSetFormat(.JigyoKazei6A, "##,###,###,###,##0", 19))
                End If
                If .JigyoKazei1A = 0 AndAlso .JigyoKazei6A = 0 Then
                    report.Text("JigyoKazei7A", Strings.RSetFormat(.JigyoKazei7A, "##,###,###,###,###", 19))
                Else
                    ' For example, 1A = 80000 with 6A = 0 still makes a zero 7A print "0". 7A is
                    ' read again by the 33A test.
                    report.Text("JigyoKazei7A", Strings.RSetFormat(.JigyoKazei7A, "##,###,###,###,##0", 19))
                End If
                ' The A, B, D, E and G values of rows 8 to 31 are also scanned by
                ' IsCheckKomokuInput for row 32, so a non-zero value here can turn a zero in row
                ' 32 into "0". For example, 8A = 1 makes a zero 32A print "0".
                report.Text("JigyoKazei8A", Strings.RSetFormat(.JigyoKazei8A, "##,###,###,###,###", 19))
                ' Row 8 writes no D or E cell, and its F test reads only C and G.
                report.Text("JigyoKazei8B", Strings.RSetFormat(.JigyoKazei8B, "##,###,###,###,###", 19))
                If .JigyoKazei8A = 0 AndAlso .JigyoKazei8B = 0 Then
                    report.Text("JigyoKazei8C", Strings.RSetFormat(.JigyoKazei8C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei8C", Strings.RSetFormat(.JigyoKazei8C, "##,###,###,###,##0", 19))
                End If
                ' 8G is tested here before the 8G cell is written below. The test reads the stored
                ' value, so the order does not matter.
                If .JigyoKazei8C = 0 AndAlso .JigyoKazei8G = 0 Then
                    report.Text("JigyoKazei8F", Strings.RSetFormat(.JigyoKazei8F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei8F", Strings.RSetFormat(.JigyoKazei8F, "##,###,###,###,##0", 19))
                End If
                ' 8G counts toward the row 32 G scan as well as the 8F test.
                report.Text("JigyoKazei8G", Strings.RSetFormat(.JigyoKazei8G, "##,###,###,###,###", 19))
                ' Row 9 has the same layout as row 8: A, B, C, F and G cells under the same
                ' two-step rule.
                report.Text("JigyoKazei9A", Strings.RSetFormat(.JigyoKazei9A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei9B", Strings.RSetFormat(.JigyoKazei9B, "##,###,###,###,###", 19))
                If .JigyoKazei9A = 0 AndAlso .JigyoKazei9B = 0 Then
                    report.Text("JigyoKazei9C", Strings.RSetFormat(.JigyoKazei9C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei9C", Strings.RSetFormat(.JigyoKazei9C, "##,###,###,###,##0", 19))
                End If
                ' For example, 9C = 0 and 9G = 12000 fail the test on 9G, so a zero 9F prints as
                ' "0".
                If .JigyoKazei9C = 0 AndAlso .JigyoKazei9G = 0 Then
                    report.Text("JigyoKazei9F", Strings.RSetFormat(.JigyoKazei9F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei9F", Strings.RSetFormat(.JigyoKazei9F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei9G", Strings.RSetFormat(.JigyoKazei9G, "##,###,###,###,###", 19))
                ' Row 10 has no B cell, but 10A is still scanned for the row 32 A test.
                report.Text("JigyoKazei10A", Strings.RSetFormat(.JigyoKazei10A, "##,###,###,###,###", 19))
                ' No B cell is written for row 10, so its C turns on from A alone. Row 16 follows
                ' the same rule.
                If .JigyoKazei10A = 0 Then
                    ' With 10A = 0, a zero 10C stays blank whatever 10G holds, because 10G is
                    ' tested only for F.
                    report.Text("JigyoKazei10C", Strings.RSetFormat(.JigyoKazei10C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei10C", Strings.RSetFormat(.JigyoKazei10C, "##,###,###,###,##0", 19))
                End If
                ' For example, 10A = 500 with 10C = 0 and 10G = 0: 10C prints "0", yet a zero 10F
                ' stays blank because both stored values it tests are zero.
                If .JigyoKazei10C = 0 AndAlso .JigyoKazei10G = 0 Then
                    report.Text("JigyoKazei10F", Strings.RSetFormat(.JigyoKazei10F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei10F", Strings.RSetFormat(.JigyoKazei10F, "##,###,###,###,##0", 19))
                End If
                ' 10G counts toward the row 32 G scan.
                report.Text("JigyoKazei10G", Strings.RSetFormat(.JigyoKazei10G, "##,###,###,###,###", 19))
                ' Rows 11 to 14 go back to paired A and B cells. From row 12 onward, D and E are
                ' written too and F tests four values.
                report.Text("JigyoKazei11A", Strings.RSetFormat(.JigyoKazei11A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei11B", Strings.RSetFormat(.JigyoKazei11B, "##,###,###,###,###", 19))
                If .JigyoKazei11A = 0 AndAlso .JigyoKazei11B = 0 Then
                    report.Text("JigyoKazei11C", Strings.RSetFormat(.JigyoKazei11C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei11C", Strings.RSetFormat(.JigyoKazei11C, "##,###,###,###,##0", 19))
                End If
                ' For example, 11C = 0 and 11G = 0 leave a zero 11F blank, even when a non-zero
                ' 11A or 11B made 11C print "0".
                If .JigyoKazei11C = 0 AndAlso .JigyoKazei11G = 0 Then
                    report.Text("JigyoKazei11F", Strings.RSetFormat(.JigyoKazei11F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei11F", Strings.RSetFormat(.JigyoKazei11F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei11G", Strings.RSetFormat(.JigyoKazei11G, "##,###,###,###,###", 19))
                ' Among rows 8 to 31, row 12 is the first with D and E cells written, so its D and
                ' E values can turn on 32D and 32E.
                report.Text("JigyoKazei12A", Strings.RSetFormat(.JigyoKazei12A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei12B", Strings.RSetFormat(.JigyoKazei12B, "##,###,###,###,###", 19))
                If .JigyoKazei12A = 0 AndAlso .JigyoKazei12B = 0 Then
                    report.Text("JigyoKazei12C", Strings.RSetFormat(.JigyoKazei12C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei12C", Strings.RSetFormat(.JigyoKazei12C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei12D", Strings.RSetFormat(.JigyoKazei12D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei12E", Strings.RSetFormat(.JigyoKazei12E, "##,###,###,###,###", 19))
                ' Worked case: 12C = 0, 12D = 0, 12E = 0 and 12G = 5 make a zero 12F print "0".
                ' With all four at zero, it stays blank.
                If .JigyoKazei12C = 0 AndAlso .JigyoKazei12D = 0 AndAlso .JigyoKazei12E = 0 AndAlso .JigyoKazei12G = 0 Then
                    report.Text("JigyoKazei12F", Strings.RSetFormat(.JigyoKazei12F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei12F", Strings.RSetFormat(.JigyoKazei12F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei12G", Strings.RSetFormat(.JigyoKazei12G, "##,###,###,###,###", 19))
                ' Row 13 follows row 12 exactly: C is tested from A and B, and F from C, D, E and
                ' G.
                report.Text("JigyoKazei13A", Strings.RSetFormat(.JigyoKazei13A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei13B", Strings.RSetFormat(.JigyoKazei13B, "##,###,###,###,###", 19))
                If .JigyoKazei13A = 0 AndAlso .JigyoKazei13B = 0 Then
                    report.Text("JigyoKazei13C", Strings.RSetFormat(.JigyoKazei13C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei13C", Strings.RSetFormat(.JigyoKazei13C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei13D", Strings.RSetFormat(.JigyoKazei13D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei13E", Strings.RSetFormat(.JigyoKazei13E, "##,###,###,###,###", 19))
                If .JigyoKazei13C = 0 AndAlso .JigyoKazei13D = 0 AndAlso .JigyoKazei13E = 0 AndAlso .JigyoKazei13G = 0 Then
                    report.Text("JigyoKazei13F", Strings.RSetFormat(.JigyoKazei13F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei13F", Strings.RSetFormat(.JigyoKazei13F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei13G", Strings.RSetFormat(.JigyoKazei13G, "##,###,###,###,###", 19))
                ' Row 14 is the last four-value F row before the A-and-B-only layout of row 15.
                report.Text("JigyoKazei14A", Strings.RSetFormat(.JigyoKazei14A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei14B", Strings.RSetFormat(.JigyoKazei14B, "##,###,###,###,###", 19))
                If .JigyoKazei14A = 0 AndAlso .JigyoKazei14B = 0 Then
                    report.Text("JigyoKazei14C", Strings.RSetFormat(.JigyoKazei14C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei14C", Strings.RSetFormat(.JigyoKazei14C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei14D", Strings.RSetFormat(.JigyoKazei14D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei14E", Strings.RSetFormat(.JigyoKazei14E, "##,###,###,###,###", 19))
                If .JigyoKazei14C = 0 AndAlso .JigyoKazei14D = 0 AndAlso .JigyoKazei14E = 0 AndAlso .JigyoKazei14G = 0 Then
                    report.Text("JigyoKazei14F", Strings.RSetFormat(.JigyoKazei14F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei14F", Strings.RSetFormat(.JigyoKazei14F, "##,###,###,###,##0", 19))
                End If
                ' 14G is the last G cell of this run. The next G cell written is 16G.
                report.Text("JigyoKazei14G", Strings.RSetFormat(.JigyoKazei14G, "##,###,###,###,###", 19))
                ' Rows 15, 18, 22 and 24 print only A and B, with no C or F cell, and always leave
                ' zeros blank.
                report.Text("JigyoKazei15A", Strings.RSetFormat(.JigyoKazei15A, "##,###,###,###,###", 19))
                ' No cell of row 15 tests 15A or 15B, but both are scanned for the row 32 A and B
                ' tests.
                report.Text("JigyoKazei15B", Strings.RSetFormat(.JigyoKazei15B, "##,###,###,###,###", 19))
                ' Row 16 has the same A, C, F and G layout as row 10.
                report.Text("JigyoKazei16A", Strings.RSetFormat(.JigyoKazei16A, "##,###,###,###,###", 19))
                If .JigyoKazei16A = 0 Then
                    ' For example, 16A = 0 keeps a zero 16C blank, whatever 16G holds.
                    report.Text("JigyoKazei16C", Strings.RSetFormat(.JigyoKazei16C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei16C", Strings.RSetFormat(.JigyoKazei16C, "##,###,###,###,##0", 19))
                End If
                ' For example, 16C = 0 and 16G = 2000 fail the test on 16G, so a zero 16F prints
                ' "0".
                If .JigyoKazei16C = 0 AndAlso .JigyoKazei16G = 0 Then
                    report.Text("JigyoKazei16F", Strings.RSetFormat(.JigyoKazei16F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei16F", Strings.RSetFormat(.JigyoKazei16F, "##,###,###,###,##0", 19))
                End If
                ' 16G counts toward the row 32 G scan.
                report.Text("JigyoKazei16G", Strings.RSetFormat(.JigyoKazei16G, "##,###,###,###,###", 19))
                ' Row 17 mixes the two layouts. Like row 16, it has an A cell alone on the left,
                ' but like row 12 it has D and E cells and a four-value F test.
                report.Text("JigyoKazei17A", Strings.RSetFormat(.JigyoKazei17A, "##,###,###,###,###", 19))
                ' Only 17A is tested here, unlike rows such as 12 whose C tests both A and B. No B
                ' cell is written for row 17.
                If .JigyoKazei17A = 0 Then
                    report.Text("JigyoKazei17C", Strings.RSetFormat(.JigyoKazei17C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei17C", Strings.RSetFormat(.JigyoKazei17C, "##,###,###,###,##0", 19))
                End If
                ' 17D and 17E are read by the 17F test below and by the row 32 D and E scans.
                report.Text("JigyoKazei17D", Strings.RSetFormat(.JigyoKazei17D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei17E", Strings.RSetFormat(.JigyoKazei17E, "##,###,###,###,###", 19))
                ' Worked case: 17A = 90000 with 17C, 17D, 17E and 17G all zero. 17C prints "0",
                ' yet a zero 17F stays blank because 17C's stored value is zero.
                If .JigyoKazei17C = 0 AndAlso .JigyoKazei17D = 0 AndAlso .JigyoKazei17E = 0 AndAlso .JigyoKazei17G = 0 Then
                    report.Text("JigyoKazei17F", Strings.RSetFormat(.JigyoKazei17F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei17F", Strings.RSetFormat(.JigyoKazei17F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei17G", Strings.RSetFormat(.JigyoKazei17G, "##,###,###,###,###", 19))
                ' Row 18 has only A and B cells. Both values count toward the 32A and 32B scans.
                report.Text("JigyoKazei18A", Strings.RSetFormat(.JigyoKazei18A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei18B", Strings.RSetFormat(.JigyoKazei18B, "##,###,###,###,###", 19))
                ' Row 19 uses the full A to G layout. Rows 20 and 21 then drop D and E.
                report.Text("JigyoKazei19A", Strings.RSetFormat(.JigyoKazei19A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei19B", Strings.RSetFormat(.JigyoKazei19B, "##,###,###,###,###", 19))
                If .JigyoKazei19A = 0 AndAlso .JigyoKazei19B = 0 Then
                    report.Text("JigyoKazei19C", Strings.RSetFormat(.JigyoKazei19C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei19C", Strings.RSetFormat(.JigyoKazei19C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei19D", Strings.RSetFormat(.JigyoKazei19D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei19E", Strings.RSetFormat(.JigyoKazei19E, "##,###,###,###,###", 19))
                ' For example, 19E = 100 alone is enough to make a zero 19F print "0".
                If .JigyoKazei19C = 0 AndAlso .JigyoKazei19D = 0 AndAlso .JigyoKazei19E = 0 AndAlso .JigyoKazei19G = 0 Then
                    report.Text("JigyoKazei19F", Strings.RSetFormat(.JigyoKazei19F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei19F", Strings.RSetFormat(.JigyoKazei19F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei19G", Strings.RSetFormat(.JigyoKazei19G, "##,###,###,###,###", 19))
                ' Row 20 tests C from A and B, and F from C and G only.
                report.Text("JigyoKazei20A", Strings.RSetFormat(.JigyoKazei20A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei20B", Strings.RSetFormat(.JigyoKazei20B, "##,###,###,###,###", 19))
                If .JigyoKazei20A = 0 AndAlso .JigyoKazei20B = 0 Then
                    report.Text("JigyoKazei20C", Strings.RSetFormat(.JigyoKazei20C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei20C", Strings.RSetFormat(.JigyoKazei20C, "##,###,###,###,##0", 19))
                End If
                ' For example, 20C = 0 and 20G = 0 leave a zero 20F blank.
                If .JigyoKazei20C = 0 AndAlso .JigyoKazei20G = 0 Then
                    report.Text("JigyoKazei20F", Strings.RSetFormat(.JigyoKazei20F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei20F", Strings.RSetFormat(.JigyoKazei20F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei20G", Strings.RSetFormat(.JigyoKazei20G, "##,###,###,###,###", 19))
                ' Row 21 repeats row 20's layout and rules.
                report.Text("JigyoKazei21A", Strings.RSetFormat(.JigyoKazei21A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei21B", Strings.RSetFormat(.JigyoKazei21B, "##,###,###,###,###", 19))
                If .JigyoKazei21A = 0 AndAlso .JigyoKazei21B = 0 Then
                    report.Text("JigyoKazei21C", Strings.RSetFormat(.JigyoKazei21C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei21C", Strings.RSetFormat(.JigyoKazei21C, "##,###,###,###,##0", 19))
                End If
                If .JigyoKazei21C = 0 AndAlso .JigyoKazei21G = 0 Then
                    report.Text("JigyoKazei21F", Strings.RSetFormat(.JigyoKazei21F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei21F", Strings.RSetFormat(.JigyoKazei21F, "##,###,###,###,##0", 19))
                End If
                ' 21G counts toward the row 32 G scan.
                report.Text("JigyoKazei21G", Strings.RSetFormat(.JigyoKazei21G, "##,###,###,###,###", 19))
                ' Row 22, like rows 15 and 18, has only A and B cells.
                report.Text("JigyoKazei22A", Strings.RSetFormat(.JigyoKazei22A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei22B", Strings.RSetFormat(.JigyoKazei22B, "##,###,###,###,###", 19))
                ' Row 23 has the same A, B, C, F and G layout as row 20.
                report.Text("JigyoKazei23A", Strings.RSetFormat(.JigyoKazei23A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei23B", Strings.RSetFormat(.JigyoKazei23B, "##,###,###,###,###", 19))
                If .JigyoKazei23A = 0 AndAlso .JigyoKazei23B = 0 Then
                    report.Text("JigyoKazei23C", Strings.RSetFormat(.JigyoKazei23C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei23C", Strings.RSetFormat(.JigyoKazei23C, "##,###,###,###,##0", 19))
                End If
                ' For example, 23C = 0 and 23G = 700 fail the test on 23G, so a zero 23F prints
                ' "0".
                If .JigyoKazei23C = 0 AndAlso .JigyoKazei23G = 0 Then
                    report.Text("JigyoKazei23F", Strings.RSetFormat(.JigyoKazei23F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei23F", Strings.RSetFormat(.JigyoKazei23F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei23G", Strings.RSetFormat(.JigyoKazei23G, "##,###,###,###,###", 19))
                ' Row 24 is the last row with only A and B cells.
                report.Text("JigyoKazei24A", Strings.RSetFormat(.JigyoKazei24A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei24B", Strings.RSetFormat(.JigyoKazei24B, "##,###,###,###,###", 19))
                ' Rows 25 to 30 each begin with a text cell. RemoveSpace is applied to the stored
                ' text and no amount pattern is used, so these name cells never print "0".
                report.Text("JigyoKazeiName25", Strings.RemoveSpace(.JigyoKazeiName25))
                ' Rows 25 to 31 all use the full A to G layout with the four-value F test.
                report.Text("JigyoKazei25A", Strings.RSetFormat(.JigyoKazei25A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei25B", Strings.RSetFormat(.JigyoKazei25B, "##,###,###,###,###", 19))
                If .JigyoKazei25A = 0 AndAlso .JigyoKazei25B = 0 Then
                    report.Text("JigyoKazei25C", Strings.RSetFormat(.JigyoKazei25C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei25C", Strings.RSetFormat(.JigyoKazei25C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei25D", Strings.RSetFormat(.JigyoKazei25D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei25E", Strings.RSetFormat(.JigyoKazei25E, "##,###,###,###,###", 19))
                ' For example, 25C = 0, 25D = 0, 25E = 0 and 25G = 0 leave a zero 25F blank, while
                ' a non-zero value in any one of them makes it print "0".
                If .JigyoKazei25C = 0 AndAlso .JigyoKazei25D = 0 AndAlso .JigyoKazei25E = 0 AndAlso .JigyoKazei25G = 0 Then
                    report.Text("JigyoKazei25F", Strings.RSetFormat(.JigyoKazei25F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei25F", Strings.RSetFormat(.JigyoKazei25F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei25G", Strings.RSetFormat(.JigyoKazei25G, "##,###,###,###,###", 19))
                ' The name cell for row 26 is written before its amounts, in the same way as row
                ' 25.
                report.Text("JigyoKazeiName26", Strings.RemoveSpace(.JigyoKazeiName26))
                report.Text("JigyoKazei26A", Strings.RSetFormat(.JigyoKazei26A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei26B", Strings.RSetFormat(.JigyoKazei26B, "##,###,###,###,###", 19))
                If .JigyoKazei26A = 0 AndAlso .JigyoKazei26B = 0 Then
                    report.Text("JigyoKazei26C", Strings.RSetFormat(.JigyoKazei26C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei26C", Strings.RSetFormat(.JigyoKazei26C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei26D", Strings.RSetFormat(.JigyoKazei26D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei26E", Strings.RSetFormat(.JigyoKazei26E, "##,###,###,###,###", 19))
                If .JigyoKazei26C = 0 AndAlso .JigyoKazei26D = 0 AndAlso .JigyoKazei26E = 0 AndAlso .JigyoKazei26G = 0 Then
                    report.Text("JigyoKazei26F", Strings.RSetFormat(.JigyoKazei26F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei26F", Strings.RSetFormat(.JigyoKazei26F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei26G", Strings.RSetFormat(.JigyoKazei26G, "##,###,###,###,###", 19))
                ' Row 27 follows the same text-then-amounts order.
                report.Text("JigyoKazeiName27", Strings.RemoveSpace(.JigyoKazeiName27))
                report.Text("JigyoKazei27A", Strings.RSetFormat(.JigyoKazei27A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei27B", Strings.RSetFormat(.JigyoKazei27B, "##,###,###,###,###", 19))
                If .JigyoKazei27A = 0 AndAlso .JigyoKazei27B = 0 Then
                    report.Text("JigyoKazei27C", Strings.RSetFormat(.JigyoKazei27C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei27C", Strings.RSetFormat(.JigyoKazei27C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei27D", Strings.RSetFormat(.JigyoKazei27D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei27E", Strings.RSetFormat(.JigyoKazei27E, "##,###,###,###,###", 19))
                If .JigyoKazei27C = 0 AndAlso .JigyoKazei27D = 0 AndAlso .JigyoKazei27E = 0 AndAlso .JigyoKazei27G = 0 Then
                    report.Text("JigyoKazei27F", Strings.RSetFormat(.JigyoKazei27F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei27F", Strings.RSetFormat(.JigyoKazei27F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei27G", Strings.RSetFormat(.JigyoKazei27G, "##,###,###,###,###", 19))
                ' Row 28 follows the same text-then-amounts order.
                report.Text("JigyoKazeiName28", Strings.RemoveSpace(.JigyoKazeiName28))
                report.Text("JigyoKazei28A", Strings.RSetFormat(.JigyoKazei28A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei28B", Strings.RSetFormat(.JigyoKazei28B, "##,###,###,###,###", 19))
                If .JigyoKazei28A = 0 AndAlso .JigyoKazei28B = 0 Then
                    report.Text("JigyoKazei28C", Strings.RSetFormat(.JigyoKazei28C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei28C", Strings.RSetFormat(.JigyoKazei28C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei28D", Strings.RSetFormat(.JigyoKazei28D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei28E", Strings.RSetFormat(.JigyoKazei28E, "##,###,###,###,###", 19))
                If .JigyoKazei28C = 0 AndAlso .JigyoKazei28D = 0 AndAlso .JigyoKazei28E = 0 AndAlso .JigyoKazei28G = 0 Then
                    report.Text("JigyoKazei28F", Strings.RSetFormat(.JigyoKazei28F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei28F", Strings.RSetFormat(.JigyoKazei28F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei28G", Strings.RSetFormat(.JigyoKazei28G, "##,###,###,###,###", 19))
                ' Row 29 follows the same text-then-amounts order.
                report.Text("JigyoKazeiName29", Strings.RemoveSpace(.JigyoKazeiName29))
                report.Text("JigyoKazei29A", Strings.RSetFormat(.JigyoKazei29A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei29B", Strings.RSetFormat(.JigyoKazei29B, "##,###,###,###,###", 19))
                If .JigyoKazei29A = 0 AndAlso .JigyoKazei29B = 0 Then
                    report.Text("JigyoKazei29C", Strings.RSetFormat(.JigyoKazei29C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei29C", Strings.RSetFormat(.JigyoKazei29C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei29D", Strings.RSetFormat(.JigyoKazei29D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei29E", Strings.RSetFormat(.JigyoKazei29E, "##,###,###,###,###", 19))
                If .JigyoKazei29C = 0 AndAlso .JigyoKazei29D = 0 AndAlso .JigyoKazei29E = 0 AndAlso .JigyoKazei29G = 0 Then
                    report.Text("JigyoKazei29F", Strings.RSetFormat(.JigyoKazei29F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei29F", Strings.RSetFormat(.JigyoKazei29F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei29G", Strings.RSetFormat(.JigyoKazei29G, "##,###,###,###,###", 19))
                ' Row 30 is the last row with a name cell.
                report.Text("JigyoKazeiName30", Strings.RemoveSpace(.JigyoKazeiName30))
                report.Text("JigyoKazei30A", Strings.RSetFormat(.JigyoKazei30A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei30B", Strings.RSetFormat(.JigyoKazei30B, "##,###,###,###,###", 19))
                If .JigyoKazei30A = 0 AndAlso .JigyoKazei30B = 0 Then
                    report.Text("JigyoKazei30C", Strings.RSetFormat(.JigyoKazei30C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei30C", Strings.RSetFormat(.JigyoKazei30C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei30D", Strings.RSetFormat(.JigyoKazei30D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei30E", Strings.RSetFormat(.JigyoKazei30E, "##,###,###,###,###", 19))
                If .JigyoKazei30C = 0 AndAlso .JigyoKazei30D = 0 AndAlso .JigyoKazei30E = 0 AndAlso .JigyoKazei30G = 0 Then
                    report.Text("JigyoKazei30F", Strings.RSetFormat(.JigyoKazei30F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei30F", Strings.RSetFormat(.JigyoKazei30F, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei30G", Strings.RSetFormat(.JigyoKazei30G, "##,###,###,###,###", 19))
                ' Row 31 has the full A to G layout but no name cell. It is the last row scanned
                ' for row 32.
                report.Text("JigyoKazei31A", Strings.RSetFormat(.JigyoKazei31A, "##,###,###,###,###", 19))
                report.Text("JigyoKazei31B", Strings.RSetFormat(.JigyoKazei31B, "##,###,###,###,###", 19))
                If .JigyoKazei31A = 0 AndAlso .JigyoKazei31B = 0 Then
                    report.Text("JigyoKazei31C", Strings.RSetFormat(.JigyoKazei31C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei31C", Strings.RSetFormat(.JigyoKazei31C, "##,###,###,###,##0", 19))
                End If
                report.Text("JigyoKazei31D", Strings.RSetFormat(.JigyoKazei31D, "##,###,###,###,###", 19))
                report.Text("JigyoKazei31E", Strings.RSetFormat(.JigyoKazei31E, "##,###,###,###,###", 19))
                If .JigyoKazei31C = 0 AndAlso .JigyoKazei31D = 0 AndAlso .JigyoKazei31E = 0 AndAlso .JigyoKazei31G = 0 Then
                    report.Text("JigyoKazei31F", Strings.RSetFormat(.JigyoKazei31F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei31F", Strings.RSetFormat(.JigyoKazei31F, "##,###,###,###,##0", 19))
                End If
                ' 31G is the last value IsCheckKomokuInput can read for letter G before its loop
                ' ends at 31.
                report.Text("JigyoKazei31G", Strings.RSetFormat(.JigyoKazei31G, "##,###,###,###,###", 19))
                ' Row 32 A, B, D, E and G do not test other cells of their own row. Each shows "0"
                ' when any of rows 8 to 31 holds a non-zero value in the same column letter. 32C
                ' and 32F still follow the same-row rule used elsewhere.
                If IsCheckKomokuInput(jigyoKazeiVR060Data, "A") = False Then
                    ' Each IsCheckKomokuInput call scans rows 8 to 31 again, and five calls are
                    ' made here, one each for A, B, D, E and G. This branch means no A column in
                    ' those rows held a non-zero value.
                    report.Text("JigyoKazei32A", Strings.RSetFormat(.JigyoKazei32A, "##,###,###,###,###", 19))
                Else
                    ' For example, 20A = 3000 with every other A in rows 8 to 31 at zero: the scan
                    ' stops at row 20 and a zero 32A prints "0".
                    report.Text("JigyoKazei32A", Strings.RSetFormat(.JigyoKazei32A, "##,###,###,###,##0", 19))
                End If
                ' For B, the scan covers every row in the range that has a JigyoKazei…B column in
                ' the table.
                If IsCheckKomokuInput(jigyoKazeiVR060Data, "B") = False Then
                    report.Text("JigyoKazei32B", Strings.RSetFormat(.JigyoKazei32B, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei32B", Strings.RSetFormat(.JigyoKazei32B, "##,###,###,###,##0", 19))
                End If
                ' 32C tests the stored values of 32A and 32B, not the scan results. So 32C can
                ' stay blank while 32A prints "0" because of an earlier row.
                If .JigyoKazei32A = 0 AndAlso .JigyoKazei32B = 0 Then
                    report.Text("JigyoKazei32C", Strings.RSetFormat(.JigyoKazei32C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei32C", Strings.RSetFormat(.JigyoKazei32C, "##,###,###,###,##0", 19))
                End If
                ' Among the cells written for rows 8 to 31, D appears on rows 12 to 14, 17, 19 and
                ' 25 to 31.
                If IsCheckKomokuInput(jigyoKazeiVR060Data, "D") = False Then
                    report.Text("JigyoKazei32D", Strings.RSetFormat(.JigyoKazei32D, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei32D", Strings.RSetFormat(.JigyoKazei32D, "##,###,###,###,##0", 19))
                End If
                ' E cells are written on the same rows as D, so with the same data the E scan
                ' covers the same rows as the D scan.
                If IsCheckKomokuInput(jigyoKazeiVR060Data, "E") = False Then
                    report.Text("JigyoKazei32E", Strings.RSetFormat(.JigyoKazei32E, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei32E", Strings.RSetFormat(.JigyoKazei32E, "##,###,###,###,##0", 19))
                End If
                ' 32F follows the four-value same-row rule, using the stored 32C, 32D, 32E and
                ' 32G.
                If .JigyoKazei32C = 0 AndAlso .JigyoKazei32D = 0 AndAlso .JigyoKazei32E = 0 AndAlso .JigyoKazei32G = 0 Then
                    report.Text("JigyoKazei32F", Strings.RSetFormat(.JigyoKazei32F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei32F", Strings.RSetFormat(.JigyoKazei32F, "##,###,###,###,##0", 19))
                End If
                ' 32G is written last in row 32, after 32F has already read its stored value.
                If IsCheckKomokuInput(jigyoKazeiVR060Data, "G") = False Then
                    report.Text("JigyoKazei32G", Strings.RSetFormat(.JigyoKazei32G, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei32G", Strings.RSetFormat(.JigyoKazei32G, "##,###,###,###,##0", 19))
                End If
                ' 33A tests 7A and 32A. 34A tests 3A and 32A, and 34D, 34E and 34G each test row 3
                ' and row 32 in their own letter. 34C turns on from 34A alone.
                If .JigyoKazei7A = 0 AndAlso .JigyoKazei32A = 0 Then
                    ' Row 33 has only an A cell. For example, 7A = 0 and 32A = 0 leave a zero 33A
                    ' blank.
                    report.Text("JigyoKazei33A", Strings.RSetFormat(.JigyoKazei33A, "##,###,###,###,###", 19))
                Else
                    ' For example, 7A = 0 and 32A = 45000 fail the test on 32A, so a zero 33A
                    ' prints "0".
                    report.Text("JigyoKazei33A", Strings.RSetFormat(.JigyoKazei33A, "##,###,###,###,##0", 19))
                End If
                ' 34A combines row 3 and row 32 in A, not 7A as 33A does.
                If .JigyoKazei3A = 0 AndAlso .JigyoKazei32A = 0 Then
                    report.Text("JigyoKazei34A", Strings.RSetFormat(.JigyoKazei34A, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei34A", Strings.RSetFormat(.JigyoKazei34A, "##,###,###,###,##0", 19))
                End If
                ' The test reads 34A's stored value. 34A = 0 keeps a zero 34C blank even when a
                ' non-zero 3A made 34A print "0".
                If .JigyoKazei34A = 0 Then
                    report.Text("JigyoKazei34C", Strings.RSetFormat(.JigyoKazei34C, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei34C", Strings.RSetFormat(.JigyoKazei34C, "##,###,###,###,##0", 19))
                End If
                ' For example, 3D = 0 and 32D = 600 fail the test on 32D, so a zero 34D prints
                ' "0".
                If .JigyoKazei3D = 0 AndAlso .JigyoKazei32D = 0 Then
                    report.Text("JigyoKazei34D", Strings.RSetFormat(.JigyoKazei34D, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei34D", Strings.RSetFormat(.JigyoKazei34D, "##,###,###,###,##0", 19))
                End If
                If .JigyoKazei3E = 0 AndAlso .JigyoKazei32E = 0 Then
                    report.Text("JigyoKazei34E", Strings.RSetFormat(.JigyoKazei34E, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei34E", Strings.RSetFormat(.JigyoKazei34E, "##,###,###,###,##0", 19))
                End If
                ' Row 34 F uses the four-value rule with 34C, 34D, 34E and 34G, even though 34G is
                ' written only after it.
                If .JigyoKazei34C = 0 AndAlso .JigyoKazei34D = 0 AndAlso .JigyoKazei34E = 0 AndAlso .JigyoKazei34G = 0 Then
                    report.Text("JigyoKazei34F", Strings.RSetFormat(.JigyoKazei34F, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei34F", Strings.RSetFormat(.JigyoKazei34F, "##,###,###,###,##0", 19))
                End If
                ' 34G is the last cell written. After End With, the Using block disposes the local
                ' dataset.
                If .JigyoKazei3G = 0 AndAlso .JigyoKazei32G = 0 Then
                    report.Text("JigyoKazei34G", Strings.RSetFormat(.JigyoKazei34G, "##,###,###,###,###", 19))
                Else
                    report.Text("JigyoKazei34G", Strings.RSetFormat(.JigyoKazei34G, "##,###,###,###,##0", 19))
                End If
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Reports whether any row from 8 to 31 holds a non-zero amount in the given column letter. Row
    ''' 32 prints a zero instead of a blank in that column when this is True. It reads row 0 of the
    ''' table filled by Merge in EditDataSet, so an empty table makes the row access fail.
    ''' </summary>
    Public Function IsCheckKomokuInput(ByVal jigyoKazeiVR060Data As ShzVR060KazeiJigyoData, ByVal colName As String) As Boolean
        ' This holds the column name rebuilt on each pass of the loop, and it is assigned before
        ' each use.
        Dim CheckColumnName As String

        ' The range is inclusive at both ends, so it covers rows 8 through 31, which is 24 rows.
        ' Rows 1 to 7 and rows 32 to 34 never count, so row 32's own value cannot make row 32 show
        ' "0".
        For i As Integer = 8 To 31

            ' The name is the common prefix, then the row number from NStr, then the column
            ' letter. It is meant to match names such as JigyoKazei12D that EditDataSet reads.
            CheckColumnName = cmnColName + NStr(i) + colName

            ' Not every row carries every letter in the cells written above. For example, no B
            ' cell is read for rows 10, 16 or 17. Contains skips such names instead of letting the
            ' column indexer throw, so an absent column counts the same as a zero.
            If jigyoKazeiVR060Data.T_ShzVR060KazeiJigyo.Columns.Contains(CheckColumnName) Then
                ' Any non-zero value counts, negative as well as positive. The loop stops at the
                ' first one found.
                If NDec(jigyoKazeiVR060Data.T_ShzVR060KazeiJigyo(0)(CheckColumnName)) <> 0 Then
                    ' The function returns at the first hit, so the result does not depend on how
                    ' many rows are non-zero. For example, 9A = 1 and 30A = 1 both present give
                    ' True at i = 9.
                    Return True
                End If
            End If
        Next

        ' Reached only when no existing column for this letter in rows 8 to 31 holds a non-zero
        ' value. A zero in row 32 then stays blank.
        Return False
    End Function

End Class
