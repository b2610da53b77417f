' Prints two pages of the simplified-taxation consumption tax schedule: 付表 5-1 and 付表 5-2. For
' each page, OutputEdit opens a form chosen by ShinkokushoYoshikiKbn and sets the print layers for
' the report kind. It then calls PositionSetting and fills the objects through SetObjectData, and
' FormClose runs in a Finally block. Each SetObjectData reads row 0 of typed datasets merged from
' info.Data. Amounts are right-aligned to 19 characters with a thousands mask, and a
' zero-condition list decides whether a zero may print as "0" or is left blank.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>申告書２０１０－消費税及び地方消費税の修正申告書（一般用）別表５（１）兼付表（簡易課税）出力</summary>
Public Class Shz10PerFuhyo511KaniOutputEdit
    Inherits EditBase

    ''' <summary>レポートオブジェクトの出力処理を行います。</summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' The Finally below calls FormClose even when a lookup or merge in this block throws, so
        ' the report engine is released on every path.
        Try

            '申告書様式区分の取得 2018年4月1日適用
            Dim shzBase As New ShzBaseData
            ' Only row 0 of T_ShzBase is read, so the table must hold at least one row or the
            ' index throws. "4" opens the older form and any value that NInt rates at 5 or more
            ' opens the VR030 form. For other values neither form is opened here, but the later
            ' steps still run.
            shzBase.Merge(info.Data.Tables("T_ShzBase"))

            '申告書様式区分が平成30.4以前の場合
            If shzBase.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                'フォームの切り替え
                report.FormOpen("CorShz10PerFuhyo511", False)
                'VR030以降の場合
            ElseIf NullReplace.NInt("5") <= NullReplace.NInt(shzBase.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                'フォームの切り替え
                report.FormOpen("CorShzVR030Fuhyo511", False)
            End If


            'レイヤー設定
            Select Case info.ReportSyurui
                ' Pdf and Last print layers A and B only. Zenpen adds E and Kokeihen adds F. Other
                ' report kinds leave the layer setting untouched.
                Case ReportSyurui.Pdf, ReportSyurui.Last
                    'フォームAの印字内容を印刷
                    report.LayerSet("A,B")
                ' Zenpen prints layers A, B and E, the base layers plus E.
                Case ReportSyurui.Zenpen
                    '全てのフォームを印刷
                    report.LayerSet("A,B,E")
                ' Kokeihen prints layers A, B and F, the base layers plus F.
                Case ReportSyurui.Kokeihen
                    '全てのフォームを印刷
                    report.LayerSet("A,B,F")
            End Select
            '項目位置調整処理
            PositionSetting(report, info)

            'オブジェクトへのデータセット
            SetObjectData(report, info)

        Finally
            ' Runs after PositionSetting and SetObjectData, and also runs when either of them
            ' throws.
            report.FormClose()
        End Try
    End Sub

    '=========================================================================================
    ' メソッド名     : オブジェクトへのデータセット
    ' 戻り値         : (なし)
    ' 機能説明       : 帳票オブジェクトに出力するデータをエンティティから取得し、設定します。
    ' 備考           : (なし)
    '=========================================================================================
    Private Sub SetObjectData(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' The adviser-client row supplies the six JigyoKbn flags and JigyobunruiKbn, which decide
        ' the business-type circles at the end of SetObjectData.
        Dim fuhyoEntity As New ShzKomonsakiInfoData
        fuhyoEntity.Merge(info.Data.Tables(fuhyoEntity.M_CmmKomonsakiInfo.TableName))
        Dim fuhyoData As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = fuhyoEntity.M_CmmKomonsakiInfo(0)

        '申告書第５表（１）のデータセット定義データセットクラスのインスタンス生成 付表1-1用 
        Dim fhyo5_1Entity As New Shz10PerFhyo5_1KaniData
        ' Row 0 of the 5-1 table supplies every printed amount on this page. Row 0 of the 5-2
        ' table supplies only the A, B and C amounts used as zero conditions and ratio checks.
        fhyo5_1Entity.Merge(info.Data.Tables(fhyo5_1Entity.T_Shz10PerFhyo5_1Kani.TableName))

        '申告書第５表（１）列情報を参照キーとして抽出
        Dim fhyo5_1Data As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniRow = fhyo5_1Entity.T_Shz10PerFhyo5_1Kani(0)

        '申告書第５表（２）のデータセット定義データセットクラスのインスタンス生成 付表1-1用 
        Dim fhyo5_2KaniEntity As New Shz10PerFhyo5_2KaniData
        fhyo5_2KaniEntity.Merge(info.Data.Tables(fhyo5_2KaniEntity.T_Shz10PerFhyo5_2Kani.TableName))

        '申告書第５表（２）列情報を参照キーとして抽出
        Dim fhyo5_2KaniData As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow = fhyo5_2KaniEntity.T_Shz10PerFhyo5_2Kani(0)

        '申告書データより課税期間情報を取得
        Dim shinkokushoDt As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

        'データの種類に合わせて書面添付を出力
        Call ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokushoDt("FromKazeiKikan"))
        ' The start and end of the taxable period go to objects prefixed KIKAN-ZI- and KIKAN-IT-
        ' respectively.
        Call ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokushoDt("ToKazeiKikan"))

        '代表者名の取得
        Call ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

        'Fhyo5_1Kingaku{0}D　Fhyo5_1Kingaku{0}E
        '申告書5表１の１～1２分
        For i As Integer = 1 To 12 Step 1
            ' Rows 1 to 12, columns D and E, go through the plain overload: the value is formatted
            ' as is, negatives included, and no zero condition applies.
            SetReportMoneyText(report, "Fhyo5_1Kingaku{0}D", fhyo5_1Data, "Fhyo5_1Kingaku{0}D", i)
            SetReportMoneyText(report, "Fhyo5_1Kingaku{0}E", fhyo5_1Data, "Fhyo5_1Kingaku{0}E", i)

            '金額に値が入っている場合の書式を制御
            If 6 <= i AndAlso i <= 12 Then

                ' For rows 6 to 12, X is printed with isMinusOutput True, so a negative X keeps
                ' its sign. X may show "0" only when A, B or C of the same row in 5-2 is nonzero.
                Dim zeroJoukenList As New List(Of Object)
                zeroJoukenList.Add(fhyo5_2KaniData(String.Format("Fhyo5_2Kingaku{0}A", i)))
                zeroJoukenList.Add(fhyo5_2KaniData(String.Format("Fhyo5_2Kingaku{0}B", i)))
                zeroJoukenList.Add(fhyo5_2KaniData(String.Format("Fhyo5_2Kingaku{0}C", i)))
                ' Example: for row 8 with 5-2 values A=0, B=0, C=1500 and X=0, the third condition
                ' is nonzero, so X uses the mask ending in 0 and prints 0 instead of blank.
                SetReportMoneyText(report, "Fhyo5_1Kingaku{0}X", fhyo5_1Data, "Fhyo5_1Kingaku{0}X", i, True, zeroJoukenList)

                '一部のみを追加し、Ａの指定値を上書き
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}D", i)))
                ' The list is extended rather than rebuilt, so F's condition is the five values A,
                ' B, C, D and E. F is written with isMinusOutput False, so a negative F prints as
                ' 0.
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}E", i)))
                SetReportMoneyText(report, "Fhyo5_1Kingaku{0}F", fhyo5_1Data, "Fhyo5_1Kingaku{0}F", i, False, zeroJoukenList)

            Else
                'その他の設定
                SetReportMoneyText(report, "Fhyo5_1Kingaku{0}X", fhyo5_1Data, "Fhyo5_1Kingaku{0}X", i)
                ' Rows 1 to 5 get X and F with the plain mask only, so a zero amount leaves the
                ' field blank.
                SetReportMoneyText(report, "Fhyo5_1Kingaku{0}F", fhyo5_1Data, "Fhyo5_1Kingaku{0}F", i)
            End If

            '売上分類別の売上割合文字列を設定する 
            If 7 <= i AndAlso i <= 12 Then
                ' The ratio is written only for rows 7 to 12 and only when at least one of A, B, C
                ' (5-2) or D, E (5-1) in that row is nonzero. Example: row 9 with all five at 0
                ' leaves the ratio field untouched. Row 6 never gets a ratio.
                If Decimal.Zero = GetNullReplaceValue(fhyo5_2KaniData, "Fhyo5_2Kingaku{0}A", i) AndAlso _
                    Decimal.Zero = GetNullReplaceValue(fhyo5_2KaniData, "Fhyo5_2Kingaku{0}B", i) AndAlso _
                    Decimal.Zero = GetNullReplaceValue(fhyo5_2KaniData, "Fhyo5_2Kingaku{0}C", i) AndAlso _
                    Decimal.Zero = GetNullReplaceValue(fhyo5_1Data, "Fhyo5_1Kingaku{0}D", i) AndAlso _
                    Decimal.Zero = GetNullReplaceValue(fhyo5_1Data, "Fhyo5_1Kingaku{0}E", i) Then
                    '売上金額のすべてが空の場合、売上割合も無し
                Else
                    ' The ratio uses the mask ##0.0 in a 6-character field, so a value such as
                    ' 12.5 shows with one decimal.
                    SetReportUriageWariaiText(report, "Fhyo5_1Kingaku{0}FWariai", fhyo5_1Data, "Fhyo5_1Kingaku{0}FWariai", i)
                End If
            End If

        Next
        '申告書５表２の１～7分
        Dim hikazei_shiire As String = String.Empty
        ' hikazei_shiire and hikazei_karii hold the 5-1 D and E column names of the source row for
        ' the current pass. They are used both as zero-condition columns and as extra
        ' zero-condition values.
        Dim hikazei_karii As String = String.Empty
        Dim kakkong2_ikkatu As String() = Nothing
        Dim i2 As Integer
        Dim Kakkojidou As Boolean

        ' i2 is 1 to 6 for i = 14 to 19. It indexes the Zeiritsu* parenthesis objects, while i
        ' still indexes the Fhyo5_1Kingaku fields.
        i2 = 0
        'Fhyo5_2Kingaku{0}A
        For i As Integer = 13 To 19 Step 1

            ' Rows 13 to 19 take their zero conditions from rows 6 to 12 (i - 7). Example: for i =
            ' 15, the list holds 5-2 A, B and C of row 8, and hikazei_shiire becomes
            ' "Fhyo5_1Kingaku8D".
            Dim zeroJoukenList As New List(Of Object)
            zeroJoukenList.Add(fhyo5_2KaniData(String.Format("Fhyo5_2Kingaku{0}A", i - 7)))
            zeroJoukenList.Add(fhyo5_2KaniData(String.Format("Fhyo5_2Kingaku{0}B", i - 7)))
            zeroJoukenList.Add(fhyo5_2KaniData(String.Format("Fhyo5_2Kingaku{0}C", i - 7)))
            hikazei_shiire = String.Format("Fhyo5_1Kingaku{0}D", i - 7)   '半角文字 F5_2D1 break at
            hikazei_karii = String.Format("Fhyo5_1Kingaku{0}E", i - 7)   '半角文字 F5_2D1 break at
            ' Row 13 has no negative display. X is clamped to 0 through isMinusOutput False, and D
            ' and E go through the ParamArray overload, which also clamps negatives. They may show
            ' 0 when D or E of row 6 is nonzero.
            If i = 13 Then
                SetReportMoneyText(report, "Fhyo5_1Kingaku{0}X", fhyo5_1Data, "Fhyo5_1Kingaku{0}X", i, False, zeroJoukenList)
                Call SetReportMoneyText(report, "Fhyo5_1Kingaku{0}D", fhyo5_1Data, "Fhyo5_1Kingaku{0}D", i, hikazei_shiire)
                Call SetReportMoneyText(report, "Fhyo5_1Kingaku{0}E", fhyo5_1Data, "Fhyo5_1Kingaku{0}E", i, hikazei_karii)
            Else

                ' i = 14 gives i2 = 1, so the helper objects run from ZeiritsuZeroX(1) to
                ' ZeiritsuRightkakkoX(6).
                i2 = i - 13

                ' On paper output (Etax False), a negative amount blanks the main field. It writes
                ' 0 to the zero object and prints the signed amount between "(" and ")" in the
                ' ZeiritsuMinus object. Example: X = -300 in row 15 fills ZeiritsuMinusX(2) with
                ' the formatted -300.
                If Not ReportCommonInfo.Instance.Etax AndAlso Decimal.Compare(GetNullReplaceValue(fhyo5_1Data, "Fhyo5_1Kingaku{0}X", i), 0) < 0 Then
                    report.Text(String.Format("Fhyo5_1Kingaku{0}X", i), String.Empty)
                    report.Text(String.Format("ZeiritsuZeroX({0})", i2), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoX({0})", i2), "(")
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusX({0})", fhyo5_1Data, "Fhyo5_1Kingaku{0}X", i, i2)
                    report.Text(String.Format("ZeiritsuRightkakkoX({0})", i2), ")")
                Else
                    ' Otherwise the amount is printed normally with negatives clamped, and all
                    ' four helper objects are emptied, so no parenthesis pair from a negative
                    ' layout stays on the form.
                    SetReportMoneyText(report, "Fhyo5_1Kingaku{0}X", fhyo5_1Data, "Fhyo5_1Kingaku{0}X", i, False, zeroJoukenList)
                    report.Text(String.Format("ZeiritsuZeroX({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuLeftkakkoX({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuMinusX({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuRightkakkoX({0})", i2), String.Empty)
                End If

                ' Column D follows the same negative-or-normal split as X. Its zero condition is
                ' the D column of row i - 7.
                If Not ReportCommonInfo.Instance.Etax AndAlso Decimal.Compare(GetNullReplaceValue(fhyo5_1Data, "Fhyo5_1Kingaku{0}D", i), 0) < 0 Then
                    report.Text(String.Format("Fhyo5_1Kingaku{0}D", i), String.Empty)
                    report.Text(String.Format("ZeiritsuZeroD({0})", i2), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoD({0})", i2), "(")
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusD({0})", fhyo5_1Data, "Fhyo5_1Kingaku{0}D", i, i2)
                    report.Text(String.Format("ZeiritsuRightkakkoD({0})", i2), ")")
                Else
                    SetReportMoneyText(report, "Fhyo5_1Kingaku{0}D", fhyo5_1Data, "Fhyo5_1Kingaku{0}D", i, hikazei_shiire)
                    report.Text(String.Format("ZeiritsuZeroD({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuLeftkakkoD({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuMinusD({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuRightkakkoD({0})", i2), String.Empty)
                End If

                ' Column E follows the same split, and its zero condition is the E column of row i
                ' - 7.
                If Not ReportCommonInfo.Instance.Etax AndAlso Decimal.Compare(GetNullReplaceValue(fhyo5_1Data, "Fhyo5_1Kingaku{0}E", i), 0) < 0 Then
                    report.Text(String.Format("Fhyo5_1Kingaku{0}E", i), String.Empty)
                    report.Text(String.Format("ZeiritsuZeroE({0})", i2), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoE({0})", i2), "(")
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusE({0})", fhyo5_1Data, "Fhyo5_1Kingaku{0}E", i, i2)
                    report.Text(String.Format("ZeiritsuRightkakkoE({0})", i2), ")")
                Else
                    SetReportMoneyText(report, "Fhyo5_1Kingaku{0}E", fhyo5_1Data, "Fhyo5_1Kingaku{0}E", i, hikazei_karii)
                    report.Text(String.Format("ZeiritsuZeroE({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuLeftkakkoE({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuMinusE({0})", i2), String.Empty)
                    report.Text(String.Format("ZeiritsuRightkakkoE({0})", i2), String.Empty)
                End If

            End If


            ' For row 13, F may show 0 when any of these is nonzero: 5-2 A, B, C of row 6, 5-1 D
            ' and E of row 6, or F of rows 14 to 19. Rows 14 to 19 use only their own five source
            ' values.
            If i = 13 Then
                zeroJoukenList.Add(fhyo5_1Data(hikazei_shiire))
                zeroJoukenList.Add(fhyo5_1Data(hikazei_karii))
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}F", i + 1)))
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}F", i + 2)))
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}F", i + 3)))
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}F", i + 4)))
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}F", i + 5)))
                zeroJoukenList.Add(fhyo5_1Data(String.Format("Fhyo5_1Kingaku{0}F", i + 6)))
            Else
                zeroJoukenList.Add(fhyo5_1Data(hikazei_shiire))
                zeroJoukenList.Add(fhyo5_1Data(hikazei_karii))
            End If

            ' F in rows 13 to 19 never uses the parenthesis layout, and a negative F prints as 0.
            SetReportMoneyText(report, "Fhyo5_1Kingaku{0}F", fhyo5_1Data, "Fhyo5_1Kingaku{0}F", i, False, zeroJoukenList)

        Next

        ' Kakkojidou becomes True only when row 5's X, D, E and F are all zero. In that case every
        ' flag below is True, so all six circles are hidden.
        If (fhyo5_1Data.Fhyo5_1Kingaku5X = 0) AndAlso (fhyo5_1Data.Fhyo5_1Kingaku5D = 0) _
        AndAlso (fhyo5_1Data.Fhyo5_1Kingaku5E = 0) AndAlso (fhyo5_1Data.Fhyo5_1Kingaku5F = 0) Then
            Kakkojidou = 1
        Else
            Kakkojidou = 0
        End If

        ' A circle shows only when its flag is False, which needs Kakkojidou and JigyobunruiKbn
        ' both False. Example: JigyoKbn1 True with both False hides nothing from CIRCLE(90).
        Dim 小売業卸売業 As Boolean = Not fuhyoData.JigyoKbn1 OrElse Kakkojidou OrElse fuhyoData.JigyobunruiKbn
        ' Expanded, CIRCLE(80) shows when Kakkojidou and JigyobunruiKbn are False and either
        ' JigyoKbn2 is set or none of JigyoKbn1 to JigyoKbn6 is set.
        Dim 小売業以外の業 As Boolean = (fuhyoData.JigyoKbn1 OrElse fuhyoData.JigyoKbn2 OrElse fuhyoData.JigyoKbn3 OrElse fuhyoData.JigyoKbn4 _
            OrElse fuhyoData.JigyoKbn5 OrElse fuhyoData.JigyoKbn6 OrElse Kakkojidou OrElse fuhyoData.JigyobunruiKbn) _
            AndAlso (Not fuhyoData.JigyoKbn2 OrElse Kakkojidou OrElse fuhyoData.JigyobunruiKbn)
        Dim サービス業等 As Boolean = Not fuhyoData.JigyoKbn3 OrElse Kakkojidou OrElse fuhyoData.JigyobunruiKbn
        Dim 不動産業 As Boolean = Not fuhyoData.JigyoKbn4 OrElse Kakkojidou OrElse fuhyoData.JigyobunruiKbn
        Dim 加工賃その他収入額 As Boolean = Not fuhyoData.JigyoKbn5 OrElse Kakkojidou OrElse fuhyoData.JigyobunruiKbn
        Dim 農林漁業 As Boolean = Not fuhyoData.JigyoKbn6 OrElse Kakkojidou OrElse fuhyoData.JigyobunruiKbn

        ' CIRCLE(90) down to CIRCLE(40) correspond to JigyoKbn1 down to JigyoKbn6 in order, with
        ' CIRCLE(80) following the wider rule above.
        report.Visible("CIRCLE(90)", Not 小売業卸売業)
        report.Visible("CIRCLE(80)", Not 小売業以外の業)
        report.Visible("CIRCLE(70)", Not サービス業等)
        report.Visible("CIRCLE(60)", Not 不動産業)
        report.Visible("CIRCLE(50)", Not 加工賃その他収入額)
        report.Visible("CIRCLE(40)", Not 農林漁業)

    End Sub

    ''' <summary>
    ''' Plain overload: no clamping and no zero condition, so the mask's all-# form leaves zero
    ''' blank and a negative value is passed to RSetFormat as is.
    ''' </summary>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, ByVal targetObjectExpression As String, ByVal sourceRow As DataRow, ByVal targetColumnExpression As String, ByVal objectIndex As Integer)
        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Strings.RSetFormat(GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), "##,###,###,###,###", 19, False) _
        )
    End Sub

    ''' <summary>
    ''' Formats the value of column targetColumnExpression at objectIndex, but writes it to the
    ''' object named with addObjectIndex. This is how row i's amount reaches the Zeiritsu object
    ''' numbered i - 13.
    ''' </summary>
    Private Sub SetReportMoneyTextGedan(ByVal report As EngineBase, ByVal targetObjectExpression As String, ByVal sourceRow As DataRow, ByVal targetColumnExpression As String, ByVal objectIndex As Integer, ByVal addObjectIndex As Integer)
        report.Text( _
            String.Format(targetObjectExpression, addObjectIndex), _
            Strings.RSetFormat(GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), "##,###,###,###,###", 19, False) _
        )
    End Sub

    ''' <summary>金額に0の指定があった場合、"0"を表示します。 既に指定値を出力済みの場合、引数zeroOutputConditionは空けて呼び出しする。</summary>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, ByVal targetObjectExpression As String, ByVal sourceRow As DataRow, ByVal targetColumnExpression As String, ByVal objectIndex As Integer, ByVal ParamArray zeroOutputConditionColumns() As String)

        ' Negatives are always clamped to 0 here. The condition columns are names looked up in
        ' sourceRow itself, not values.
        Dim result As Decimal = GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex)
        Dim editFormat As String = "##,###,###,###,###"

        If result < 0 Then
            ' マイナスになる場合は,0を表示で
            result = 0
        End If


        ' With no condition columns the loop does nothing, and the blank-for-zero mask stays.
        For Each column As String In zeroOutputConditionColumns

            ' The first nonzero condition switches the mask and ends the loop, so later columns
            ' are not read.
            If 0 <> NullReplace.NDec(sourceRow(column)) Then
                'Shz120510 2012/06/08 1桁目に0があった場合にも”0”を表示する
                editFormat = "##,###,###,###,##0"
                Exit For

            End If

        Next

        'espf10170400
        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Strings.RSetFormat(result, editFormat, 19, False) _
        )

    End Sub

    ''' <summary>
    ''' 金額に0の指定があった場合、"0"を表示します。 既に指定値を出力済みの場合、引数zeroOutputConditionは空けて呼び出しする。
    ''' </summary>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, ByVal targetObjectExpression As String, ByVal sourceRow As DataRow, ByVal targetColumnExpression As String, ByVal objectIndex As Integer, ByVal isMinusOutput As Boolean, ByVal zeroOutputConditionData As List(Of Object))


        ' Same as the ParamArray overload, except that the conditions are already-read values from
        ' any row. isMinusOutput True lets a negative amount through unchanged.
        Dim result As Decimal = GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex)
        Dim editFormat As String = "##,###,###,###,###"

        If Not isMinusOutput AndAlso result < 0 Then
            ' IsMinusOuptを使用する場合は,負数を表示する
            ' マイナスになる場合は,0を表示で
            result = 0
        End If


        ' Example: for the values 0, 0, 250, the loop switches the mask on the third value. For an
        ' empty list the mask stays all-#.
        For Each functionTarget As Object In zeroOutputConditionData

            If 0 <> NullReplace.NDec(functionTarget) Then
                'Shz120510 2012/06/08 1桁目に0があった場合にも”0”を表示する
                editFormat = "##,###,###,###,##0"
                Exit For

            End If

        Next

        'espf10170400
        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Strings.RSetFormat(result, editFormat, 19, False) _
        )

    End Sub

    ''' <summary>
    ''' Unlike the money helpers, RSetFormat is called here with only three arguments.
    ''' </summary>
    Private Sub SetReportUriageWariaiText(ByVal report As EngineBase, ByVal targetObjectExpression As String, ByVal sourceRow As DataRow, ByVal targetColumnExpression As String, ByVal objectIndex As Integer)

        ' 符号付き3桁1小数
        ' 左のSHPは接頭辞のスペース
        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Strings.RSetFormat(GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), "##0.0", 6) _
        )

    End Sub

    ''' <summary>
    ''' Column names are built by substituting objectIndex into the pattern, for example
    ''' "Fhyo5_1Kingaku{0}D" with 7 gives "Fhyo5_1Kingaku7D". A missing column name makes the
    ''' DataRow indexer throw.
    ''' </summary>
    Private Function GetNullReplaceValue(ByVal sourceRow As DataRow, ByVal targetColumnExpression As String, ByVal objectIndex As Integer) As Decimal
        Return NullReplace.NDec(sourceRow(String.Format(targetColumnExpression, objectIndex)))
    End Function

End Class


''' <summary>申告書２０１０－消費税及び地方消費税の修正申告書（一般用）別表５（１）兼付表（簡易課税）出力</summary>
Public Class Shz10PerFuhyo512KaniOutputEdit
    Inherits EditBase

    ''' <summary>レポートオブジェクトの出力処理を行います。</summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Same form selection, layer choice and call order as the 付表 5-1 class, with the 5-2 form
        ' names.
        Try

            '申告書様式区分の取得 2018年4月1日適用
            Dim shzBase As New ShzBaseData
            ' Row 0 of T_ShzBase must exist. A style value other than "4" that NInt rates below 5
            ' opens no form here.
            shzBase.Merge(info.Data.Tables("T_ShzBase"))

            '申告書様式区分が平成30.4以前の場合
            If shzBase.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                'フォームの切り替え
                report.FormOpen("CorShz10PerFuhyo512", False)
                'VR030以降の場合
            ElseIf NullReplace.NInt("5") <= NullReplace.NInt(shzBase.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                'フォームの切り替え
                report.FormOpen("CorShzVR030Fuhyo512", False)
            End If

            'レイヤー設定
            Select Case info.ReportSyurui
                Case ReportSyurui.Pdf, ReportSyurui.Last
                    'フォームAの印字内容を印刷
                    report.LayerSet("A,B")
                Case ReportSyurui.Zenpen
                    '全てのフォームを印刷
                    report.LayerSet("A,B,E")
                Case ReportSyurui.Kokeihen
                    '全てのフォームを印刷
                    report.LayerSet("A,B,F")
            End Select
            '項目位置調整処理
            PositionSetting(report, info)

            'オブジェクトへのデータセット
            SetObjectData(report, info)

        Finally
            report.FormClose()
        End Try
    End Sub

    '=========================================================================================
    ' メソッド名     : オブジェクトへのデータセット
    ' 戻り値         : (なし)
    ' 機能説明       : 帳票オブジェクトに出力するデータをエンティティから取得し、設定します。
    ' 備考           : (なし)
    '=========================================================================================
    Private Sub SetObjectData(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '申告書第５表（１）のデータセット定義データセットクラスのインスタンス生成 付表1-2用 
        Dim fhyo5_1Entity As New Shz10PerFhyo5_1KaniData
        fhyo5_1Entity.Merge(info.Data.Tables(fhyo5_1Entity.T_Shz10PerFhyo5_1Kani.TableName))

        '申告書第５表（１）列情報を参照キーとして抽出
        Dim fhyo5_1Data As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniRow = fhyo5_1Entity.T_Shz10PerFhyo5_1Kani(0)

        ' Exactly one circle shows when Fhyo5_1Kingaku21FMinashi is "1" to "6", from "1" for
        ' CIRCLE(90) to "6" for CIRCLE(40). Any other value hides all six.
        report.Visible("CIRCLE(90)", "1".Equals(fhyo5_1Data.Fhyo5_1Kingaku21FMinashi))
        report.Visible("CIRCLE(80)", "2".Equals(fhyo5_1Data.Fhyo5_1Kingaku21FMinashi))
        report.Visible("CIRCLE(70)", "3".Equals(fhyo5_1Data.Fhyo5_1Kingaku21FMinashi))
        report.Visible("CIRCLE(60)", "4".Equals(fhyo5_1Data.Fhyo5_1Kingaku21FMinashi))
        report.Visible("CIRCLE(50)", "5".Equals(fhyo5_1Data.Fhyo5_1Kingaku21FMinashi))
        report.Visible("CIRCLE(40)", "6".Equals(fhyo5_1Data.Fhyo5_1Kingaku21FMinashi))

        ' Rows 20 to 37 each print X, D, E and F, which makes 72 fields. There is no clamping or
        ' zero condition, so zeros stay blank.
        For objectIndex As Integer = 20 To 37

            SetReportMoneyText(report, "Fhyo5_1Kingaku{0}X", fhyo5_1Data, "Fhyo5_1Kingaku{0}X", objectIndex)
            SetReportMoneyText(report, "Fhyo5_1Kingaku{0}D", fhyo5_1Data, "Fhyo5_1Kingaku{0}D", objectIndex)
            SetReportMoneyText(report, "Fhyo5_1Kingaku{0}E", fhyo5_1Data, "Fhyo5_1Kingaku{0}E", objectIndex)
            SetReportMoneyText(report, "Fhyo5_1Kingaku{0}F", fhyo5_1Data, "Fhyo5_1Kingaku{0}F", objectIndex)

        Next
        'espEndDispose
        Call fhyo5_1Entity.Dispose()
        ' The dataset is disposed after the last read from fhyo5_1Data, which belongs to it.
        fhyo5_1Entity = Nothing
    End Sub

    ''' <summary>
    ''' Writes the value as is, negatives included, with the blank-for-zero mask in a 19-character
    ''' field.
    ''' </summary>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, ByVal targetObjectExpression As String, ByVal sourceRow As DataRow, ByVal targetColumnExpression As String, ByVal objectIndex As Integer)

        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Strings.RSetFormat(NullReplace.NDec(sourceRow(String.Format(targetColumnExpression, objectIndex))), "##,###,###,###,###", 19, False) _
        )

    End Sub


End Class
