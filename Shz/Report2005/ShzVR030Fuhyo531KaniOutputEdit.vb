' Fills the simplified-tax form 5-3 report. OutputEdit opens the form, picks print layers by
' report kind, applies position settings and then calls SetObjectData, and it closes the form even
' when a step fails. SetObjectData reads the first row of the client-info table and of the 5-3
' table. It writes the period dates and the representative name, then prints rows 1 to 12 and the
' lower rows 13 to 19 through the SetReportMoneyText overloads. Each overload chooses between a
' blank-on-zero pattern and a pattern that shows 0. Last, it decides which of six
' business-category circles to show from the client flags and row 5.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 5-3（簡易課税制度用）様式のレポート出力処理
''' </summary>
''' <remarks>
''' </remarks>
Public Class ShzVR030Fuhyo531KaniOutputEdit
	Inherits EditBase
	''' <summary>
	''' レポート出力前処理
	''' </summary>
	''' <param name="report">エンジンのインスタンス</param>
	''' <param name="info">出力情報</param>
	''' <remarks>
	''' </remarks>
	Public Overrides Sub OutputEdit(ByVal report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)
		' The Finally block closes the form whatever happens in the steps below, including a
		' failure while filling data.
		Try

			report.FormOpen("CorShzVR030Fuhyo531")
			'帳票の出力形式の設定
			Select Case info.ReportSyurui
				'下書用
				Case Engine.ReportSyurui.Shitagaki, Engine.ReportSyurui.CheckList
					' Draft and check-list output use only layers A and B, final output adds E,
					' and the Tyopri kind adds F; any other report kind leaves the layer setting
					' untouched.
					report.LayerSet("A,B")
				Case Engine.ReportSyurui.Kakutei
					report.LayerSet("A,B,E")
				Case Engine.ReportSyurui.Tyopri
					report.LayerSet("A,B,F")
			End Select

			'印字位置制御情報の設定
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
		' 5行目の金額がすべて0かどうか
		Dim kbnKehi1 As Boolean = False

		' 事業区分ごとの丸印の判定
		Dim kbnJigyo1 As Boolean
		Dim kbnJigyo2 As Boolean
		Dim kbnJigyo3 As Boolean
		Dim kbnJigyo4 As Boolean
		Dim kbnJigyo5 As Boolean
		Dim kbnJigyo6 As Boolean


		' 部内コード変換クラスのインスタンス化
		Dim ac As New ShzKomonsakiInfoData
		ac.Merge(info.Data.Tables(ac.M_CmmKomonsakiInfo.TableName))
		' Only the first row of each table is used, so an empty merged table makes Item(0) throw
		' before anything is printed.
		Dim acRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = ac.M_CmmKomonsakiInfo.Item(0)

		' 付表5-3
		Dim data As New ShzVR030Fhyo5_3KaniData()
		data.Merge(info.Data.Tables(data.T_ShzVR030Fhyo5_3Kani.TableName))
		Dim dataRow As ShzVR030Fhyo5_3KaniData.T_ShzVR030Fhyo5_3KaniRow = data.T_ShzVR030Fhyo5_3Kani.Item(0)

		'表紙相当
		Dim shinkokuDataRow As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)
		' The period start and end dates go to the objects prefixed KIKAN-ZI- and KIKAN-IT-, taken
		' from the shared return row rather than the 5-3 row.
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokuDataRow.Item("FromKazeiKikan"))
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokuDataRow.Item("ToKazeiKikan"))
		ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

		Dim i As Integer

		'-----------------------------
		'２行目以降
		'-----------------------------
		For i = 1 To 12
			' For rows 1 to 12, columns A and B always use the all-# pattern, so a zero amount
			' prints nothing and a negative amount is not clamped.
			Call SetReportMoneyText(report, "Fhyo5_3Kingaku{0}A", dataRow, "Fhyo5_3Kingaku{0}A", i)
			Call SetReportMoneyText(report, "Fhyo5_3Kingaku{0}B", dataRow, "Fhyo5_3Kingaku{0}B", i)
			' For rows 6 to 12, column C prints 0 rather than blank when A or B of the same row is
			' nonzero, and a negative C is clamped to 0. Rows 1 to 5 print C blank-on-zero and
			' unclamped. Example: row 8 with A = 1,000, B = 0 and C = 0 prints C as 0.
			If (i >= 6 AndAlso i <= 12) Then
				Dim conditions As New List(Of Object)
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}A", i)))
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}B", i)))
				Call SetReportMoneyText(report, "Fhyo5_3Kingaku{0}C", dataRow, "Fhyo5_3Kingaku{0}C", i, False, conditions)
			Else
				Call SetReportMoneyText(report, "Fhyo5_3Kingaku{0}C", dataRow, "Fhyo5_3Kingaku{0}C", i)
			End If
			' The ratio for rows 7 to 12 is written only when A or B is nonzero; otherwise the
			' ratio object is not touched at all.
			If (i >= 7 AndAlso i <= 12) Then
				If NDec(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}A", i))) <> 0 OrElse NDec(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}B", i))) <> 0 Then
					Call SetReportUriageWariaiText(report, "Fhyo5_3Kingaku{0}CWariai", dataRow, "Fhyo5_3Kingaku{0}CWariai", i)
				End If
			End If
		Next

		'-----------------------------
		'下段
		'-----------------------------
		Dim inColumnNameA As String = String.Empty
		Dim inColumnNameB As String = String.Empty
		Dim shikakari As String() = Nothing
		Dim gedan As Integer = 0

		' Lower rows 13 to 19 pair with upper rows 6 to 12 (i - 7), and the A and B of the upper
		' row decide whether zeros print as 0. Example: i = 15 uses Fhyo5_3Kingaku8A and
		' Fhyo5_3Kingaku8B as conditions.
		For i = 13 To 19
			inColumnNameA = String.Format("Fhyo5_3Kingaku{0}A", i - 7)
			inColumnNameB = String.Format("Fhyo5_3Kingaku{0}B", i - 7)
			If (13 = i) Then
				' Row 13 passes a column name to the ParamArray overload. A negative amount is
				' clamped to 0, and 0 shows only when the matching amount of row 6 is nonzero.
				SetReportMoneyText(report, "Fhyo5_3Kingaku{0}A", dataRow, "Fhyo5_3Kingaku{0}A", i, inColumnNameA)
				SetReportMoneyText(report, "Fhyo5_3Kingaku{0}B", dataRow, "Fhyo5_3Kingaku{0}B", i, inColumnNameB)
			Else
				' gedan maps rows 14 to 19 onto object indexes 1 to 6 for the zero, parenthesis
				' and minus objects.
				gedan = i - 13
				' 付表5-3 下段A 行のとき
				'数値がマイナスの場合は()で表記、数値がプラスの場合、前に付いていた()を消す
				If (Not ReportCommonInfo.Instance.Etax AndAlso NDec(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}A", i))) < 0) Then
					' The negative path is taken only when Etax is false. The regular amount
					' object is blanked, the zero object gets 0, and the amount goes into
					' ZeiritsuMinusA between parentheses. With Etax true, a negative amount takes
					' the Else path and is clamped to 0.
					report.Text(String.Format("Fhyo5_3Kingaku{0}A", i), String.Empty)
					report.Text(String.Format("ZeiritsuZeroA({0})", gedan), 0)
					report.Text(String.Format("ZeiritsuLeftkakkoA({0})", gedan), "(")
					SetReportMoneyTextGedan(report, "ZeiritsuMinusA({0})", dataRow, "Fhyo5_3Kingaku{0}A", i, gedan)
					report.Text(String.Format("ZeiritsuRightkakkoA({0})", gedan), ")")
				Else
					' In the positive, zero or e-Tax case, the amount prints through the
					' ParamArray overload keyed on the upper row, and all four parenthesis-related
					' objects for this index are emptied.
					SetReportMoneyText(report, "Fhyo5_3Kingaku{0}A", dataRow, "Fhyo5_3Kingaku{0}A", i, inColumnNameA)
					report.Text(String.Format("ZeiritsuZeroA({0})", gedan), String.Empty)
					report.Text(String.Format("ZeiritsuLeftkakkoA({0})", gedan), String.Empty)
					report.Text(String.Format("ZeiritsuMinusA({0})", gedan), String.Empty)
					report.Text(String.Format("ZeiritsuRightkakkoA({0})", gedan), String.Empty)
				End If

				'数値がマイナスの場合は()で表記、数値がプラスの場合、前に付いていた()を消す
				If (Not ReportCommonInfo.Instance.Etax AndAlso NDec(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}B", i))) < 0) Then
					' Column B follows the same rule as column A, using its own B-suffixed
					' objects.
					report.Text(String.Format("Fhyo5_3Kingaku{0}B", i), String.Empty)
					report.Text(String.Format("ZeiritsuZeroB({0})", gedan), 0)
					report.Text(String.Format("ZeiritsuLeftkakkoB({0})", gedan), "(")
					SetReportMoneyTextGedan(report, "ZeiritsuMinusB({0})", dataRow, "Fhyo5_3Kingaku{0}B", i, gedan)
					report.Text(String.Format("ZeiritsuRightkakkoB({0})", gedan), ")")
				Else
					SetReportMoneyText(report, "Fhyo5_3Kingaku{0}B", dataRow, "Fhyo5_3Kingaku{0}B", i, inColumnNameB)
					report.Text(String.Format("ZeiritsuZeroB({0})", gedan), String.Empty)
					report.Text(String.Format("ZeiritsuLeftkakkoB({0})", gedan), String.Empty)
					report.Text(String.Format("ZeiritsuMinusB({0})", gedan), String.Empty)
					report.Text(String.Format("ZeiritsuRightkakkoB({0})", gedan), String.Empty)
				End If
			End If

			'右セル - 下段のCは、以下の計算式で算出する。
			Dim conditions As New List(Of Object)
			' Row 13's C prints 0 when A or B of row 6, or any C from rows 14 to 19, is nonzero.
			' Rows 14 to 19 check only A and B of the paired upper row. In both cases a negative C
			' is clamped to 0.
			If 13 = i Then

				conditions.Add(dataRow.Item(inColumnNameA))
				conditions.Add(dataRow.Item(inColumnNameB))
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}C", i + 1)))
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}C", i + 2)))
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}C", i + 3)))
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}C", i + 4)))
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}C", i + 5)))
				conditions.Add(dataRow.Item(String.Format("Fhyo5_3Kingaku{0}C", i + 6)))
			Else
				conditions.Add(dataRow.Item(inColumnNameA))
				conditions.Add(dataRow.Item(inColumnNameB))
			End If
			SetReportMoneyText(report, "Fhyo5_3Kingaku{0}C", dataRow, "Fhyo5_3Kingaku{0}C", i, False, conditions)
		Next

		' If either kbnKehi1 or JigyobunruiKbn is true, every flag below becomes true, which hides
		' all six circles.
		kbnKehi1 = (dataRow.Fhyo5_3Kingaku5A = 0 AndAlso dataRow.Fhyo5_3Kingaku5B = 0 AndAlso dataRow.Fhyo5_3Kingaku5C = 0)

		' A circle is shown when its flag is false. For categories 1 and 3 to 6, that means the
		' matching JigyoKbn is set while kbnKehi1 and JigyobunruiKbn are both false.
		kbnJigyo1 = (Not acRow.JigyoKbn1 OrElse kbnKehi1 OrElse acRow.JigyobunruiKbn)

		' Category 2's circle also shows when no JigyoKbn is set at all. Example: all six JigyoKbn
		' false, kbnKehi1 false and JigyobunruiKbn false gives kbnJigyo2 = False, so CIRCLE(80)
		' shows while the other five stay hidden.
		kbnJigyo2 = ((acRow.JigyoKbn1 OrElse acRow.JigyoKbn2 OrElse acRow.JigyoKbn3 OrElse acRow.JigyoKbn4 OrElse acRow.JigyoKbn5 OrElse acRow.JigyoKbn6 _
		 OrElse kbnKehi1 OrElse acRow.JigyobunruiKbn) AndAlso (Not acRow.JigyoKbn2 OrElse kbnKehi1 OrElse acRow.JigyobunruiKbn))

		kbnJigyo3 = (Not acRow.JigyoKbn3 OrElse kbnKehi1 OrElse acRow.JigyobunruiKbn)
		kbnJigyo4 = (Not acRow.JigyoKbn4 OrElse kbnKehi1 OrElse acRow.JigyobunruiKbn)
		kbnJigyo5 = (Not acRow.JigyoKbn5 OrElse kbnKehi1 OrElse acRow.JigyobunruiKbn)
		kbnJigyo6 = (Not acRow.JigyoKbn6 OrElse kbnKehi1 OrElse acRow.JigyobunruiKbn)

		' Circles 90 down to 40 correspond to categories 1 to 6, and each is visible only when its
		' flag is false.
		report.Visible("CIRCLE(90)", Not kbnJigyo1)
		report.Visible("CIRCLE(80)", Not kbnJigyo2)
		report.Visible("CIRCLE(70)", Not kbnJigyo3)
		report.Visible("CIRCLE(60)", Not kbnJigyo4)
		report.Visible("CIRCLE(50)", Not kbnJigyo5)
		report.Visible("CIRCLE(40)", Not kbnJigyo6)

		' The merged local copies are disposed only after every read from acRow and dataRow is
		' finished.
		ac.Dispose()
		ac = Nothing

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
		' Both the object name and the column name are built by putting objectIndex into {0}. The
		' amount is right-aligned to width 19 with the all-# pattern, so zero prints blank and
		' negatives are not clamped.
		report.Text(String.Format(targetObjectExpression, objectIndex), _
		Strings.RSetFormat(NullReplace.NDec(sourceRow.Item(String.Format(targetColumnExpression, objectIndex))), _
			"##,###,###,###,###", 19, False))
	End Sub

	Private Sub SetReportMoneyTextGedan(ByVal report As Engine.EngineBase, _
		 ByVal targetObjectExpression As String, _
		 ByVal sourceRow As DataRow, _
		 ByVal targetColumnExpression As String, _
		 ByVal objectIndex As Integer, _
		 ByVal addObjectIndex As Integer)
		' Reads the column for objectIndex but writes the object for addObjectIndex. Example:
		' objectIndex 14 with addObjectIndex 1 reads Fhyo5_3Kingaku14A into ZeiritsuMinusA(1).
		report.Text(String.Format(targetObjectExpression, addObjectIndex), _
		Strings.RSetFormat(NullReplace.NDec(sourceRow.Item(String.Format(targetColumnExpression, objectIndex))), _
			"##,###,###,###,###", 19, False))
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
	''' データ列によって算出後金額が"0"固定でよいのか、その他の要因で"0"が算出された結果なのかを
	''' 判定し、書式の違う2種類の書式から適切なものを選択して出力するためのメソッド
	''' </remarks>
	Private Sub SetReportMoneyText(ByVal report As Engine.EngineBase, _
		 ByVal targetObjectExpression As String, _
		 ByVal sourceRow As DataRow, _
		 ByVal targetColumnExpression As String, _
		 ByVal objectIndex As Integer, _
		 ByVal ParamArray zeroOutputConditionColumns() As String)

		'出力金額をデータから取得する
		Dim value As Decimal = NDec(sourceRow.Item(String.Format(targetColumnExpression, objectIndex)))

		' In this overload a negative amount always prints as 0.
		If (0 > value) Then
			value = 0
		End If

		'出力条件となる「ブランク」判定を行う列名のデータをデータから取得する
		Dim formatString As String = "##,###,###,###,###"
		Dim condition As String
		' The conditions are column names looked up in sourceRow. The first nonzero one switches
		' to the pattern ending in 0, so a zero amount prints 0; with no names given, zero prints
		' blank.
		For Each condition In zeroOutputConditionColumns
			If (0 <> NDec(sourceRow.Item(condition))) Then
				formatString = "##,###,###,###,##0"
				Exit For
			End If
		Next

		report.Text(String.Format(targetObjectExpression, objectIndex), _
			Strings.RSetFormat(value, formatString, 19, False))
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
	''' データ列によって算出後金額が"0"固定でよいのか、その他の要因で"0"が算出された結果なのかを
	''' 判定し、書式の違う2種類の書式から適切なものを選択して出力するためのメソッド
	''' </remarks>
	Private Sub SetReportMoneyText(ByVal report As Engine.EngineBase, _
		 ByVal targetObjectExpression As String, _
		 ByVal sourceRow As DataRow, _
		 ByVal targetColumnExpression As String, _
		 ByVal objectIndex As Integer, _
		 ByVal isMinusOutput As Boolean, _
		 ByVal zeroOutputConditionData As List(Of Object))

		'出力金額をデータから取得する
		Dim value As Decimal = NDec(sourceRow.Item(String.Format(targetColumnExpression, objectIndex)))

		' Negatives are kept only when isMinusOutput is true, and every call in this class passes
		' False.
		If (Not isMinusOutput) Then
			If (0 > value) Then
				value = 0
			End If
		End If

		'出力条件となる「ブランク」判定を行う列名のデータをデータから取得する
		Dim formatString As String = "##,###,###,###,###"
		Dim condition As Object
		' Unlike in the ParamArray overload, the conditions here are already values, not column
		' names; an empty list keeps the blank-on-zero pattern.
		For Each condition In zeroOutputConditionData
			If (0 <> NDec(condition)) Then
				formatString = "##,###,###,###,##0"
				Exit For
			End If
		Next

		report.Text(String.Format(targetObjectExpression, objectIndex), _
			Strings.RSetFormat(value, formatString, 19, False))
	End Sub

	''' <summary>
	''' レポートオブジェクトに対して課税売上割合の金額出力を行う
	''' </summary>
	''' <param name="report">エンジンのインスタンス</param>
	''' <param name="targetObjectExpression">レポート出力対象オブジェクト名</param>
	''' <param name="sourceRow">出力対象のデータセット(レポート単位ではなく、オブジェクト単位)</param>
	''' <param name="targetColumnExpression">データセットの金額項目名</param>
	''' <param name="objectIndex">レポート出力対象オブジェクトの対応するインデックス</param>
	''' <remarks>
	''' </remarks>
	Private Sub SetReportUriageWariaiText(ByVal report As Engine.EngineBase, _
		 ByVal targetObjectExpression As String, _
		 ByVal sourceRow As DataRow, _
		 ByVal targetColumnExpression As String, _
		 ByVal objectIndex As Integer)
		' Prints the ratio with one decimal in a width of 6, without the extra flag argument that
		' the amount helpers pass.
		report.Text(String.Format(targetObjectExpression, objectIndex), _
		Strings.RSetFormat(NullReplace.NDec(sourceRow.Item(String.Format(targetColumnExpression, objectIndex))), _
			"##0.0", 6))
	End Sub
End Class
