' Fills form 2-1 of the general taxation report. OutputEdit opens the form, sets layers by report
' kind, applies position settings and runs EditDataSet, then closes the form in Finally.
' EditDataSet takes the first row of the client-info table and of the 2-1 table and writes the
' period dates and the representative name. It then prints every column whose name starts with
' Fhyo and does not end with Kbn. It also prints the taxable sales ratio and, when it applies, a
' note on the substitute ratio.
Option Explicit On 

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class ShzVR051Fuhyo21IppanOutputEdit
	Inherits EditBase
#Region "  レポート出力前処理"
	''' <summary>
	''' レポート出力前処理
	''' </summary>
	''' <param name="report">エンジンのインスタンス</param>
	''' <param name="info">出力情報</param>
	''' <remarks>
	''' </remarks>
	Public Overrides Sub OutputEdit(ByVal report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)
		' 様式名の設定
		report.FormOpen("CorShzVR051Fuhyo21")
		' FormOpen runs before the Try, so the Finally close covers only the steps below.
		Try
			'帳票の出力形式の設定
			Select Case info.ReportSyurui
				'下書用
				Case Engine.ReportSyurui.Shitagaki, Engine.ReportSyurui.CheckList
					report.LayerSet("A,B")
				Case Engine.ReportSyurui.Kakutei
					report.LayerSet("A,B,E")
				Case Engine.ReportSyurui.Tyopri
					report.LayerSet("A,B,F")
			End Select

			PositionSetting(report, info)

			'' 各種項目の設定
			EditDataSet(report, info)
		Finally
			'フォームのクローズ
			report.FormClose()
		End Try
	End Sub
#End Region

#Region "  プライベートメソッド"
	''' <summary>
	''' データセットの編集を行う
	''' </summary>
	''' <param name="report">エンジンのインスタンス</param>
	''' <param name="info">出力情報</param>
	''' <remarks>
	''' </remarks>
	Private Sub EditDataSet(ByVal report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)
		' 部内コード変換クラスのインスタンス化
		Dim ac As New ShzKomonsakiInfoData

		ac.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

		' Only row 0 is used, so an empty table makes Item(0) throw.
		Dim acRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = ac.M_CmmKomonsakiInfo.Item(0)

		Dim dataRow As DataRow
		dataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

		' データセットの取得
		Dim data As New ShzVR051Fhyo2_1IppanData()
		data.Merge(info.Data.Tables("T_ShzVR051Fhyo2_1Ippan"))

		' データセットの取得
		Dim d As ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanRow
		d = data.T_ShzVR051Fhyo2_1Ippan.Item(0)

		Dim format As String

		' 付表2-1の各項目についてレポート出力に設定
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", dataRow.Item("FromKazeiKikan"))
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", dataRow.Item("ToKazeiKikan"))
		ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

		' 金額項目のリストアップ
		Dim moneyFieldList As New ArrayList
		Dim column As DataColumn
		' Columns are taken in table order, and names ending in Kbn are kept out of the amount
		' output.
		For Each column In d.Table.Columns
			' プレフィックスが"Fhyo"で接尾語が"Kbn"以外の項目を追加
			If column.ColumnName.StartsWith("Fhyo") AndAlso _
				(Not column.ColumnName.EndsWith("Kbn")) Then
				moneyFieldList.Add(column.ColumnName)
			End If
		Next

		' リストアップされたすべての項目に対して、書式を変えて値を設定する
		Dim currentObjectName As String
		For Each currentObjectName In moneyFieldList
			' Totals 4F and 7F print 0 when any of their source rows (1F to 3F, or 5F and 6F) is
			' nonzero; every other column prints blank when zero. Example: 1F = 0, 2F = 300, 3F =
			' 0 and 4F = 0 prints 4F as 0.
			If currentObjectName.Equals("Fhyo2_1Kingaku4F") Then
				' "Fhyo2_1Kingaku4F"項目の場合
				If d.Fhyo2_1Kingaku1F <> 0 OrElse d.Fhyo2_1Kingaku2F <> 0 OrElse _
					d.Fhyo2_1Kingaku3F <> 0 Then
					format = "##,###,###,###,##0"
				Else
					format = "##,###,###,###,###"
				End If

				' Casting to DataRow lets the loop read each column by the name held in the string
				' list.
				report.Text(currentObjectName, Strings.RSetFormat(NullReplace.NDec(CType(d, DataRow).Item(currentObjectName)), _
						 format, 19))
			ElseIf currentObjectName.Equals("Fhyo2_1Kingaku7F") Then
				' "Fhyo2_1Kingaku7F"項目の場合
				If d.Fhyo2_1Kingaku5F <> 0 OrElse d.Fhyo2_1Kingaku6F <> 0 Then
					format = "##,###,###,###,##0"
				Else
					format = "##,###,###,###,###"
				End If
				report.Text(currentObjectName, Strings.RSetFormat(NullReplace.NDec(CType(d, DataRow).Item(currentObjectName)), _
						 format, 19))
			Else
				' 上記分類以外の場合
				report.Text(currentObjectName, Strings.RSetFormat(NullReplace.NDec(CType(d, DataRow).Item(currentObjectName)), _
						 "##,###,###,###,###", 19))
			End If
		Next

		' A zero ratio leaves the object unwritten; otherwise the ratio prints with two decimals
		' in a width of 6.
		If d.KazeiUriageRate <> 0 Then
			report.Text("KazeiUriageRate", Strings.RSetFormat(d.KazeiUriageRate, "##0.00", 6))
		End If

		'--------------
		'　個別対応方式・課税売上割合に準ずる割合
		If (acRow.ShirekojoAnbunKbn AndAlso acRow.JunzuruWariai <> 0) Then
			' The note appears only when ShirekojoAnbunKbn is set and JunzuruWariai is nonzero,
			' with the ratio formatted to two decimals in a width of 5.
			report.Text("Junzuruwariai", String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", Strings.RSetFormat(acRow.JunzuruWariai, "#0.00", 5)))
		End If
		'--------------

		' リソース開放
		ac.Dispose()
		ac = Nothing

		data.Dispose()
		data = Nothing
	End Sub
#End Region

End Class
