' Fills the continuation form for table 5-(1)の2, rows 20 to 37. OutputEdit opens the form, selects
' layers by report kind, applies base positioning and then calls SetObjectData, closing the form
' in Finally. SetObjectData takes the first row of the table from info.Data and shows the circle
' matching the code in Fhyo5_2Kingaku21DMinashi. It then prints columns A to D of every row
' through a single formatting helper.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 消費税申告書（一般用）表５－(1)の２印刷クラスのEditBaseクラスを継承するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("10.2.0")>
Public Class Shz6ShuFuhyo522OutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 出力前編集処理
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">帳票編集情報アイテムオブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Finally ensures FormClose runs even when positioning or SetObjectData throws.
        Try

            'フォームオープン
            report.FormOpen("CorShz6ShuFuhyo522", False)

            '法人のレイヤー設定を行う
            Select Case info.ReportSyurui

                ' Report kinds outside these three cases set no layers.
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

            ' Runs on the form already opened, layered and positioned above.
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

        Dim shz6ShuFhyo5_2KaniObj As Shz6ShuFhyo5_2KaniData                                             '消費税申告書（一般用）表5-(1)の2データセットクラス
        Dim shz6ShuFhyo5_2Obj As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow                        '消費税申告書（一般用）表5-(1)の2データソース

        '消費税申告書（一般用）データセットクラス設定
        shz6ShuFhyo5_2KaniObj = New Shz6ShuFhyo5_2KaniData
        shz6ShuFhyo5_2KaniObj.Merge(info.Data.Tables(shz6ShuFhyo5_2KaniObj.T_Shz6ShuFhyo5_2Kani.TableName))
        ' Only row 0 is read; an empty table makes this indexer throw.
        shz6ShuFhyo5_2Obj = shz6ShuFhyo5_2KaniObj.T_Shz6ShuFhyo5_2Kani(0)

        ' Codes "1" to "6" map to CIRCLE(90) down to CIRCLE(40), so at most one circle is shown
        ' and any other code hides all six.
        report.Visible("CIRCLE(90)", "1".Equals(shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku21DMinashi))
        report.Visible("CIRCLE(80)", "2".Equals(shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku21DMinashi))
        report.Visible("CIRCLE(70)", "3".Equals(shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku21DMinashi))
        report.Visible("CIRCLE(60)", "4".Equals(shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku21DMinashi))
        report.Visible("CIRCLE(50)", "5".Equals(shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku21DMinashi))
        report.Visible("CIRCLE(40)", "6".Equals(shz6ShuFhyo5_2Obj.Fhyo5_2Kingaku21DMinashi))


        ' Each of rows 20 to 37 prints A, B, C and D with the same mask, with no zero forcing,
        ' clamping or ratio.
        For rowIndex As Integer = 20 To 37

            '各欄の非課税資産の譲渡額等を出力
            SetReportMoneyText(report, "ZeiritsuA({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}A", rowIndex)
            SetReportMoneyText(report, "ZeiritsuB({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}B", rowIndex)
            SetReportMoneyText(report, "ZeiritsuC({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}C", rowIndex)

            SetReportMoneyText(report, "GokeiD({0})", shz6ShuFhyo5_2Obj, "Fhyo5_2Kingaku{0}D", rowIndex)

        Next rowIndex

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

        ' Values reach RSetFormat unclamped in a width of 19; for example, row 25 column C reads
        ' Fhyo5_2Kingaku25C and writes ZeiritsuC(25).
        report.Text(String.Format(targetObjectExpression, objectIndex), _
                    RSetFormat(NDec(sourceRow(String.Format(targetColumnExpression, objectIndex))), _
                               "##,###,###,###,###", 19, False))


    End Sub

End Class
