Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
''' <summary>
''' 所得税 - 課税総所得金額等の計算書（不動産）.
''' </summary>
''' <remarks></remarks>
Public Class Shz8PerKazeiKeisanFudosanOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 帳票出力処理.
    ''' </summary>
    ''' <param name="report">出力先のレポートオブジェクト</param>
    ''' <param name="info">印刷対象の印刷出力情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase,
                                    ByVal info As OutputInfoItem)

        report.FormOpen("CorShz8PerKazeiKeisanFudosan", False)

        '２００５年帳票課税総所得金額等の計算書（不動産）（Shz8perKazeiKeisanFudosanOutputEdit）

        ' --------------------------------------
        '  レポート制御処理を行う箇所
        ' --------------------------------------
        Try
            ' Only these three report kinds set layers; any other kind, such as the blank PDF
            ' variant, leaves the layers as the form opened them.
            Select Case info.ReportSyurui
                Case ReportSyurui.PDFKakunou
                    report.LayerSet("A,B")
                Case ReportSyurui.SyomenPDFKakunou
                    report.LayerSet("A,B,E")
                Case ReportSyurui.SyomenPrint
                    report.LayerSet("A,B,F")
            End Select

            ' ''ポジション設定
            MyBase.PositionSetting(report, info)

            ' ''データセット
            EditDataSet(report, info)

        Finally
            ' FormClose sits in Finally so the form is closed even if EditDataSet throws, for
            ' example when the table has no rows.
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' データセット.
    ''' </summary>
    ''' <param name="report">出力先のレポートオブジェクト</param>
    ''' <param name="info">印刷対象の印刷出力情報</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase,
                            ByVal info As OutputInfoItem)

        Dim fudosan As New Shz8perFudosanKazeiData

        Try
            ' The source table is looked up by the typed table's own TableName, so it must carry
            ' that same name in info.Data, and row 0 must exist or the index below throws.
            fudosan.Merge(info.Data.Tables(fudosan.T_Shz8perFudosanKazei.TableName))


            Dim fudosanRow As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = fudosan.T_Shz8perFudosanKazei(0)

            ' 確定申告書Aから納税者名を転写する.
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            ' The era and the year both come from one JapaneseEra value returned by
            ' GetOutputKazeiKikan and are written to separate fields.
            Dim kikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            report.Text("Era", kikan.Era)
            report.Text("Nenbun", kikan.YearString)

            SetReportMoneyTextAToE(report, "FudosanKazei1", fudosanRow)
            SetReportMoneyTextAToE(report, "FudosanKazei2", fudosanRow)
            report.Text("FudosanKazeiName3", RemoveSpace(fudosanRow.FudosanKazeiName3))
            SetReportMoneyTextAToE(report, "FudosanKazei3", fudosanRow)
            SetReportMoneyTextAToE(report, "FudosanKazei4", fudosanRow)
            SetReportMoneyTextAToE(report, "FudosanKazei5", fudosanRow)

            ' Single-column lines pass an explicit flag. Only FudosanKazei7C uses a condition,
            ' printing zero whenever FudosanKazei7A is nonzero; the other single-column lines
            ' leave zero blank.
            SetReportMoneyText(report, "FudosanKazei6A", fudosanRow.FudosanKazei6A, False)
            SetReportMoneyText(report, "FudosanKazei6B", fudosanRow.FudosanKazei6B, False)
            SetReportMoneyText(report, "FudosanKazei7A", fudosanRow.FudosanKazei7A, False)
            SetReportMoneyText(report, "FudosanKazei7C", fudosanRow.FudosanKazei7C, fudosanRow.FudosanKazei7A <> 0)
            SetReportMoneyText(report, "FudosanKazei7D", fudosanRow.FudosanKazei7D, False)
            SetReportMoneyText(report, "FudosanKazei7E", fudosanRow.FudosanKazei7E, False)
            SetReportMoneyText(report, "FudosanKazei8A", fudosanRow.FudosanKazei8A, False)
            SetReportMoneyText(report, "FudosanKazei8B", fudosanRow.FudosanKazei8B, False)
            SetReportMoneyText(report, "FudosanKazei9A", fudosanRow.FudosanKazei9A, False)
            SetReportMoneyText(report, "FudosanKazei9B", fudosanRow.FudosanKazei9B, False)
            SetReportMoneyTextAToE(report, "FudosanKazei10", fudosanRow)
            SetReportMoneyTextAToE(report, "FudosanKazei11", fudosanRow)
            report.Text("FudosanKazeiName12", RemoveSpace(fudosanRow.FudosanKazeiName12))
            SetReportMoneyTextAToE(report, "FudosanKazei12", fudosanRow)
            SetReportMoneyTextAToE(report, "FudosanKazei13", fudosanRow)
            SetReportMoneyTextAToE(report, "FudosanKazei14", fudosanRow)
            SetReportMoneyText(report, "FudosanKazei15A", fudosanRow.FudosanKazei15A, False)

        Finally
            ' Disposing in Finally releases the typed dataset whether or not writing the fields
            ' succeeded.
            fudosan.Dispose()
            fudosan = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' ０出力しないか否かを設定できる汎用メソッドです.
    ''' </summary>
    ''' <param name="report">出力先のレポートオブジェクト</param>
    ''' <param name="targetObjectName">項目名称</param>
    ''' <param name="moneyValue">金額</param>
    ''' <remarks></remarks>
    Private Overloads Sub SetReportMoneyText(ByVal report As EngineBase,
                                             ByVal targetObjectName As String,
                                             ByVal moneyValue As Decimal,
                                             ByVal isNeedShowZero As Boolean)

        ' Unlike the stage-two sheet's overload, this one passes the amount on unchanged, so
        ' negatives are not clamped; isNeedShowZero only swaps the all-# pattern for the one
        ' ending in 0.
        Dim payFormat As String

        payFormat = "##,###,###,###,###"

        If isNeedShowZero Then
            payFormat = "##,###,###,###,##0"
        End If

        report.Text(targetObjectName, RSetFormat(moneyValue, payFormat, 19, False))

    End Sub

    ''' <summary>
    ''' AからEエリアの金額を一括で設定する汎用メソッドです.
    ''' </summary>
    ''' <param name="report">出力先のレポートオブジェクト</param>
    ''' <param name="targetObjectNameBase">項目名称のベース</param>
    ''' <param name="kazeitorihiki">金額データ</param>
    Private Sub SetReportMoneyTextAToE(ByVal report As EngineBase,
                                       ByVal targetObjectNameBase As String,
                                       ByVal kazeitorihiki As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow)

        ' Form field names and row column names are the same strings. For example, the base
        ' FudosanKazei10 gives FudosanKazei10A to FudosanKazei10E for both, so a missing column
        ' makes the row's Item lookup throw.
        Dim targetObjectNameA As String = String.Format("{0}A", targetObjectNameBase)
        Dim targetObjectNameB As String = String.Format("{0}B", targetObjectNameBase)
        Dim targetObjectNameC As String = String.Format("{0}C", targetObjectNameBase)
        Dim targetObjectNameD As String = String.Format("{0}D", targetObjectNameBase)
        Dim targetObjectNameE As String = String.Format("{0}E", targetObjectNameBase)
        ' A and B are read first because they decide how C is printed. With 10A = 120,000 and 10B
        ' = 0, a zero 10C prints 0, while zero values in B, D and E stay blank.
        Dim moneyA As Decimal = NDec(kazeitorihiki.Item(targetObjectNameA))
        Dim moneyB As Decimal = NDec(kazeitorihiki.Item(targetObjectNameB))

        SetReportMoneyText(report, targetObjectNameA, moneyA, False)
        SetReportMoneyText(report, targetObjectNameB, moneyB, False)
        SetReportMoneyText(report, targetObjectNameC, NDec(kazeitorihiki.Item(targetObjectNameC)), (moneyA <> 0 OrElse moneyB <> 0))
        SetReportMoneyText(report, targetObjectNameD, NDec(kazeitorihiki.Item(targetObjectNameD)), False)
        SetReportMoneyText(report, targetObjectNameE, NDec(kazeitorihiki.Item(targetObjectNameE)), False)

    End Sub

End Class
