' Prints a business-income tax sheet for a sole proprietor by opening one of two report forms,
' choosing layers by report kind, and writing a name, the tax period and a grid of amounts onto
' named fields. OutputEdit merges the base and detail tables out of info.Data, picks the form from
' the base row's style code and IsCheckKomokuInput, sets layers, then calls PositionSetting and
' EditDataSet in that order, and closes the form in its Finally. EditDataSet merges its own copy
' of the detail table, reads only its first row, and disposes that copy when done. Amount cells
' use two masks: in most rows the C and F cells print a zero as "0" only when another cell they
' are tied to in the same row is non-zero. In all other cases a zero amount stays blank.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

''' --------------------------------------------------------------------------
''' <summary>
'''     個人事業者の事業所得等の所得合計表インターフェース
''' </summary>
''' <remarks>
''' </remarks>
''' --------------------------------------------------------------------------
Public Class Shz10PerKazeiJigyoOutputEdit
	Inherits EditBase

	''' --------------------------------------------------------------------------
	''' <summary>
	'''     帳票の出力編集処理を行います。
	''' </summary>
	''' <param name="report"></param>
	''' <param name="info"></param>
	'''  <remarks>
	''' </remarks>
	''' --------------------------------------------------------------------------
	Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		' The Try has no Catch, so exceptions still reach the caller. The Finally runs FormClose
		' on every exit path, including a failure in Merge or in the style-code check before any
		' FormOpen call was reached.
		Try

			' Fresh typed datasets receive copies of just the two tables this method needs. The
			' detail copy here serves only the form choice, because EditDataSet later builds a
			' separate copy of its own.
			Dim baseData As New ShzBaseData
			Dim shz10perKazeiJigyo As New Shz10PerKazeiJigyoData
			' Tables are found in info.Data by each typed table's own TableName, so the source
			' DataSet must hold tables with exactly those names. Row 0 of each is read below, so
			' each table needs at least one row.
			baseData.Merge(info.Data.Tables(baseData.T_ShzBase.TableName))
			shz10perKazeiJigyo.Merge(info.Data.Tables(shz10perKazeiJigyo.T_Shz10PerKazeiJigyo.TableName))

               ' Only the first base row is consulted. When its style code equals the string "4",
               ' the older-layout form opens without IsCheckKomokuInput being called. Otherwise
               ' the same form is still chosen if any checked E amount is non-zero. Example: code
               ' "1" with 9E = 120 opens CorShz10perKazeiKeisanJigyo, while code "1" with all
               ' eight checked amounts at zero falls through to the other form.
               If baseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                   '第1~3表(旧様式）形式の場合
                   report.FormOpen("CorShz10perKazeiKeisanJigyo", False)
               ElseIf IsCheckKomokuInput(shz10perKazeiJigyo) Then
                   '入力項目が前期あり
                   report.FormOpen("CorShz10perKazeiKeisanJigyo", False)
               Else
                   ' Reached only when the style code is not "4" and every amount that
                   ' IsCheckKomokuInput checks is zero.
                   report.FormOpen("CorShzVR030KazeiKeisanJigyo", False)
               End If

			'レイヤは決め打ち
			Dim LayerIndex As String = String.Empty
			' info.ReportSyurui is cast to the ReportSyurui enum. Only the three kinds below
			' assign a layer list; any other value reaches LayerSet with LayerIndex still at the
			' value it was declared with.
			Select Case CType(info.ReportSyurui, ReportSyurui)
				Case ReportSyurui.Genbo        ' 原本
					' Layers are passed as one comma-separated string. A and B appear in all three
					' cases, and each of the other two kinds adds exactly one more layer.
					LayerIndex = "A,B"
				Case ReportSyurui.HojyoKofu    ' 控不用
					' This kind adds layer E to the common pair.
					LayerIndex = "A,B,E"
				Case ReportSyurui.UraTenpu     ' 裏面添付
					' This kind adds layer F to the common pair, never together with E.
					LayerIndex = "A,B,F"
			End Select
			' Runs on whichever form FormOpen opened above, and before PositionSetting and
			' EditDataSet place any text.
			report.LayerSet(LayerIndex)

			'文字列描画起点間隔調整
			PositionSetting(report, info)

			'帳票レイアウトへのデータのマッピング
			Call EditDataSet(report, info)

		Finally
			' The only cleanup in this method. It is reached whether the mapping finished, threw,
			' or failed before a form was opened.
			report.FormClose()
		End Try

	End Sub

	''' --------------------------------------------------------------------------
	''' <summary>
	'''     帳票への実データのマッピングを行います。
	''' </summary>
	''' <param name="report"></param>
	''' <param name="info"></param>
	''' <remarks>
	''' </remarks>
	''' --------------------------------------------------------------------------
	Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		' This copy is separate from the one OutputEdit used for its form choice. It is declared
		' outside the Try so the Finally below can always dispose it.
		Dim shz10PerKazeiJigyo As New Shz10PerKazeiJigyoData

		Try
			' Same name-based merge as in OutputEdit. The With block below reads only row 0 of the
			' merged table.
			shz10PerKazeiJigyo.Merge(info.Data.Tables(shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo.TableName))
			' The name comes from the whole info.Data through ShzReportCommon, not from the merged
			' detail copy, so it does not depend on the detail table's contents.
			report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

			'課税期間
			Dim kikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
			' The tax period is resolved from UserContext together with the data. Its era and its
			' year string then fill two separate fields.
			report.Text("Era", kikan.Era)
			report.Text("Nenbun", kikan.YearString)

			' Every amount below comes from this first row. An empty table throws here, and the
			' Finally still disposes the copy.
			With shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo.Item(0)

				' Each amount is passed to RSetFormat with width 19. Read as .NET custom numeric
				' format strings, the all-# mask prints no digit for zero, so a zero amount leaves
				' its cell empty. A mask ending in 0 forces at least one digit. Example: 1234567
				' becomes "1,234,567" fitted to the width, while 0 produces no digits.
				report.Text("JigyoKazei1A", Strings.RSetFormat(.JigyoKazei1A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei1B", Strings.RSetFormat(.JigyoKazei1B, "##,###,###,###,###", 19))
                   ' Row 1 C prints a zero as "0" only when A or B of the same row is non-zero.
                   ' Example: A = 0, B = 0, C = 0 leaves C blank, but A = 300000, B = 0, C = 0
                   ' prints "0". The test reads stored values, not the printed text.
                   If .JigyoKazei1A = 0 AndAlso .JigyoKazei1B = 0 Then
                       report.Text("JigyoKazei1C", Strings.RSetFormat(.JigyoKazei1C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei1C", Strings.RSetFormat(.JigyoKazei1C, "##,###,###,###,##0", 19))
                   End If
                   ' D and E always use the blank-for-zero mask, whatever the other cells in the
                   ' row hold.
                   report.Text("JigyoKazei1D", Strings.RSetFormat(.JigyoKazei1D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei1E", Strings.RSetFormat(.JigyoKazei1E, "##,###,###,###,###", 19))
                   ' Row 1 F is tied to C, D and E together. Example: C = 0, D = 0, E = 50 with F
                   ' = 0 prints "0", while all four at zero leave F blank. A zero C still counts
                   ' as zero here even if it was printed as "0".
                   If .JigyoKazei1C = 0 AndAlso .JigyoKazei1D = 0 AndAlso .JigyoKazei1E = 0 Then
                       report.Text("JigyoKazei1F", Strings.RSetFormat(.JigyoKazei1F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei1F", Strings.RSetFormat(.JigyoKazei1F, "##,###,###,###,##0", 19))
                   End If
				' Row 2 has only an A cell, so no C or F rule applies to it.
				report.Text("JigyoKazei2A", Strings.RSetFormat(.JigyoKazei2A, "##,###,###,###,###", 19))
				' Row 3 repeats the row-1 pattern: A and B, then C tied to A and B, then D and E,
				' then F tied to C, D and E.
				report.Text("JigyoKazei3A", Strings.RSetFormat(.JigyoKazei3A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei3B", Strings.RSetFormat(.JigyoKazei3B, "##,###,###,###,###", 19))
                   If .JigyoKazei3A = 0 AndAlso .JigyoKazei3B = 0 Then
                       report.Text("JigyoKazei3C", Strings.RSetFormat(.JigyoKazei3C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei3C", Strings.RSetFormat(.JigyoKazei3C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei3D", Strings.RSetFormat(.JigyoKazei3D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei3E", Strings.RSetFormat(.JigyoKazei3E, "##,###,###,###,###", 19))
                   If .JigyoKazei3C = 0 AndAlso .JigyoKazei3D = 0 AndAlso .JigyoKazei3E = 0 Then
                       report.Text("JigyoKazei3F", Strings.RSetFormat(.JigyoKazei3F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei3F", Strings.RSetFormat(.JigyoKazei3F, "##,###,###,###,##0", 19))
                   End If
				' Rows 4 through 7 print only their A amount, always with the blank-for-zero mask.
				report.Text("JigyoKazei4A", Strings.RSetFormat(.JigyoKazei4A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei5A", Strings.RSetFormat(.JigyoKazei5A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei6A", Strings.RSetFormat(.JigyoKazei6A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei7A", Strings.RSetFormat(.JigyoKazei7A, "##,###,###,###,###", 19))
				' Row 8 uses the full A–F pattern. Its E amount is also one of the eight cells
				' IsCheckKomokuInput checks, so a non-zero 8E has already steered OutputEdit to
				' the older-layout form.
				report.Text("JigyoKazei8A", Strings.RSetFormat(.JigyoKazei8A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei8B", Strings.RSetFormat(.JigyoKazei8B, "##,###,###,###,###", 19))
                   If .JigyoKazei8A = 0 AndAlso .JigyoKazei8B = 0 Then
                       report.Text("JigyoKazei8C", Strings.RSetFormat(.JigyoKazei8C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei8C", Strings.RSetFormat(.JigyoKazei8C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei8D", Strings.RSetFormat(.JigyoKazei8D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei8E", Strings.RSetFormat(.JigyoKazei8E, "##,###,###,###,###", 19))
                   If .JigyoKazei8C = 0 AndAlso .JigyoKazei8D = 0 AndAlso .JigyoKazei8E = 0 Then
                       report.Text("JigyoKazei8F", Strings.RSetFormat(.JigyoKazei8F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei8F", Strings.RSetFormat(.JigyoKazei8F, "##,###,###,###,##0", 19))
                   End If
				' Row 9 repeats the full pattern, and 9E is also one of the checked cells.
				report.Text("JigyoKazei9A", Strings.RSetFormat(.JigyoKazei9A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei9B", Strings.RSetFormat(.JigyoKazei9B, "##,###,###,###,###", 19))
                   If .JigyoKazei9A = 0 AndAlso .JigyoKazei9B = 0 Then
                       report.Text("JigyoKazei9C", Strings.RSetFormat(.JigyoKazei9C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei9C", Strings.RSetFormat(.JigyoKazei9C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei9D", Strings.RSetFormat(.JigyoKazei9D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei9E", Strings.RSetFormat(.JigyoKazei9E, "##,###,###,###,###", 19))
                   If .JigyoKazei9C = 0 AndAlso .JigyoKazei9D = 0 AndAlso .JigyoKazei9E = 0 Then
                       report.Text("JigyoKazei9F", Strings.RSetFormat(.JigyoKazei9F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei9F", Strings.RSetFormat(.JigyoKazei9F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 10 has no B cell. Its C is tied to A alone, while F stays tied to C, D
                   ' and E. Example: A = 0 and C = 0 leave C blank, but A = 10 and C = 0 print
                   ' "0".
                   report.Text("JigyoKazei10A", Strings.RSetFormat(.JigyoKazei10A, "##,###,###,###,###", 19))
                   If .JigyoKazei10A = 0 Then
                       report.Text("JigyoKazei10C", Strings.RSetFormat(.JigyoKazei10C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei10C", Strings.RSetFormat(.JigyoKazei10C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei10D", Strings.RSetFormat(.JigyoKazei10D, "##,###,###,###,###", 19))
                   ' 10E is another of the checked cells that can decide the form.
                   report.Text("JigyoKazei10E", Strings.RSetFormat(.JigyoKazei10E, "##,###,###,###,###", 19))
                   If .JigyoKazei10C = 0 AndAlso .JigyoKazei10D = 0 AndAlso .JigyoKazei10E = 0 Then
                       report.Text("JigyoKazei10F", Strings.RSetFormat(.JigyoKazei10F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei10F", Strings.RSetFormat(.JigyoKazei10F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 11 returns to the full A–F pattern with 11E among the checked cells. Rows
                   ' 12 through 14 then repeat it unchanged with no checked cells.
                   report.Text("JigyoKazei11A", Strings.RSetFormat(.JigyoKazei11A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei11B", Strings.RSetFormat(.JigyoKazei11B, "##,###,###,###,###", 19))
                   If .JigyoKazei11A = 0 AndAlso .JigyoKazei11B = 0 Then
                       report.Text("JigyoKazei11C", Strings.RSetFormat(.JigyoKazei11C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei11C", Strings.RSetFormat(.JigyoKazei11C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei11D", Strings.RSetFormat(.JigyoKazei11D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei11E", Strings.RSetFormat(.JigyoKazei11E, "##,###,###,###,###", 19))
                   If .JigyoKazei11C = 0 AndAlso .JigyoKazei11D = 0 AndAlso .JigyoKazei11E = 0 Then
                       report.Text("JigyoKazei11F", Strings.RSetFormat(.JigyoKazei11F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei11F", Strings.RSetFormat(.JigyoKazei11F, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei12A", Strings.RSetFormat(.JigyoKazei12A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei12B", Strings.RSetFormat(.JigyoKazei12B, "##,###,###,###,###", 19))
                   If .JigyoKazei12A = 0 AndAlso .JigyoKazei12B = 0 Then
                       report.Text("JigyoKazei12C", Strings.RSetFormat(.JigyoKazei12C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei12C", Strings.RSetFormat(.JigyoKazei12C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei12D", Strings.RSetFormat(.JigyoKazei12D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei12E", Strings.RSetFormat(.JigyoKazei12E, "##,###,###,###,###", 19))
                   If .JigyoKazei12C = 0 AndAlso .JigyoKazei12D = 0 AndAlso .JigyoKazei12E = 0 Then
                       report.Text("JigyoKazei12F", Strings.RSetFormat(.JigyoKazei12F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei12F", Strings.RSetFormat(.JigyoKazei12F, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei13A", Strings.RSetFormat(.JigyoKazei13A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei13B", Strings.RSetFormat(.JigyoKazei13B, "##,###,###,###,###", 19))
                   If .JigyoKazei13A = 0 AndAlso .JigyoKazei13B = 0 Then
                       report.Text("JigyoKazei13C", Strings.RSetFormat(.JigyoKazei13C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei13C", Strings.RSetFormat(.JigyoKazei13C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei13D", Strings.RSetFormat(.JigyoKazei13D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei13E", Strings.RSetFormat(.JigyoKazei13E, "##,###,###,###,###", 19))
                   If .JigyoKazei13C = 0 AndAlso .JigyoKazei13D = 0 AndAlso .JigyoKazei13E = 0 Then
                       report.Text("JigyoKazei13F", Strings.RSetFormat(.JigyoKazei13F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei13F", Strings.RSetFormat(.JigyoKazei13F, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei14A", Strings.RSetFormat(.JigyoKazei14A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei14B", Strings.RSetFormat(.JigyoKazei14B, "##,###,###,###,###", 19))
                   If .JigyoKazei14A = 0 AndAlso .JigyoKazei14B = 0 Then
                       report.Text("JigyoKazei14C", Strings.RSetFormat(.JigyoKazei14C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei14C", Strings.RSetFormat(.JigyoKazei14C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei14D", Strings.RSetFormat(.JigyoKazei14D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei14E", Strings.RSetFormat(.JigyoKazei14E, "##,###,###,###,###", 19))
                   If .JigyoKazei14C = 0 AndAlso .JigyoKazei14D = 0 AndAlso .JigyoKazei14E = 0 Then
                       report.Text("JigyoKazei14F", Strings.RSetFormat(.JigyoKazei14F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei14F", Strings.RSetFormat(.JigyoKazei14F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 15 prints A and B only. It has no C, D, E or F cells and so no zero rule.
                   report.Text("JigyoKazei15A", Strings.RSetFormat(.JigyoKazei15A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei15B", Strings.RSetFormat(.JigyoKazei15B, "##,###,###,###,###", 19))
				' Row 16 has the row-10 shape, with C tied only to A. Its E amount is among the
				' checked cells.
				report.Text("JigyoKazei16A", Strings.RSetFormat(.JigyoKazei16A, "##,###,###,###,###", 19))
                   If .JigyoKazei16A = 0 Then
                       report.Text("JigyoKazei16C", Strings.RSetFormat(.JigyoKazei16C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei16C", Strings.RSetFormat(.JigyoKazei16C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei16D", Strings.RSetFormat(.JigyoKazei16D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei16E", Strings.RSetFormat(.JigyoKazei16E, "##,###,###,###,###", 19))
                   If .JigyoKazei16C = 0 AndAlso .JigyoKazei16D = 0 AndAlso .JigyoKazei16E = 0 Then
                       report.Text("JigyoKazei16F", Strings.RSetFormat(.JigyoKazei16F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei16F", Strings.RSetFormat(.JigyoKazei16F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 17 also has the row-10 shape, but 17E is not among the checked cells.
                   report.Text("JigyoKazei17A", Strings.RSetFormat(.JigyoKazei17A, "##,###,###,###,###", 19))
                   If .JigyoKazei17A = 0 Then
                       report.Text("JigyoKazei17C", Strings.RSetFormat(.JigyoKazei17C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei17C", Strings.RSetFormat(.JigyoKazei17C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei17D", Strings.RSetFormat(.JigyoKazei17D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei17E", Strings.RSetFormat(.JigyoKazei17E, "##,###,###,###,###", 19))
                   If .JigyoKazei17C = 0 AndAlso .JigyoKazei17D = 0 AndAlso .JigyoKazei17E = 0 Then
                       report.Text("JigyoKazei17F", Strings.RSetFormat(.JigyoKazei17F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei17F", Strings.RSetFormat(.JigyoKazei17F, "##,###,###,###,##0", 19))
                   End If
				' Row 18 prints A and B only, like row 15.
				report.Text("JigyoKazei18A", Strings.RSetFormat(.JigyoKazei18A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei18B", Strings.RSetFormat(.JigyoKazei18B, "##,###,###,###,###", 19))
				' Row 19 uses the full pattern. 19E is not checked when choosing the form.
				report.Text("JigyoKazei19A", Strings.RSetFormat(.JigyoKazei19A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei19B", Strings.RSetFormat(.JigyoKazei19B, "##,###,###,###,###", 19))
                   If .JigyoKazei19A = 0 AndAlso .JigyoKazei19B = 0 Then
                       report.Text("JigyoKazei19C", Strings.RSetFormat(.JigyoKazei19C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei19C", Strings.RSetFormat(.JigyoKazei19C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei19D", Strings.RSetFormat(.JigyoKazei19D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei19E", Strings.RSetFormat(.JigyoKazei19E, "##,###,###,###,###", 19))
                   If .JigyoKazei19C = 0 AndAlso .JigyoKazei19D = 0 AndAlso .JigyoKazei19E = 0 Then
                       report.Text("JigyoKazei19F", Strings.RSetFormat(.JigyoKazei19F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei19F", Strings.RSetFormat(.JigyoKazei19F, "##,###,###,###,##0", 19))
                   End If
				' Rows 20 and 21 use the full pattern, and both 20E and 21E are among the checked
				' cells.
				report.Text("JigyoKazei20A", Strings.RSetFormat(.JigyoKazei20A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei20B", Strings.RSetFormat(.JigyoKazei20B, "##,###,###,###,###", 19))
                   If .JigyoKazei20A = 0 AndAlso .JigyoKazei20B = 0 Then
                       report.Text("JigyoKazei20C", Strings.RSetFormat(.JigyoKazei20C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei20C", Strings.RSetFormat(.JigyoKazei20C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei20D", Strings.RSetFormat(.JigyoKazei20D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei20E", Strings.RSetFormat(.JigyoKazei20E, "##,###,###,###,###", 19))
                   If .JigyoKazei20C = 0 AndAlso .JigyoKazei20D = 0 AndAlso .JigyoKazei20E = 0 Then
                       report.Text("JigyoKazei20F", Strings.RSetFormat(.JigyoKazei20F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei20F", Strings.RSetFormat(.JigyoKazei20F, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei21A", Strings.RSetFormat(.JigyoKazei21A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei21B", Strings.RSetFormat(.JigyoKazei21B, "##,###,###,###,###", 19))
                   If .JigyoKazei21A = 0 AndAlso .JigyoKazei21B = 0 Then
                       report.Text("JigyoKazei21C", Strings.RSetFormat(.JigyoKazei21C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei21C", Strings.RSetFormat(.JigyoKazei21C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei21D", Strings.RSetFormat(.JigyoKazei21D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei21E", Strings.RSetFormat(.JigyoKazei21E, "##,###,###,###,###", 19))
                   If .JigyoKazei21C = 0 AndAlso .JigyoKazei21D = 0 AndAlso .JigyoKazei21E = 0 Then
                       report.Text("JigyoKazei21F", Strings.RSetFormat(.JigyoKazei21F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei21F", Strings.RSetFormat(.JigyoKazei21F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 22 prints A and B only.
                   report.Text("JigyoKazei22A", Strings.RSetFormat(.JigyoKazei22A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei22B", Strings.RSetFormat(.JigyoKazei22B, "##,###,###,###,###", 19))
				' Row 23 uses the full pattern, and 23E is the last of the eight checked cells in
				' IsCheckKomokuInput's list.
				report.Text("JigyoKazei23A", Strings.RSetFormat(.JigyoKazei23A, "##,###,###,###,###", 19))
				report.Text("JigyoKazei23B", Strings.RSetFormat(.JigyoKazei23B, "##,###,###,###,###", 19))
                   If .JigyoKazei23A = 0 AndAlso .JigyoKazei23B = 0 Then
                       report.Text("JigyoKazei23C", Strings.RSetFormat(.JigyoKazei23C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei23C", Strings.RSetFormat(.JigyoKazei23C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei23D", Strings.RSetFormat(.JigyoKazei23D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei23E", Strings.RSetFormat(.JigyoKazei23E, "##,###,###,###,###", 19))
                   If .JigyoKazei23C = 0 AndAlso .JigyoKazei23D = 0 AndAlso .JigyoKazei23E = 0 Then
                       report.Text("JigyoKazei23F", Strings.RSetFormat(.JigyoKazei23F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei23F", Strings.RSetFormat(.JigyoKazei23F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 24 prints A and B only.
                   report.Text("JigyoKazei24A", Strings.RSetFormat(.JigyoKazei24A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei24B", Strings.RSetFormat(.JigyoKazei24B, "##,###,###,###,###", 19))
                   ' Rows 25 through 30 each begin with a free-text label, passed through
                   ' Strings.RemoveSpace, ahead of the same A–F amounts and C/F rules.
                   report.Text("JigyoKazeiName25", Strings.RemoveSpace(.JigyoKazeiName25))
                   report.Text("JigyoKazei25A", Strings.RSetFormat(.JigyoKazei25A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei25B", Strings.RSetFormat(.JigyoKazei25B, "##,###,###,###,###", 19))
                   If .JigyoKazei25A = 0 AndAlso .JigyoKazei25B = 0 Then
                       report.Text("JigyoKazei25C", Strings.RSetFormat(.JigyoKazei25C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei25C", Strings.RSetFormat(.JigyoKazei25C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei25D", Strings.RSetFormat(.JigyoKazei25D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei25E", Strings.RSetFormat(.JigyoKazei25E, "##,###,###,###,###", 19))
                   If .JigyoKazei25C = 0 AndAlso .JigyoKazei25D = 0 AndAlso .JigyoKazei25E = 0 Then
                       report.Text("JigyoKazei25F", Strings.RSetFormat(.JigyoKazei25F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei25F", Strings.RSetFormat(.JigyoKazei25F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 26 label, handled like row 25.
                   report.Text("JigyoKazeiName26", Strings.RemoveSpace(.JigyoKazeiName26))
                   report.Text("JigyoKazei26A", Strings.RSetFormat(.JigyoKazei26A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei26B", Strings.RSetFormat(.JigyoKazei26B, "##,###,###,###,###", 19))
                   If .JigyoKazei26A = 0 AndAlso .JigyoKazei26B = 0 Then
                       report.Text("JigyoKazei26C", Strings.RSetFormat(.JigyoKazei26C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei26C", Strings.RSetFormat(.JigyoKazei26C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei26D", Strings.RSetFormat(.JigyoKazei26D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei26E", Strings.RSetFormat(.JigyoKazei26E, "##,###,###,###,###", 19))
                   If .JigyoKazei26C = 0 AndAlso .JigyoKazei26D = 0 AndAlso .JigyoKazei26E = 0 Then
                       report.Text("JigyoKazei26F", Strings.RSetFormat(.JigyoKazei26F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei26F", Strings.RSetFormat(.JigyoKazei26F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 27 label, handled like row 25.
                   report.Text("JigyoKazeiName27", Strings.RemoveSpace(.JigyoKazeiName27))
                   report.Text("JigyoKazei27A", Strings.RSetFormat(.JigyoKazei27A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei27B", Strings.RSetFormat(.JigyoKazei27B, "##,###,###,###,###", 19))
                   If .JigyoKazei27A = 0 AndAlso .JigyoKazei27B = 0 Then
                       report.Text("JigyoKazei27C", Strings.RSetFormat(.JigyoKazei27C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei27C", Strings.RSetFormat(.JigyoKazei27C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei27D", Strings.RSetFormat(.JigyoKazei27D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei27E", Strings.RSetFormat(.JigyoKazei27E, "##,###,###,###,###", 19))
                   If .JigyoKazei27C = 0 AndAlso .JigyoKazei27D = 0 AndAlso .JigyoKazei27E = 0 Then
                       report.Text("JigyoKazei27F", Strings.RSetFormat(.JigyoKazei27F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei27F", Strings.RSetFormat(.JigyoKazei27F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 28 label, handled like row 25.
                   report.Text("JigyoKazeiName28", Strings.RemoveSpace(.JigyoKazeiName28))
                   report.Text("JigyoKazei28A", Strings.RSetFormat(.JigyoKazei28A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei28B", Strings.RSetFormat(.JigyoKazei28B, "##,###,###,###,###", 19))
                   If .JigyoKazei28A = 0 AndAlso .JigyoKazei28B = 0 Then
                       report.Text("JigyoKazei28C", Strings.RSetFormat(.JigyoKazei28C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei28C", Strings.RSetFormat(.JigyoKazei28C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei28D", Strings.RSetFormat(.JigyoKazei28D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei28E", Strings.RSetFormat(.JigyoKazei28E, "##,###,###,###,###", 19))
                   If .JigyoKazei28C = 0 AndAlso .JigyoKazei28D = 0 AndAlso .JigyoKazei28E = 0 Then
                       report.Text("JigyoKazei28F", Strings.RSetFormat(.JigyoKazei28F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei28F", Strings.RSetFormat(.JigyoKazei28F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 29 label, handled like row 25.
                   report.Text("JigyoKazeiName29", Strings.RemoveSpace(.JigyoKazeiName29))
                   report.Text("JigyoKazei29A", Strings.RSetFormat(.JigyoKazei29A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei29B", Strings.RSetFormat(.JigyoKazei29B, "##,###,###,###,###", 19))
                   If .JigyoKazei29A = 0 AndAlso .JigyoKazei29B = 0 Then
                       report.Text("JigyoKazei29C", Strings.RSetFormat(.JigyoKazei29C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei29C", Strings.RSetFormat(.JigyoKazei29C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei29D", Strings.RSetFormat(.JigyoKazei29D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei29E", Strings.RSetFormat(.JigyoKazei29E, "##,###,###,###,###", 19))
                   If .JigyoKazei29C = 0 AndAlso .JigyoKazei29D = 0 AndAlso .JigyoKazei29E = 0 Then
                       report.Text("JigyoKazei29F", Strings.RSetFormat(.JigyoKazei29F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei29F", Strings.RSetFormat(.JigyoKazei29F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 30 label, the last of the labelled rows.
                   report.Text("JigyoKazeiName30", Strings.RemoveSpace(.JigyoKazeiName30))
                   report.Text("JigyoKazei30A", Strings.RSetFormat(.JigyoKazei30A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei30B", Strings.RSetFormat(.JigyoKazei30B, "##,###,###,###,###", 19))
                   If .JigyoKazei30A = 0 AndAlso .JigyoKazei30B = 0 Then
                       report.Text("JigyoKazei30C", Strings.RSetFormat(.JigyoKazei30C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei30C", Strings.RSetFormat(.JigyoKazei30C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei30D", Strings.RSetFormat(.JigyoKazei30D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei30E", Strings.RSetFormat(.JigyoKazei30E, "##,###,###,###,###", 19))
                   If .JigyoKazei30C = 0 AndAlso .JigyoKazei30D = 0 AndAlso .JigyoKazei30E = 0 Then
                       report.Text("JigyoKazei30F", Strings.RSetFormat(.JigyoKazei30F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei30F", Strings.RSetFormat(.JigyoKazei30F, "##,###,###,###,##0", 19))
                   End If
                   ' Rows 31 and 32 have no label but keep the full A–F pattern and both zero
                   ' rules.
                   report.Text("JigyoKazei31A", Strings.RSetFormat(.JigyoKazei31A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei31B", Strings.RSetFormat(.JigyoKazei31B, "##,###,###,###,###", 19))
                   If .JigyoKazei31A = 0 AndAlso .JigyoKazei31B = 0 Then
                       report.Text("JigyoKazei31C", Strings.RSetFormat(.JigyoKazei31C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei31C", Strings.RSetFormat(.JigyoKazei31C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei31D", Strings.RSetFormat(.JigyoKazei31D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei31E", Strings.RSetFormat(.JigyoKazei31E, "##,###,###,###,###", 19))
                   If .JigyoKazei31C = 0 AndAlso .JigyoKazei31D = 0 AndAlso .JigyoKazei31E = 0 Then
                       report.Text("JigyoKazei31F", Strings.RSetFormat(.JigyoKazei31F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei31F", Strings.RSetFormat(.JigyoKazei31F, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei32A", Strings.RSetFormat(.JigyoKazei32A, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei32B", Strings.RSetFormat(.JigyoKazei32B, "##,###,###,###,###", 19))
                   If .JigyoKazei32A = 0 AndAlso .JigyoKazei32B = 0 Then
                       report.Text("JigyoKazei32C", Strings.RSetFormat(.JigyoKazei32C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei32C", Strings.RSetFormat(.JigyoKazei32C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei32D", Strings.RSetFormat(.JigyoKazei32D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei32E", Strings.RSetFormat(.JigyoKazei32E, "##,###,###,###,###", 19))
                   If .JigyoKazei32C = 0 AndAlso .JigyoKazei32D = 0 AndAlso .JigyoKazei32E = 0 Then
                       report.Text("JigyoKazei32F", Strings.RSetFormat(.JigyoKazei32F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei32F", Strings.RSetFormat(.JigyoKazei32F, "##,###,###,###,##0", 19))
                   End If
                   ' Row 33 prints only A.
                   report.Text("JigyoKazei33A", Strings.RSetFormat(.JigyoKazei33A, "##,###,###,###,###", 19))
                   ' Row 34 has the row-10 shape and is the last row written. Any added row
                   ' belongs inside the With block so that it reads the same row 0.
                   report.Text("JigyoKazei34A", Strings.RSetFormat(.JigyoKazei34A, "##,###,###,###,###", 19))
                   If .JigyoKazei34A = 0 Then
                       report.Text("JigyoKazei34C", Strings.RSetFormat(.JigyoKazei34C, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei34C", Strings.RSetFormat(.JigyoKazei34C, "##,###,###,###,##0", 19))
                   End If
                   report.Text("JigyoKazei34D", Strings.RSetFormat(.JigyoKazei34D, "##,###,###,###,###", 19))
                   report.Text("JigyoKazei34E", Strings.RSetFormat(.JigyoKazei34E, "##,###,###,###,###", 19))
                   If .JigyoKazei34C = 0 AndAlso .JigyoKazei34D = 0 AndAlso .JigyoKazei34E = 0 Then
                       report.Text("JigyoKazei34F", Strings.RSetFormat(.JigyoKazei34F, "##,###,###,###,###", 19))
                   Else
                       report.Text("JigyoKazei34F", Strings.RSetFormat(.JigyoKazei34F, "##,###,###,###,##0", 19))
                   End If

			End With

		Finally
			' Runs whether the mapping finished or threw, releasing the typed copy. Assigning
			' Nothing afterwards only clears the local reference.
			shz10PerKazeiJigyo.Dispose()
			shz10PerKazeiJigyo = Nothing
		End Try

	End Sub


	''' --------------------------------------------------------------------------
	''' <summary>
	'''     前期項目が入力されているか確認する
	''' </summary>
	''' <param name="jigyoKazei10perData"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	''' --------------------------------------------------------------------------
	Public Function IsCheckKomokuInput(ByVal jigyoKazei10perData As Data2005.Shz10PerKazeiJigyoData) As Boolean

		'チェック対象項目
		Dim checkItem As String() = New String(7) {"JigyoKazei8E", "JigyoKazei9E", "JigyoKazei10E", "JigyoKazei11E", "JigyoKazei16E", "JigyoKazei20E", "JigyoKazei21E", "JigyoKazei23E"}

		'項目の記載がある場合
		'旧様式の場合当期の項目が表示されるのは記載があるためTrueを返す
		For Each itemName As String In checkItem
			' Each name is read from row 0 through the DataRow's string indexer, which throws
			' ArgumentException when the name is not a column of the table. The table must also
			' have a row. NullReplace.NDec turns the raw cell into a decimal before the comparison
			' with zero.
			If NullReplace.NDec(jigyoKazei10perData.T_Shz10PerKazeiJigyo(0)(itemName)) <> 0 Then
				' Returns on the first non-zero cell, so the array's order changes only how many
				' cells are read, not the result. Example: 8E = 0, 9E = 0, 10E = 4500 returns True
				' after three reads.
				Return True
			End If
		Next

		' Reached only when all eight cells compare equal to zero. OutputEdit then opens
		' CorShzVR030KazeiKeisanJigyo.
		Return False

	End Function


End Class
