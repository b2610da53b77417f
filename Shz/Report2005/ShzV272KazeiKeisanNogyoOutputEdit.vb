' Fills the report form CorShzV272KazeiKeisanNogyo from the first row of a ShzV272NogyoKazeiData
' table. OutputEdit opens the form and chooses its layers from the report kind. It then calls
' PositionSetting and SetObjectData in that order, and closes the form in a Finally block.
' SetObjectData writes the name and tax-period era, then sends each amount to the form object of
' the same name as its column, through RSetFormat with one shared pattern and width 19. For most
' result columns ending in C, the pattern's last digit changes from '#' to '0' when that row's A
' or B input is nonzero.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Public Class ShzV272KazeiKeisanNogyoOutputEdit
    Inherits EditBase

#Region "Print"

    ''' <summary>
    ''' LayerSet runs before PositionSetting and SetObjectData, so the layer choice is fixed before
    ''' any object is placed or filled. Keep new steps after LayerSet and inside the Try, so they
    ''' stay covered by the FormClose in Finally.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' FormOpen is inside the Try, so FormClose runs even if FormOpen, LayerSet,
        ' PositionSetting or SetObjectData throws. An empty data table is one such case. The
        ' exception still propagates to the caller after the form is closed.
        Try
            'フォームオープン
            report.FormOpen("CorShzV272KazeiKeisanNogyo", False)

            '使用するレイヤの設定
            Dim uselayers As String = String.Empty
            ' All three handled kinds share layers A and B; 総括表 adds E and 集計表 adds F. Any other
            ' ReportSyurui value matches no Case, and uselayers keeps its initialised value when
            ' passed to LayerSet.
            Select Case info.ReportSyurui
                Case ReportSyurui.通常
                    uselayers = "A,B"
                Case ReportSyurui.総括表
                    uselayers = "A,B,E"
                Case ReportSyurui.集計表
                    uselayers = "A,B,F"
            End Select
            ' The layer list is one comma-separated string, so adding a layer for a kind means
            ' editing that kind's literal above.
            report.LayerSet(uselayers)

            PositionSetting(report, info)
            SetObjectData(report, info)
        Finally
            'フォームクローズ
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' Only the first row of the table is read; any further rows are ignored. Each report.Text key
    ''' matches the typed column name it prints, so renaming either the column or the form object
    ''' breaks the link between them.
    ''' </summary>
    Private Sub SetObjectData(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' ds is used only for the Merge below; the name and period helpers read info.Data again
        ' directly.
        Dim ds As DataSet = info.Data
        Dim data As New ShzV272NogyoKazeiData
        ' Merge copies the untyped DataSet into the typed one, matching tables and columns by
        ' name, so the columns can then be read as typed properties on r.
        data.Merge(ds)
        ' If the merged table has no rows, this index throws before anything is written.
        ' OutputEdit's Finally still closes the form.
        Dim r As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow = data.T_ShzV272NogyoKazei(0)

        data.Dispose()

        '氏名
        report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

        '課税年期間
        Dim kikan As JapaneseEra
        ' The period comes from info.Data plus the UserContext. The returned JapaneseEra is split
        ' across two form objects: Era for the era and YearString for the year.
        kikan = ShzReportCommon.GetOutputKazeiKikan(Me.UserContext, info.Data)
        report.Text("Era", kikan.Era)
        report.Text("Nenbun", kikan.YearString)

        '第1　農業所得に係る所得金額
        '１　損益計算書　収入金額
        report.Text("NogyoKazei1A", RSetFormat(r.NogyoKazei1A, "##,###,###,###,###", 19))

        '２　損益計算書　必要経費
        report.Text("NogyoKazei1B", RSetFormat(r.NogyoKazei1B, "##,###,###,###,###", 19))

        '３　差引金額
        If r.NogyoKazei1A = 0 AndAlso r.NogyoKazei1B = 0 Then
            ' This is the first use of a rule repeated below. The C result is printed with a
            ' pattern ending in '0' only when an input on its row is nonzero. Under ordinary
            ' numeric format rules, a zero under the all-'#' pattern produces no digits, while
            ' '##0' produces "0". Example: 1A = 0 and 1B = 0 leaves 1C blank; 1A = 500000 and 1B =
            ' 500000 prints 1C as 0. The test looks at the inputs, not at C, so a nonzero C is
            ' printed in full either way.
            report.Text("NogyoKazei1C", RSetFormat(r.NogyoKazei1C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei1C", RSetFormat(r.NogyoKazei1C, "##,###,###,###,##0", 19))
        End If

        '４　農業所得に係る所得金額
        '【詳細書】（被選択農業所得）　収入金額
        report.Text("NogyoKazei2KajiA", RSetFormat(r.NogyoKazei2KajiA, "##,###,###,###,###", 19))

        '【詳細書】（被選択農業所得）　所得金額
        If r.NogyoKazei2KajiA = 0 Then
            ' Only 2KajiA is tested here because no 2KajiB object is printed. So 2KajiA = 120000
            ' with 2KajiC = 0 prints "0", while 2KajiA = 0 leaves a zero 2KajiC blank.
            report.Text("NogyoKazei2KajiC", RSetFormat(r.NogyoKazei2KajiC, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei2KajiC", RSetFormat(r.NogyoKazei2KajiC, "##,###,###,###,##0", 19))
        End If

        '【詳細書】（農業所得１のＣ～Ｅ以外）　収入金額
        report.Text("NogyoKazei2JigyoA", RSetFormat(r.NogyoKazei2JigyoA, "##,###,###,###,###", 19))

        '【詳細書】（農業所得１のＣ～Ｅ以外）　所得金額
        report.Text("NogyoKazei2JigyoB", RSetFormat(r.NogyoKazei2JigyoB, "##,###,###,###,###", 19))

        '５　事業所得に係る所得金額

        If r.NogyoKazei2JigyoA = 0 AndAlso r.NogyoKazei2JigyoB = 0 Then
            ' The same rule applies here, using the two detail-sheet amounts printed just above,
            ' JigyoA and JigyoB, as the inputs for JigyoC.
            report.Text("NogyoKazei2JigyoC", RSetFormat(r.NogyoKazei2JigyoC, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei2JigyoC", RSetFormat(r.NogyoKazei2JigyoC, "##,###,###,###,##0", 19))
        End If


        '第２　総所得金額に算入する農業所得に係る所得金額
        '６　雑所得に係る所得金額
        '⑴　総所得金額に算入されない所得
        '①　収入金額
        report.Text("NogyoKazei3A", RSetFormat(r.NogyoKazei3A, "##,###,###,###,###", 19))

        '②　収入金額に係る必要経費
        report.Text("NogyoKazei3B", RSetFormat(r.NogyoKazei3B, "##,###,###,###,###", 19))

        '③　差引金額（①－②）
        If r.NogyoKazei3A = 0 AndAlso r.NogyoKazei3B = 0 Then
            ' 3A and 3B decide the pattern for 3C. NogyoKazeiMiseiC, printed just below, has no
            ' input test and always uses the all-'#' pattern, so a zero there is never shown as
            ' "0".
            report.Text("NogyoKazei3C", RSetFormat(r.NogyoKazei3C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei3C", RSetFormat(r.NogyoKazei3C, "##,###,###,###,##0", 19))
        End If

        '⑵　総所得金額に算入されない損金額
        report.Text("NogyoKazeiMiseiC", RSetFormat(r.NogyoKazeiMiseiC, "##,###,###,###,###", 19))

        '７　雑所得に係る総所得金額に算入する雑所得の金額
        '①　雑所得のうち総所得金額に算入されるもの
        '合計所得金額に係る所得と係らない雑所得

        report.Text("NogyoKazei4A", RSetFormat(r.NogyoKazei4A, "##,###,###,###,###", 19))

        ' 4B has no label comment of its own in this block; it is the second input checked,
        ' together with 4A, for 4C.
        report.Text("NogyoKazei4B", RSetFormat(r.NogyoKazei4B, "##,###,###,###,###", 19))

        If r.NogyoKazei4A = 0 AndAlso r.NogyoKazei4B = 0 Then
            report.Text("NogyoKazei4C", RSetFormat(r.NogyoKazei4C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei4C", RSetFormat(r.NogyoKazei4C, "##,###,###,###,##0", 19))
        End If

        '８　譲渡所得の金額
        '総合譲渡
        report.Text("NogyoKazei5A", RSetFormat(r.NogyoKazei5A, "##,###,###,###,###", 19))

        '９　一時所得の金額
        '一時所得
        report.Text("NogyoKazei6A", RSetFormat(r.NogyoKazei6A, "##,###,###,###,###", 19))

        '10　退職所得の金額に係る総所得金額に算入する金額
        '所得税の課税退職所得金額
        report.Text("NogyoKazei7A", RSetFormat(r.NogyoKazei7A, "##,###,###,###,###", 19))

        '11　総所得金額に算入する先物取引の差金等決済に係る課税標準金額
        '総所得金額に算入する先物取引の差金等決済に係る課税標準金額
        report.Text("NogyoKazei8A", RSetFormat(r.NogyoKazei8A, "##,###,###,###,###", 19))

        ' The test uses AndAlso, so both inputs must be zero for the blank pattern. Example: 8A =
        ' 0 and 8B = 30000 takes the Else branch, and a zero 8C prints "0".
        report.Text("NogyoKazei8B", RSetFormat(r.NogyoKazei8B, "##,###,###,###,###", 19))

        If r.NogyoKazei8A = 0 AndAlso r.NogyoKazei8B = 0 Then
            report.Text("NogyoKazei8C", RSetFormat(r.NogyoKazei8C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei8C", RSetFormat(r.NogyoKazei8C, "##,###,###,###,##0", 19))
        End If

        '12　先物取引に係る雑所得等の金額から控除する金額
        '①　前年以前３年内に生じた先物取引の差金等決済に係る損失金額
        report.Text("NogyoKazei9A", RSetFormat(r.NogyoKazei9A, "##,###,###,###,###", 19))

        '②　譲渡所得等の金額から控除する金額
        report.Text("NogyoKazei9B", RSetFormat(r.NogyoKazei9B, "##,###,###,###,###", 19))

        ' 9A and 9B are printed unconditionally, then decide the pattern for 9C in the same way as
        ' the rows above.
        If r.NogyoKazei9A = 0 AndAlso r.NogyoKazei9B = 0 Then
            report.Text("NogyoKazei9C", RSetFormat(r.NogyoKazei9C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei9C", RSetFormat(r.NogyoKazei9C, "##,###,###,###,##0", 19))
        End If


        '第３　総所得金額（第１・第２の合計額）に含まれる損失の金額のうち
        '損益通算の対象とはならない金額
        '13　居住用財産の譲渡損失額のうち損益通算の対象とならない金額

        report.Text("NogyoKazei10A", RSetFormat(r.NogyoKazei10A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei10B", RSetFormat(r.NogyoKazei10B, "##,###,###,###,###", 19))

        ' Items 13 to 15 (10C, 11C and 12C) follow the same two-input rule. The blank lines inside
        ' these branches have no effect on output.
        If r.NogyoKazei10A = 0 AndAlso r.NogyoKazei10B = 0 Then
            report.Text("NogyoKazei10C", RSetFormat(r.NogyoKazei10C, "##,###,###,###,###", 19))

        Else
            report.Text("NogyoKazei10C", RSetFormat(r.NogyoKazei10C, "##,###,###,###,##0", 19))

        End If

        '14　先物取引の差金等決済に係る損失の金額のうち損益通算の
        '対象とならない金額
        '対象とならない貸金
        report.Text("NogyoKazei11A", RSetFormat(r.NogyoKazei11A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei11B", RSetFormat(r.NogyoKazei11B, "##,###,###,###,###", 19))

        If r.NogyoKazei11A = 0 AndAlso r.NogyoKazei11B = 0 Then
            report.Text("NogyoKazei11C", RSetFormat(r.NogyoKazei11C, "##,###,###,###,###", 19))


        Else
            report.Text("NogyoKazei11C", RSetFormat(r.NogyoKazei11C, "##,###,###,###,##0", 19))

        End If

        '15　雑損失等の金額のうち損益通算の対象とならない金額

        report.Text("NogyoKazei12A", RSetFormat(r.NogyoKazei12A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei12B", RSetFormat(r.NogyoKazei12B, "##,###,###,###,###", 19))

        If r.NogyoKazei12A = 0 AndAlso r.NogyoKazei12B = 0 Then
            report.Text("NogyoKazei12C", RSetFormat(r.NogyoKazei12C, "##,###,###,###,###", 19))


        Else
            report.Text("NogyoKazei12C", RSetFormat(r.NogyoKazei12C, "##,###,###,###,##0", 19))

        End If

        '16　総所得金額の計算上なかったものとみなされる損失の金額
        '対象外損失額

        report.Text("NogyoKazei13A", RSetFormat(r.NogyoKazei13A, "##,###,###,###,###", 19))

        ' From item 16 on, several results depend on a single input: 13C, 14C, 15C, 16C and 18C
        ' test only their A column, since no B object is printed for them.
        If r.NogyoKazei13A = 0 Then
            report.Text("NogyoKazei13C", RSetFormat(r.NogyoKazei13C, "##,###,###,###,###", 19))

        Else
            report.Text("NogyoKazei13C", RSetFormat(r.NogyoKazei13C, "##,###,###,###,##0", 19))

        End If

        '17　純損失の繰越額等

        report.Text("NogyoKazei14A", RSetFormat(r.NogyoKazei14A, "##,###,###,###,###", 19))

        If r.NogyoKazei14A = 0 Then
            report.Text("NogyoKazei14C", RSetFormat(r.NogyoKazei14C, "##,###,###,###,###", 19))

        Else
            report.Text("NogyoKazei14C", RSetFormat(r.NogyoKazei14C, "##,###,###,###,##0", 19))

        End If

        '19　土地等を取得するために要した負債の利子の額に係る特例適用額

        report.Text("NogyoKazei15A", RSetFormat(r.NogyoKazei15A, "##,###,###,###,###", 19))

        If r.NogyoKazei15A = 0 Then
            report.Text("NogyoKazei15C", RSetFormat(r.NogyoKazei15C, "##,###,###,###,###", 19))

        Else
            report.Text("NogyoKazei15C", RSetFormat(r.NogyoKazei15C, "##,###,###,###,##0", 19))

        End If


        '20　農業経営基盤強化準備金に係る通算の損金算入額

        report.Text("NogyoKazei16A", RSetFormat(r.NogyoKazei16A, "##,###,###,###,###", 19))

        If r.NogyoKazei16A = 0 Then
            report.Text("NogyoKazei16C", RSetFormat(r.NogyoKazei16C, "##,###,###,###,###", 19))

        Else
            report.Text("NogyoKazei16C", RSetFormat(r.NogyoKazei16C, "##,###,###,###,##0", 19))

        End If


        '第４　所得税額の計算
        '21　課税総所得金額
        '22　上の8の所得税額
        report.Text("NogyoKazei17A", RSetFormat(r.NogyoKazei17A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei17B", RSetFormat(r.NogyoKazei17B, "##,###,###,###,###", 19))

        ' 17A and 17B are both printed before the test, so they always appear on the form
        ' whichever pattern 17C receives.
        If r.NogyoKazei17A = 0 AndAlso r.NogyoKazei17B = 0 Then
            report.Text("NogyoKazei17C", RSetFormat(r.NogyoKazei17C, "##,###,###,###,###", 19))

        Else
            report.Text("NogyoKazei17C", RSetFormat(r.NogyoKazei17C, "##,###,###,###,##0", 19))

        End If

        '23　留保金額に対する課税所得金額
        report.Text("NogyoKazei18A", RSetFormat(r.NogyoKazei18A, "##,###,###,###,###", 19))

        If r.NogyoKazei18A = 0 Then
            report.Text("NogyoKazei18C", RSetFormat(r.NogyoKazei18C, "##,###,###,###,###", 19))

        Else
            report.Text("NogyoKazei18C", RSetFormat(r.NogyoKazei18C, "##,###,###,###,##0", 19))

        End If


        '24　留保金額に係る税額
        report.Text("NogyoKazei19A", RSetFormat(r.NogyoKazei19A, "##,###,###,###,###", 19))

        ' Rows 19, 20, 23 and 26 print only A and B. No C object is written for them, so the zero
        ' rule does not apply, and zeros there always use the all-'#' pattern.
        report.Text("NogyoKazei19B", RSetFormat(r.NogyoKazei19B, "##,###,###,###,###", 19))


        '25　所得税額
        report.Text("NogyoKazei20A", RSetFormat(r.NogyoKazei20A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei20B", RSetFormat(r.NogyoKazei20B, "##,###,###,###,###", 19))

        report.Text("NogyoKazei21A", RSetFormat(r.NogyoKazei21A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei21B", RSetFormat(r.NogyoKazei21B, "##,###,###,###,###", 19))
        ' Rows 21 and 22 print A, B and C and use the standard two-input test.
        If r.NogyoKazei21A = 0 AndAlso r.NogyoKazei21B = 0 Then
            report.Text("NogyoKazei21C", RSetFormat(r.NogyoKazei21C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei21C", RSetFormat(r.NogyoKazei21C, "##,###,###,###,##0", 19))
        End If

        '(4)農業所得税額
        report.Text("NogyoKazei22A", RSetFormat(r.NogyoKazei22A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei22B", RSetFormat(r.NogyoKazei22B, "##,###,###,###,###", 19))
        If r.NogyoKazei22A = 0 AndAlso r.NogyoKazei22B = 0 Then
            report.Text("NogyoKazei22C", RSetFormat(r.NogyoKazei22C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei22C", RSetFormat(r.NogyoKazei22C, "##,###,###,###,##0", 19))
        End If

        '26　上の23の⑵の税額
        report.Text("NogyoKazei23A", RSetFormat(r.NogyoKazei23A, "##,###,###,###,###", 19))

        ' 23B is the last value of row 23; the code moves straight on to row 24 without a C
        ' object.
        report.Text("NogyoKazei23B", RSetFormat(r.NogyoKazei23B, "##,###,###,###,###", 19))

        '27　税額から控除されるもの　㋐控除所得税額
        report.Text("NogyoKazei24A", RSetFormat(r.NogyoKazei24A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei24B", RSetFormat(r.NogyoKazei24B, "##,###,###,###,###", 19))

        ' 24C and 25C, the deduction lines ㋐ and the income-tax ㋐, both follow the two-input rule
        ' on their own A and B.
        If r.NogyoKazei24A = 0 AndAlso r.NogyoKazei24B = 0 Then
            report.Text("NogyoKazei24C", RSetFormat(r.NogyoKazei24C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei24C", RSetFormat(r.NogyoKazei24C, "##,###,###,###,##0", 19))
        End If

        '(2)所得税の㋐控除所得税額
        report.Text("NogyoKazei25A", RSetFormat(r.NogyoKazei25A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei25B", RSetFormat(r.NogyoKazei25B, "##,###,###,###,###", 19))

        If r.NogyoKazei25A = 0 AndAlso r.NogyoKazei25B = 0 Then
            report.Text("NogyoKazei25C", RSetFormat(r.NogyoKazei25C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei25C", RSetFormat(r.NogyoKazei25C, "##,###,###,###,##0", 19))
        End If


        '㋑外国税額
        report.Text("NogyoKazei26A", RSetFormat(r.NogyoKazei26A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei26B", RSetFormat(r.NogyoKazei26B, "##,###,###,###,###", 19))

        '㋒（　　　　　　　　）
        report.Text("NogyoKazeiName27", RemoveSpace(r.NogyoKazeiName27))
        ' Rows 27, 28 and 29 also carry a free-text label (NogyoKazeiName27, 28 and 29). Each
        ' label is passed through RemoveSpace before printing. Their amounts then follow the
        ' standard A/B/C rule.
        report.Text("NogyoKazei27A", RSetFormat(r.NogyoKazei27A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei27B", RSetFormat(r.NogyoKazei27B, "##,###,###,###,###", 19))

        If r.NogyoKazei27A = 0 AndAlso r.NogyoKazei27B = 0 Then
            report.Text("NogyoKazei27C", RSetFormat(r.NogyoKazei27C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei27C", RSetFormat(r.NogyoKazei27C, "##,###,###,###,##0", 19))
        End If


        '㋓（　　　　　　　　）
        report.Text("NogyoKazeiName28", RemoveSpace(r.NogyoKazeiName28))
        report.Text("NogyoKazei28A", RSetFormat(r.NogyoKazei28A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei28B", RSetFormat(r.NogyoKazei28B, "##,###,###,###,###", 19))

        If r.NogyoKazei28A = 0 AndAlso r.NogyoKazei28B = 0 Then
            report.Text("NogyoKazei28C", RSetFormat(r.NogyoKazei28C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei28C", RSetFormat(r.NogyoKazei28C, "##,###,###,###,##0", 19))
        End If


        '28　差引所得税額（中間納付額を控除する前の所得税額）
        '㋔（　　　　　　　　）
        report.Text("NogyoKazeiName29", RemoveSpace(r.NogyoKazeiName29))
        ' Row 29's label is printed from NogyoKazeiName29 just before its amounts, in the same
        ' order as rows 27 and 28.
        report.Text("NogyoKazei29A", RSetFormat(r.NogyoKazei29A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei29B", RSetFormat(r.NogyoKazei29B, "##,###,###,###,###", 19))

        If r.NogyoKazei29A = 0 AndAlso r.NogyoKazei29B = 0 Then
            report.Text("NogyoKazei29C", RSetFormat(r.NogyoKazei29C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei29C", RSetFormat(r.NogyoKazei29C, "##,###,###,###,##0", 19))
        End If


        '㋐－（㋑＋㋒＋㋓＋㋔）
        report.Text("NogyoKazei30A", RSetFormat(r.NogyoKazei30A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei30B", RSetFormat(r.NogyoKazei30B, "##,###,###,###,###", 19))

        ' Row 30 is labelled ㋐－（㋑＋㋒＋㋓＋㋔）, but its C value is only read and printed here, not
        ' recomputed from rows 24 to 29. Its pattern is still chosen by 30A and 30B alone.
        If r.NogyoKazei30A = 0 AndAlso r.NogyoKazei30B = 0 Then
            report.Text("NogyoKazei30C", RSetFormat(r.NogyoKazei30C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei30C", RSetFormat(r.NogyoKazei30C, "##,###,###,###,##0", 19))
        End If

        '８　第４　所得税額の計算
        '⑵　㋑のうち農業所得に係る所得について算出した所得税額
        report.Text("NogyoKazei31A", RSetFormat(r.NogyoKazei31A, "##,###,###,###,###", 19))

        report.Text("NogyoKazei31B", RSetFormat(r.NogyoKazei31B, "##,###,###,###,###", 19))

        ' This is the last conditional in the method. The amounts after it, 32A to 36A, are single
        ' columns with no C partner and always use the all-'#' pattern, so zeros there are never
        ' printed as "0".
        If r.NogyoKazei31A = 0 AndAlso r.NogyoKazei31B = 0 Then
            report.Text("NogyoKazei31C", RSetFormat(r.NogyoKazei31C, "##,###,###,###,###", 19))
        Else
            report.Text("NogyoKazei31C", RSetFormat(r.NogyoKazei31C, "##,###,###,###,##0", 19))
        End If


        '(5) ⑵のうち租税特別措置法第41条【中小企業者等の機械等の割増償却】（他の者から取得した一定の機械等の割増償却
        report.Text("NogyoKazei32A", RSetFormat(r.NogyoKazei32A, "##,###,###,###,###", 19))

        '第２号相当分に係る税額控除額）の適用を受ける場合における税額控除額
        '(6) ⑵のうち租税特別措置法第41条の7【中小企業者等が機械等を取得した場合の特別償却又は法人税額の特別控除】
        report.Text("NogyoKazei33A", RSetFormat(r.NogyoKazei33A, "##,###,###,###,###", 19))

        '（第２項の規定に基づき法人税額の特別控除をする場合に限る。）の適用を受ける場合における税額控除額

        '第５　翌年分の農業所得に係る所得税の予定納税額の計算の基礎となった税額
        '32　翌年分の予定納税額の基礎となった所得税額
        report.Text("NogyoKazei34A", RSetFormat(r.NogyoKazei34A, "##,###,###,###,###", 19))

        '33　翌年分の予定納税額の基礎となった修正申告又は更正に係る所得税額
        report.Text("NogyoKazei35A", RSetFormat(r.NogyoKazei35A, "##,###,###,###,###", 19))

        '申告により納付する所得税額
        report.Text("NogyoKazei36A", RSetFormat(r.NogyoKazei36A, "##,###,###,###,###", 19))


    End Sub

#End Region

End Class
