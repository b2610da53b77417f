' Fills in the derived amounts on the first row of the Form 6 consumption-tax table, computing
' each figure separately for the 6.24% and 7.8% columns (A and B) and as a total (C). Sales for
' line ① may be taken from the taxable-sales table. Lines ② to ⑦ are then derived in order,
' because each line reads the values already written for the line before it. Finally, every amount
' in the table is passed to DatasetLimitCheck.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class ShzCalcLogic

#Region "消費税申告書（一般）"

	Public Function ShzVR051Fuhyo6(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

		' Without the Form 6 table the DataSet is returned unchanged. If it is present, that table
		' and M_CmmKomonsakiInfo must each hold at least one row.
		If ds.Tables.Contains("T_ShzVR051Fhyo6x") = False Then Return ds

		Dim no06 As DataRow = ds.Tables("T_ShzVR051Fhyo6x").Rows(0)

		Dim rowCmmKomonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

		' Line ① is filled from KazeiUriageKingaku11 and 12 only when HojinKojinKbn is true and
		' both VR060 tables exist. In every other case the stored 1A and 1B are kept.
		If 	ShzNullReplace.NBool(rowCmmKomonsakiInfo("HojinKojinKbn")) AndAlso ds.Tables.Contains("T_ShzVR060KazeiUriage") = True AndAlso ds.Tables.Contains("T_ShzVR060KazeiShiire") = True Then

			Dim rowKazeiUriage As DataRow = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)

			' A true Kbn flag keeps the value already stored in that cell. The same rule applies
			' to each Kbn check below.
			If ShzNullReplace.NBool(no06("Fhyo6Kingaku1AKbn")) = False Then no06("Fhyo6Kingaku1A") = ShzNullReplace.NDec(rowKazeiUriage("KazeiUriageKingaku11"), False)				' ① ６．２４％分
			If ShzNullReplace.NBool(no06("Fhyo6Kingaku1BKbn")) = False Then no06("Fhyo6Kingaku1B") = ShzNullReplace.NDec(rowKazeiUriage("KazeiUriageKingaku12"), False)			' ① ７．８％分

		End If

		no06("Fhyo6Kingaku1C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku1A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku1B"), False)

		If ShzNullReplace.NBool(no06("Fhyo6Kingaku2AKbn")) = False Then
			' This trims the amount to whole thousands, so 1,234,567 becomes 1,234,000.
			no06("Fhyo6Kingaku2A") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku1A"), False), -3)	' ② ６．２４％分
		Else
			' A value that was kept is still trimmed to whole thousands.
			no06("Fhyo6Kingaku2A") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku2A"), False), -3)	' ② ６．２４％分
		End If
		If ShzNullReplace.NBool(no06("Fhyo6Kingaku2BKbn")) = False Then
			no06("Fhyo6Kingaku2B") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku1B"), False), -3)	' ② ７．８％分
		Else
			no06("Fhyo6Kingaku2B") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku2B"), False), -3)	' ② ７．８％分
		End If

		no06("Fhyo6Kingaku2C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku2A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku2B"), False)

		If ShzNullReplace.NBool(no06("Fhyo6Kingaku3AKbn")) = False Then
			' With 2A = 1,234,000, 6.24% gives 77,001.6, which is stored as 77,001.
			no06("Fhyo6Kingaku3A") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku2A"), False) * 6.24D / 100D, 0)	' ③ ６．２４％分
		End If
		If ShzNullReplace.NBool(no06("Fhyo6Kingaku3BKbn")) = False Then
			no06("Fhyo6Kingaku3B") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku2B"), False) * 7.8D / 100D, 0)	' ③ ７．８％分
		End If
		no06("Fhyo6Kingaku3C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku3A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku3B"), False)

		no06("Fhyo6Kingaku4C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku4A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku4B"), False)	' ④ 計

		no06("Fhyo6Kingaku5C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku5A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku5B"), False)	' ⑤ 計

		' ⑥
		' ③＋④－⑤≧0 である場合 ⇒ ③＋④－⑤
		'
		' ③＋④－⑤＜0 である場合 ⇒ 0
		' ※算出額がマイナスとならないよう注意
		no06("Fhyo6Kingaku6A") = ShzNullReplace.NDec(no06("Fhyo6Kingaku3A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku4A"), False) - ShzNullReplace.NDec(no06("Fhyo6Kingaku5A"), False)
		If ShzNullReplace.NDec(no06("Fhyo6Kingaku6A"), False) < 0D Then
			no06("Fhyo6Kingaku6A") = 0D
		End If
		no06("Fhyo6Kingaku6B") = ShzNullReplace.NDec(no06("Fhyo6Kingaku3B"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku4B"), False) - ShzNullReplace.NDec(no06("Fhyo6Kingaku5B"), False)
		If ShzNullReplace.NDec(no06("Fhyo6Kingaku6B"), False) < 0D Then
			no06("Fhyo6Kingaku6B") = 0D
		End If

		' If both columns are positive, the total is their sum. Otherwise the total is
		' recalculated from the C columns, so a negative column offsets the other one. For
		' example, if 6A = 100 and column B works out to -50 (clamped to 0), then 6C = 50 rather
		' than 100.
		If ShzNullReplace.NDec(no06("Fhyo6Kingaku6A"), False) > 0D AndAlso ShzNullReplace.NDec(no06("Fhyo6Kingaku6B"), False) > 0D Then
			no06("Fhyo6Kingaku6C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku6A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku6B"), False)
		Else
			no06("Fhyo6Kingaku6C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku3C"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku4C"), False) - ShzNullReplace.NDec(no06("Fhyo6Kingaku5C"), False)
		End If
		If ShzNullReplace.NDec(no06("Fhyo6Kingaku6C"), False) < 0D Then
			no06("Fhyo6Kingaku6C") = 0D
		End If

		' ⑦
		' ⑥×80％
		'
		' ※円未満切捨て
		no06("Fhyo6Kingaku7A") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku6A"), False) * 0.8D, 0)
		no06("Fhyo6Kingaku7B") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku6B"), False) * 0.8D, 0)

		' When both columns are positive, the total adds the two amounts that were each truncated
		' separately. Otherwise 80% of 6C is truncated once.
		If ShzNullReplace.NDec(no06("Fhyo6Kingaku6A"), False) > 0D AndAlso ShzNullReplace.NDec(no06("Fhyo6Kingaku6B"), False) > 0D Then
			no06("Fhyo6Kingaku7C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku7A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku7B"), False)	' ⑦ 計
		Else
			no06("Fhyo6Kingaku7C") = Math.RoundDown(ShzNullReplace.NDec(no06("Fhyo6Kingaku6C"), False) * 0.8D, 0)
		End If

		no06("Fhyo6Kingaku8C") = ShzNullReplace.NDec(no06("Fhyo6Kingaku8A"), False) + ShzNullReplace.NDec(no06("Fhyo6Kingaku8B"), False)	' ⑧ 計

		' This only drops the local reference. The edits stay in the row inside ds.
		no06 = Nothing

		'金額制限
		ds = DatasetLimitCheck(ds, "T_ShzVR051Fhyo6x", 99999999999999D, -99999999999999D)

		' The returned DataSet is the one produced by DatasetLimitCheck.
		Return ds

	End Function

#End Region

End Class 'ShzCalcLogic
