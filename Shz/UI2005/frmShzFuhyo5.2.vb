' Fills and reads back one page of a tax form held in the shared m_CommonDS dataset. ShowData
' takes the first client-info row and the first T_ShzFhyo5Kani row, or blank rows when a table is
' empty, and pushes their columns into text boxes. It chooses between two layouts by the client's
' JigyobunruiKbn flag, and it uses formKbn, read from the parent form's DataHolder, to decide how
' the first box is handled. SetData works in the other direction: it makes sure T_ShzFhyo5Kani
' holds a row, stamping a new one with the user context's office and client IDs, and passes the
' first row to SetFhyo5KaniRowData.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzFuhyo5
	Inherits frmShzTreePageBase

#Region "プロパティ"

#End Region

#Region "コントロール"
#End Region

#Region "データ表示処理"

	''' <summary>
	''' データ表示処理
	''' </summary>
	''' <remarks></remarks>
	Friend Overrides Sub ShowData()
		Try
			Dim shzKomonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
			' With no client-info row, a new row is created but never added to the table, so
			' ShowData leaves the dataset unchanged and reads only that blank row's defaults.
			If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count = 0 Then
				shzKomonsakiInfo = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
			Else
				shzKomonsakiInfo = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
			End If
			Dim fhyo5Kani As ShzFhyo5KaniData.T_ShzFhyo5KaniRow
			' The same fallback applies to the form row, so only SetData ever adds a row to
			' T_ShzFhyo5Kani.
			If m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani.Count = 0 Then
				fhyo5Kani = m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani.NewT_ShzFhyo5KaniRow()
			Else
				fhyo5Kani = m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani(0)
			End If

               ' HojinKojinKbn is stored on the page first because the branch below tests it
               ' together with formKbn.
               HojinKojinKbn = shzKomonsakiInfo.HojinKojinKbn
               With fhyo5Kani
                   ' The parent form must be a frmShzTreeInputBase and its holder a
                   ' GeneralDataHolder, or the casts throw; when there is no holder, formKbn keeps
                   ' whatever value it already had.
                   Dim holder As DataHolder = CType(ParentForm, frmShzTreeInputBase).DataHolder
                   If holder Is Nothing = False Then
                       formKbn = Convert.ToString(CType(holder, GeneralDataHolder).GeneralData(0))
                   End If

                   ' Only formKbn "1" combined with HojinKojinKbn True hands this box to
                   ' shzOverWriteControler with Fhyo5Kingaku1 and its Kbn column. Every other case
                   ' resets the box to the manual state and shows the stored value directly.
                   If formKbn.Equals("1") AndAlso HojinKojinKbn = True Then
                       '個別原則法を適用
                       'APL192_控除税額の計算
                       shzOverWriteControler.Add(txtKazeiHyojunShohizeigaku, !Fhyo5Kingaku1, !Fhyo5Kingaku1, !Fhyo5Kingaku1Kbn)

                   Else
                       '一括比例法は初期状態に戻す
                       UIUtil.SetResultTextState(txtKazeiHyojunShohizeigaku, UIUtil.TextState.Man)
                       ' Focus colours are reapplied after the state reset, so the box the user is
                       ' currently in keeps its focused look.
                       If ActiveControl Is txtKazeiHyojunShohizeigaku Then
                           txtKazeiHyojunShohizeigaku.ForeColor = txtKazeiHyojunShohizeigaku.FocusForeColor
                           txtKazeiHyojunShohizeigaku.BackColor = txtKazeiHyojunShohizeigaku.FocusBackColor
                       End If
                       ' A null column clears the box instead of passing a value to SetValue; the
                       ' next two boxes follow the same pattern.
                       If .IsFhyo5Kingaku1Null Then txtKazeiHyojunShohizeigaku.Clear() Else ShzUICommon.SetValue(txtKazeiHyojunShohizeigaku, .Fhyo5Kingaku1)
                   End If

                   '個別原則法では未使用
                   'APL192_控除過大調整税額の計算
                   If .IsFhyo5Kingaku2Null Then txtKasidaoreKaishuShohizeigaku.Clear() Else ShzUICommon.SetValue(txtKasidaoreKaishuShohizeigaku, .Fhyo5Kingaku2)

                   '個別原則法では未使用
                   'APL192_売上(対価の返還等)の金額に係る消費税額
                   If .IsFhyo5Kingaku3Null Then txtUriagetaikaShohizeigaku.Clear() Else ShzUICommon.SetValue(txtUriagetaikaShohizeigaku, .Fhyo5Kingaku3)

                   'APL192_控除対象仕入れに係る消費税額
                   ShzUICommon.SetValue(txtKojoTaisyoSiireShohizeigaku, !Fhyo5Kingaku4)

                   ' When JigyobunruiKbn is False, the rate name comes from the client's JigyoKbn1
                   ' to JigyoKbn5 flags, tested in order, so the lowest set flag wins. For
                   ' example, JigyoKbn2 and JigyoKbn4 both True shows the name for "2".
                   If shzKomonsakiInfo.JigyobunruiKbn = False Then
                       '一括比例配分法の場合
                       If ShzNullReplace.NBool(shzKomonsakiInfo!JigyoKbn1) = True Then
                           '原則課税
                           txtShiireritsu1.Text = ShzCommon.MinashiKbn.GetName("1")
                       ElseIf ShzNullReplace.NBool(shzKomonsakiInfo!JigyoKbn2) = True Then
                           '2種事業
                           txtShiireritsu1.Text = ShzCommon.MinashiKbn.GetName("2")
                       ElseIf ShzNullReplace.NBool(shzKomonsakiInfo!JigyoKbn3) = True Then
                           '3種事業
                           txtShiireritsu1.Text = ShzCommon.MinashiKbn.GetName("3")
                       ElseIf ShzNullReplace.NBool(shzKomonsakiInfo!JigyoKbn4) = True Then
                           '4種事業
                           txtShiireritsu1.Text = ShzCommon.MinashiKbn.GetName("4")
                       ElseIf ShzNullReplace.NBool(shzKomonsakiInfo!JigyoKbn5) = True Then
                           '5種事業
                           txtShiireritsu1.Text = ShzCommon.MinashiKbn.GetName("5")
                       Else
                           ' If none of the five flags evaluates True, the box is left blank
                           ' instead of showing a rate name.
                           txtShiireritsu1.Text = String.Empty
                       End If

                       'APL192_控除対象仕入れに係る消費税額
                       ShzUICommon.SetValue(txtKojoTaishoSiirezeigaku, !Fhyo5Kingaku5)

                       '個別原則法の場合の初期値を設定 (95406)
                       txtJigyoKubnbetuGokeigaku1.Enabled = False
                       ' Each box that the other branch fills is disabled in this layout, from the
                       ' per-business totals through txtKeisansikiSelect.
                       txt1shuJigyo1.Enabled = False
                       txt1shuJigyoWariai.Enabled = False
                       txt2shuJigyo1.Enabled = False
                       txt2shuJigyoWariai.Enabled = False
                       txt3shuJigyo1.Enabled = False
                       txt3shuJigyoWariai.Enabled = False
                       txt4shuJigyo1.Enabled = False
                       txt4shuJigyoWariai.Enabled = False
                       txt5shuJigyo1.Enabled = False
                       txt5shuJigyoWariai.Enabled = False
                       txtJigyoKbnbetuGokeigaku2.Enabled = False
                       txt1shuJigyo2.Enabled = False
                       txt2shuJigyo2.Enabled = False
                       txt3shuJigyo2.Enabled = False
                       txt4shuJigyo2.Enabled = False
                       txt5shuJigyo2.Enabled = False
                       txtlGensokukeisanTekiyo.Enabled = False
                       txtShiireritsu2.Enabled = False
                       txt1Shurui75Over.Enabled = False
                       txt2Shurui75Over1.Enabled = False
                       txt2Shurui75Over2.Enabled = False
                       txt2Shurui75Over3.Enabled = False
                       txt2Shurui75Over4.Enabled = False
                       txt2Shurui75Over5.Enabled = False
                       txt2Shurui75Over6.Enabled = False
                       txt2Shurui75Over7.Enabled = False
                       txt2Shurui75Over8.Enabled = False
                       txt2Shurui75Over9.Enabled = False
                       txt2Shurui75Over10.Enabled = False
                       txtSentaku.Enabled = False
                       txtKeisansikiSelect.Enabled = False

                   Else
                       '個別原則法の場合

                       '一括比例の場合を上書き禁止にする(95406)
                       txtShiireritsu1.Enabled = False
                       ' This mirrors the other branch: the two boxes filled only in that layout
                       ' are disabled here.
                       txtKojoTaishoSiirezeigaku.Enabled = False

                       'APL192_課税売上高に係る消費税額
                       shzOverWriteControler.Add(txtJigyoKubnbetuGokeigaku1, !Fhyo5KazeiUriage6, !Fhyo5KazeiUriage6, !Fhyo5KazeiUriage6Kbn)

                       '１種類の事業の場合
                       '課税売上額
                       If .IsFhyo5KazeiUriage7Null Then txt1shuJigyo1.Clear() Else ShzUICommon.SetValue(txt1shuJigyo1, .Fhyo5KazeiUriage7)
                       '２種類の事業の場合
                       If .IsFhyo5KazeiUriage8Null Then txt2shuJigyo1.Clear() Else ShzUICommon.SetValue(txt2shuJigyo1, .Fhyo5KazeiUriage8)
                       '３種類の事業の場合
                       If .IsFhyo5KazeiUriage9Null Then txt3shuJigyo1.Clear() Else ShzUICommon.SetValue(txt3shuJigyo1, .Fhyo5KazeiUriage9)
                       '４種類の事業の場合
                       If .IsFhyo5KazeiUriage10Null Then txt4shuJigyo1.Clear() Else ShzUICommon.SetValue(txt4shuJigyo1, .Fhyo5KazeiUriage10)
                       '５種類の事業の場合
                       If .IsFhyo5KazeiUriage11Null Then txt5shuJigyo1.Clear() Else ShzUICommon.SetValue(txt5shuJigyo1, .Fhyo5KazeiUriage11)

                       '１種類の事業の場合
                       '課税仕入れに係る消費税額
                       If .IsFhyo5Shouhizei13Null Then txt1shuJigyo2.Clear() Else ShzUICommon.SetValue(txt1shuJigyo2, .Fhyo5Shouhizei13)
                       '２種類の事業の場合
                       If .IsFhyo5Shouhizei14Null Then txt2shuJigyo2.Clear() Else ShzUICommon.SetValue(txt2shuJigyo2, .Fhyo5Shouhizei14)
                       '３種類の事業の場合
                       If .IsFhyo5Shouhizei15Null Then txt3shuJigyo2.Clear() Else ShzUICommon.SetValue(txt3shuJigyo2, .Fhyo5Shouhizei15)
                       '４種類の事業の場合
                       If .IsFhyo5Shouhizei16Null Then txt4shuJigyo2.Clear() Else ShzUICommon.SetValue(txt4shuJigyo2, .Fhyo5Shouhizei16)
                       '５種類の事業の場合
                       If .IsFhyo5Shouhizei17Null Then txt5shuJigyo2.Clear() Else ShzUICommon.SetValue(txt5shuJigyo2, .Fhyo5Shouhizei17)


                       ' Ratios 7 to 11 follow the same five-business numbering as
                       ' Fhyo5KazeiUriage7 to 11 and Fhyo5Shouhizei13 to 17 above, with one box
                       ' per business type.
                       shzOverWriteControler.Add(txt1shuJigyoWariai, !Fhyo5UriageRate7, !Fhyo5UriageRate7, !Fhyo5UriageRate7Kbn)
                       shzOverWriteControler.Add(txt2shuJigyoWariai, !Fhyo5UriageRate8, !Fhyo5UriageRate8, !Fhyo5UriageRate8Kbn)
                       shzOverWriteControler.Add(txt3shuJigyoWariai, !Fhyo5UriageRate9, !Fhyo5UriageRate9, !Fhyo5UriageRate9Kbn)
                       shzOverWriteControler.Add(txt4shuJigyoWariai, !Fhyo5UriageRate10, !Fhyo5UriageRate10, !Fhyo5UriageRate10Kbn)
                       shzOverWriteControler.Add(txt5shuJigyoWariai, !Fhyo5UriageRate11, !Fhyo5UriageRate11, !Fhyo5UriageRate11Kbn)

                       ' This box has no null check. The ! lookup reads the column through the
                       ' row's indexer as Object, so a null column reaches SetValue as DBNull
                       ' instead of raising the typed property's exception.
                       ShzUICommon.SetValue(txtJigyoKbnbetuGokeigaku2, !Fhyo5Shouhizei12)

                       shzOverWriteControler.Add(txtlGensokukeisanTekiyo, !Fhyo5Sanshutsu18, !Fhyo5Sanshutsu18, !Fhyo5Sanshutsu18Kbn)

                       ' Here the rate name comes from the stored Fhyo5Sanshutsu19MinashiKbn code,
                       ' not from the client's JigyoKbn flags as in the other branch.
                       txtShiireritsu2.Text = ShzCommon.MinashiKbn.GetName(!Fhyo5Sanshutsu19MinashiKbn)

                       ' Columns Fhyo5Sanshutsu19 to 29 map in order to one box each, and each is
                       ' paired with its own Kbn column; for example, column 24 goes to
                       ' txt2Shurui75Over5.
                       shzOverWriteControler.Add(txt1Shurui75Over, !Fhyo5Sanshutsu19, !Fhyo5Sanshutsu19, !Fhyo5Sanshutsu19Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over1, !Fhyo5Sanshutsu20, !Fhyo5Sanshutsu20, !Fhyo5Sanshutsu20Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over2, !Fhyo5Sanshutsu21, !Fhyo5Sanshutsu21, !Fhyo5Sanshutsu21Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over3, !Fhyo5Sanshutsu22, !Fhyo5Sanshutsu22, !Fhyo5Sanshutsu22Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over4, !Fhyo5Sanshutsu23, !Fhyo5Sanshutsu23, !Fhyo5Sanshutsu23Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over5, !Fhyo5Sanshutsu24, !Fhyo5Sanshutsu24, !Fhyo5Sanshutsu24Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over6, !Fhyo5Sanshutsu25, !Fhyo5Sanshutsu25, !Fhyo5Sanshutsu25Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over7, !Fhyo5Sanshutsu26, !Fhyo5Sanshutsu26, !Fhyo5Sanshutsu26Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over8, !Fhyo5Sanshutsu27, !Fhyo5Sanshutsu27, !Fhyo5Sanshutsu27Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over9, !Fhyo5Sanshutsu28, !Fhyo5Sanshutsu28, !Fhyo5Sanshutsu28Kbn)
                       shzOverWriteControler.Add(txt2Shurui75Over10, !Fhyo5Sanshutsu29, !Fhyo5Sanshutsu29, !Fhyo5Sanshutsu29Kbn)
                       ' Both txtSentaku and txtKeisansikiSelect draw on column 30, one from its
                       ' Select value and the other from its amount, and each has a separate Kbn
                       ' column.
                       shzOverWriteControler.Add(txtSentaku, !Fhyo5Sanshutsu30Select, !Fhyo5Sanshutsu30Select, !Fhyo5Sanshutsu30Selectkbn)
                       shzOverWriteControler.Add(txtKeisansikiSelect, !Fhyo5Sanshutsu30, !Fhyo5Sanshutsu30, !Fhyo5Sanshutsu30Kbn)
                   End If
               End With

		Catch ex As Exception
			' Any failure propagates to the caller, and boxes already filled or disabled before
			' the failure keep their new state.
			Throw ex
		End Try
	End Sub
#End Region

#Region "データ設定処理"

	''' <summary>
	''' データ設定処理
	''' </summary>
	''' <remarks></remarks>
	Friend Overrides Sub SetData()
		Try
			'共通	
			Dim fhyo5Kani As ShzFhyo5KaniData.T_ShzFhyo5KaniRow

			' On an empty table, a new row gets JimushoID and NaibuID from m_UserContext and is
			' added before any form values are written, so it remains in the table from this point
			' on.
			If m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani.Count = 0 Then
				'データが存在しない場合新規に作る
				fhyo5Kani = m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani.NewT_ShzFhyo5KaniRow()
				fhyo5Kani.JimushoID = m_UserContext.JimushoID
				fhyo5Kani.NaibuID = m_UserContext.Komonsaki.NaibuID
				m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani.AddT_ShzFhyo5KaniRow(fhyo5Kani)
			Else
				fhyo5Kani = m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani(0)
			End If
			' The row passed here is always already in T_ShzFhyo5Kani, whether new or existing,
			' and it is row 0, which ShowData reads back.
			fhyo5Kani = SetFhyo5KaniRowData(fhyo5Kani)
		Catch ex As Exception
			' A failure is rethrown, but a row added above stays in the table even if
			' SetFhyo5KaniRowData fails.
			Throw ex
		End Try
	End Sub
#End Region


End Class
