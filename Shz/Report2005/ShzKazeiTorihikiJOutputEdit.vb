' Fills the fields of report form CORZA05J from the first row of the T_ShzJigyoKazei table in the
' supplied data set. The data is merged into a typed ShzJigyoKazeiData set, the form is opened,
' its layers are chosen by output kind, PositionSetting lays it out, and then the name, era, year
' and every numbered amount are written with Report.Text before FormClose runs in the Finally
' block. Amounts use a pattern of only # placeholders and commas, so zero prints blank. In most
' numbered entries the C amount switches to a pattern ending in 0 once the A or B amount on that
' entry is non-zero, so a zero C then prints as "0".
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 課税取引金額計算書別表１（３）
''' </summary>
Public Class ShzKazeiTorihikiJOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 帳票情報を出力する
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' info.Data is read once here for the merge; the name and period lookups further down take
        ' info.Data again directly, not the merged copy.
        Dim Data As System.Data.DataSet = info.Data

        ' A new typed data set is built on each call, so nothing from an earlier report carries
        ' over into this one.
        Dim parent As New ShzJigyoKazeiData
        ' DataSet.Merge matches tables by name, so input without a T_ShzJigyoKazei table leaves
        ' that typed table empty and the Else branch below is taken.
        parent.Merge(Data)

        ' Exactly one row feeds the form: the first row when the table has any, otherwise a fresh
        ' row.
        Dim row As ShzJigyoKazeiData.T_ShzJigyoKazeiRow
        'dataからshzjigyokazeirowへキャスト
        If 0 < parent.T_ShzJigyoKazei.Count Then
            ' Rows after index 0 are never printed.
            row = parent.T_ShzJigyoKazei.Item(0)
        Else
            ' This row is created but never added to the table; it only supplies column values, so
            ' the form is still filled from whatever NDec and NStr return for its unset columns
            ' when no data row exists.
            row = parent.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
        End If

        ' LayerSet and PositionSetting below act on the form opened here, so this call has to come
        ' first.
        Report.FormOpen("CORZA05J", False)

        ' Every listed kind shows layers A and B; Seisan adds E and EtaxJyouhou adds F. A
        ' ReportSyurui value not listed here gets no LayerSet call at all.
        Select Case info.ReportSyurui
            Case ReportSyurui.SyoninJikkouYou, ReportSyurui.ExcelYou
                Report.LayerSet("A,B")
            Case ReportSyurui.Seisan
                Report.LayerSet("A,B,E")
            Case ReportSyurui.EtaxJyouhou
                Report.LayerSet("A,B,F")
        End Select

        '■CORZA05Jのレイアウトの設定を行う
        Call PositionSetting(Report, info)

        ' An exception raised while filling fields is passed on to the caller. FormClose still
        ' runs on every path through this block.
        Try

            ' Name, era and year are written before any row field, so they are filled whatever the
            ' amounts hold.
            Report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))
            ' The period comes back as one JapaneseEra object whose era name and year text go to
            ' two separate fields.
            Dim kikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            Report.Text("Era", kikan.Era)               '和暦等の元号
            Report.Text("Nenbun", kikan.YearString)     '年分

            If row IsNot Nothing Then
                ' Inside this With block each !Name lookup reads the column of that name from row
                ' through its default Item property, so a misspelt column name fails only at run
                ' time.
                With row
                    ' Each amount goes through NDec and then Format with a pattern of only #
                    ' placeholders and commas, so 0 yields an empty string and other values get
                    ' thousands separators: 1234567 prints "1,234,567".
                    Report.Text("JigyoKazei1A", Format(NDec(!JigyoKazei1A, False), "##,###,###,###,###")) '1A
                    Report.Text("JigyoKazei1B", Format(NDec(!JigyoKazei1B, False), "##,###,###,###,###")) '1B
                    ' If 1A and 1B are both zero, 1C uses the all-# pattern and a zero 1C prints
                    ' blank; otherwise the pattern ends in 0 and a zero 1C prints "0". Example: 1A
                    ' = 500, 1B = 0, 1C = 0 prints "0"; 1A = 0, 1B = 0, 1C = 0 prints nothing.
                    If NDec(!JigyoKazei1A, False) = 0 And NDec(!JigyoKazei1B, False) = 0 Then
                        Report.Text("JigyoKazei1C", Format(NDec(!JigyoKazei1C, False), "##,###,###,###,###")) '1C
                    Else
                        ' The trailing 0 forces at least one digit only for zero; non-zero values
                        ' look the same under both patterns, for example 2500 prints "2,500"
                        ' either way.
                        Report.Text("JigyoKazei1C", Format(NDec(!JigyoKazei1C, False), "##,###,###,###,##0")) '1C
                    End If
                    ' Entry 2, and entries 4 to 7 below, write only an A amount, with no B or C
                    ' field and no zero check.
                    Report.Text("JigyoKazei2A", Format(NDec(!JigyoKazei2A, False), "##,###,###,###,###")) '2A
                    Report.Text("JigyoKazei3A", Format(NDec(!JigyoKazei3A, False), "##,###,###,###,###")) '3A
                    Report.Text("JigyoKazei3B", Format(NDec(!JigyoKazei3B, False), "##,###,###,###,###")) '3B
                    If NDec(!JigyoKazei3A, False) = 0 And NDec(!JigyoKazei3B, False) = 0 Then
                        Report.Text("JigyoKazei3C", Format(NDec(!JigyoKazei3C, False), "##,###,###,###,###")) '3C
                    Else
                        Report.Text("JigyoKazei3C", Format(NDec(!JigyoKazei3C, False), "##,###,###,###,##0")) '3C
                    End If
                    Report.Text("JigyoKazei4A", Format(NDec(!JigyoKazei4A, False), "##,###,###,###,###")) '4A
                    Report.Text("JigyoKazei5A", Format(NDec(!JigyoKazei5A, False), "##,###,###,###,###")) '5A
                    Report.Text("JigyoKazei6A", Format(NDec(!JigyoKazei6A, False), "##,###,###,###,###")) '6A
                    Report.Text("JigyoKazei7A", Format(NDec(!JigyoKazei7A, False), "##,###,###,###,###")) '7A
                    Report.Text("JigyoKazei8A", Format(NDec(!JigyoKazei8A, False), "##,###,###,###,###")) '8A
                    Report.Text("JigyoKazei8B", Format(NDec(!JigyoKazei8B, False), "##,###,###,###,###")) '8B
                    If NDec(!JigyoKazei8A, False) = 0 And NDec(!JigyoKazei8B, False) = 0 Then
                        Report.Text("JigyoKazei8C", Format(NDec(!JigyoKazei8C, False), "##,###,###,###,###")) '8C
                    Else
                        Report.Text("JigyoKazei8C", Format(NDec(!JigyoKazei8C, False), "##,###,###,###,##0")) '8C
                    End If
                    Report.Text("JigyoKazei9A", Format(NDec(!JigyoKazei9A, False), "##,###,###,###,###")) '9A
                    Report.Text("JigyoKazei9B", Format(NDec(!JigyoKazei9B, False), "##,###,###,###,###")) '9B
                    If NDec(!JigyoKazei9A, False) = 0 And NDec(!JigyoKazei9B, False) = 0 Then
                        Report.Text("JigyoKazei9C", Format(NDec(!JigyoKazei9C, False), "##,###,###,###,###")) '9C
                    Else
                        Report.Text("JigyoKazei9C", Format(NDec(!JigyoKazei9C, False), "##,###,###,###,##0")) '9C
                    End If
                    ' Entry 10 has no B field, so its C pattern depends on 10A alone: 10A = 0
                    ' blanks a zero 10C, any other 10A prints it as "0".
                    Report.Text("JigyoKazei10A", Format(NDec(!JigyoKazei10A, False), "##,###,###,###,###")) '10A
                    If NDec(!JigyoKazei10A, False) = 0 Then
                        Report.Text("JigyoKazei10C", Format(NDec(!JigyoKazei10C, False), "##,###,###,###,###")) '10C
                    Else
                        Report.Text("JigyoKazei10C", Format(NDec(!JigyoKazei10C, False), "##,###,###,###,##0")) '10C
                    End If
                    Report.Text("JigyoKazei11A", Format(NDec(!JigyoKazei11A, False), "##,###,###,###,###")) '11A
                    Report.Text("JigyoKazei11B", Format(NDec(!JigyoKazei11B, False), "##,###,###,###,###")) '11B
                    If NDec(!JigyoKazei11A, False) = 0 And NDec(!JigyoKazei11B, False) = 0 Then
                        Report.Text("JigyoKazei11C", Format(NDec(!JigyoKazei11C, False), "##,###,###,###,###")) '11C
                    Else
                        Report.Text("JigyoKazei11C", Format(NDec(!JigyoKazei11C, False), "##,###,###,###,##0")) '11C
                    End If
                    Report.Text("JigyoKazei12A", Format(NDec(!JigyoKazei12A, False), "##,###,###,###,###")) '12A
                    Report.Text("JigyoKazei12B", Format(NDec(!JigyoKazei12B, False), "##,###,###,###,###")) '12B
                    If NDec(!JigyoKazei12A, False) = 0 And NDec(!JigyoKazei12B, False) = 0 Then
                        Report.Text("JigyoKazei12C", Format(NDec(!JigyoKazei12C, False), "##,###,###,###,###")) '12C
                    Else
                        Report.Text("JigyoKazei12C", Format(NDec(!JigyoKazei12C, False), "##,###,###,###,##0")) '12C
                    End If
                    Report.Text("JigyoKazei13A", Format(NDec(!JigyoKazei13A, False), "##,###,###,###,###")) '13A
                    Report.Text("JigyoKazei13B", Format(NDec(!JigyoKazei13B, False), "##,###,###,###,###")) '13B
                    If NDec(!JigyoKazei13A, False) = 0 And NDec(!JigyoKazei13B, False) = 0 Then
                        Report.Text("JigyoKazei13C", Format(NDec(!JigyoKazei13C, False), "##,###,###,###,###")) '13C
                    Else
                        Report.Text("JigyoKazei13C", Format(NDec(!JigyoKazei13C, False), "##,###,###,###,##0")) '13C
                    End If

                    ' Entries 14, 19 to 21, 23 and 25 to 32 repeat the same two-amount check used
                    ' for entry 1.
                    Report.Text("JigyoKazei14A", Format(NDec(!JigyoKazei14A, False), "##,###,###,###,###")) '14A
                    Report.Text("JigyoKazei14B", Format(NDec(!JigyoKazei14B, False), "##,###,###,###,###")) '14B
                    If NDec(!JigyoKazei14A, False) = 0 And NDec(!JigyoKazei14B, False) = 0 Then
                        Report.Text("JigyoKazei14C", Format(NDec(!JigyoKazei14C, False), "##,###,###,###,###")) '14C
                    Else
                        Report.Text("JigyoKazei14C", Format(NDec(!JigyoKazei14C, False), "##,###,###,###,##0")) '14C
                    End If
                    ' Entry 15 writes A and B only; no 15C field is filled, so no zero check is
                    ' made here.
                    Report.Text("JigyoKazei15A", Format(NDec(!JigyoKazei15A, False), "##,###,###,###,###")) '15A
                    Report.Text("JigyoKazei15B", Format(NDec(!JigyoKazei15B, False), "##,###,###,###,###")) '15B

                    ' Entries 16 and 17 test only their A amount before choosing the C pattern,
                    ' the same way as entry 10.
                    Report.Text("JigyoKazei16A", Format(NDec(!JigyoKazei16A, False), "##,###,###,###,###")) '16A
                    If NDec(!JigyoKazei16A, False) = 0 Then
                        Report.Text("JigyoKazei16C", Format(NDec(!JigyoKazei16C, False), "##,###,###,###,###")) '16C
                    Else
                        Report.Text("JigyoKazei16C", Format(NDec(!JigyoKazei16C, False), "##,###,###,###,##0")) '16C
                    End If
                    Report.Text("JigyoKazei17A", Format(NDec(!JigyoKazei17A, False), "##,###,###,###,###")) '17A
                    If NDec(!JigyoKazei17A, False) = 0 Then
                        Report.Text("JigyoKazei17C", Format(NDec(!JigyoKazei17C, False), "##,###,###,###,###")) '17C
                    Else
                        Report.Text("JigyoKazei17C", Format(NDec(!JigyoKazei17C, False), "##,###,###,###,##0")) '17C
                    End If
                    ' Entry 18 writes A and B with no C field, so both amounts simply print blank
                    ' when zero.
                    Report.Text("JigyoKazei18A", Format(NDec(!JigyoKazei18A, False), "##,###,###,###,###")) '18A
                    Report.Text("JigyoKazei18B", Format(NDec(!JigyoKazei18B, False), "##,###,###,###,###")) '18B
                    Report.Text("JigyoKazei19A", Format(NDec(!JigyoKazei19A, False), "##,###,###,###,###")) '19A
                    Report.Text("JigyoKazei19B", Format(NDec(!JigyoKazei19B, False), "##,###,###,###,###")) '19B
                    If NDec(!JigyoKazei19A, False) = 0 And NDec(!JigyoKazei19B, False) = 0 Then
                        Report.Text("JigyoKazei19C", Format(NDec(!JigyoKazei19C, False), "##,###,###,###,###")) '19C
                    Else
                        Report.Text("JigyoKazei19C", Format(NDec(!JigyoKazei19C, False), "##,###,###,###,##0")) '19C
                    End If
                    Report.Text("JigyoKazei20A", Format(NDec(!JigyoKazei20A, False), "##,###,###,###,###")) '20A
                    Report.Text("JigyoKazei20B", Format(NDec(!JigyoKazei20B, False), "##,###,###,###,###")) '20B
                    If NDec(!JigyoKazei20A, False) = 0 And NDec(!JigyoKazei20B, False) = 0 Then
                        Report.Text("JigyoKazei20C", Format(NDec(!JigyoKazei20C, False), "##,###,###,###,###")) '20C
                    Else
                        Report.Text("JigyoKazei20C", Format(NDec(!JigyoKazei20C, False), "##,###,###,###,##0")) '20C
                    End If
                    Report.Text("JigyoKazei21A", Format(NDec(!JigyoKazei21A, False), "##,###,###,###,###")) '21A
                    Report.Text("JigyoKazei21B", Format(NDec(!JigyoKazei21B, False), "##,###,###,###,###")) '21B
                    If NDec(!JigyoKazei21A, False) = 0 And NDec(!JigyoKazei21B, False) = 0 Then
                        Report.Text("JigyoKazei21C", Format(NDec(!JigyoKazei21C, False), "##,###,###,###,###")) '21C
                    Else
                        Report.Text("JigyoKazei21C", Format(NDec(!JigyoKazei21C, False), "##,###,###,###,##0")) '21C
                    End If
                    ' Entry 22 has A and B only, like entries 15 and 18.
                    Report.Text("JigyoKazei22A", Format(NDec(!JigyoKazei22A, False), "##,###,###,###,###")) '22A
                    Report.Text("JigyoKazei22B", Format(NDec(!JigyoKazei22B, False), "##,###,###,###,###")) '22B

                    Report.Text("JigyoKazei23A", Format(NDec(!JigyoKazei23A, False), "##,###,###,###,###")) '23A
                    Report.Text("JigyoKazei23B", Format(NDec(!JigyoKazei23B, False), "##,###,###,###,###")) '23B
                    If NDec(!JigyoKazei23A, False) = 0 And NDec(!JigyoKazei23B, False) = 0 Then
                        Report.Text("JigyoKazei23C", Format(NDec(!JigyoKazei23C, False), "##,###,###,###,###")) '23C
                    Else
                        Report.Text("JigyoKazei23C", Format(NDec(!JigyoKazei23C, False), "##,###,###,###,##0")) '23C
                    End If
                    ' Entry 24 also stops at B, with no C field to format.
                    Report.Text("JigyoKazei24A", Format(NDec(!JigyoKazei24A, False), "##,###,###,###,###")) '24A
                    Report.Text("JigyoKazei24B", Format(NDec(!JigyoKazei24B, False), "##,###,###,###,###")) '24B

                    ' Entries 25 to 30 each start with a text label passed through NStr without
                    ' any number format; their amounts keep the A/B zero rule for C.
                    Report.Text("JigyoKazeiName25", NStr(!JigyoKazeiName25, False)) '25
                    Report.Text("JigyoKazei25A", Format(NDec(!JigyoKazei25A, False), "##,###,###,###,###")) '25A
                    Report.Text("JigyoKazei25B", Format(NDec(!JigyoKazei25B, False), "##,###,###,###,###")) '25B
                    If NDec(!JigyoKazei25A, False) = 0 And NDec(!JigyoKazei25B, False) = 0 Then
                        Report.Text("JigyoKazei25C", Format(NDec(!JigyoKazei25C, False), "##,###,###,###,###")) '25C
                    Else
                        Report.Text("JigyoKazei25C", Format(NDec(!JigyoKazei25C, False), "##,###,###,###,##0")) '25C
                    End If
                    Report.Text("JigyoKazeiName26", NStr(!JigyoKazeiName26, False)) '26
                    Report.Text("JigyoKazei26A", Format(NDec(!JigyoKazei26A, False), "##,###,###,###,###")) '26A
                    Report.Text("JigyoKazei26B", Format(NDec(!JigyoKazei26B, False), "##,###,###,###,###")) '26B
                    If NDec(!JigyoKazei26A, False) = 0 And NDec(!JigyoKazei26B, False) = 0 Then
                        Report.Text("JigyoKazei26C", Format(NDec(!JigyoKazei26C, False), "##,###,###,###,###")) '26C
                    Else
                        Report.Text("JigyoKazei26C", Format(NDec(!JigyoKazei26C, False), "##,###,###,###,##0")) '26C
                    End If
                    Report.Text("JigyoKazeiName27", NStr(!JigyoKazeiName27, False)) '27
                    Report.Text("JigyoKazei27A", Format(NDec(!JigyoKazei27A, False), "##,###,###,###,###")) '27A
                    Report.Text("JigyoKazei27B", Format(NDec(!JigyoKazei27B, False), "##,###,###,###,###")) '27B
                    If NDec(!JigyoKazei27A, False) = 0 And NDec(!JigyoKazei27B, False) = 0 Then
                        Report.Text("JigyoKazei27C", Format(NDec(!JigyoKazei27C, False), "##,###,###,###,###")) '27C
                    Else
                        Report.Text("JigyoKazei27C", Format(NDec(!JigyoKazei27C, False), "##,###,###,###,##0")) '27C
                    End If
                    Report.Text("JigyoKazeiName28", NStr(!JigyoKazeiName28, False)) '28
                    Report.Text("JigyoKazei28A", Format(NDec(!JigyoKazei28A, False), "##,###,###,###,###")) '28A
                    Report.Text("JigyoKazei28B", Format(NDec(!JigyoKazei28B, False), "##,###,###,###,###")) '28B
                    If NDec(!JigyoKazei28A, False) = 0 And NDec(!JigyoKazei28B, False) = 0 Then
                        Report.Text("JigyoKazei28C", Format(NDec(!JigyoKazei28C, False), "##,###,###,###,###")) '28C
                    Else
                        Report.Text("JigyoKazei28C", Format(NDec(!JigyoKazei28C, False), "##,###,###,###,##0")) '28C
                    End If
                    Report.Text("JigyoKazeiName29", NStr(!JigyoKazeiName29, False)) '29
                    Report.Text("JigyoKazei29A", Format(NDec(!JigyoKazei29A, False), "##,###,###,###,###")) '29A
                    Report.Text("JigyoKazei29B", Format(NDec(!JigyoKazei29B, False), "##,###,###,###,###")) '29B
                    If NDec(!JigyoKazei29A, False) = 0 And NDec(!JigyoKazei29B, False) = 0 Then
                        Report.Text("JigyoKazei29C", Format(NDec(!JigyoKazei29C, False), "##,###,###,###,###")) '29C
                    Else
                        Report.Text("JigyoKazei29C", Format(NDec(!JigyoKazei29C, False), "##,###,###,###,##0")) '29C
                    End If
                    Report.Text("JigyoKazeiName30", NStr(!JigyoKazeiName30, False)) '30
                    Report.Text("JigyoKazei30A", Format(NDec(!JigyoKazei30A, False), "##,###,###,###,###")) '30A
                    Report.Text("JigyoKazei30B", Format(NDec(!JigyoKazei30B, False), "##,###,###,###,###")) '30B
                    If NDec(!JigyoKazei30A, False) = 0 And NDec(!JigyoKazei30B, False) = 0 Then
                        Report.Text("JigyoKazei30C", Format(NDec(!JigyoKazei30C, False), "##,###,###,###,###")) '30C
                    Else
                        Report.Text("JigyoKazei30C", Format(NDec(!JigyoKazei30C, False), "##,###,###,###,##0")) '30C
                    End If

                    ' Entries 31 and 32 have no label and return to the plain A, B and C layout
                    ' with the two-amount check.
                    Report.Text("JigyoKazei31A", Format(NDec(!JigyoKazei31A, False), "##,###,###,###,###")) '31A
                    Report.Text("JigyoKazei31B", Format(NDec(!JigyoKazei31B, False), "##,###,###,###,###")) '31B
                    If NDec(!JigyoKazei31A, False) = 0 And NDec(!JigyoKazei31B, False) = 0 Then
                        Report.Text("JigyoKazei31C", Format(NDec(!JigyoKazei31C, False), "##,###,###,###,###")) '31C
                    Else
                        Report.Text("JigyoKazei31C", Format(NDec(!JigyoKazei31C, False), "##,###,###,###,##0")) '31C
                    End If
                    Report.Text("JigyoKazei32A", Format(NDec(!JigyoKazei32A, False), "##,###,###,###,###")) '32A
                    Report.Text("JigyoKazei32B", Format(NDec(!JigyoKazei32B, False), "##,###,###,###,###")) '32B
                    If NDec(!JigyoKazei32A, False) = 0 And NDec(!JigyoKazei32B, False) = 0 Then
                        Report.Text("JigyoKazei32C", Format(NDec(!JigyoKazei32C, False), "##,###,###,###,###")) '32C
                    Else
                        Report.Text("JigyoKazei32C", Format(NDec(!JigyoKazei32C, False), "##,###,###,###,##0")) '32C
                    End If

                    ' Entry 33 is the last field written and has only an A amount.
                    Report.Text("JigyoKazei33A", Format(NDec(!JigyoKazei33A, False), "##,###,###,###,###")) '33A
                End With
            End If

        Catch ex As Exception
            ' A bare Throw keeps the original exception and its stack trace instead of starting a
            ' new trace at this point.
            Throw

        Finally
            'Sysに対してエラー情報を伝達するメソッドは
            'コールしないでください。
            Report.FormClose()
        End Try

    End Sub

End Class
