Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 住宅以外所得について
''' </summary>
''' <remarks></remarks>
Public Class ShzV272KazeiKeisanJigyoOutputEdit
    Inherits EditBase
    ''' <summary>
    ''' 帳票出力編集
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        ' Layer selection, PositionSetting and SetObjectData all run between FormOpen and
        ' FormClose on the same report, in that order. So the layers are chosen before any
        ' position is adjusted or any text is written, and moving a step outside the Try would
        ' take it out of the open and close pair.
        Try
            ' The form is opened inside Try so that FormClose in Finally runs even when layer
            ' setting or text editing throws.
            report.FormOpen("CorShzV272KazeiKeisanJigyo", False)

            'レイヤーの設定
            Dim layerName As String = String.Empty

            ' This is the same report-kind-to-layer mapping as
            ' ShzV272KazeiKeisanFudosanOutputEdit: A and B for every listed kind, plus E or F. Any
            ' other kind passes String.Empty to LayerSet.
            Select Case info.ReportSyurui
                ' Each Case assigns a whole list rather than adding to an earlier one, so the
                ' cases do not depend on each other. A new report kind needs one Case carrying its
                ' full comma-separated list.
                Case ReportSyurui.残高証明書交付申請書
                    layerName = "A,B"
                Case ReportSyurui.残高限度額変更
                    ' For 残高限度額変更 the string becomes "A,B,E", which LayerSet receives unchanged as
                    ' a single comma-separated argument.
                    layerName = "A,B,E"
                Case ReportSyurui.残高種類追加
                    layerName = "A,B,F"
            End Select

            ' LayerSet is called exactly once per OutputEdit, after the Select, so the value last
            ' assigned to layerName is the only one it sees.
            report.LayerSet(layerName)

            '印字位置調整
            Me.PositionSetting(report, info)

            '文字の設定
            Me.SetObjectData(report, info)

        Finally
            ' With no Catch block, an exception from FormOpen, LayerSet, PositionSetting or
            ' SetObjectData still reaches the caller, after FormClose has run.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 文字の設定を行う
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Private Sub SetObjectData(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        ' ds serves only as the merge source. The name and the tax period below are read from
        ' info.Data directly, not from the typed copy.
        Dim ds As DataSet = info.Data

        ' The typed DataSet gives the row its JigyoKazei properties, which are compared with 0
        ' below. DataSet.Merge matches tables by name, so T_ShzV272JigyoKazei is filled only if
        ' info.Data carries a table with that name.
        Dim dsJigyoKazei As New ShzV272JigyoKazeiData
        ' The whole DataSet is merged, unlike the real-estate form which takes one table, so every
        ' table in info.Data is brought into dsJigyoKazei.
        dsJigyoKazei.Merge(ds)

        ' Only the first row is printed, and an empty T_ShzV272JigyoKazei makes this index throw.
        Dim kazeitorihiki As ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow = dsJigyoKazei.T_ShzV272JigyoKazei.Item(0)
        ' Disposing the DataSet does not clear its tables, so the row fetched above is still read
        ' below.
        dsJigyoKazei.Dispose()

        ' The printed name is taken from info.Data through ShzReportCommon, independently of the
        ' row read above.
        report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

        ' GetOutputKazeiKikan also receives UserContext. Its single JapaneseEra result feeds two
        ' fields: Era gets the era part and Nenbun gets YearString.
        Dim fromTo As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
        report.Text("Era", fromTo.Era)
        ' Nenbun receives fromTo.YearString as it stands, with no mask applied here, unlike the
        ' amounts.
        report.Text("Nenbun", fromTo.YearString)

        'Ｃ列の計算
        report.Text("JigyoKazei1A", Strings.RSetFormat(kazeitorihiki.JigyoKazei1A, "##,###,###,###,###", 19))
        ' Nothing is computed in this method despite the section headings. Every value, C
        ' included, is printed as stored in the row. RSetFormat is called here with three
        ' arguments, whereas the real-estate form passes False as a fourth.
        report.Text("JigyoKazei1B", Strings.RSetFormat(kazeitorihiki.JigyoKazei1B, "##,###,###,###,###", 19))
        ' This is the same zero rule as SetReportMoneyTextAToC in the real-estate form. The all-#
        ' mask leaves C blank when A and B are both zero, and the mask ending in 0 prints C as 0
        ' when either holds a value. For example, A=0, B=1200, C=0 prints C as 0, while A=0, B=0,
        ' C=0 leaves C blank. The rows below repeat this pattern, so both branches of each If must
        ' keep their own mask for the rule to hold.
        If kazeitorihiki.JigyoKazei1A = 0 AndAlso kazeitorihiki.JigyoKazei1B = 0 Then
            report.Text("JigyoKazei1C", Strings.RSetFormat(kazeitorihiki.JigyoKazei1C, "##,###,###,###,###", 19))
        Else
            ' The mask ending in 0 differs from the all-# mask only in its last character, and
            ' that difference is what lets a zero C print as 0 instead of blank.
            report.Text("JigyoKazei1C", Strings.RSetFormat(kazeitorihiki.JigyoKazei1C, "##,###,###,###,##0", 19))
        End If

        'Ｃ1列の計算
        report.Text("JigyoKazei2A", Strings.RSetFormat(kazeitorihiki.JigyoKazei2A, "##,###,###,###,###", 19))


        'Ｅ列の計算
        report.Text("JigyoKazei3A", Strings.RSetFormat(kazeitorihiki.JigyoKazei3A, "##,###,###,###,###", 19))
        ' Row 3 uses the same naming as every field in this method: the report field name equals
        ' the row property name. A new row must keep both spellings in step.
        report.Text("JigyoKazei3B", Strings.RSetFormat(kazeitorihiki.JigyoKazei3B, "##,###,###,###,###", 19))

        ' The test reads A and B from the row, not from the printed text. A nonzero A therefore
        ' switches C to the mask ending in 0, even though A itself went through the all-# mask.
        If kazeitorihiki.JigyoKazei3A = 0 AndAlso kazeitorihiki.JigyoKazei3B = 0 Then
            report.Text("JigyoKazei3C", Strings.RSetFormat(kazeitorihiki.JigyoKazei3C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei3C", Strings.RSetFormat(kazeitorihiki.JigyoKazei3C, "##,###,###,###,##0", 19))
        End If

        'Ｅ1列の計算
        report.Text("JigyoKazei4A", Strings.RSetFormat(kazeitorihiki.JigyoKazei4A, "##,###,###,###,###", 19))

        'Ｅ2列の計算
        report.Text("JigyoKazei5A", Strings.RSetFormat(kazeitorihiki.JigyoKazei5A, "##,###,###,###,###", 19))

        'Ｅ3列の計算
        report.Text("JigyoKazei6A", Strings.RSetFormat(kazeitorihiki.JigyoKazei6A, "##,###,###,###,###", 19))

        'Ｅ4列の計算
        report.Text("JigyoKazei7A", Strings.RSetFormat(kazeitorihiki.JigyoKazei7A, "##,###,###,###,###", 19))

        'Ｅ5列の計算
        report.Text("JigyoKazei8A", Strings.RSetFormat(kazeitorihiki.JigyoKazei8A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei8B", Strings.RSetFormat(kazeitorihiki.JigyoKazei8B, "##,###,###,###,###", 19))

        ' Which mask C gets depends only on A and B, and C's own value never enters the test. A=0,
        ' B=0 selects the all-# mask for C whatever C holds.
        If kazeitorihiki.JigyoKazei8A = 0 AndAlso kazeitorihiki.JigyoKazei8B = 0 Then
            report.Text("JigyoKazei8C", Strings.RSetFormat(kazeitorihiki.JigyoKazei8C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei8C", Strings.RSetFormat(kazeitorihiki.JigyoKazei8C, "##,###,###,###,##0", 19))
        End If

        'Ｅ6列の計算
        report.Text("JigyoKazei9A", Strings.RSetFormat(kazeitorihiki.JigyoKazei9A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei9B", Strings.RSetFormat(kazeitorihiki.JigyoKazei9B, "##,###,###,###,###", 19))
        ' Row 9 keeps the row 1 rule. For example, A=0, B=800, C=0 takes the Else branch and
        ' prints C as 0.
        If kazeitorihiki.JigyoKazei9A = 0 AndAlso kazeitorihiki.JigyoKazei9B = 0 Then
            report.Text("JigyoKazei9C", Strings.RSetFormat(kazeitorihiki.JigyoKazei9C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei9C", Strings.RSetFormat(kazeitorihiki.JigyoKazei9C, "##,###,###,###,##0", 19))
        End If


        '7列の計算
        report.Text("JigyoKazei10A", Strings.RSetFormat(kazeitorihiki.JigyoKazei10A, "##,###,###,###,###", 19))
        ' Rows 10, 16 and 17 have no B column, so only A decides whether C may show 0.
        If kazeitorihiki.JigyoKazei10A = 0 Then
            report.Text("JigyoKazei10C", Strings.RSetFormat(kazeitorihiki.JigyoKazei10C, "##,###,###,###,###", 19))
        Else
            ' For example, A=2500 with C=0 prints C as 0 here, while A=0 with C=0 takes the branch
            ' above and leaves C blank.
            report.Text("JigyoKazei10C", Strings.RSetFormat(kazeitorihiki.JigyoKazei10C, "##,###,###,###,##0", 19))
        End If

        '7-2列の計算
        report.Text("JigyoKazei11A", Strings.RSetFormat(kazeitorihiki.JigyoKazei11A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei11B", Strings.RSetFormat(kazeitorihiki.JigyoKazei11B, "##,###,###,###,###", 19))
        ' Rows 11 to 14 each test their own A and B, and none of them looks at row 10. A zero in
        ' row 10 therefore does not blank their C values.
        If kazeitorihiki.JigyoKazei11A = 0 AndAlso kazeitorihiki.JigyoKazei11B = 0 Then
            report.Text("JigyoKazei11C", Strings.RSetFormat(kazeitorihiki.JigyoKazei11C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei11C", Strings.RSetFormat(kazeitorihiki.JigyoKazei11C, "##,###,###,###,##0", 19))
        End If

        '7-3列の計算
        report.Text("JigyoKazei12A", Strings.RSetFormat(kazeitorihiki.JigyoKazei12A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei12B", Strings.RSetFormat(kazeitorihiki.JigyoKazei12B, "##,###,###,###,###", 19))
        ' Row 12 repeats the two-column test. A=0, B=0 keeps the all-# mask for C even when row 11
        ' printed a 0 in its C.
        If kazeitorihiki.JigyoKazei12A = 0 AndAlso kazeitorihiki.JigyoKazei12B = 0 Then
            report.Text("JigyoKazei12C", Strings.RSetFormat(kazeitorihiki.JigyoKazei12C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei12C", Strings.RSetFormat(kazeitorihiki.JigyoKazei12C, "##,###,###,###,##0", 19))
        End If

        '7-4列の計算
        report.Text("JigyoKazei13A", Strings.RSetFormat(kazeitorihiki.JigyoKazei13A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei13B", Strings.RSetFormat(kazeitorihiki.JigyoKazei13B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei13A = 0 AndAlso kazeitorihiki.JigyoKazei13B = 0 Then
            report.Text("JigyoKazei13C", Strings.RSetFormat(kazeitorihiki.JigyoKazei13C, "##,###,###,###,###", 19))
        Else
            ' The If only chooses C's mask and writes C in both branches, so each row with a C
            ' column writes exactly one C after its A and B.
            report.Text("JigyoKazei13C", Strings.RSetFormat(kazeitorihiki.JigyoKazei13C, "##,###,###,###,##0", 19))
        End If

        '7-5列の計算
        report.Text("JigyoKazei14A", Strings.RSetFormat(kazeitorihiki.JigyoKazei14A, "##,###,###,###,###", 19))
        ' Row 14 is the last row with a C column before row 15, which prints A and B only.
        report.Text("JigyoKazei14B", Strings.RSetFormat(kazeitorihiki.JigyoKazei14B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei14A = 0 AndAlso kazeitorihiki.JigyoKazei14B = 0 Then
            report.Text("JigyoKazei14C", Strings.RSetFormat(kazeitorihiki.JigyoKazei14C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei14C", Strings.RSetFormat(kazeitorihiki.JigyoKazei14C, "##,###,###,###,##0", 19))
        End If

        '7-6列の計算
        report.Text("JigyoKazei15A", Strings.RSetFormat(kazeitorihiki.JigyoKazei15A, "##,###,###,###,###", 19))
        ' Rows 15, 18, 22 and 24 print A and B with no C, and rows 2, 4 to 7 and 33 print A only.
        ' All of these stay blank on zero.
        report.Text("JigyoKazei15B", Strings.RSetFormat(kazeitorihiki.JigyoKazei15B, "##,###,###,###,###", 19))

        '8列の計算
        report.Text("JigyoKazei16A", Strings.RSetFormat(kazeitorihiki.JigyoKazei16A, "##,###,###,###,###", 19))
        ' Row 16, like row 10, has only A to test, so a nonzero A is enough to print C as 0.
        If kazeitorihiki.JigyoKazei16A = 0 Then
            report.Text("JigyoKazei16C", Strings.RSetFormat(kazeitorihiki.JigyoKazei16C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei16C", Strings.RSetFormat(kazeitorihiki.JigyoKazei16C, "##,###,###,###,##0", 19))
        End If

        '9列の計算
        report.Text("JigyoKazei17A", Strings.RSetFormat(kazeitorihiki.JigyoKazei17A, "##,###,###,###,###", 19))
        ' Row 17 uses the same single-column test as row 16.
        If kazeitorihiki.JigyoKazei17A = 0 Then
            report.Text("JigyoKazei17C", Strings.RSetFormat(kazeitorihiki.JigyoKazei17C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei17C", Strings.RSetFormat(kazeitorihiki.JigyoKazei17C, "##,###,###,###,##0", 19))
        End If

        '10列の計算
        report.Text("JigyoKazei18A", Strings.RSetFormat(kazeitorihiki.JigyoKazei18A, "##,###,###,###,###", 19))
        ' Row 18's A and B are written with no C, so no later field depends on their values.
        report.Text("JigyoKazei18B", Strings.RSetFormat(kazeitorihiki.JigyoKazei18B, "##,###,###,###,###", 19))

        '11列の計算
        report.Text("JigyoKazei19A", Strings.RSetFormat(kazeitorihiki.JigyoKazei19A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei19B", Strings.RSetFormat(kazeitorihiki.JigyoKazei19B, "##,###,###,###,###", 19))
        ' Rows 19 to 21 return to the two-column test. For example, A=0, B=0, C=0 leaves all three
        ' fields blank, since A and B also use the all-# mask.
        If kazeitorihiki.JigyoKazei19A = 0 AndAlso kazeitorihiki.JigyoKazei19B = 0 Then
            report.Text("JigyoKazei19C", Strings.RSetFormat(kazeitorihiki.JigyoKazei19C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei19C", Strings.RSetFormat(kazeitorihiki.JigyoKazei19C, "##,###,###,###,##0", 19))
        End If

        '12列の計算
        report.Text("JigyoKazei20A", Strings.RSetFormat(kazeitorihiki.JigyoKazei20A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei20B", Strings.RSetFormat(kazeitorihiki.JigyoKazei20B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei20A = 0 AndAlso kazeitorihiki.JigyoKazei20B = 0 Then
            report.Text("JigyoKazei20C", Strings.RSetFormat(kazeitorihiki.JigyoKazei20C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei20C", Strings.RSetFormat(kazeitorihiki.JigyoKazei20C, "##,###,###,###,##0", 19))
        End If

        '13列の計算
        report.Text("JigyoKazei21A", Strings.RSetFormat(kazeitorihiki.JigyoKazei21A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei21B", Strings.RSetFormat(kazeitorihiki.JigyoKazei21B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei21A = 0 AndAlso kazeitorihiki.JigyoKazei21B = 0 Then
            report.Text("JigyoKazei21C", Strings.RSetFormat(kazeitorihiki.JigyoKazei21C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei21C", Strings.RSetFormat(kazeitorihiki.JigyoKazei21C, "##,###,###,###,##0", 19))
        End If

        '13-2列の計算
        report.Text("JigyoKazei22A", Strings.RSetFormat(kazeitorihiki.JigyoKazei22A, "##,###,###,###,###", 19))
        ' Row 22, like rows 18 and 24, prints A and B without C, so no If follows.
        report.Text("JigyoKazei22B", Strings.RSetFormat(kazeitorihiki.JigyoKazei22B, "##,###,###,###,###", 19))

        '13-3列の計算
        report.Text("JigyoKazei23A", Strings.RSetFormat(kazeitorihiki.JigyoKazei23A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei23B", Strings.RSetFormat(kazeitorihiki.JigyoKazei23B, "##,###,###,###,###", 19))
        ' Row 23 sits between the C-less rows 22 and 24 and still has its own A and B test for C.
        If kazeitorihiki.JigyoKazei23A = 0 AndAlso kazeitorihiki.JigyoKazei23B = 0 Then
            report.Text("JigyoKazei23C", Strings.RSetFormat(kazeitorihiki.JigyoKazei23C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei23C", Strings.RSetFormat(kazeitorihiki.JigyoKazei23C, "##,###,###,###,##0", 19))
        End If

        '13-4列の計算
        report.Text("JigyoKazei24A", Strings.RSetFormat(kazeitorihiki.JigyoKazei24A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei24B", Strings.RSetFormat(kazeitorihiki.JigyoKazei24B, "##,###,###,###,###", 19))

        '13-5列の計算
        report.Text("JigyoKazeiName25", Strings.RemoveSpace(kazeitorihiki.JigyoKazeiName25))
        ' Rows 25 to 30 also print a free-text item name, passed through Strings.RemoveSpace,
        ' before their amounts.
        report.Text("JigyoKazei25A", Strings.RSetFormat(kazeitorihiki.JigyoKazei25A, "##,###,###,###,###", 19))
        ' The name is written first, but row 25's amounts and its zero test do not look at it. An
        ' empty name with A=100 still prints C through the mask ending in 0.
        report.Text("JigyoKazei25B", Strings.RSetFormat(kazeitorihiki.JigyoKazei25B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei25A = 0 AndAlso kazeitorihiki.JigyoKazei25B = 0 Then
            report.Text("JigyoKazei25C", Strings.RSetFormat(kazeitorihiki.JigyoKazei25C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei25C", Strings.RSetFormat(kazeitorihiki.JigyoKazei25C, "##,###,###,###,##0", 19))
        End If

        '13-5-2列の計算
        report.Text("JigyoKazeiName26", Strings.RemoveSpace(kazeitorihiki.JigyoKazeiName26))
        ' Row 26 repeats row 25's layout with its own name field JigyoKazeiName26. Each name is
        ' read from the same row as its amounts.
        report.Text("JigyoKazei26A", Strings.RSetFormat(kazeitorihiki.JigyoKazei26A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei26B", Strings.RSetFormat(kazeitorihiki.JigyoKazei26B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei26A = 0 AndAlso kazeitorihiki.JigyoKazei26B = 0 Then
            report.Text("JigyoKazei26C", Strings.RSetFormat(kazeitorihiki.JigyoKazei26C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei26C", Strings.RSetFormat(kazeitorihiki.JigyoKazei26C, "##,###,###,###,##0", 19))
        End If


        '13-5-3列の計算
        report.Text("JigyoKazeiName27", Strings.RemoveSpace(kazeitorihiki.JigyoKazeiName27))
        report.Text("JigyoKazei27A", Strings.RSetFormat(kazeitorihiki.JigyoKazei27A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei27B", Strings.RSetFormat(kazeitorihiki.JigyoKazei27B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei27A = 0 AndAlso kazeitorihiki.JigyoKazei27B = 0 Then
            report.Text("JigyoKazei27C", Strings.RSetFormat(kazeitorihiki.JigyoKazei27C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei27C", Strings.RSetFormat(kazeitorihiki.JigyoKazei27C, "##,###,###,###,##0", 19))
        End If

        '13-5-4列の計算
        report.Text("JigyoKazeiName28", Strings.RemoveSpace(kazeitorihiki.JigyoKazeiName28))
        report.Text("JigyoKazei28A", Strings.RSetFormat(kazeitorihiki.JigyoKazei28A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei28B", Strings.RSetFormat(kazeitorihiki.JigyoKazei28B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei28A = 0 AndAlso kazeitorihiki.JigyoKazei28B = 0 Then
            report.Text("JigyoKazei28C", Strings.RSetFormat(kazeitorihiki.JigyoKazei28C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei28C", Strings.RSetFormat(kazeitorihiki.JigyoKazei28C, "##,###,###,###,##0", 19))
        End If

        '13-5-5列の計算
        report.Text("JigyoKazeiName29", Strings.RemoveSpace(kazeitorihiki.JigyoKazeiName29))
        report.Text("JigyoKazei29A", Strings.RSetFormat(kazeitorihiki.JigyoKazei29A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei29B", Strings.RSetFormat(kazeitorihiki.JigyoKazei29B, "##,###,###,###,###", 19))
        ' Rows 25 to 30 each pair one name with one set of A, B and C. Another item of this kind
        ' would need a new Name field and three amount fields with the same If.
        If kazeitorihiki.JigyoKazei29A = 0 AndAlso kazeitorihiki.JigyoKazei29B = 0 Then
            report.Text("JigyoKazei29C", Strings.RSetFormat(kazeitorihiki.JigyoKazei29C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei29C", Strings.RSetFormat(kazeitorihiki.JigyoKazei29C, "##,###,###,###,##0", 19))
        End If

        ' Row 30 follows the same name, A, B and C pattern as rows 25 to 29.
        report.Text("JigyoKazeiName30", Strings.RemoveSpace(kazeitorihiki.JigyoKazeiName30))
        report.Text("JigyoKazei30A", Strings.RSetFormat(kazeitorihiki.JigyoKazei30A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei30B", Strings.RSetFormat(kazeitorihiki.JigyoKazei30B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei30A = 0 AndAlso kazeitorihiki.JigyoKazei30B = 0 Then
            report.Text("JigyoKazei30C", Strings.RSetFormat(kazeitorihiki.JigyoKazei30C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei30C", Strings.RSetFormat(kazeitorihiki.JigyoKazei30C, "##,###,###,###,##0", 19))
        End If

        '14列の計算
        report.Text("JigyoKazei31A", Strings.RSetFormat(kazeitorihiki.JigyoKazei31A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei31B", Strings.RSetFormat(kazeitorihiki.JigyoKazei31B, "##,###,###,###,###", 19))
        ' Rows 31 and 32 close the two-column rows with the same test as row 1.
        If kazeitorihiki.JigyoKazei31A = 0 AndAlso kazeitorihiki.JigyoKazei31B = 0 Then
            report.Text("JigyoKazei31C", Strings.RSetFormat(kazeitorihiki.JigyoKazei31C, "##,###,###,###,###", 19))
        Else
            report.Text("JigyoKazei31C", Strings.RSetFormat(kazeitorihiki.JigyoKazei31C, "##,###,###,###,##0", 19))
        End If

        '15列の計算
        report.Text("JigyoKazei32A", Strings.RSetFormat(kazeitorihiki.JigyoKazei32A, "##,###,###,###,###", 19))
        report.Text("JigyoKazei32B", Strings.RSetFormat(kazeitorihiki.JigyoKazei32B, "##,###,###,###,###", 19))
        If kazeitorihiki.JigyoKazei32A = 0 AndAlso kazeitorihiki.JigyoKazei32B = 0 Then
            report.Text("JigyoKazei32C", Strings.RSetFormat(kazeitorihiki.JigyoKazei32C, "##,###,###,###,###", 19))
        Else
            ' After row 32, only row 33's A is written. The method then returns, with dsJigyoKazei
            ' already disposed and no further report calls.
            report.Text("JigyoKazei32C", Strings.RSetFormat(kazeitorihiki.JigyoKazei32C, "##,###,###,###,##0", 19))
        End If

        '16列の計算
        report.Text("JigyoKazei33A", Strings.RSetFormat(kazeitorihiki.JigyoKazei33A, "##,###,###,###,###", 19))

    End Sub


End Class
