' Fills the printable form for table 5-(1)の2 from three data tables carried in the OutputInfoItem.
' OutputEdit opens the form, picks layers by report kind and lets the base class set positions. It
' then hands off to SetObjectData and closes the form even on failure. SetObjectData reads the
' first row of each table and prints the period and the name. It writes amounts for rows 1 to 19
' through the SetReportMoneyText overloads, prints sale ratios for rows 7 to 12, and shows or
' hides six business-kind circles. Every amount read goes through GetNullReplaceValue, which
' builds the column name from an expression and the row index.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Text

''' <summary>
''' 消費税申告書（一般用）表５－(1)の２印刷クラスのEditBaseクラスを継承するクラス
''' </summary>
''' <remarks></remarks>
Public Class Shz6ShuFuhyo521OutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 出力前編集処理
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">帳票編集情報アイテムオブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' FormClose sits in Finally, so the form opened below is closed even when layer setup,
        ' positioning or SetObjectData throws.
        Try

            'フォームオープン
            report.FormOpen("CorShz6ShuFuhyo521", False)

            '法人のレイヤー設定を行う
            Select Case info.ReportSyurui

                ' Report kinds not listed in this Select get no LayerSet call, so the form keeps
                ' whatever layers it had when opened.
                Case ReportSyurui.Standard, ReportSyurui.Revision

                    '標準・改訂の場合　A,B
                    report.LayerSet("A,B")

                Case ReportSyurui.Kako

                    '過去の場合　A,B,E
                    report.LayerSet("A,B,E")


                Case ReportSyurui.Betuhyou

                    '別表の場合　A,B,F
                    report.LayerSet("A,B,F")

            End Select

            'ポジション設定
            MyBase.PositionSetting(report, info)

            ' Runs after PositionSetting, on the form already opened and layered above.
            SetObjectData(report, info)

        Finally

            report.FormClose()

        End Try

    End Sub

    ''' <summary>
    ''' 消費税申告書（一般用）表５－(1)の２邦銀帳票オブジェクト個別データ設定
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">帳票編集情報アイテムオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetObjectData(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Each dataset is a fresh typed copy filled by Merge from the table of the same name in
        ' info.Data, and only row 0 of each is used below.
        Dim komonsakiInfoDataObj As ShzKomonsakiInfoData                                                '顧問先基本情報データセットクラス
        Dim shz6ShuShinkokushoKaniObj As Shz6ShuShinkokushoKaniData                                     '消費税申告書（一般用）データセットクラス
        Dim shz6ShuFhyo5_2KaniObj As Shz6ShuFhyo5_2KaniData                                             '消費税申告書（一般用）表5-(1)の2データセットクラス
        Dim komonsakiInfoObj As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow                              '顧問先基本情報データソース
        Dim shz6ShuShinkokushoObj As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow             '消費税申告書（一般用）データソース
        Dim shz6ShuFhyo5_2Obj As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow                        '消費税申告書（一般用）表5-(1)の2データソース
        '行の合計を出力するオブジェクト設定
        Dim gkbDisplayKbn As Boolean
        ' Each gkbHojinCircle flag is True when its circle is to be hidden; the flags are inverted
        ' when passed to report.Visible at the end.
        Dim gkbHojinCircle1 As Boolean
        Dim gkbHojinCircle2 As Boolean
        Dim gkbHojinCircle3 As Boolean
        Dim gkbHojinCircle4 As Boolean
        Dim gkbHojinCircle5 As Boolean
        Dim gkbHojinCircle6 As Boolean
        Dim gloopcount As Integer                                                                       '欄の行数変数
        Dim keyA As String                                                                              '辞書配列キー
        Dim keyB As String                                                                              '辞書配列キー
        Dim keyC As String                                                                              '辞書配列キー
        ' Column names that decide whether a zero D amount is printed as 0; the array is rebuilt
        ' on every pass of the second loop.
        Dim zeroConditionColumns() As String                                                            'ゼロ出力判定項目配列
        Dim strText6 As String
        Dim strdaihyo As String


        '金額入力項目の入力件数を取得するオブジェクト設定
        komonsakiInfoDataObj = New ShzKomonsakiInfoData
        komonsakiInfoDataObj.Merge(info.Data.Tables(komonsakiInfoDataObj.M_CmmKomonsakiInfo.TableName))
        ' Indexing row 0 assumes the merged table has at least one row; an empty table makes this
        ' throw before anything is printed, and the same holds for the two tables below.
        komonsakiInfoObj = komonsakiInfoDataObj.M_CmmKomonsakiInfo(0)

        '金額入力項目の入力件数を取得するオブジェクト設定
        shz6ShuShinkokushoKaniObj = New Shz6ShuShinkokushoKaniData
        shz6ShuShinkokushoKaniObj.Merge(info.Data.Tables(shz6ShuShinkokushoKaniObj.T_Shz6ShuShinkokushoKani.TableName))
        shz6ShuShinkokushoObj = shz6ShuShinkokushoKaniObj.T_Shz6ShuShinkokushoKani(0)

        '消費税申告書（一般用）データセットクラス設定
        shz6ShuFhyo5_2KaniObj = New Shz6ShuFhyo5_2KaniData
        shz6ShuFhyo5_2KaniObj.Merge(info.Data.Tables(shz6ShuFhyo5_2KaniObj.T_Shz6ShuFhyo5_2Kani.TableName))
        shz6ShuFhyo5_2Obj = shz6ShuFhyo5_2KaniObj.T_Shz6ShuFhyo5_2Kani(0)

        '期間を設定

        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shz6ShuShinkokushoObj.NFromKazeiKikan)
        ' The start date goes under the KIKAN-ZI- prefix (previous line) and the end date under
        ' KIKAN-IT-; how each date is laid out on the form is left to ShzReportCommon.
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shz6ShuShinkokushoObj.NToKazeiKikan)

        '氏名（屋号）
        strText6 = String.Empty
        strdaihyo = String.Empty
        ' When HojinKojinKbn is False, the trade name (Yago) is printed if YagoKbn is set,
        ' otherwise the client name. When it is True, the representative name from the return is
        ' used if DaihyoshaNameKbn is set, otherwise the one from the client master.
        If komonsakiInfoObj.HojinKojinKbn = False Then
            If shz6ShuShinkokushoObj.YagoKbn = True Then
                strText6 = shz6ShuShinkokushoObj.Yago
            Else
                strText6 = komonsakiInfoObj.KomonsakiName
            End If
        Else
            If shz6ShuShinkokushoObj.DaihyoshaNameKbn = True Then
                strText6 = shz6ShuShinkokushoObj.DaihyoshaName
            Else
                strText6 = komonsakiInfoObj.DaihyoshaName
            End If
        End If

        '商号を出力文字だけで判断
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(strText6) < 37 Then
            ' Shift_JIS gives two bytes per full-width character, so 18 full-width characters (36
            ' bytes) go to DAIHYO while 19 (38 bytes) go to the DaihyoshaName object.
            strdaihyo = "DAIHYO"
        Else
            strdaihyo = "DaihyoshaName"
        End If

        ' Only the object chosen above receives text; the other name object is not written here.
        report.Text(strdaihyo, strText6)


        ' The first pass covers rows 1 to 12 for columns A to C, the D totals, and the ratio for
        ' rows 7 to 12.
        For rowIndex As Integer = 1 To 12

            '各欄の非課税資産の譲渡額等を出力
            SetReportMoneyText(report, "ZeiritsuA({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}A", rowIndex)
            SetReportMoneyText(report, "ZeiritsuB({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}B", rowIndex)
            SetReportMoneyText(report, "ZeiritsuC({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}C", rowIndex)

            '各欄の計を出力
            If rowIndex >= 6 AndAlso rowIndex <= 12 Then
                'A～Cに0が含まれる場合、"0"を表示
                SetReportMoneyText(report, "GokeiD({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}D", rowIndex, _
                String.Format("Fhyo5_2Kingaku{0}A", rowIndex), String.Format("Fhyo5_2Kingaku{0}B", rowIndex), String.Format("Fhyo5_2Kingaku{0}C", rowIndex))
            Else
                ' Rows 1 to 5 use the five-argument overload, so their D amount is neither clamped
                ' at zero nor forced to show 0. Rows 6 to 12 (previous call) pass that row's A, B
                ' and C columns, so a zero D still prints as 0 when any of them is nonzero.
                SetReportMoneyText(report, "GokeiD({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}D", rowIndex)
            End If

            '売上割合の計算

            '1行目～6行目は表示なし
            '行は、A又はB又はC = 000000ではない
            If rowIndex >= 7 AndAlso rowIndex <= 12 Then
                ' The ratio is skipped when A, B and C of the row are all zero, leaving
                ' UriageWariai untouched. For example, row 9 with A=0, B=500 and C=0 still prints
                ' its ratio.
                If 0 = GetNullReplaceValue(shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}A", rowIndex) AndAlso
                   0 = GetNullReplaceValue(shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}B", rowIndex) AndAlso
                   0 = GetNullReplaceValue(shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}C", rowIndex) Then

                    'それぞれ０なら処理を行わない

                Else

                    ' The ratio is taken from the stored DWariai column of the row, not computed
                    ' here from A to D.
                    SetReportUriageWariaiText(report, "UriageWariai({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}DWariai", rowIndex)

                End If
            End If

        Next rowIndex

        keyA = String.Empty
        keyB = String.Empty
        keyC = String.Empty

        'ゼロ出力判定項目配列を初期化
        zeroConditionColumns = Nothing

        'gloopcount変数を最初に初期化
        gloopcount = 0

        ' The second pass covers rows 13 to 19. Each row's zero-display rule looks back at row
        ' rowIndex - 7, so row 13 pairs with row 6 and row 19 with row 12.
        For rowIndex As Integer = 13 To 19

            ' For example, rowIndex 15 gives the keys Fhyo5_2Kingaku8A, Fhyo5_2Kingaku8B and
            ' Fhyo5_2Kingaku8C.
            keyA = String.Format("Fhyo5_2Kingaku{0}A", rowIndex - 7)
            keyB = String.Format("Fhyo5_2Kingaku{0}B", rowIndex - 7)
            keyC = String.Format("Fhyo5_2Kingaku{0}C", rowIndex - 7)

            '（２）（２）のうち軽減対象資産の譲渡等に係る部分の税率ごとの集計額
            If rowIndex = 13 Then
                ' Row 13 has no negative handling: A, B and C are clamped at zero and print 0 when
                ' the matching row 6 column is nonzero.
                SetReportMoneyText(report, "ZeiritsuA({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}A", rowIndex, keyA)
                SetReportMoneyText(report, "ZeiritsuB({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}B", rowIndex, keyB)
                SetReportMoneyText(report, "ZeiritsuC({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}C", rowIndex, keyC)
            Else
                ' Offset for the helper objects, mapping rows 14 to 19 to 1 to 6; for example, row
                ' 16 writes ZeiritsuMinusA(3).
                gloopcount = rowIndex - 13
                '金額入力項目を編集する
                If ReportCommonInfo.Instance.Etax = False AndAlso _
                   GetNullReplaceValue(shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}A", rowIndex) < 0 Then

                    '始めにブランクを設定してマイナスの計算金額の場合、
                    'マイナスの場合は「（ZZZ」から表示
                    report.Text(String.Format("ZeiritsuA({0})", (rowIndex)), String.Empty)
                    ' The negative path runs only when Etax is False. The main A object is
                    ' blanked, ZeiritsuZeroA gets 0, and the amount goes between the two
                    ' parenthesis objects.
                    report.Text(String.Format("ZeiritsuZeroA({0})", (gloopcount)), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoA({0})", (gloopcount)), "(")

                    ' Reads the column for rowIndex but writes the object numbered gloopcount,
                    ' which is why this helper takes two indices.
                    SetReportMoneyTextGedan(report, "ZeiritsuMinusA({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}A", rowIndex, gloopcount)

                    report.Text(String.Format("ZeiritsuRightkakkoA({0})", (gloopcount)), ")")
                Else
                    ' Non-negative amounts, and any amount when Etax is True, go through the
                    ' clamping overload, so a negative value under Etax prints as zero.
                    SetReportMoneyText(report, "ZeiritsuA({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}A", rowIndex, keyA)
                    ' Clearing the four helper objects leaves only the main A object carrying text
                    ' for this row.
                    report.Text(String.Format("ZeiritsuZeroA({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuLeftkakkoA({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuMinusA({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuRightkakkoA({0})", (gloopcount)), String.Empty)
                End If

                ' Column B gets the same negative handling and uses the same gloopcount-numbered
                ' helper objects.
                If ReportCommonInfo.Instance.Etax = False AndAlso _
                   GetNullReplaceValue(shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}B", rowIndex) < 0 Then

                    '始めにブランクを設定してマイナスの計算金額の場合、
                    'マイナスの場合は「（ZZZ」から表示
                    report.Text(String.Format("ZeiritsuB({0})", (rowIndex)), String.Empty)
                    report.Text(String.Format("ZeiritsuZeroB({0})", (gloopcount)), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoB({0})", (gloopcount)), "(")

                    SetReportMoneyTextGedan(report, "ZeiritsuMinusB({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}B", rowIndex, gloopcount)

                    report.Text(String.Format("ZeiritsuRightkakkoB({0})", (gloopcount)), ")")
                Else

                    ' Same as column A: the clamped value is printed with row rowIndex - 7 column
                    ' B as its zero condition.
                    SetReportMoneyText(report, "ZeiritsuB({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}B", rowIndex, keyB)
                    report.Text(String.Format("ZeiritsuZeroB({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuLeftkakkoB({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuMinusB({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuRightkakkoB({0})", (gloopcount)), String.Empty)

                End If

                ' Column C follows the same pattern as A and B.
                If ReportCommonInfo.Instance.Etax = False AndAlso _
                   GetNullReplaceValue(shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}C", rowIndex) < 0 Then

                    '始めにブランクを設定してマイナスの計算金額の場合、
                    'マイナスの場合は「（ZZZ」から表示
                    report.Text(String.Format("ZeiritsuC({0})", (rowIndex)), String.Empty)
                    report.Text(String.Format("ZeiritsuZeroC({0})", (gloopcount)), 0)
                    report.Text(String.Format("ZeiritsuLeftkakkoC({0})", (gloopcount)), "(")

                    SetReportMoneyTextGedan(report, "ZeiritsuMinusC({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}C", rowIndex, gloopcount)

                    report.Text(String.Format("ZeiritsuRightkakkoC({0})", (gloopcount)), ")")
                Else

                    ' Same as column A: the clamped value is printed with row rowIndex - 7 column
                    ' C as its zero condition.
                    SetReportMoneyText(report, "ZeiritsuC({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}C", rowIndex, keyC)
                    report.Text(String.Format("ZeiritsuZeroC({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuLeftkakkoC({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuMinusC({0})", (gloopcount)), String.Empty)
                    report.Text(String.Format("ZeiritsuRightkakkoC({0})", (gloopcount)), String.Empty)

                End If

            End If

            'D欄を出力
            If rowIndex = 13 Then
                ' Row 13 D prints 0 when row 6 A, B or C, or any D of rows 14 to 19, is nonzero;
                ' ReDim 8 gives nine slots.
                ReDim zeroConditionColumns(8)
                zeroConditionColumns(0) = keyA
                zeroConditionColumns(1) = keyB
                zeroConditionColumns(2) = keyC
                ' rowIndex + 1 through + 6 yields Fhyo5_2Kingaku14D up to Fhyo5_2Kingaku19D.
                zeroConditionColumns(3) = String.Format("Fhyo5_2Kingaku{0}D", rowIndex + 1)
                zeroConditionColumns(4) = String.Format("Fhyo5_2Kingaku{0}D", rowIndex + 2)
                zeroConditionColumns(5) = String.Format("Fhyo5_2Kingaku{0}D", rowIndex + 3)
                zeroConditionColumns(6) = String.Format("Fhyo5_2Kingaku{0}D", rowIndex + 4)
                zeroConditionColumns(7) = String.Format("Fhyo5_2Kingaku{0}D", rowIndex + 5)
                zeroConditionColumns(8) = String.Format("Fhyo5_2Kingaku{0}D", rowIndex + 6)
            Else

                ' Rows 14 to 19 check only A, B and C of row rowIndex - 7; for example, row 17
                ' checks row 10. The D amount itself is always clamped at zero in this loop.
                ReDim zeroConditionColumns(2)
                zeroConditionColumns(0) = keyA
                zeroConditionColumns(1) = keyB
                zeroConditionColumns(2) = keyC

            End If

            '金額入力項目を編集する
            SetReportMoneyText(report, "GokeiD({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}D", rowIndex, zeroConditionColumns)

        Next rowIndex

        '5欄のA～Dが全てゼロかを判定
        gkbDisplayKbn = (shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku5A = 0 AndAlso shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku5B = 0 AndAlso _
                         shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku5C = 0 AndAlso shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku5D = 0)

        '事業区分ごとの丸印の非表示判定
        gkbHojinCircle1 = (komonsakiInfoObj.JigyoKbn1 = False OrElse gkbDisplayKbn = True OrElse komonsakiInfoObj.JigyobunruiKbn = True)

        ' Circle 2 is hidden only when both parts hold. The first part: some JigyoKbn1 to 6 is
        ' set, or row 5 is all zero, or JigyobunruiKbn is set. The second part: JigyoKbn2 is not
        ' set, or one of the same two overrides applies. So when row 5 is nonzero and
        ' JigyobunruiKbn is False, CIRCLE(80) shows either with JigyoKbn2 True or with no JigyoKbn
        ' flag set at all.
        gkbHojinCircle2 = (komonsakiInfoObj.JigyoKbn1 = True OrElse komonsakiInfoObj.JigyoKbn2 = True OrElse komonsakiInfoObj.JigyoKbn3 = True OrElse _
                            komonsakiInfoObj.JigyoKbn4 = True OrElse komonsakiInfoObj.JigyoKbn5 = True OrElse komonsakiInfoObj.JigyoKbn6 = True OrElse _
                            gkbDisplayKbn = True OrElse komonsakiInfoObj.JigyobunruiKbn = True) _
                    AndAlso (komonsakiInfoObj.JigyoKbn2 = False OrElse _
                         gkbDisplayKbn = True OrElse _
                         komonsakiInfoObj.JigyobunruiKbn = True)

        ' Circles 1 and 3 to 6 share one rule: each is shown only when its own JigyoKbn is True,
        ' row 5 A to D are not all zero, and JigyobunruiKbn is False.
        gkbHojinCircle3 = (komonsakiInfoObj.JigyoKbn3 = False OrElse gkbDisplayKbn = True OrElse komonsakiInfoObj.JigyobunruiKbn = True)

        gkbHojinCircle4 = (komonsakiInfoObj.JigyoKbn4 = False OrElse gkbDisplayKbn = True OrElse komonsakiInfoObj.JigyobunruiKbn = True)

        gkbHojinCircle5 = (komonsakiInfoObj.JigyoKbn5 = False OrElse gkbDisplayKbn = True OrElse komonsakiInfoObj.JigyobunruiKbn = True)

        gkbHojinCircle6 = (komonsakiInfoObj.JigyoKbn6 = False OrElse gkbDisplayKbn = True OrElse komonsakiInfoObj.JigyobunruiKbn = True)

        ' CIRCLE(90) down to CIRCLE(40) take circles 1 to 6 in that order, and Not turns each hide
        ' flag into visibility.
        report.Visible("CIRCLE(90)", Not gkbHojinCircle1)
        report.Visible("CIRCLE(80)", Not gkbHojinCircle2)
        report.Visible("CIRCLE(70)", Not gkbHojinCircle3)
        report.Visible("CIRCLE(60)", Not gkbHojinCircle4)
        report.Visible("CIRCLE(50)", Not gkbHojinCircle5)
        report.Visible("CIRCLE(40)", Not gkbHojinCircle6)

    End Sub

    ''' <summary>
    ''' 項目設定（消費税申告書（一般用））
    ''' </summary>
    ''' <param name="report">帳票情報オブジェクト</param>
    ''' <param name="targetObjectExpression">転送先オブジェクト式</param>
    ''' <param name="sourceRow">転送元データソースオブジェクト</param>
    ''' <param name="targetColumnExpression">転送元マスク項目名式</param>
    ''' <param name="objectIndex">雛形のオブジェクトインデックス</param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, _
                                   ByVal targetObjectExpression As String, _
                                   ByVal sourceRow As DataRow, _
                                   ByVal targetColumnExpression As String, _
                                   ByVal objectIndex As Integer)

        ' Writes the value unclamped, so a negative amount reaches RSetFormat as is. Calls with
        ' exactly five arguments bind here rather than to the ParamArray overload.
        report.Text(String.Format(targetObjectExpression, objectIndex), _
                    RSetFormat(GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), _
                               "##,###,###,###,###", 19, False))


    End Sub

    ''' <summary>
    ''' Gives the same output as the five-argument overload, but the object name uses addObjectIndex
    ''' while the column name uses objectIndex. The negative branches use it to place row 14 to 19
    ''' values into helper objects numbered 1 to 6.
    ''' </summary>
    Private Sub SetReportMoneyTextGedan(ByVal report As EngineBase, _
                                   ByVal targetObjectExpression As String, _
                                   ByVal sourceRow As DataRow, _
                                   ByVal targetColumnExpression As String, _
                                   ByVal objectIndex As Integer, _
                                   ByVal addObjectIndex As Integer)

        report.Text(String.Format(targetObjectExpression, addObjectIndex), _
                    RSetFormat(GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), _
                               "##,###,###,###,###", 19, False))


    End Sub


    ''' <summary>
    ''' 項目設定（消費税申告書（一般用））
    ''' </summary>
    ''' <param name="report">帳票情報オブジェクト</param>
    ''' <param name="targetObjectExpression">転送先オブジェクト式</param>
    ''' <param name="sourceRow">転送元データソースオブジェクト</param>
    ''' <param name="targetColumnExpression">転送元マスク項目名式</param>
    ''' <param name="objectIndex">雛形のオブジェクトインデックス</param>
    ''' <param name="zeroOutputConditionColumns">ゼロ出力判定項目（指定する場合、指定した項目が全てゼロの場合ゼロを出力。）</param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, _
                                   ByVal targetObjectExpression As String, _
                                   ByVal sourceRow As DataRow, _
                                   ByVal targetColumnExpression As String, _
                                   ByVal objectIndex As Integer, _
                                   ByVal ParamArray zeroOutputConditionColumns() As String)

        Dim Maskkomoku As String                     'マスク内容


        '項目値変数宣言
        Dim money As Decimal

        ' Negative amounts are clamped to zero here, so this overload never passes a negative to
        ' RSetFormat.
        money = GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex)
        If money < 0 Then money = 0

        ' The default mask has no trailing 0.
        Maskkomoku = "##,###,###,###,###"

        Dim conditionColumn As String
        ' Condition names are used as full column names, not formatted with objectIndex. The first
        ' nonzero one switches to the mask whose last place is 0, which lets a zero amount appear
        ' as 0. An empty array keeps the default mask.
        For Each conditionColumn In zeroOutputConditionColumns
            If NDec(sourceRow(conditionColumn)) <> 0 Then
                Maskkomoku = "##,###,###,###,##0"
                Exit For
            End If
        Next

        report.Text(String.Format(targetObjectExpression, objectIndex), RSetFormat(money, Maskkomoku, 19, False))



    End Sub

    ''' <summary>
    ''' 項目設定（消費税申告書（一般用））
    ''' </summary>
    ''' <param name="report">帳票情報オブジェクト</param>
    ''' <param name="targetObjectExpression">転送先オブジェクト式</param>
    ''' <param name="sourceRow">転送元データソースオブジェクト</param>
    ''' <param name="targetColumnExpression">転送元マスク項目名式</param>
    ''' <param name="objectIndex">雛形のオブジェクトインデックス</param>
    ''' <remarks></remarks>
    Private Sub SetReportUriageWariaiText(ByVal report As EngineBase, _
                                          ByVal targetObjectExpression As String, _
                                          ByVal sourceRow As DataRow, _
                                          ByVal targetColumnExpression As String, _
                                          ByVal objectIndex As Integer)

        ' Formats with one decimal place in a width of 6; for example, row 7 reads
        ' Fhyo5_2Kingaku7DWariai.
        report.Text(String.Format(targetObjectExpression, objectIndex), _
                    RSetFormat(GetNullReplaceValue(sourceRow, targetColumnExpression, objectIndex), _
                               "##0.0", 6))
    End Sub


    ''' <summary>
    ''' NULL置換処理
    ''' </summary>
    ''' <param name="sourceRow">データ行オブジェクト</param>
    ''' <param name="targetColumnExpression">項目名式</param>
    ''' <param name="objectIndex">インデックス</param>
    ''' <returns>置換後の値</returns>
    ''' <remarks></remarks>
    Private Function GetNullReplaceValue(ByVal sourceRow As DataRow, _
                                          ByVal targetColumnExpression As String, _
                                          ByVal objectIndex As Integer) As Decimal

        ' The column name is the expression with objectIndex substituted, so
        ' ("Fhyo5_2Kingaku{0}B", 11) reads Fhyo5_2Kingaku11B, converted to Decimal by NDec.
        Return NDec(sourceRow(String.Format(targetColumnExpression, objectIndex)))

    End Function


End Class
