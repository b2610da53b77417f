' Copies stored values from two typed tables in the shared dataset m_CommonDS onto this form's
' controls, through the single ShowData override of frmShzTreePageBase. The first part takes one
' row of T_ShzShiireKojoHojin, or a blank row when that table is empty, and fills the numbered
' amount boxes, three check boxes and a free-text box. The second part spreads up to ten rows of
' T_ShzMainKazeiShiire over ten numbered control sets, row index i going to set i+1. The method
' only reads the dataset and writes controls; it never changes a row.
#Region "Imports"

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzMainKazeiShiireData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzShiireKojoHojinData
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

#End Region

Partial Public Class frmShzShireKojoMeisaiHojin
	Inherits frmShzTreePageBase

#Region "データ操作メソッド"

#Region "画面情報取得・表示メソッド"

#Region "画面表示メソッド"
	''' <summary>画面表示処理</summary>
	Friend Overrides Sub ShowData()
		' Any exception, including a failed cast or a typed accessor used on a null column, is
		' passed on to the caller unchanged in type.
		Try

			' Only the first row is shown; any further rows in T_ShzShiireKojoHojin are ignored.
			Dim dr As T_ShzShiireKojoHojinRow
			' On an empty table a fresh row is created but not added to the table. Its columns
			' hold the table's defaults, so a column without a default reads as null and its
			' control is cleared instead of keeping an old value.
			If m_CommonDS.ShzShiireKojoHojinData.T_ShzShiireKojoHojin.Count = 0 Then
				dr = m_CommonDS.ShzShiireKojoHojinData.T_ShzShiireKojoHojin.NewT_ShzShiireKojoHojinRow
			Else
				dr = m_CommonDS.ShzShiireKojoHojinData.T_ShzShiireKojoHojin.Item(0)
			End If

			' Each amount pair below checks the typed IsXxxNull first, because the typed property
			' accessor throws on a null column. Slot 5 has no I/Ro pair and slot 8 has none here
			' either; those two slots only get the amount written after this block.
			With dr
				If .IsShiireKojo1IranNull Then
					txtShiireKojo1I.Clear()
				Else
					' The value is written twice, first straight onto the control cast as a
					' GrapeCity Number, then through ShzUICommon.SetValue. The cast needs the
					' control to really be a Number, or an InvalidCastException leaves the method.
					CType(Me.txtShiireKojo1I, GrapeCity.Win.Input.Number).Value = .ShiireKojo1Iran
					ShzUICommon.SetValue(txtShiireKojo1I, .ShiireKojo1Iran)
				End If

				If .IsShiireKojo1RoranNull Then
					txtShiireKojo1Ro.Clear()
				Else
					CType(Me.txtShiireKojo1Ro, GrapeCity.Win.Input.Number).Value = .ShiireKojo1Roran
					ShzUICommon.SetValue(txtShiireKojo1Ro, .ShiireKojo1Roran)
				End If

				If .IsShiireKojo2IranNull Then
					txtShiireKojo2I.Clear()
				Else
					CType(Me.txtShiireKojo2I, GrapeCity.Win.Input.Number).Value = .ShiireKojo2Iran
					ShzUICommon.SetValue(txtShiireKojo2I, .ShiireKojo2Iran)
				End If

				If .IsShiireKojo2RoranNull Then
					txtShiireKojo2Ro.Clear()
				Else
					CType(Me.txtShiireKojo2Ro, GrapeCity.Win.Input.Number).Value = .ShiireKojo2Roran
					ShzUICommon.SetValue(txtShiireKojo2Ro, .ShiireKojo2Roran)
				End If

				If .IsShiireKojo3IranNull Then
					txtShiireKojo3I.Clear()
				Else
					CType(Me.txtShiireKojo3I, GrapeCity.Win.Input.Number).Value = .ShiireKojo3Iran
					ShzUICommon.SetValue(txtShiireKojo3I, .ShiireKojo3Iran)
				End If

				If .IsShiireKojo3RoranNull Then
					txtShiireKojo3Ro.Clear()
				Else
					CType(Me.txtShiireKojo3Ro, GrapeCity.Win.Input.Number).Value = .ShiireKojo3Roran
					ShzUICommon.SetValue(txtShiireKojo3Ro, .ShiireKojo3Roran)
				End If

				If .IsShiireKojo4IranNull Then
					txtShiireKojo4I.Clear()
				Else
					CType(Me.txtShiireKojo4I, GrapeCity.Win.Input.Number).Value = .ShiireKojo4Iran
					ShzUICommon.SetValue(txtShiireKojo4I, .ShiireKojo4Iran)
				End If

				If .IsShiireKojo4RoranNull Then
					txtShiireKojo4Ro.Clear()
				Else
					CType(Me.txtShiireKojo4Ro, GrapeCity.Win.Input.Number).Value = .ShiireKojo4Roran
					ShzUICommon.SetValue(txtShiireKojo4Ro, .ShiireKojo4Roran)
				End If

				' The numbering skips from 4 to 6 with no slot-5 I/Ro pair.
				If .IsShiireKojo6IranNull Then
					txtShiireKojo6I.Clear()
				Else
					CType(Me.txtShiireKojo6I, GrapeCity.Win.Input.Number).Value = .ShiireKojo6Iran
					ShzUICommon.SetValue(txtShiireKojo6I, .ShiireKojo6Iran)
				End If

				If .IsShiireKojo6RoranNull Then
					txtShiireKojo6Ro.Clear()
				Else
					CType(Me.txtShiireKojo6Ro, GrapeCity.Win.Input.Number).Value = .ShiireKojo6Roran
					ShzUICommon.SetValue(txtShiireKojo6Ro, .ShiireKojo6Roran)
				End If

				If .IsShiireKojo7IranNull Then
					txtShiireKojo7I.Clear()
				Else
					CType(Me.txtShiireKojo7I, GrapeCity.Win.Input.Number).Value = .ShiireKojo7Iran
					ShzUICommon.SetValue(txtShiireKojo7I, .ShiireKojo7Iran)
				End If

				If .IsShiireKojo7RoranNull Then
					txtShiireKojo7Ro.Clear()
				Else
					CType(Me.txtShiireKojo7Ro, GrapeCity.Win.Input.Number).Value = .ShiireKojo7Roran
					ShzUICommon.SetValue(txtShiireKojo7Ro, .ShiireKojo7Roran)
				End If

				' Slot 9's amount is the only Kojotaisho column read through a typed accessor with
				' a null check. Slots 1 to 8 follow without one.
				If .IsShiireKojo9KojotaishoNull Then
					txtShiireKojo9TorihikiKingaku.Clear()
				Else
					CType(Me.txtShiireKojo9TorihikiKingaku, GrapeCity.Win.Input.Number).Value = .ShiireKojo9Kojotaisho
					ShzUICommon.SetValue(txtShiireKojo9TorihikiKingaku, .ShiireKojo9Kojotaisho)
				End If

				' These eight columns are read by name through Item, so a null reaches SetValue as
				' DBNull.Value instead of raising a typed-accessor exception. How the control then
				' shows it is up to SetValue. A misspelt column name throws ArgumentException
				' here.
				ShzUICommon.SetValue(txtShiireKojo1TorihikiKingaku, dr.Item("ShiireKojo1Kojotaisho"))
				ShzUICommon.SetValue(txtShiireKojo2TorihikiKingaku, dr.Item("ShiireKojo2Kojotaisho"))
				ShzUICommon.SetValue(txtShiireKojo3TorihikiKingaku, dr.Item("ShiireKojo3Kojotaisho"))
				ShzUICommon.SetValue(txtShiireKojo4TorihikiKingaku, dr.Item("ShiireKojo4Kojotaisho"))
				ShzUICommon.SetValue(txtShiireKojo5TorihikiKingaku, dr.Item("ShiireKojo5Kojotaisho"))
				ShzUICommon.SetValue(txtShiireKojo6TorihikiKingaku, dr.Item("ShiireKojo6Kojotaisho"))
				ShzUICommon.SetValue(txtShiireKojo7TorihikiKingaku, dr.Item("ShiireKojo7Kojotaisho"))
				ShzUICommon.SetValue(txtShiireKojo8TorihikiKingaku, dr.Item("ShiireKojo8Kojotaisho"))

				' The flags and text are read by column name and passed through NBool and NStr
				' from the imported NullReplace module. The typed properties would throw on a null
				' column.
				chkSetsubitoshi.Checked = NBool(dr.Item("SetsubiKbn"))
				chkMenzeiTorihiki.Checked = NBool(dr.Item("YushutsuKbn"))
				chkSonota.Checked = NBool(dr.Item("OtherKbn"))
				txtSonota.Text = NStr(dr.Item("Other"))

			End With

			' dr2 is only read later through its Table property, which is the same
			' T_ShzMainKazeiShiire table whichever row it holds.
			Dim dr2 As T_ShzMainKazeiShiireRow
			If m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Count = 0 Then
				' A row from NewRow is not in the table, so dr2.Table.Rows.Count below stays 0.
				' None of the ten blocks then runs, and those controls are left as they were.
				dr2 = m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.NewT_ShzMainKazeiShiireRow
			Else
				' The loop just moves dr2 to the last row in turn; no row value is read inside it.
				For i As Integer = 0 To m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Count - 1
					dr2 = m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(i)
				Next
			End If

			' Each block N runs only when at least N rows exist and reads Item(N-1). For example,
			' with 3 rows, sets 1 to 3 are filled and sets 4 to 10 are not written at all, so they
			' keep whatever they held before.
			If dr2.Table.Rows.Count >= 1 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(0)
					' NStr turns the name-indexed value into display text without going through
					' the typed property.
					txtShisanShurui1.Text = NStr(.Item("ShisanShurui"))

					' The date field is cleared on null, like the price field below.
					If Not .IsShutokuDateNull Then
						' DBValue takes the raw column value, so the date control receives the
						' stored object rather than a formatted string.
						txtShutokuNengappi1.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi1.DBValue = DBNull.Value
					End If
					' A null price clears the amount box. Otherwise the raw value is handed to
					' SetValue without the direct Number.Value assignment used in the first part.
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku1.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku1, .Item("ShutokuKakaku"))
					End If
					' The counterparty name and address use the same name-indexed NStr reads as
					' the asset type.
					txtTorihikisakiShimei1.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress1.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Same pattern as block 1, for row index 1 and control set 2.
			If dr2.Table.Rows.Count >= 2 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(1)
					txtShisanShurui2.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi2.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi2.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku2.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku2, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei2.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress2.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Row index 2 feeds control set 3.
			If dr2.Table.Rows.Count >= 3 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(2)
					txtShisanShurui3.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi3.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi3.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku3.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku3, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei3.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress3.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Row index 3 feeds control set 4.
			If dr2.Table.Rows.Count >= 4 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(3)
					txtShisanShurui4.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi4.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi4.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku4.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku4, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei4.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress4.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Row index 4 feeds control set 5.
			If dr2.Table.Rows.Count >= 5 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(4)
					txtShisanShurui5.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi5.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi5.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku5.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku5, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei5.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress5.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Row index 5 feeds control set 6.
			If dr2.Table.Rows.Count >= 6 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(5)
					txtShisanShurui6.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi6.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi6.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku6.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku6, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei6.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress6.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Row index 6 feeds control set 7.
			If dr2.Table.Rows.Count >= 7 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(6)
					txtShisanShurui7.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi7.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi7.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku7.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku7, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei7.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress7.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Row index 7 feeds control set 8.
			If dr2.Table.Rows.Count >= 8 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(7)
					txtShisanShurui8.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi8.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi8.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku8.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku8, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei8.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress8.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' Row index 8 feeds control set 9.
			If dr2.Table.Rows.Count >= 9 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(8)
					txtShisanShurui9.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi9.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi9.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku9.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku9, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei9.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress9.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If

			' This is the last block. With 12 rows, indexes 0 to 9 fill sets 1 to 10 and indexes
			' 10 and 11 are never shown.
			If dr2.Table.Rows.Count >= 10 Then
				With m_CommonDS.ShzMainKazeiShiireData.T_ShzMainKazeiShiire.Item(9)
					txtShisanShurui10.Text = NStr(.Item("ShisanShurui"))

					If Not .IsShutokuDateNull Then
						txtShutokuNengappi10.DBValue = .Item("ShutokuDate")
					Else
						txtShutokuNengappi10.DBValue = DBNull.Value
					End If
					If .IsShutokuKakakuNull Then
						txtTorihikiKingaku10.Clear()
					Else
						ShzUICommon.SetValue(txtTorihikiKingaku10, .Item("ShutokuKakaku"))
					End If
					txtTorihikisakiShimei10.Text = NStr(.Item("TorihikisakiName"))
					txtTorihikisakiAddress10.Text = NStr(.Item("TorihikisakiAddress"))
				End With
			End If
		Catch ex As Exception
			' Rethrowing the caught object hands the same exception instance to the caller, so
			' callers see the original exception type.
			Throw ex
		End Try
	End Sub

#End Region

#End Region

#End Region

End Class
