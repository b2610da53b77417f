' Fills the taxable-calculation (real estate) report form from the data in an OutputInfoItem.
' OutputEdit opens the form, picks its layers by report kind, calls PositionSetting, then
' SetObjectData, and closes the form in a Finally block. SetObjectData copies the source table
' into a typed dataset, reads its first row, and writes the name, the era and year, and each money
' field. The money fields go through SetReportMoneyText, alone or via SetReportMoneyTextAToC,
' which decides whether a zero prints as "0" or as a blank.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 課税計算（不動産）帳票の出力編集
''' </summary>
''' <remarks></remarks>
Public Class ShzV272KazeiKeisanFudosanOutputEdit
    Inherits EditBase
    ''' <summary>
    ''' 帳票出力編集
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        Try
            ' The form is opened inside the Try, so FormClose in the Finally runs even when
            ' opening or any later step throws.
            report.FormOpen("CorShzV272KazeiKeisanFudosan", False)

            'レイヤーの設定
            Dim layerName As String = String.Empty

            ' Each listed report kind adds its own layer to A and B. Any other kind leaves
            ' layerName as String.Empty, which is passed to LayerSet unchanged.
            Select Case info.ReportSyurui
                Case ReportSyurui.残高証明書交付申請書
                    layerName = "A,B"
                Case ReportSyurui.残高限度額変更
                    layerName = "A,B,E"
                Case ReportSyurui.残高種類追加
                    layerName = "A,B,F"
            End Select

            report.LayerSet(layerName)

            '印字位置調整
            Me.PositionSetting(report, info)

            '文字の設定
            Me.SetObjectData(report, info)

        Finally
            ' The form is closed on every exit, including exceptions from PositionSetting or
            ' SetObjectData.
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

        ' Merge copies the table named after the typed table out of info.Data, so the typed row
        ' accessors can be used below.
        Dim zanteiDs As ShzV272FudosanKazeiData = New ShzV272FudosanKazeiData()
        zanteiDs.Merge(info.Data.Tables(zanteiDs.T_ShzV272FudosanKazei.TableName))
        ' Reading index 0 requires the merged table to hold at least one row, and only that first
        ' row is printed.
        Dim kazeitorihiki As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow = zanteiDs.T_ShzV272FudosanKazei(0)

        Try

            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            ' The tax period comes back as a JapaneseEra, which supplies both the era text and the
            ' year string.
            Dim fromTo As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            report.Text("Era", fromTo.Era)
            report.Text("Nenbun", fromTo.YearString)


            '居住者が有する国内にある住宅等の讓渡所得に対する個別分離課税の適用額
            SetReportMoneyTextAToC(report, "FudosanKazei1", kazeitorihiki)
            '居住者が有する国内にある土地建物等の讓渡所得に対する個別分離課税の適用額
            SetReportMoneyTextAToC(report, "FudosanKazei2", kazeitorihiki)
            '居住者が有する株式等に係る譲渡所得に対する個別分離課税の適用額の内訳項目名
            report.Text("FudosanKazeiName3", Strings.RemoveSpace(kazeitorihiki.FudosanKazeiName3))
            '居住者が有する株式等に係る譲渡所得に対する個別分離課税の適用額
            SetReportMoneyTextAToC(report, "FudosanKazei3", kazeitorihiki)
            '居住者が有する先物取引に係る雑所得に対する個別分離課税の適用額
            SetReportMoneyTextAToC(report, "FudosanKazei4", kazeitorihiki)
            '居住者が有する山林所得に係る所得に対する個別分離課税の適用額
            SetReportMoneyTextAToC(report, "FudosanKazei5", kazeitorihiki)
            '退職所得に対する個別分離課税の適用額
            SetReportMoneyText(report, "FudosanKazei6A", kazeitorihiki.FudosanKazei6A, False)
            SetReportMoneyText(report, "FudosanKazei6B", kazeitorihiki.FudosanKazei6B, False)
            SetReportMoneyText(report, "FudosanKazei7A", kazeitorihiki.FudosanKazei7A, False)
            ' 7C prints zero only when 7A is nonzero. For example, 7A = 1000 and 7C = 0 prints
            ' "0", while 7A = 0 leaves 7C blank.
            SetReportMoneyText(report, "FudosanKazei7C", kazeitorihiki.FudosanKazei7C, kazeitorihiki.FudosanKazei7A <> 0)
            '非居住者が有する国内にある委外国
            SetReportMoneyText(report, "FudosanKazei8A", kazeitorihiki.FudosanKazei8A, False)
            SetReportMoneyText(report, "FudosanKazei8B", kazeitorihiki.FudosanKazei8B, False)
            '非居住者が有する土地建物等の讓渡所得に対する個別分離課税の適用額
            SetReportMoneyText(report, "FudosanKazei9A", kazeitorihiki.FudosanKazei9A, False)
            SetReportMoneyText(report, "FudosanKazei9B", kazeitorihiki.FudosanKazei9B, False)

            '預金保険法附則第3条第7項に規定する完全支払等免税額
            SetReportMoneyTextAToC(report, "FudosanKazei10", kazeitorihiki)
            '居住者が有する生活
            SetReportMoneyTextAToC(report, "FudosanKazei11", kazeitorihiki)
            '居住者が有する確定拠出年金法に規定する個人型運用指図者
            report.Text("FudosanKazeiName12", Strings.RemoveSpace(kazeitorihiki.FudosanKazeiName12))
            SetReportMoneyTextAToC(report, "FudosanKazei12", kazeitorihiki)
            '外国税
            SetReportMoneyTextAToC(report, "FudosanKazei13", kazeitorihiki)
            '認定所得控除
            SetReportMoneyTextAToC(report, "FudosanKazei14", kazeitorihiki)
            '所得控除額
            SetReportMoneyText(report, "FudosanKazei15A", kazeitorihiki.FudosanKazei15A, False)


        Finally

            ' The dataset is disposed in the Finally so it is released even if writing a field
            ' throws.
            zanteiDs.Dispose()
            zanteiDs = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 金額テキストをセットする。
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="targetObjectName">ターゲットオブジェクト</param>
    ''' <param name="moneyValue">金額</param>
    ''' <param name="isNeedShowZero">True：ゼロを表示する　False：ゼロを表示しない（ブランクにする）</param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal, ByVal isNeedShowZero As Boolean)
        ' With no trailing 0 in the pattern, a value of zero formats to a blank field, while
        ' 1234567 becomes "1,234,567".
        Dim itemText As String = "##,###,###,###,###"
        ' The final 0 forces at least one digit, so zero prints as "0".
        If isNeedShowZero Then itemText = "##,###,###,###,##0"

        ' The formatted amount is placed at the right of a 19-character field, which is one wider
        ' than the 18-character pattern.
        report.Text(targetObjectName, Strings.RSetFormat(moneyValue, itemText, 19, False))
    End Sub

    ''' <summary>
    ''' A～Cの3つのオブジェクトの金額テキストをセットする。
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="targetObjectNameBase">ターゲットオブジェクト</param>
    ''' <param name="kazeitorihiki">課税取引の行</param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyTextAToC(ByVal report As EngineBase, ByVal targetObjectNameBase As String, ByVal kazeitorihiki As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow)

        ' Each name serves both as a column of the row and as the report object's name, so the
        ' form and the table must use the same suffixed names.
        Dim aObjectName As String = String.Format("{0}A", targetObjectNameBase)
        Dim bObjectName As String = String.Format("{0}B", targetObjectNameBase)
        Dim cObjectName As String = String.Format("{0}C", targetObjectNameBase)
        Dim a As Decimal = NullReplace.NDec(kazeitorihiki.Item(aObjectName))
        Dim b As Decimal = NullReplace.NDec(kazeitorihiki.Item(bObjectName))
        SetReportMoneyText(report, aObjectName, a, False)
        SetReportMoneyText(report, bObjectName, b, False)
        ' C shows zero only when A or B is nonzero. For example, A = 500, B = 0 and C = 0 prints
        ' "0" in C, while A = B = C = 0 leaves all three blank.
        SetReportMoneyText(report, cObjectName, NullReplace.NDec(kazeitorihiki.Item(cObjectName)), (a <> 0 OrElse b <> 0))
    End Sub

End Class
