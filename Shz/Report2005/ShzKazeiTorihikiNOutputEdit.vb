Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005



Public Class ShzKazeiTorihikiNOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' データ編集関数
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">データセット</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '取得データの列挙
        Dim tmpDataSet As DataSet = info.Data
        ' Merging into the typed dataset makes T_ShzNogyoKazei and its typed row accessors usable
        ' on the incoming data. If info.Data holds no matching rows, the table is simply empty.
        Dim dt_Output As New ShzNogyoKazeiData
        ' DataSet.Merge matches tables by name, so rows reach T_ShzNogyoKazei only when the source
        ' carries a table of that name. Any other tables merged in are not read below.
        dt_Output.Merge(tmpDataSet)

        Dim ptKazei As ShzNogyoKazeiData.T_ShzNogyoKazeiRow
        ' Only the first row is printed, and any further rows are ignored. With no rows, a new row
        ' stands in so that the page still prints with the name and period. That row is never
        ' added to the table, and its amounts come from the column defaults.
        If 0 < dt_Output.T_ShzNogyoKazei.Count Then
            ptKazei = dt_Output.T_ShzNogyoKazei(0)
        Else
            ' This row is detached. Writing to it, if anyone ever did, would not change
            ' dt_Output.T_ShzNogyoKazei.
            ptKazei = dt_Output.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
        End If


        '帳票ファイルを開く
        report.FormOpen("CORZA05N", False)
        '本人提出用は条件によって切り替える
        If info.ReportSyurui = ReportSyurui.Stage2pdf Then
            ' Stage2pdf and Stage4pdf show the same layers, A and B. Stage3pdf adds E and
            ' Stage1pdf adds F. Any other report kind sets no layer here and keeps whatever
            ' FormOpen left.
            report.LayerSet("A,B")
        ElseIf info.ReportSyurui = ReportSyurui.Stage3pdf Then
            report.LayerSet("A,B,E")
        ElseIf info.ReportSyurui = ReportSyurui.Stage1pdf Then
            report.LayerSet("A,B,F")
        ElseIf info.ReportSyurui = ReportSyurui.Stage4pdf Then
            report.LayerSet("A,B")
        End If

        'レイアウトの設定
        PositionSetting(report, info)

        ' FormOpen sits outside the Try, so a failed open is never followed by FormClose. Once the
        ' form is open, the Finally closes it even if one of the writes below throws.
        Try
            ' The name and the tax period are taken from info.Data directly, not from the merged
            ' typed copy.
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            Dim ja As JapaneseEra
            ' The period prints as two fields: the era name and the year within that era.
            ja = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            report.Text("Era", ja.Era)
            ' YearString is written as given, so any padding of the year comes from JapaneseEra
            ' and not from this method.
            report.Text("Nenbun", ja.YearString)

            ' From here on each amount reaches the form as a string, so the format pattern alone
            ' decides whether a zero shows as blank or as "0".
            If ptKazei IsNot Nothing Then
                ' These six locals start at zero and receive the typed-property values, so each
                ' value can be printed and then tested without reading the row again.
                Dim wNogyoKazei2JigyoA As Decimal
                Dim wNogyoKazei2JigyoB As Decimal
                Dim wNogyoKazei2JigyoC As Decimal
                Dim wNogyoKazei17A As Decimal
                Dim wNogyoKazei17B As Decimal
                Dim wNogyoKazei17C As Decimal
                Dim ptKazeiRow As ShzNogyoKazeiData.T_ShzNogyoKazeiRow
                ' ptKazeiRow is a second reference to the same row object, so both names read the
                ' same values.
                ptKazeiRow = ptKazei

                ' With the all-"#" pattern, 1234567 prints as "1,234,567" and zero prints as
                ' nothing. This keeps blank lines empty on the printed form.
                report.Text("NogyoKazei1A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei1A"), False), "##,###,###,###,###"))
                ' The patterns have no decimal point, so a fractional amount rounds to a whole
                ' number, for example 1234.6 prints as "1,235". A negative amount keeps its sign,
                ' as in "-1,234".
                report.Text("NogyoKazei1B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei1B"), False), "##,###,###,###,###"))
                ' A pattern ending in "0" prints zero as "0", but the all-"#" pattern prints it as
                ' an empty string. So 1C stays blank when 1A and 1B are both zero, and shows "0"
                ' otherwise. For example, 1A=500,000, 1B=0 and 1C=0 prints "0" in 1C. Every C
                ' column below repeats this rule, each tested against its own inputs.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei1A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei1B"), False) = 0 Then
                    ' Reached only when 1A and 1B are both zero. A nonzero 1C still prints in full
                    ' here, for example 1C=3,000 prints "3,000", and only a zero 1C turns blank.
                    report.Text("NogyoKazei1C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei1C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei1C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei1C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei2KajiA", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei2KajiA"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei2KajiA"), False) = 0 Then
                    ' KajiA=0 with KajiC=0 prints blank, while KajiA=80,000 with KajiC=0 prints
                    ' "0" in KajiC.
                    report.Text("NogyoKazei2KajiC", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei2KajiC"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei2KajiC", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei2KajiC"), False), "##,###,###,###,##0"))
                End If
                ' Unlike the other amounts, 2JigyoA to 2JigyoC and 17A to 17C are read through the
                ' typed row properties rather than NDec. They are formatted with Decimal.ToString
                ' using the same two patterns, so the printed result follows the same
                ' blank-or-zero rule.
                wNogyoKazei2JigyoA = ptKazeiRow.NogyoKazei2JigyoA
                wNogyoKazei2JigyoB = ptKazeiRow.NogyoKazei2JigyoB
                wNogyoKazei2JigyoC = ptKazeiRow.NogyoKazei2JigyoC
                report.Text("NogyoKazei2JigyoA", wNogyoKazei2JigyoA.ToString("##,###,###,###,###"))
                report.Text("NogyoKazei2JigyoB", wNogyoKazei2JigyoB.ToString("##,###,###,###,###"))
                ' AndAlso here and And elsewhere give the same result, because each side is a
                ' plain comparison with no side effect.
                If wNogyoKazei2JigyoA = 0 _
                        AndAlso wNogyoKazei2JigyoB = 0 Then
                    report.Text("NogyoKazei2JigyoC", wNogyoKazei2JigyoC.ToString("##,###,###,###,###"))
                Else
                    ' For example, 2JigyoA=0, 2JigyoB=120,000 and 2JigyoC=0 prints "0" in 2JigyoC.
                    report.Text("NogyoKazei2JigyoC", wNogyoKazei2JigyoC.ToString("##,###,###,###,##0"))
                End If

                ' 3A and 3B are read once for display and again for the C test, so each of these
                ' NDec calls runs twice.
                report.Text("NogyoKazei3A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei3A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei3B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei3B"), False), "##,###,###,###,###"))
                ' VB's And evaluates both sides, so both NDec reads run on every pass even when
                ' the first one is already nonzero. The branch taken matches what AndAlso would
                ' give.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei3A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei3B"), False) = 0 Then
                    report.Text("NogyoKazei3C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei3C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei3C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei3C"), False), "##,###,###,###,##0"))
                End If

                ' MiseiC has no A or B inputs to test, so a zero here always prints blank, never
                ' "0".
                report.Text("NogyoKazeiMiseiC", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazeiMiseiC"), False), "##,###,###,###,###"))

                report.Text("NogyoKazei4A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei4A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei4B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei4B"), False), "##,###,###,###,###"))
                ' With 4A=0, 4B=0 and 4C=0, all three fields stay empty on the form.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei4A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei4B"), False) = 0 Then
                    report.Text("NogyoKazei4C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei4C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei4C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei4C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei5A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei5A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei6A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei6A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei7A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei7A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei8A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei8A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei8B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei8B"), False), "##,###,###,###,###"))
                ' For example, 8A=300,000, 8B=0 and 8C=0 prints "0" in 8C, while all three at zero
                ' leave the whole line blank.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei8A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei8B"), False) = 0 Then
                    report.Text("NogyoKazei8C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei8C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei8C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei8C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei9A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei9A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei9B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei9B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei9A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei9B"), False) = 0 Then
                    report.Text("NogyoKazei9C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei9C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei9C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei9C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei10A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei10A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei10B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei10B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei10A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei10B"), False) = 0 Then
                    report.Text("NogyoKazei10C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei10C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei10C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei10C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei11A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei11A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei11B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei11B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei11A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei11B"), False) = 0 Then
                    report.Text("NogyoKazei11C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei11C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei11C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei11C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei12A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei12A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei12B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei12B"), False), "##,###,###,###,###"))
                ' A negative A or B also counts as nonzero here, so 12A=-5,000 with 12C=0 still
                ' prints "0" in 12C.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei12A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei12B"), False) = 0 Then
                    report.Text("NogyoKazei12C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei12C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei12C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei12C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei13A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei13A"), False), "##,###,###,###,###"))
                ' C shows "0" only when 13A is nonzero. Because there is no B amount, B plays no
                ' part in the test.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei13A"), False) = 0 Then
                    ' For example, 13A=0 with 13C=0 prints blank, while 13A=200,000 with 13C=0
                    ' prints "0".
                    report.Text("NogyoKazei13C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei13C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei13C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei13C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei14A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei14A"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei14A"), False) = 0 Then
                    report.Text("NogyoKazei14C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei14C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei14C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei14C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei15A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei15A"), False), "##,###,###,###,###"))
                ' 15A=0 with a nonzero 15C still prints 15C in full, such as "7,500". Only a zero
                ' 15C turns blank.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei15A"), False) = 0 Then
                    report.Text("NogyoKazei15C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei15C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei15C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei15C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei16A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei16A"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei16A"), False) = 0 Then
                    report.Text("NogyoKazei16C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei16C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei16C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei16C"), False), "##,###,###,###,##0"))
                End If

                ' As with the 2Jigyo fields, 17A to 17C are read from the typed properties into
                ' locals, not by column name through NDec.
                wNogyoKazei17A = ptKazeiRow.NogyoKazei17A
                wNogyoKazei17B = ptKazeiRow.NogyoKazei17B
                wNogyoKazei17C = ptKazeiRow.NogyoKazei17C
                report.Text("NogyoKazei17A", wNogyoKazei17A.ToString("##,###,###,###,###"))
                report.Text("NogyoKazei17B", wNogyoKazei17B.ToString("##,###,###,###,###"))
                If wNogyoKazei17A = 0 _
                        AndAlso wNogyoKazei17B = 0 Then
                    ' 17C stays blank only when 17A and 17B are both zero. For example, 17A=0,
                    ' 17B=50,000 and 17C=0 prints "0".
                    report.Text("NogyoKazei17C", wNogyoKazei17C.ToString("##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei17C", wNogyoKazei17C.ToString("##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei18A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei18A"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei18A"), False) = 0 Then
                    report.Text("NogyoKazei18C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei18C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei18C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei18C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei19A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei19A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei19B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei19B"), False), "##,###,###,###,###"))

                report.Text("NogyoKazei20A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei20A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei20B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei20B"), False), "##,###,###,###,###"))

                report.Text("NogyoKazei21A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei21A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei21B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei21B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei21A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei21B"), False) = 0 Then
                    report.Text("NogyoKazei21C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei21C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei21C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei21C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei22A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei22A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei22B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei22B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei22A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei22B"), False) = 0 Then
                    report.Text("NogyoKazei22C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei22C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei22C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei22C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei23A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei23A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei23B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei23B"), False), "##,###,###,###,###"))

                report.Text("NogyoKazei24A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei24A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei24B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei24B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei24A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei24B"), False) = 0 Then
                    report.Text("NogyoKazei24C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei24C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei24C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei24C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei25A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei25A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei25B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei25B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei25A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei25B"), False) = 0 Then
                    report.Text("NogyoKazei25C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei25C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei25C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei25C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei26A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei26A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei26B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei26B"), False), "##,###,###,###,###"))

                report.Text("NogyoKazeiName27", ShzNullReplace.NStr(ptKazeiRow("NogyoKazeiName27"), False))
                report.Text("NogyoKazei27A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei27A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei27B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei27B"), False), "##,###,###,###,###"))
                ' The name plays no part in the C test. Only 27A and 27B decide between blank and
                ' "0".
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei27A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei27B"), False) = 0 Then
                    report.Text("NogyoKazei27C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei27C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei27C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei27C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazeiName28", ShzNullReplace.NStr(ptKazeiRow("NogyoKazeiName28"), False))
                report.Text("NogyoKazei28A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei28A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei28B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei28B"), False), "##,###,###,###,###"))
                ' With 28A and 28B both zero, a zero 28C prints blank even when NogyoKazeiName28
                ' holds text.
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei28A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei28B"), False) = 0 Then
                    report.Text("NogyoKazei28C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei28C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei28C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei28C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazeiName29", ShzNullReplace.NStr(ptKazeiRow("NogyoKazeiName29"), False))
                report.Text("NogyoKazei29A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei29A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei29B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei29B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei29A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei29B"), False) = 0 Then
                    report.Text("NogyoKazei29C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei29C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei29C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei29C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei30A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei30A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei30B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei30B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei30A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei30B"), False) = 0 Then
                    report.Text("NogyoKazei30C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei30C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei30C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei30C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei31A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei31A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei31B", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei31B"), False), "##,###,###,###,###"))
                If ShzNullReplace.NDec(ptKazeiRow("NogyoKazei31A"), False) = 0 And ShzNullReplace.NDec(ptKazeiRow("NogyoKazei31B"), False) = 0 Then
                    report.Text("NogyoKazei31C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei31C"), False), "##,###,###,###,###"))
                Else
                    report.Text("NogyoKazei31C", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei31C"), False), "##,###,###,###,##0"))
                End If

                report.Text("NogyoKazei32A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei32A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei33A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei33A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei34A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei34A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei35A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei35A"), False), "##,###,###,###,###"))
                report.Text("NogyoKazei36A", Format(ShzNullReplace.NDec(ptKazeiRow("NogyoKazei36A"), False), "##,###,###,###,###"))

                ' Clearing this local leaves ptKazei and the table unchanged. It only drops this
                ' reference before the Finally closes the form.
                ptKazeiRow = Nothing
            End If

        Finally
            '帳票クローズ
            report.FormClose()
        End Try

    End Sub

End Class
