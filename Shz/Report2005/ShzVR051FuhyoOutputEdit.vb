' Fills three consumption tax schedule forms (2-2, 2-3 and 6) from tables in the OutputInfoItem's
' dataset. In each class, OutputEdit opens its form, picks layers from the report kind, calls the
' inherited PositionSetting and then its own EditDataSet. The form is closed in a Finally block,
' so it is closed even when filling fails. EditDataSet merges the needed tables into typed
' datasets and writes the taxable period and representative name through ShzReportCommon. It then
' writes every column whose name starts with "Fhyo" and does not end in "Kbn", using an all-#
' pattern for most and a pattern ending in 0 for a few, chosen from sibling amounts.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

' 2・2　控除対象仕入税額等の計算表（一般用）
Public Class ShzVR051Fuhyo22IppanOutputEdit
	Inherits EditBase

	Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		' 帳票起動
		report.FormOpen("CorShzVR051Fuhyo22", False)

		Try
			' Layer設定
			Select Case info.ReportSyurui
				Case ReportSyurui.様式のみ, ReportSyurui.様式のみ控用
					report.LayerSet("A,B")
				Case ReportSyurui.現行データ重畳
					report.LayerSet("A,B,E")
				Case ReportSyurui.旧データ重畳
					report.LayerSet("A,B,F")
			End Select

			' 配置設定
			PositionSetting(report, info)

			' データセット
			EditDataSet(report, info)

		Finally
			report.FormClose()
		End Try

	End Sub

	Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		Dim dataYen As String
		Dim shinkokuData As DataRow

		' 消費税特例申告書より、課税期間を取得する。
		Dim ZUData As New ShzKomonsakiInfoData()
		ZUData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
		' Index 0 requires the client info table to hold at least one row; an empty table throws
		' here, and the Finally in OutputEdit still closes the form.
		Dim ZURow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = ZUData.M_CmmKomonsakiInfo(0)

		shinkokuData = ShzReportCommon.GetOutputShinkokuData(info.Data)

		' Dataset.Merge → NAMEは"T_ShzVR051Fhyo2_2Ippan"となる
		Dim Data As New ShzVR051Fhyo2_2IppanData()
		Data.Merge(info.Data.Tables("T_ShzVR051Fhyo2_2Ippan"))
		' Only the first row of the schedule table is printed, and the table must not be empty.
		Dim Row As ShzVR051Fhyo2_2IppanData.T_ShzVR051Fhyo2_2IppanRow = Data.T_ShzVR051Fhyo2_2Ippan(0)


		' 課税期間（自）
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokuData("FromKazeiKikan"))

		' 課税期間（至）
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokuData("ToKazeiKikan"))

		' 代表者の氏名
		ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

		With Row
			' 実額データ
			Dim FieldList As New ArrayList
			' Columns are collected in the typed table's column order, which is the order they are
			' written. Columns ending in Kbn are left out of printing.
			For Each column As DataColumn In .Table.Columns
				If (column.ColumnName.StartsWith("Fhyo") AndAlso Not column.ColumnName.EndsWith("Kbn")) Then
					FieldList.Add(column.ColumnName)
				End If
			Next

			For Each FieldName As String In FieldList
				If (FieldName.Equals("Fhyo2_2Kingaku4X")) Then
					If (.Fhyo2_2Kingaku1X <> 0) Then
						dataYen = "##,###,###,###,##0"
					Else
						dataYen = "##,###,###,###,###"
					End If
					report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), dataYen, 19))
				Else
					report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), "##,###,###,###,###", 19))
				End If
			Next

			' A zero rate is not printed, leaving the field blank.
			If (.KazeiUriageRate <> 0) Then
				' 課税売上割合
				report.Text("KazeiUriageRate", Strings.RSetFormat(.KazeiUriageRate, "##0.00", 6))
			End If
		End With

		' The note appears only when the flag is set and the substitute ratio is nonzero. For
		' example, 12.5 formatted with "#0.00" is shown as 12.50 inside the note.
		If (ZURow.ShirekojoAnbunKbn) Then
			If (ZURow.JunzuruWariai <> 0) Then
				Dim Text As String = String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", Strings.RSetFormat(ZURow.JunzuruWariai, "#0.00", 5))
				report.Text("Junzuruwariai", Text)
			End If
		End If
		ZUData.Dispose()
		ZUData = Nothing

		Data.Dispose()
		Data = Nothing

	End Sub

End Class


' 2・3　控除対象仕入税額等の計算表（一般用）
Public Class ShzVR051Fuhyo23IppanOutputEdit
	Inherits EditBase

	Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		' 帳票起動
		report.FormOpen("CorShzVR051Fuhyo23", False)

		Try
			' Layer設定
			Select Case info.ReportSyurui
				Case ReportSyurui.様式のみ, ReportSyurui.様式のみ控用
					report.LayerSet("A,B")
				Case ReportSyurui.現行データ重畳
					report.LayerSet("A,B,E")
				Case ReportSyurui.旧データ重畳
					report.LayerSet("A,B,F")
			End Select

			' 配置設定
			PositionSetting(report, info)

			' データセット
			EditDataSet(report, info)

		Finally
			report.FormClose()
		End Try

	End Sub

	Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		Dim dataYen As String
		Dim shinkokuData As DataRow

		' 消費税特例申告書より、課税期間を取得する。
		Dim ZUData As New ShzKomonsakiInfoData()
		ZUData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
		' Same one-row precondition as the client info table in schedule 2-2.
		Dim ZURow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = ZUData.M_CmmKomonsakiInfo(0)

		shinkokuData = ShzReportCommon.GetOutputShinkokuData(info.Data)

		' Dataset.Merge → NAMEは"T_ShzVR051Fhyo2_3Ippan"となる
		Dim Data As New ShzVR051Fhyo2_3IppanData()
		Data.Merge(info.Data.Tables("T_ShzVR051Fhyo2_3Ippan"))
		Dim Row As ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow = Data.T_ShzVR051Fhyo2_3Ippan(0)


		' 課税期間（自）
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokuData("FromKazeiKikan"))

		' 課税期間（至）
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokuData("ToKazeiKikan"))

		' 代表者の氏名
		ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

		With Row
			' 実額データ
			Dim FieldList As New ArrayList
			For Each column As DataColumn In .Table.Columns
				If (column.ColumnName.StartsWith("Fhyo") AndAlso Not column.ColumnName.EndsWith("Kbn")) Then
					FieldList.Add(column.ColumnName)
				End If
			Next

			For Each FieldName As String In FieldList
				If (FieldName.Equals("Fhyo2_3Kingaku4C")) Then
					' 29/09/16 19電対応 ---------------------------------------------------------------------- START
					If .Fhyo2_3Kingaku1C = 0 AndAlso .Fhyo2_3Kingaku2C = 0 AndAlso .Fhyo2_3Kingaku3C = 0 Then
						dataYen = "##,###,###,###,###"
					Else
						dataYen = "##,###,###,###,##0"
					End If
					' 29/09/16 19電対応 ---------------------------------------------------------------------- END
					report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), dataYen, 19))
				ElseIf (FieldName.Equals("Fhyo2_3Kingaku7C")) Then
					If (.Fhyo2_3Kingaku5C <> 0 OrElse .Fhyo2_3Kingaku6C <> 0) Then
						dataYen = "##,###,###,###,##0"
					Else
						dataYen = "##,###,###,###,###"
					End If
					report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), dataYen, 19))
				Else
					report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), "##,###,###,###,###", 19))
				End If
			Next

			' A zero rate is skipped here as in schedule 2-2.
			If (.KazeiUriageRate <> 0) Then
				' 課税売上割合
				report.Text("KazeiUriageRate", Strings.RSetFormat(.KazeiUriageRate, "##0.00", 6))
			End If
		End With

		' The substitute-ratio note follows the same two conditions as in schedule 2-2.
		If (ZURow.ShirekojoAnbunKbn) Then
			If (ZURow.JunzuruWariai <> 0) Then
				Dim Text As String = String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", Strings.RSetFormat(ZURow.JunzuruWariai, "#0.00", 5))
				report.Text("Junzuruwariai", Text)
			End If
		End If
		ZUData.Dispose()
		ZUData = Nothing

		Data.Dispose()
		Data = Nothing

	End Sub

End Class


' 6　課税売上げに係る消費税額の計算表
Public Class ShzVR051Fuhyo6OutputEdit
	Inherits EditBase

	Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		report.FormOpen("CorShzVR051Fuhyo6", False)

		Try
			Select Case info.ReportSyurui
				Case ReportSyurui.様式のみ, ReportSyurui.様式のみ控用
					report.LayerSet("A,B")
				Case ReportSyurui.現行データ重畳
					report.LayerSet("A,B,E")
				Case ReportSyurui.旧データ重畳
					report.LayerSet("A,B,F")
			End Select

			PositionSetting(report, info)
			EditDataSet(report, info)

		Finally
			report.FormClose()
		End Try

	End Sub

	Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		Dim shinkokuData As DataRow

		' The client info dataset is merged and disposed but none of its fields are written on
		' this form.
		Dim ZUData As New ShzKomonsakiInfoData()
		ZUData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
		Dim ZURow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = ZUData.M_CmmKomonsakiInfo(0)

		' Dataset.Merge → NAMEは"T_ShzVR051Fhyo6x"となる
		Dim Data As New ShzVR051Fhyo6xData()
		Data.Merge(info.Data.Tables("T_ShzVR051Fhyo6x"))
		Dim Row As ShzVR051Fhyo6xData.T_ShzVR051Fhyo6xRow = Data.T_ShzVR051Fhyo6x(0)


		shinkokuData = ShzReportCommon.GetOutputShinkokuData(info.Data)

		' 課税期間（自）
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokuData("FromKazeiKikan"))

		' 課税期間（至）
		ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokuData("ToKazeiKikan"))

		' 代表者の氏名
		ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

		With Row
			' 実額データ
			Dim FieldList As New ArrayList
			For Each column As DataColumn In .Table.Columns
				If (column.ColumnName.StartsWith("Fhyo") AndAlso Not column.ColumnName.EndsWith("Kbn")) Then
					FieldList.Add(column.ColumnName)
				End If
			Next

			For Each FieldName As String In FieldList
				' Removing the last character strips the one-letter column suffix, so every column
				' of the line-2 family matches whatever its suffix is.
				If (FieldName.Remove(FieldName.Length - 1, 1).Equals("Fhyo6Kingaku2")) Then
					' 「千円の単位」以上なら、千円未満を切り捨て、単位記号「,」を追加する。
					If (1000 <= System.Math.Abs(NullReplace.NDec(.Item(FieldName)))) Then
						report.Text(FieldName, Strings.RSetFormat(Fix(NullReplace.NDec(.Item(FieldName)) / 1000), "##,###,###,###", 16) + ",")
					End If

				ElseIf (FieldName.Remove(FieldName.Length - 1, 1).Equals("Fhyo6Kingaku6")) Then
					' The suffix ties this line-6 column to the line-3, 4 and 5 columns with the
					' same suffix, which decide its pattern.
					Dim Suffix As String = FieldName.Substring(FieldName.Length - 1)

					' 負数の場合、整数部が0でも「-」が印字できるようにする
					If (NullReplace.NDec(.Item(String.Format("Fhyo6Kingaku3{0}", Suffix))) = 0 _
						AndAlso NullReplace.NDec(.Item(String.Format("Fhyo6Kingaku4{0}", Suffix))) = 0 _
						AndAlso NullReplace.NDec(.Item(String.Format("Fhyo6Kingaku5{0}", Suffix))) = 0) Then
						report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), "##,###,###,###,###", 19))
					Else
						report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), "##,###,###,###,##0", 19))
					End If

				Else
					' Every other amount column uses the all-# pattern, so a zero amount leaves
					' its field blank.
					report.Text(FieldName, Strings.RSetFormat(NullReplace.NDec(.Item(FieldName)), "##,###,###,###,###", 19))
				End If
			Next

		End With

		' The typed datasets are created in this method and released here, after the last row
		' access.
		ZUData.Dispose()
		ZUData = Nothing

		Data.Dispose()
		Data = Nothing
	End Sub

End Class
