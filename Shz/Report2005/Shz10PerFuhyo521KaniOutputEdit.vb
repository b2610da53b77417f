' Fills the first page of the simplified-taxation appendix 5-(2) form. OutputEdit opens a layout
' chosen by the filing-format code, sets layers by output kind, positions objects and then hands
' off to SetObjectData; the Finally block calls FormClose on every path. SetObjectData reads row 0
' of the client table and row 0 of the appendix table from info.Data, then writes the period, the
' representative, the money cells for items 1–19 and six circle marks. Every money cell goes
' through a SetReportMoneyText overload, which builds object and column names by putting an item
' number into a "{0}" pattern and reads values through GetNullReplaceValue. On non-e-Tax output,
' items 14–19 use a separate parenthesised layout for negative amounts.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 消費税及び地方消費税の確定申告書【簡易課税用】付表５－（２）
''' </summary>
Public Class Shz10PerFuhyo521KaniOutputEdit
    Inherits Framework.Report.Engine.EditBase

    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        Try
            ' 様式変更による帳票名変更

            Dim baseData As New ShzBaseData

            ' Only row 0 of T_ShzBase is read below, so an empty table makes the index fail.
            baseData.Merge(info.Data.Tables("T_ShzBase"))

            ' Code "4" opens the CorShz10PerFuhyo521 layout. Any code that NullReplace.NInt turns
            ' into 5 or more opens CorShzVR030Fuhyo521; the comparison is numeric, so "10" also
            ' qualifies. Any other code opens no form, yet the rest of the method still runs and
            ' FormClose is still called.
            If baseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                report.FormOpen("CorShz10PerFuhyo521", False)
            ElseIf NullReplace.NInt("5") <= NullReplace.NInt(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                report.FormOpen("CorShzVR030Fuhyo521", False)
            End If

            ' 納付情報レイアウト設定
            Select Case info.ReportSyurui
                ' An output kind not listed here leaves the layers as they are.
                Case Framework.Report.Engine.ReportSyurui.Prievew, Framework.Report.Engine.ReportSyurui.Haten
                    report.LayerSet("A,B")
                Case Framework.Report.Engine.ReportSyurui.Syounin
                    report.LayerSet("A,B,E")
                Case Framework.Report.Engine.ReportSyurui.Kanryou
                    report.LayerSet("A,B,F")
            End Select

            MyBase.PositionSetting(report, info)

            ' Data is written only after PositionSetting has run on the opened form.
            SetObjectData(report, info)

        Finally
            ' Runs whether FormOpen was skipped or an exception was thrown, so FormClose is
            ' reached on every path.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes every data object on the page. Both the client lookup and the appendix lookup index
    ''' row 0, so each fails on an empty table. Items 1–12 and items 13–19 are filled in two loops,
    ''' and then the circle marks are derived from the client's business flags and from item 5.
    ''' </summary>
    Private Sub SetObjectData(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' 顧問先データ取得
        Dim komonsakiInfoData As New ShzKomonsakiInfoData
        komonsakiInfoData.Merge(info.Data.Tables(komonsakiInfoData.M_CmmKomonsakiInfo.TableName))
        Dim komonsakiInfoDataM_CmmKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoData.M_CmmKomonsakiInfo(0)

        ' 単票データ取得
        Dim fhyo5_2KaniData As New Shz10PerFhyo5_2KaniData
        fhyo5_2KaniData.Merge(info.Data.Tables(fhyo5_2KaniData.T_Shz10PerFhyo5_2Kani.TableName))
        Dim shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow = fhyo5_2KaniData.T_Shz10PerFhyo5_2Kani(0)

        ' 様式共通データの取得
        Dim dr As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

        ' ========= 呼び出し元情報を使用しているもの ============
        ' 課税期間
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", dr("FromKazeiKikan"))
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", dr("ToKazeiKikan"))

        ' 代表者
        ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

        ' 項番１～１２
        For i_row As Integer = 1 To 12

            ' 課税資産の譲渡等の対価の額
            SetReportMoneyText(report, "Fhyo5_2Kingaku{0}A", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}A", i_row)
            ' With five arguments these calls bind to the plain overload. A, B and C for items
            ' 1–12 are therefore printed with negatives kept and without the zero rule.
            SetReportMoneyText(report, "Fhyo5_2Kingaku{0}B", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}B", i_row)
            SetReportMoneyText(report, "Fhyo5_2Kingaku{0}C", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}C", i_row)

            ' For items 6–12 the X amount may print negative (isMinusOutput True). It shows 0
            ' instead of blank when any of the same item's A, B or C is nonzero; for example, item
            ' 8 checks Fhyo5_2Kingaku8A, 8B and 8C.
            If i_row >= 6 AndAlso i_row <= 12 Then
                SetReportMoneyText(report, "Fhyo5_2Kingaku{0}X", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}X", i_row, True, New String() {String.Format("Fhyo5_2Kingaku{0}A", i_row), _
                                String.Format("Fhyo5_2Kingaku{0}B", i_row), _
                                String.Format("Fhyo5_2Kingaku{0}C", i_row)})
            Else
                ' For items 1–5, X takes the plain path: negatives are kept and a zero is left to
                ' the all-# pattern.
                SetReportMoneyText(report, "Fhyo5_2Kingaku{0}X", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}X", i_row)
            End If


        Next

        Dim a As String = String.Empty
        Dim b As String = String.Empty
        Dim c As String = String.Empty
        Dim x As String() = Nothing
        Dim zeiritsunum As Integer = 0
        ' 項番１３～１９
        For i_row As Integer = 13 To 19

            ' 課税資産の譲渡等の対価の額
            a = String.Format("Fhyo5_2Kingaku{0}A", i_row - 7)
            ' a, b and c name the A, B and C columns of the item seven rows earlier, so item 13
            ' pairs with item 6, item 15 with item 8 and item 19 with item 12. These columns
            ' decide whether a zero amount prints as 0.
            b = String.Format("Fhyo5_2Kingaku{0}B", i_row - 7)
            c = String.Format("Fhyo5_2Kingaku{0}C", i_row - 7)
            ' Item 13 has no negative layout. Its A, B and C go through the zero-rule overload
            ' with isMinusOutput False, so a negative becomes 0, and 0 is printed when the paired
            ' item-6 column is nonzero.
            If i_row = 13 Then
                SetReportMoneyText(report, "Fhyo5_2Kingaku{0}A", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}A", i_row, New String() {a})
                SetReportMoneyText(report, "Fhyo5_2Kingaku{0}B", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}B", i_row, New String() {b})
                SetReportMoneyText(report, "Fhyo5_2Kingaku{0}C", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}C", i_row, New String() {c})
            Else
                ' Slot numbers run from 1 to 6 for the Zeiritsu objects: item 14 writes slot (1)
                ' and item 19 writes slot (6).
                zeiritsunum = i_row - 13
                ' On non-e-Tax output a negative amount blanks the main cell and appears instead
                ' as a 0 marker plus the amount between parentheses in the slot's Zeiritsu
                ' objects. SetReportMoneyTextGedan reads the item's value but names the object by
                ' slot. With e-Tax the else path runs, and the zero-rule overload turns the
                ' negative into 0.
                If ReportCommonInfo.Instance.Etax = False AndAlso GetNullReplaceValue(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}A", i_row) < 0 Then
                    report.Text(String.Format("Fhyo5_2Kingaku{0}A", i_row), "")
                    report.Text(String.Format("ZeiritsuZeroA({0})", zeiritsunum), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoA({0})", zeiritsunum), "(")
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusA({0})", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}A", i_row, zeiritsunum)
                    report.Text(String.Format("ZeiritsuRightkakkoA({0})", zeiritsunum), ")")
                Else
                    ' This path writes empty text to the slot's four Zeiritsu objects, so only the
                    ' main cell carries the amount.
                    SetReportMoneyText(report, "Fhyo5_2Kingaku{0}A", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}A", i_row, New String() {a})
                    report.Text(String.Format("ZeiritsuZeroA({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuLeftkakkoA({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuMinusA({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuRightkakkoA({0})", zeiritsunum), "")
                End If

                ' Column B gets the same negative handling, with b as the zero-rule column.
                If ReportCommonInfo.Instance.Etax = False AndAlso GetNullReplaceValue(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}B", i_row) < 0 Then
                    report.Text(String.Format("Fhyo5_2Kingaku{0}B", i_row), "")
                    report.Text(String.Format("ZeiritsuZeroB({0})", zeiritsunum), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoB({0})", zeiritsunum), "(")
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusB({0})", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}B", i_row, zeiritsunum)
                    report.Text(String.Format("ZeiritsuRightkakkoB({0})", zeiritsunum), ")")
                Else
                    SetReportMoneyText(report, "Fhyo5_2Kingaku{0}B", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}B", i_row, New String() {b})
                    report.Text(String.Format("ZeiritsuZeroB({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuLeftkakkoB({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuMinusB({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuRightkakkoB({0})", zeiritsunum), "")
                End If

                ' Column C gets the same negative handling, with c as the zero-rule column.
                If ReportCommonInfo.Instance.Etax = False AndAlso GetNullReplaceValue(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}C", i_row) < 0 Then
                    report.Text(String.Format("Fhyo5_2Kingaku{0}C", i_row), "")
                    report.Text(String.Format("ZeiritsuZeroC({0})", zeiritsunum), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoC({0})", zeiritsunum), "(")
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusC({0})", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}C", i_row, zeiritsunum)
                    report.Text(String.Format("ZeiritsuRightkakkoC({0})", zeiritsunum), ")")
                Else
                    SetReportMoneyText(report, "Fhyo5_2Kingaku{0}C", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}C", i_row, New String() {c})
                    report.Text(String.Format("ZeiritsuZeroC({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuLeftkakkoC({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuMinusC({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuRightkakkoC({0})", zeiritsunum), "")
                End If
            End If
            ' Item 13 X prints 0 when item 6's A, B or C, or any X of items 14–19, is nonzero. It
            ' has no negative layout, so a negative is printed as 0.
            If i_row = 13 Then
                x = New String() {a, b, c, _
                                String.Format("Fhyo5_2Kingaku{0}X", i_row + 1), _
                                String.Format("Fhyo5_2Kingaku{0}X", i_row + 2), _
                                String.Format("Fhyo5_2Kingaku{0}X", i_row + 3), _
                                String.Format("Fhyo5_2Kingaku{0}X", i_row + 4), _
                                String.Format("Fhyo5_2Kingaku{0}X", i_row + 5), _
                                String.Format("Fhyo5_2Kingaku{0}X", i_row + 6)}
                SetReportMoneyText(report, "Fhyo5_2Kingaku{0}X", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}X", i_row, x)
            Else
                x = New String() {a, b, c}
                ' Items 14–19 X follow the same negative layout as A–C, using the slot's X
                ' Zeiritsu objects and a, b and c as the zero-rule columns.
                If ReportCommonInfo.Instance.Etax = False AndAlso GetNullReplaceValue(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}X", i_row) < 0 Then
                    report.Text(String.Format("Fhyo5_2Kingaku{0}X", i_row), "")
                    report.Text(String.Format("ZeiritsuZeroX({0})", zeiritsunum), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoX({0})", zeiritsunum), "(")
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusX({0})", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}X", i_row, zeiritsunum)
                    report.Text(String.Format("ZeiritsuRightkakkoX({0})", zeiritsunum), ")")
                Else
                    SetReportMoneyText(report, "Fhyo5_2Kingaku{0}X", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}X", i_row, x)
                    report.Text(String.Format("ZeiritsuZeroX({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuLeftkakkoX({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuMinusX({0})", zeiritsunum), "")
                    report.Text(String.Format("ZeiritsuRightkakkoX({0})", zeiritsunum), "")
                End If
            End If


        Next

        ' ３（２）－５
        Dim honpyoKbn5 As Boolean = False
        ' honpyoKbn5 is True only when item 5's A, B, C and X are all zero. Together with
        ' JigyobunruiKbn it can suppress each circle below.
        If shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku5A = 0 AndAlso _
           shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku5B = 0 AndAlso _
           shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku5C = 0 AndAlso _
           shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku5X = 0 Then
            honpyoKbn5 = True
        Else
            honpyoKbn5 = False
        End If
        ' Honpyo_KbnFlg
        Dim honpyoKbn1 As Boolean = Not komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn1 OrElse (honpyoKbn5 OrElse _
                                                                       komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyobunruiKbn)

        ' honpyoKbn2 is False, which shows circle 80, when honpyoKbn5 and JigyobunruiKbn are both
        ' False and either JigyoKbn2 is set or none of JigyoKbn1–6 is set. For example, all flags
        ' False with item 5 nonzero still shows circle 80.
        Dim honpyoKbn2 As Boolean = (komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn1 OrElse _
                                     komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn2 OrElse _
                                     komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn3 OrElse _
                                     komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn4 OrElse _
                                     komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn5 OrElse _
                                     komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn6 OrElse _
                                      honpyoKbn5 OrElse _
                                      komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyobunruiKbn) AndAlso _
                                     (Not komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn2 OrElse _
                                      (honpyoKbn5 OrElse _
                                       komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyobunruiKbn))

        ' honpyoKbn3, 4, 5a and 5ab repeat honpyoKbn1's rule for JigyoKbn3 to JigyoKbn6. Each is
        ' False only when its flag is set, honpyoKbn5 is False and JigyobunruiKbn is False.
        Dim honpyoKbn3 As Boolean = Not komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn3 OrElse (honpyoKbn5 OrElse _
                                                                       komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyobunruiKbn)

        Dim honpyoKbn4 As Boolean = Not komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn4 OrElse (honpyoKbn5 OrElse _
                                                                       komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyobunruiKbn)

        Dim honpyoKbn5a As Boolean = Not komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn5 OrElse (honpyoKbn5 OrElse _
                                                                       komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyobunruiKbn)

        Dim honpyoKbn5ab As Boolean = Not komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyoKbn6 OrElse (honpyoKbn5 OrElse _
                                                                       komonsakiInfoDataM_CmmKomonsakiInfoRow.JigyobunruiKbn)

        ' A circle shows when its flag is False: 90 follows JigyoKbn1 and 40 follows JigyoKbn6.
        ' Several circles can appear together when several business flags are set.
        report.Visible("CIRCLE(90)", honpyoKbn1 = False)
        report.Visible("CIRCLE(80)", honpyoKbn2 = False)
        report.Visible("CIRCLE(70)", honpyoKbn3 = False)
        report.Visible("CIRCLE(60)", honpyoKbn4 = False)
        report.Visible("CIRCLE(50)", honpyoKbn5a = False)
        report.Visible("CIRCLE(40)", honpyoKbn5ab = False)

    End Sub

    ''' <summary>
    ''' Plain overload with no clamping and no zero rule. The value goes to RSetFormat as read, with
    ''' the all-# pattern and 19.
    ''' </summary>
    Private Sub SetReportMoneyText(report As Framework.Report.Engine.EngineBase, targetObjectExpression As String, sourceRow As DataRow, targetColumnExpression As String, objectIndex As Integer)
        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Framework.Library.Strings.RSetFormat( _
                GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), _
                "##,###,###,###,###", 19, False _
            ) _
        )
    End Sub

    ''' <summary>
    ''' Formats the same way as the plain overload, but the object name takes addObjectIndex while
    ''' the value comes from item objectIndex. For example, ("ZeiritsuMinusA({0})", item 15, slot 2)
    ''' writes ZeiritsuMinusA(2) from Fhyo5_2Kingaku15A. There is no clamping, so the negative
    ''' amount reaches the form.
    ''' </summary>
    Private Sub SetReportMoneyTextGedan(report As Framework.Report.Engine.EngineBase, targetObjectExpression As String, sourceRow As DataRow, targetColumnExpression As String, objectIndex As Integer, addObjectIndex As Integer)
        report.Text( _
            String.Format(targetObjectExpression, addObjectIndex), _
            Framework.Library.Strings.RSetFormat( _
                    GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), _
                    "##,###,###,###,###", 19, False _
                ) _
        )
    End Sub

    ''' <summary>
    ''' Calls that pass a name array without a Boolean bind here. This overload forwards with
    ''' isMinusOutput False, so negatives print as 0.
    ''' </summary>
    Private Sub SetReportMoneyText(report As Framework.Report.Engine.EngineBase, targetObjectExpression As String, sourceRow As DataRow, targetColumnExpression As String, objectIndex As Integer, ParamArray zeroOutputConditionColumns As String())

        SetReportMoneyText(report, targetObjectExpression, sourceRow, targetColumnExpression, objectIndex, False, zeroOutputConditionColumns)

    End Sub

    Private Sub SetReportMoneyText(report As Framework.Report.Engine.EngineBase, targetObjectExpression As String, sourceRow As DataRow, targetColumnExpression As String, objectIndex As Integer, isMinusOutput As Boolean, ParamArray zeroOutputConditionColumns As String())

        ' A negative value becomes 0 unless isMinusOutput is True.
        Dim reportValue As Decimal = GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex)
        If isMinusOutput = False AndAlso reportValue < 0 Then
            reportValue = 0
        End If
        Dim reportFormat As String = "##,###,###,###,###"
        Dim reportColumn As String
        ' The condition columns are already formatted names, read straight from sourceRow. The
        ' first nonzero one switches to the pattern ending in 0, which under .NET custom numeric
        ' formatting prints a zero amount as 0 instead of nothing. With an empty list, a zero
        ' stays blank.
        For Each reportColumn In zeroOutputConditionColumns
            If 0 <> Framework.Library.NullReplace.NDec(sourceRow.Item(reportColumn)) Then
                reportFormat = "##,###,###,###,##0"
                Exit For
            End If
        Next

        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Framework.Library.Strings.RSetFormat(reportValue, reportFormat, 19, False) _
        )

    End Sub

    ''' <summary>
    ''' Formats the value with the "##0.0" pattern and 6: one decimal place and at least one integer
    ''' digit.
    ''' </summary>
    Private Sub SetReportUriageWariaiText(report As Framework.Report.Engine.EngineBase, targetObjectExpression As String, sourceRow As DataRow, targetColumnExpression As String, objectIndex As Integer)
        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Framework.Library.Strings.RSetFormat( _
                GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), _
                "##0.0", 6 _
            ) _
        )
    End Sub

    ''' <summary>
    ''' Puts objectIndex into the "{0}" of the column pattern and converts the cell through
    ''' NullReplace.NDec. For example, ("Fhyo5_2Kingaku{0}X", 14) reads Fhyo5_2Kingaku14X. A name
    ''' with no matching column makes the DataRow indexer throw.
    ''' </summary>
    Private Function GetNullReplaceValue(sourceRow As DataRow, targetColumnExpression As String, objectIndex As Integer) As Decimal

        Return NullReplace.NDec(sourceRow(String.Format(targetColumnExpression, objectIndex)))

    End Function


End Class
