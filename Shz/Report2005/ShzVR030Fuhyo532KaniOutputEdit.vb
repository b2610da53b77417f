' Fills the simplified-tax form 5-3 (2) report. OutputEdit opens the form, picks layers by report
' kind, applies position settings and calls SetObjectData, then closes the form in Finally.
' SetObjectData takes the first row of the same 5-3 table that the first page uses. It shows the
' circle matching the code in Fhyo5_3Kingaku21CMinashi and prints columns A, B and C of rows 20 to
' 37 with the blank-on-zero pattern.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 5-3(2)（簡易課税制度用）様式のレポート出力ロジッククラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ShzVR030Fuhyo532KaniOutputEdit
	Inherits EditBase

	''' <summary>
	''' レポート出力前処理
	''' </summary>
	''' <param name="report">エンジンのインスタンス</param>
	''' <param name="info">出力情報</param>
	''' <remarks>
	''' </remarks>
	Public Overrides Sub OutputEdit(ByVal report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)
		Try
			report.FormOpen("CorShzVR030Fuhyo532")
			'帳票の出力形式の設定
			Select Case info.ReportSyurui
				'下書用
				Case Engine.ReportSyurui.Shitagaki, Engine.ReportSyurui.CheckList
					' Draft and check-list output use layers A and B, final output adds E, and
					' Tyopri adds F; any other report kind sets no layers.
					report.LayerSet("A,B")
				Case Engine.ReportSyurui.Kakutei
					report.LayerSet("A,B,E")
				Case Engine.ReportSyurui.Tyopri
					report.LayerSet("A,B,F")
			End Select

			'印字位置制御情報を設定
			PositionSetting(report, info)

			'レポートオブジェクトにデータを設定
			SetObjectData(report, info)

		Finally
			'フォームのクローズ
			report.FormClose()
		End Try
	End Sub

	''' <summary>
	''' レポート出力データ設定
	''' </summary>
	''' <param name="report">エンジンのインスタンス</param>
	''' <param name="info">出力情報</param>
	''' <remarks>
	''' </remarks>
	Private Sub SetObjectData(ByVal report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)
		' 付表5-3
		Dim data As New ShzVR030Fhyo5_3KaniData()
		data.Merge(info.Data.Tables(data.T_ShzVR030Fhyo5_3Kani.TableName))
		Dim dataRow As ShzVR030Fhyo5_3KaniData.T_ShzVR030Fhyo5_3KaniRow = data.T_ShzVR030Fhyo5_3Kani.Item(0)

		' Codes "1" to "6" select CIRCLE(90) down to CIRCLE(40). Any other value, including
		' Nothing, shows no circle, because Equals on the string literal returns False for it.
		report.Visible("CIRCLE(90)", "1".Equals(dataRow.Fhyo5_3Kingaku21CMinashi))
		report.Visible("CIRCLE(80)", "2".Equals(dataRow.Fhyo5_3Kingaku21CMinashi))
		report.Visible("CIRCLE(70)", "3".Equals(dataRow.Fhyo5_3Kingaku21CMinashi))
		report.Visible("CIRCLE(60)", "4".Equals(dataRow.Fhyo5_3Kingaku21CMinashi))
		report.Visible("CIRCLE(50)", "5".Equals(dataRow.Fhyo5_3Kingaku21CMinashi))
		report.Visible("CIRCLE(40)", "6".Equals(dataRow.Fhyo5_3Kingaku21CMinashi))

		Dim i As Integer
		'２行目以降
		For i = 20 To 37
			Call SetReportMoneyText(report, "Fhyo5_3Kingaku{0}A", dataRow, "Fhyo5_3Kingaku{0}A", i)
			Call SetReportMoneyText(report, "Fhyo5_3Kingaku{0}B", dataRow, "Fhyo5_3Kingaku{0}B", i)
			Call SetReportMoneyText(report, "Fhyo5_3Kingaku{0}C", dataRow, "Fhyo5_3Kingaku{0}C", i)
		Next

		data.Dispose()
		data = Nothing
	End Sub


	''' <summary>
	''' レポートオブジェクトに対して金額出力を行う
	''' </summary>
	''' <param name="report">エンジンのインスタンス</param>
	''' <param name="targetObjectExpression">レポート出力対象オブジェクト名</param>
	''' <param name="sourceRow">出力対象のデータセット(レポート単位ではなく、オブジェクト単位)</param>
	''' <param name="targetColumnExpression">データセットの金額項目名</param>
	''' <param name="objectIndex">レポート出力対象オブジェクトの対応するインデックス</param>
	''' <remarks>
	''' </remarks>
	Private Sub SetReportMoneyText(ByVal report As Engine.EngineBase, _
		 ByVal targetObjectExpression As String, _
		 ByVal sourceRow As DataRow, _
		 ByVal targetColumnExpression As String, _
		 ByVal objectIndex As Integer)
		' Builds both the object name and the column name from objectIndex and right-aligns the
		' amount to width 19.
		report.Text(String.Format(targetObjectExpression, objectIndex), _
		Strings.RSetFormat(NullReplace.NDec(sourceRow.Item(String.Format(targetColumnExpression, objectIndex))), _
			"##,###,###,###,###", 19, False))
	End Sub

End Class
