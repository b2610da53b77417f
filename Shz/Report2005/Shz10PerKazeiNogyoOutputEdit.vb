' Builds one filled-in page of a farm-income tax calculation form from the first row of two tables
' in info.Data. OutputEdit merges those tables into typed datasets and picks one of two form
' layouts, using the style code or, failing that, IsCheckKomokuInput. It then sets print layers
' from the report kind and calls PositionSetting and EditDataSet in that order, with FormClose in
' a Finally so the form is closed on every path. EditDataSet merges the farm table again into its
' own dataset and writes each amount with one shared 18-character mask at width 19. For the C and
' F columns it switches to a mask that prints a zero as 0 once the related input columns hold a
' value. Every read takes row 0, so each merged table must hold at least one row.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>9号（その１）農業所得用帳票編集処理（手動時のみ使用)</summary>
''' <remarks></remarks>
Public Class Shz10PerKazeiNogyoOutputEdit
    Inherits EditBase

    ''' <summary>帳票作成</summary>
    ''' <param name="report">レポート情報</param>
    ''' <param name="info">レポート編集情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Try has no Catch, so an error from a Merge, the form choice or any field write still
        ' reaches the caller, after the Finally below has run.
        Try
            ' Used only to read the style code from its first row; if the merged base table is
            ' empty, the typed indexer T_ShzBase(0) throws before any FormOpen call is made.
            Dim baseDs As New ShzBaseData
            ' Holds the comma-separated layer names for LayerSet; it starts empty, so a report
            ' kind that matches no Case passes String.Empty.
            Dim layerStr As String
            ' This dataset feeds only the layout check below; EditDataSet fills a separate dataset
            ' from the same info.Data table, so nothing changed in this copy would reach the
            ' printed fields.
            Dim nogyokazei10perDs As New Shz10PerKazeiNogyoData

            '対象データセットへのマージ
            baseDs.Merge(info.Data.Tables(baseDs.T_ShzBase.TableName))
            ' Merging by the typed table's own TableName copies the matching table from info.Data
            ' into the typed schema, which the typed row access and the column-name lookups in
            ' IsCheckKomokuInput rely on.
            nogyokazei10perDs.Merge(info.Data.Tables(nogyokazei10perDs.T_Shz10PerKazeiNogyo.TableName))

            '表の選択（申告書様式区分と入力状況により様式を切り替える）
            If baseDs.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                ' A style code equal to "4" selects CorShz10PerKazeiKeisanNogyo without looking at
                ' any amounts; IsCheckKomokuInput is evaluated only when this test fails, because
                ' ElseIf short-circuits the chain.
                report.FormOpen("CorShz10PerKazeiKeisanNogyo", False)
            ElseIf IsCheckKomokuInput(nogyokazei10perDs) Then
                ' Any nonzero amount among the twelve E columns listed in IsCheckKomokuInput
                ' selects the same form as style "4"; for example style "1" with NogyoKazei13E =
                ' 1,000 still opens CorShz10PerKazeiKeisanNogyo.
                report.FormOpen("CorShz10PerKazeiKeisanNogyo", False)
            Else
                ' Reached only when the style code is not "4" and every listed E amount is zero or
                ' null-replaced to zero, for example a row with amounts only in NogyoKazei9E.
                report.FormOpen("CorShzVR030KazeiKeisanNogyo", False)
            End If

            'レイヤの設定
            layerStr = String.Empty
            ' All three report kinds share layers A and B, and kinds B and C each add one more
            ' layer, E and F respectively. The layer string is built only after a form has been
            ' chosen.
            Select Case info.ReportSyurui
                Case ReportSyurui.A
                    layerStr = "A,B"
                Case ReportSyurui.B
                    layerStr = "A,B,E"
                Case ReportSyurui.C
                    layerStr = "A,B,F"
            End Select
            ' The calls run in a fixed order: form open, layers, positions, then field data. A
            ' report kind outside A, B and C arrives here with an empty string.
            report.LayerSet(layerStr)

            '位置の設定
            PositionSetting(report, info)

            'データセットの編集
            EditDataSet(report, info)

        Finally
            ' FormClose is reached on every path out of the Try, including when the exception came
            ' from a Merge, from the style-code read or from FormOpen itself.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>帳票の編集処理</summary>
    ''' <param name="report">帳票情報</param>
    ''' <param name="info">出力情報</param>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Using disposes this dataset at End Using. Its rows come from info.Data, not from the
        ' dataset OutputEdit filled, so both methods read the same source table independently.
        ' Fields are written as the name and taxable period first, then each numbered group of the
        ' form in order.
        Using nogyokazei10perDs As New Shz10PerKazeiNogyoData

            '対象データセットへのマージ
            nogyokazei10perDs.Merge(info.Data.Tables(nogyokazei10perDs.T_Shz10PerKazeiNogyo.TableName))

            '（ 氏名 ）
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))
            '（ 課税期間 ）
            Dim kazeiKikan As Library.JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            ' The taxable period arrives as one JapaneseEra value, built from UserContext and
            ' info.Data, and is printed as two separate fields: the era here and its year string
            ' in Nenbun.
            report.Text("Era", kazeiKikan.Era)
            report.Text("Nenbun", kazeiKikan.YearString)

            ' Only the first row is printed. Item(0) throws when the merged table has no rows, and
            ' any further rows are never read.
            Dim nogyokazei10perRow As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = nogyokazei10perDs.T_Shz10PerKazeiNogyo.Item(0)

            '１（１）
            report.Text("NogyoKazei1A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1A, "##,###,###,###,###", 19))
            ' Every amount uses the same 18-character mask, 14 digit places and four separators,
            ' at width 19. Under .NET custom numeric format rules an all-# mask turns a zero into
            ' an empty string, so unused fields print blank.
            report.Text("NogyoKazei1B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1B, "##,###,###,###,###", 19))
            ' C switches to the mask ending in 0 once A or B has a value. With A = 0 and B = 0 a
            ' zero C stays blank, but with A = 200,000, B = 0 and C = 0 the C field prints 0,
            ' right-aligned.
            If nogyokazei10perRow.NogyoKazei1A = 0 AndAlso nogyokazei10perRow.NogyoKazei1B = 0 Then
                report.Text("NogyoKazei1C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei1C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1C, "##,###,###,###,##0", 19))
            End If
            ' D and E never depend on other columns and always use the blanking mask, so a zero in
            ' either prints blank regardless of the row's other amounts.
            report.Text("NogyoKazei1D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei1E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1E, "##,###,###,###,###", 19))
            ' F prints a zero as 0 whenever any of C, D or E is nonzero. For example C = 0, D = 0,
            ' E = 30,000 and F = 0 shows F as 0, while all four at zero leave the F field empty.
            If nogyokazei10perRow.NogyoKazei1C = 0 AndAlso nogyokazei10perRow.NogyoKazei1D = 0 AndAlso nogyokazei10perRow.NogyoKazei1E = 0 Then
                report.Text("NogyoKazei1F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei1F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei1F, "##,###,###,###,##0", 19))
            End If

            '２（２）
            '農業に係る資産譲渡等の内訳
            report.Text("NogyoKazei2KajiA", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2KajiA, "##,###,###,###,###", 19))
            ' This group prints no B field, so C depends on KajiA alone: KajiA = 0 blanks a zero
            ' KajiC, and KajiA = 50,000 makes a zero KajiC print as 0.
            If nogyokazei10perRow.NogyoKazei2KajiA = 0 Then
                report.Text("NogyoKazei2KajiC", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2KajiC, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei2KajiC", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2KajiC, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei2KajiD", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2KajiD, "##,###,###,###,###", 19))
            report.Text("NogyoKazei2KajiE", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2KajiE, "##,###,###,###,###", 19))
            ' The F test here looks at KajiC, KajiD and KajiE only; KajiA affects F only through
            ' the value stored in KajiC, not through this condition.
            If nogyokazei10perRow.NogyoKazei2KajiC = 0 AndAlso nogyokazei10perRow.NogyoKazei2KajiD = 0 AndAlso nogyokazei10perRow.NogyoKazei2KajiE = 0 Then
                report.Text("NogyoKazei2KajiF", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2KajiF, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei2KajiF", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2KajiF, "##,###,###,###,##0", 19))
            End If

            '事業所得に係る譲渡等の内訳
            report.Text("NogyoKazei2JigyoA", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoA, "##,###,###,###,###", 19))
            ' The Jigyo group follows the full pattern of group 1: A and B are printed plainly,
            ' and the masks for C and F depend on their input columns.
            report.Text("NogyoKazei2JigyoB", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoB, "##,###,###,###,###", 19))
            ' Example: JigyoA = 0, JigyoB = 15,000 and JigyoC = 0 takes the Else branch, so JigyoC
            ' prints 0 instead of a blank.
            If nogyokazei10perRow.NogyoKazei2JigyoA = 0 AndAlso nogyokazei10perRow.NogyoKazei2JigyoB = 0 Then
                report.Text("NogyoKazei2JigyoC", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoC, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei2JigyoC", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoC, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei2JigyoD", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoD, "##,###,###,###,###", 19))
            report.Text("NogyoKazei2JigyoE", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoE, "##,###,###,###,###", 19))
            ' None of the Jigyo E amounts is among the columns checked by IsCheckKomokuInput, so
            ' they affect only what is printed, never which form was opened.
            If nogyokazei10perRow.NogyoKazei2JigyoC = 0 AndAlso nogyokazei10perRow.NogyoKazei2JigyoD = 0 AndAlso nogyokazei10perRow.NogyoKazei2JigyoE = 0 Then
                report.Text("NogyoKazei2JigyoF", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoF, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei2JigyoF", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei2JigyoF, "##,###,###,###,##0", 19))
            End If

            '３（３）
            report.Text("NogyoKazei3A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3A, "##,###,###,###,###", 19))
            ' Group 3 keeps the A-to-F pattern, with C tied to A and B and F tied to C, D and E.
            report.Text("NogyoKazei3B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei3A = 0 AndAlso nogyokazei10perRow.NogyoKazei3B = 0 Then
                report.Text("NogyoKazei3C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei3C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei3D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei3E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3E, "##,###,###,###,###", 19))
            ' Example: 3C = 0, 3D = 12,345, 3E = 0 and 3F = 0 prints 3F as 0, because one nonzero
            ' input is enough to select the 0-ending mask.
            If nogyokazei10perRow.NogyoKazei3C = 0 AndAlso nogyokazei10perRow.NogyoKazei3D = 0 AndAlso nogyokazei10perRow.NogyoKazei3E = 0 Then
                report.Text("NogyoKazei3F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei3F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei3F, "##,###,###,###,##0", 19))
            End If

            '（３）未精算額
            report.Text("NogyoKazeiMiseiC", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazeiMiseiC, "##,###,###,###,###", 19))
            ' The Mise group has no A or B fields; C, D and E always print with the blanking mask,
            ' and only F has a conditional mask.
            report.Text("NogyoKazeiMiseiD", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazeiMiseiD, "##,###,###,###,###", 19))
            report.Text("NogyoKazeiMiseiE", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazeiMiseiE, "##,###,###,###,###", 19))
            ' F is shown as 0 only if at least one of MiseiC, MiseiD or MiseiE is nonzero; with
            ' all three zero a zero MiseiF stays blank like its inputs.
            If nogyokazei10perRow.NogyoKazeiMiseiC = 0 AndAlso nogyokazei10perRow.NogyoKazeiMiseiD = 0 AndAlso nogyokazei10perRow.NogyoKazeiMiseiE = 0 Then
                report.Text("NogyoKazeiMiseiF", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazeiMiseiF, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazeiMiseiF", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazeiMiseiF, "##,###,###,###,##0", 19))
            End If

            '４（４）
            report.Text("NogyoKazei4A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4A, "##,###,###,###,###", 19))
            report.Text("NogyoKazei4B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4B, "##,###,###,###,###", 19))
            ' Group 4 uses the same two conditional masks. C is tested against 4A and 4B, and F
            ' against 4C, 4D and 4E.
            If nogyokazei10perRow.NogyoKazei4A = 0 AndAlso nogyokazei10perRow.NogyoKazei4B = 0 Then
                report.Text("NogyoKazei4C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei4C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei4D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei4E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei4C = 0 AndAlso nogyokazei10perRow.NogyoKazei4D = 0 AndAlso nogyokazei10perRow.NogyoKazei4E = 0 Then
                report.Text("NogyoKazei4F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei4F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei4F, "##,###,###,###,##0", 19))
            End If

            '５（５）
            report.Text("NogyoKazei5A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei5A, "##,###,###,###,###", 19))

            '６（６）
            report.Text("NogyoKazei6A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei6A, "##,###,###,###,###", 19))

            '７（7）
            report.Text("NogyoKazei7A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei7A, "##,###,###,###,###", 19))

            '８（８）
            report.Text("NogyoKazei8A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8A, "##,###,###,###,###", 19))
            ' Items 5, 6 and 7 above print a single A amount with no conditional mask; item 8
            ' returns to the full pattern with A through F.
            report.Text("NogyoKazei8B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei8A = 0 AndAlso nogyokazei10perRow.NogyoKazei8B = 0 Then
                report.Text("NogyoKazei8C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei8C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8C, "##,###,###,###,##0", 19))
            End If
            ' NogyoKazei8E is one of the columns read by IsCheckKomokuInput, so a nonzero 8E
            ' printed here has also sent OutputEdit to CorShz10PerKazeiKeisanNogyo.
            report.Text("NogyoKazei8D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei8E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei8C = 0 AndAlso nogyokazei10perRow.NogyoKazei8D = 0 AndAlso nogyokazei10perRow.NogyoKazei8E = 0 Then
                report.Text("NogyoKazei8F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei8F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei8F, "##,###,###,###,##0", 19))
            End If

            '９（９）
            report.Text("NogyoKazei9A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9A, "##,###,###,###,###", 19))
            ' Group 9 has the full pattern, but NogyoKazei9E is not in the IsCheckKomokuInput
            ' list. A nonzero 9E alone therefore leaves the layout to the style code.
            report.Text("NogyoKazei9B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei9A = 0 AndAlso nogyokazei10perRow.NogyoKazei9B = 0 Then
                report.Text("NogyoKazei9C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei9C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei9D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei9E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9E, "##,###,###,###,###", 19))
            ' Example: 9C = 0, 9D = 0, 9E = 0 and 9F = 0 takes the first branch and prints 9F
            ' blank.
            If nogyokazei10perRow.NogyoKazei9C = 0 AndAlso nogyokazei10perRow.NogyoKazei9D = 0 AndAlso nogyokazei10perRow.NogyoKazei9E = 0 Then
                report.Text("NogyoKazei9F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei9F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei9F, "##,###,###,###,##0", 19))
            End If

            '１０（１０）
            report.Text("NogyoKazei10A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10A, "##,###,###,###,###", 19))
            ' NogyoKazei10E, written below, is in the IsCheckKomokuInput list, so its value also
            ' took part in the layout choice made before this method ran.
            report.Text("NogyoKazei10B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei10A = 0 AndAlso nogyokazei10perRow.NogyoKazei10B = 0 Then
                report.Text("NogyoKazei10C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei10C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei10D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei10E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10E, "##,###,###,###,###", 19))
            ' The F mask follows the same rule for group 10; a nonzero 10C alone is enough to
            ' print a zero 10F as 0.
            If nogyokazei10perRow.NogyoKazei10C = 0 AndAlso nogyokazei10perRow.NogyoKazei10D = 0 AndAlso nogyokazei10perRow.NogyoKazei10E = 0 Then
                report.Text("NogyoKazei10F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei10F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei10F, "##,###,###,###,##0", 19))
            End If

            '１１（１１）
            report.Text("NogyoKazei11A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11A, "##,###,###,###,###", 19))
            ' Groups 11 and 12 print A through F like group 10, but their E amounts are absent
            ' from the IsCheckKomokuInput list.
            report.Text("NogyoKazei11B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei11A = 0 AndAlso nogyokazei10perRow.NogyoKazei11B = 0 Then
                report.Text("NogyoKazei11C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei11C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei11D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei11E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei11C = 0 AndAlso nogyokazei10perRow.NogyoKazei11D = 0 AndAlso nogyokazei10perRow.NogyoKazei11E = 0 Then
                report.Text("NogyoKazei11F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei11F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei11F, "##,###,###,###,##0", 19))
            End If

            '１２（１２）
            report.Text("NogyoKazei12A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12A, "##,###,###,###,###", 19))
            ' Group 12 keeps the A-and-B test for C and the C, D and E test for F.
            report.Text("NogyoKazei12B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei12A = 0 AndAlso nogyokazei10perRow.NogyoKazei12B = 0 Then
                report.Text("NogyoKazei12C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei12C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei12D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei12E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei12C = 0 AndAlso nogyokazei10perRow.NogyoKazei12D = 0 AndAlso nogyokazei10perRow.NogyoKazei12E = 0 Then
                report.Text("NogyoKazei12F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei12F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei12F, "##,###,###,###,##0", 19))
            End If

            '１３（１３）
            report.Text("NogyoKazei13A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei13A, "##,###,###,###,###", 19))
            ' Group 13 prints no B field, so C depends only on 13A. This single-input test recurs
            ' in groups 14, 15, 16 and 18.
            If nogyokazei10perRow.NogyoKazei13A = 0 Then
                report.Text("NogyoKazei13C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei13C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei13C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei13C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei13D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei13D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei13E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei13E, "##,###,###,###,###", 19))
            ' Example: 13C = 0, 13D = 0, 13E = 8,000 prints a zero 13F as 0; 13E is also one of
            ' the amounts that selected the form layout.
            If nogyokazei10perRow.NogyoKazei13C = 0 AndAlso nogyokazei10perRow.NogyoKazei13D = 0 AndAlso nogyokazei10perRow.NogyoKazei13E = 0 Then
                report.Text("NogyoKazei13F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei13F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei13F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei13F, "##,###,###,###,##0", 19))
            End If

            '１４（１４）
            report.Text("NogyoKazei14A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei14A, "##,###,###,###,###", 19))
            ' Group 14 follows group 13: a single A test for C, then the three-column test for F.
            If nogyokazei10perRow.NogyoKazei14A = 0 Then
                report.Text("NogyoKazei14C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei14C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei14C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei14C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei14D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei14D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei14E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei14E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei14C = 0 AndAlso nogyokazei10perRow.NogyoKazei14D = 0 AndAlso nogyokazei10perRow.NogyoKazei14E = 0 Then
                report.Text("NogyoKazei14F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei14F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei14F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei14F, "##,###,###,###,##0", 19))
            End If

            '１５（１５）
            report.Text("NogyoKazei15A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei15A, "##,###,###,###,###", 19))
            ' Group 15 has the same single-A shape; with 15A = 0 and 15C = 0 the C field prints
            ' blank.
            If nogyokazei10perRow.NogyoKazei15A = 0 Then
                report.Text("NogyoKazei15C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei15C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei15C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei15C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei15D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei15D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei15E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei15E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei15C = 0 AndAlso nogyokazei10perRow.NogyoKazei15D = 0 AndAlso nogyokazei10perRow.NogyoKazei15E = 0 Then
                report.Text("NogyoKazei15F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei15F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei15F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei15F, "##,###,###,###,##0", 19))
            End If

            '１６（１６）
            report.Text("NogyoKazei16A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei16A, "##,###,###,###,###", 19))
            ' Group 16 also has no B field; any nonzero 16A makes a zero 16C print as 0.
            If nogyokazei10perRow.NogyoKazei16A = 0 Then
                report.Text("NogyoKazei16C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei16C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei16C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei16C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei16D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei16D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei16E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei16E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei16C = 0 AndAlso nogyokazei10perRow.NogyoKazei16D = 0 AndAlso nogyokazei10perRow.NogyoKazei16E = 0 Then
                report.Text("NogyoKazei16F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei16F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei16F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei16F, "##,###,###,###,##0", 19))
            End If

            '１７（１７）
            report.Text("NogyoKazei17A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17A, "##,###,###,###,###", 19))
            ' Group 17 prints B again, so C is tested against both 17A and 17B, unlike groups 13
            ' to 16.
            report.Text("NogyoKazei17B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei17A = 0 AndAlso nogyokazei10perRow.NogyoKazei17B = 0 Then
                report.Text("NogyoKazei17C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei17C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei17D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei17E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei17C = 0 AndAlso nogyokazei10perRow.NogyoKazei17D = 0 AndAlso nogyokazei10perRow.NogyoKazei17E = 0 Then
                report.Text("NogyoKazei17F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei17F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei17F, "##,###,###,###,##0", 19))
            End If

            '１８（１８）
            report.Text("NogyoKazei18A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei18A, "##,###,###,###,###", 19))
            ' Group 18 returns to the single-A test for C. Its E amount is the last of the
            ' single-A groups checked by IsCheckKomokuInput.
            If nogyokazei10perRow.NogyoKazei18A = 0 Then
                report.Text("NogyoKazei18C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei18C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei18C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei18C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei18D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei18D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei18E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei18E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei18C = 0 AndAlso nogyokazei10perRow.NogyoKazei18D = 0 AndAlso nogyokazei10perRow.NogyoKazei18E = 0 Then
                report.Text("NogyoKazei18F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei18F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei18F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei18F, "##,###,###,###,##0", 19))
            End If

            '１９（１９）
            report.Text("NogyoKazei19A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei19A, "##,###,###,###,###", 19))
            ' Groups 19 and 20 print only A and B with the blanking mask; there are no C to F
            ' fields, so no conditional mask applies.
            report.Text("NogyoKazei19B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei19B, "##,###,###,###,###", 19))

            '２０（２０）
            report.Text("NogyoKazei20A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei20A, "##,###,###,###,###", 19))
            report.Text("NogyoKazei20B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei20B, "##,###,###,###,###", 19))

            '２１（２１）
            report.Text("NogyoKazei21A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21A, "##,###,###,###,###", 19))
            ' Group 21 resumes the full pattern; 21E and 22E are both among the columns tested by
            ' IsCheckKomokuInput.
            report.Text("NogyoKazei21B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei21A = 0 AndAlso nogyokazei10perRow.NogyoKazei21B = 0 Then
                report.Text("NogyoKazei21C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei21C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei21D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei21E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21E, "##,###,###,###,###", 19))
            ' Example: 21C = 0, 21D = 4,000, 21E = 0 and 21F = 0 prints 21F as 0.
            If nogyokazei10perRow.NogyoKazei21C = 0 AndAlso nogyokazei10perRow.NogyoKazei21D = 0 AndAlso nogyokazei10perRow.NogyoKazei21E = 0 Then
                report.Text("NogyoKazei21F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei21F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei21F, "##,###,###,###,##0", 19))
            End If

            '２２（２２）
            report.Text("NogyoKazei22A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22A, "##,###,###,###,###", 19))
            ' Group 22 uses the same A-and-B test for C and C-D-E test for F as group 21.
            report.Text("NogyoKazei22B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei22A = 0 AndAlso nogyokazei10perRow.NogyoKazei22B = 0 Then
                report.Text("NogyoKazei22C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei22C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei22D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei22E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei22C = 0 AndAlso nogyokazei10perRow.NogyoKazei22D = 0 AndAlso nogyokazei10perRow.NogyoKazei22E = 0 Then
                report.Text("NogyoKazei22F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei22F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei22F, "##,###,###,###,##0", 19))
            End If

            '２３（２３）
            report.Text("NogyoKazei23A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei23A, "##,###,###,###,###", 19))
            ' Group 23, like groups 19 and 20, prints only A and B with the blanking mask and has
            ' no dependent columns.
            report.Text("NogyoKazei23B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei23B, "##,###,###,###,###", 19))

            '２４（２４）
            report.Text("NogyoKazei24A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24A, "##,###,###,###,###", 19))
            ' Groups 24 and 25 carry the last two E amounts in the IsCheckKomokuInput list.
            report.Text("NogyoKazei24B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei24A = 0 AndAlso nogyokazei10perRow.NogyoKazei24B = 0 Then
                report.Text("NogyoKazei24C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei24C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei24D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei24E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei24C = 0 AndAlso nogyokazei10perRow.NogyoKazei24D = 0 AndAlso nogyokazei10perRow.NogyoKazei24E = 0 Then
                report.Text("NogyoKazei24F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei24F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei24F, "##,###,###,###,##0", 19))
            End If

            '２５（２５）
            report.Text("NogyoKazei25A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25A, "##,###,###,###,###", 19))
            ' Group 25 repeats the group 24 pattern, so its printed zeros follow the same C and F
            ' rules.
            report.Text("NogyoKazei25B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei25A = 0 AndAlso nogyokazei10perRow.NogyoKazei25B = 0 Then
                report.Text("NogyoKazei25C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei25C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei25D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei25E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei25C = 0 AndAlso nogyokazei10perRow.NogyoKazei25D = 0 AndAlso nogyokazei10perRow.NogyoKazei25E = 0 Then
                report.Text("NogyoKazei25F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei25F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei25F, "##,###,###,###,##0", 19))
            End If

            '２６（２６）
            report.Text("NogyoKazei26A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei26A, "##,###,###,###,###", 19))
            ' Group 26 prints only A and B; the next three groups, 27 to 29, each start with a
            ' free-text name field before their amounts.
            report.Text("NogyoKazei26B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei26B, "##,###,###,###,###", 19))
            ' The name passes through RemoveSpace before printing, while every amount uses
            ' RSetFormat; none of the three name fields is part of the layout check.
            report.Text("NogyoKazeiName27", Library.Strings.RemoveSpace(nogyokazei10perRow.NogyoKazeiName27))
            report.Text("NogyoKazei27A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27A, "##,###,###,###,###", 19))
            report.Text("NogyoKazei27B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei27A = 0 AndAlso nogyokazei10perRow.NogyoKazei27B = 0 Then
                report.Text("NogyoKazei27C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei27C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei27D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei27E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei27C = 0 AndAlso nogyokazei10perRow.NogyoKazei27D = 0 AndAlso nogyokazei10perRow.NogyoKazei27E = 0 Then
                report.Text("NogyoKazei27F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei27F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei27F, "##,###,###,###,##0", 19))
            End If
            ' Group 28 repeats group 27: a name field, then A through F with the same two
            ' conditional masks.
            report.Text("NogyoKazeiName28", Library.Strings.RemoveSpace(nogyokazei10perRow.NogyoKazeiName28))
            report.Text("NogyoKazei28A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28A, "##,###,###,###,###", 19))
            report.Text("NogyoKazei28B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei28A = 0 AndAlso nogyokazei10perRow.NogyoKazei28B = 0 Then
                report.Text("NogyoKazei28C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei28C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei28D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei28E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei28C = 0 AndAlso nogyokazei10perRow.NogyoKazei28D = 0 AndAlso nogyokazei10perRow.NogyoKazei28E = 0 Then
                report.Text("NogyoKazei28F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei28F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei28F, "##,###,###,###,##0", 19))
            End If
            ' Group 29 is the last group with a name field; its amounts follow the same A-to-F
            ' rules.
            report.Text("NogyoKazeiName29", Library.Strings.RemoveSpace(nogyokazei10perRow.NogyoKazeiName29))
            report.Text("NogyoKazei29A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29A, "##,###,###,###,###", 19))
            report.Text("NogyoKazei29B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei29A = 0 AndAlso nogyokazei10perRow.NogyoKazei29B = 0 Then
                report.Text("NogyoKazei29C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei29C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei29D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei29E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei29C = 0 AndAlso nogyokazei10perRow.NogyoKazei29D = 0 AndAlso nogyokazei10perRow.NogyoKazei29E = 0 Then
                report.Text("NogyoKazei29F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei29F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei29F, "##,###,###,###,##0", 19))
            End If

            '３０（３０）
            report.Text("NogyoKazei30A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30A, "##,###,###,###,###", 19))
            ' Groups 30 and 31 print A through F without a name field, and their E amounts are not
            ' in the layout check list.
            report.Text("NogyoKazei30B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei30A = 0 AndAlso nogyokazei10perRow.NogyoKazei30B = 0 Then
                report.Text("NogyoKazei30C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei30C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei30D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei30E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei30C = 0 AndAlso nogyokazei10perRow.NogyoKazei30D = 0 AndAlso nogyokazei10perRow.NogyoKazei30E = 0 Then
                report.Text("NogyoKazei30F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei30F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei30F, "##,###,###,###,##0", 19))
            End If

            '３１（３１）
            report.Text("NogyoKazei31A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31A, "##,###,###,###,###", 19))
            ' After group 31, items 32 to 36 print one A amount each with the blanking mask, so a
            ' zero in any of them prints blank.
            report.Text("NogyoKazei31B", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31B, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei31A = 0 AndAlso nogyokazei10perRow.NogyoKazei31B = 0 Then
                report.Text("NogyoKazei31C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31C, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei31C", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31C, "##,###,###,###,##0", 19))
            End If
            report.Text("NogyoKazei31D", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31D, "##,###,###,###,###", 19))
            report.Text("NogyoKazei31E", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31E, "##,###,###,###,###", 19))
            If nogyokazei10perRow.NogyoKazei31C = 0 AndAlso nogyokazei10perRow.NogyoKazei31D = 0 AndAlso nogyokazei10perRow.NogyoKazei31E = 0 Then
                report.Text("NogyoKazei31F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31F, "##,###,###,###,###", 19))
            Else
                report.Text("NogyoKazei31F", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei31F, "##,###,###,###,##0", 19))
            End If

            '３２
            report.Text("NogyoKazei32A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei32A, "##,###,###,###,###", 19))

            '３３（３２）
            report.Text("NogyoKazei33A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei33A, "##,###,###,###,###", 19))

            '３４（３３）
            report.Text("NogyoKazei34A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei34A, "##,###,###,###,###", 19))

            '３５（３４）
            report.Text("NogyoKazei35A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei35A, "##,###,###,###,###", 19))

            '３６（３５）
            report.Text("NogyoKazei36A", Library.Strings.RSetFormat(nogyokazei10perRow.NogyoKazei36A, "##,###,###,###,###", 19))

        End Using

    End Sub

    ''' <summary>入力項目チェック</summary>
    ''' <returns>項目が入力されていればTrue、未入力に場合はFalseを返す</returns>
    ''' <remarks></remarks>
    Public Function IsCheckKomokuInput(ByVal nogyoKazei10perData As Shz10PerKazeiNogyoData) As Boolean

        ' The twelve columns are read by name through the row's string indexer, so each string
        ' must match a column of T_Shz10PerKazeiNogyo exactly. An unknown name makes the DataRow
        ' indexer throw ArgumentException instead of returning False.
        Dim komokuList() As String = { _
                                     "NogyoKazei8E", _
                                     "NogyoKazei10E", _
                                     "NogyoKazei13E", _
                                     "NogyoKazei14E", _
                                     "NogyoKazei15E", _
                                     "NogyoKazei16E", _
                                     "NogyoKazei17E", _
                                     "NogyoKazei18E", _
                                     "NogyoKazei21E", _
                                     "NogyoKazei22E", _
                                     "NogyoKazei24E", _
                                     "NogyoKazei25E"}

        ' The loop visits names in list order and stops at the first nonzero amount, so at most
        ' twelve lookups happen and often fewer.
        For Each komokuName As String In komokuList
            ' Each cell is converted with NDec before the comparison, and every check reads the
            ' first row again; a table with no rows makes T_Shz10PerKazeiNogyo(0) throw.
            If Library.NullReplace.NDec(nogyoKazei10perData.T_Shz10PerKazeiNogyo(0)(komokuName)) <> 0 Then
                Return True
            End If
        Next
        ' Reached only when all twelve listed amounts convert to 0, for example a row whose only
        ' nonzero E amounts are 9E and 27E, which sends OutputEdit to CorShzVR030KazeiKeisanNogyo
        ' unless the style code is "4".
        Return False
    End Function


End Class
