' Copies everything the user entered on this form into data rows held in CommonDS so they can be
' saved, and resets the scroll position when the page is shown. SetData writes into the first row
' of T_Shz6ShuShinkokushoKani and the first row of T_ShzBase. Each text box's DBValue goes to a
' value column and, for many of them, its IsOverWrite state goes to the matching Kbn column. Check
' boxes store their Checked state, and combo boxes store either their selected value or their
' text. Some Kbn columns are written only when the form fields m_isUseOverWriteKomoku1,
' m_fuhyoYoshikiKbn and m_isUseOverWriteKomoku15, or a flag in the M_CmmKomonsakiInfo table, allow
' it.
Imports Jalnorex.Ixvorio.Shz.Common.UI.ShzUIConst
Imports Jalnorex.Ixvorio.Shz.Common.UI
Imports Jalnorex.Ixvorio.Shz.Common
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzV272ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase


#Region " フィールド "


#End Region

#Region " オーバーライドメソッド "

    ''' <summary>
    ''' データ保存用に画面情報をフィールドに設定する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()
        ' Only index 0 is read, so the table must already contain a row before SetData runs, or
        ' this lookup fails.
        Dim row As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow = _
                    CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)
        ' This base row receives only the three office, name and telephone pairs near the end of
        ' the method; every other field goes into row.
        Dim shzBaserow As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)
        ' ** 上部 **
        row.NRangaiUpper1 = txtRangaiUpper1.DBValue
        ' Most text boxes are saved as a pair: DBValue goes into the N-prefixed column and
        ' IsOverWrite goes into the Kbn column of the same name.
        row.NRangaiUpper2 = txtRangaiUpper2.DBValue
        row.NZeimuShochoName = txtZeimuShochoName.DBValue
        row.ZeimuShochoNameKbn = txtZeimuShochoName.IsOverWrite
        ' The option group is stored as a string: "1" when optNozeichiAddressInyoMotoKbn1 is
        ' checked and "0" for any other choice.
        If optNozeichiAddressInyoMotoKbn1.Checked Then
            row.NozeichiAddressInyoMotoKbn = "1"
        Else
            row.NozeichiAddressInyoMotoKbn = "0"
        End If
        row.NNozeichiAddress1 = txtNozeichiAddress1.DBValue
        row.NNozeichiAddress2 = txtNozeichiAddress2.DBValue
        ' One flag, taken from txtNozeichiAddress1, covers both address lines, and
        ' txtNozeichiAddress2's IsOverWrite state is not saved.
        row.NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite
        row.NNozeichiTel = txtNozeichiTel.DBValue
        row.NozeichiTelKbn = txtNozeichiTel.IsOverWrite
        row.NYagoFurigana = txtYagoFurigana.DBValue
        row.YagoFuriganaKbn = txtYagoFurigana.IsOverWrite
        row.NYago = txtYago.DBValue
        row.YagoKbn = txtYago.IsOverWrite
        row.NDaihyoshaFurigana = txtDaihyoshaNameFrigana.DBValue
        row.DaihyoshaFuriganaKbn = txtDaihyoshaNameFrigana.IsOverWrite
        row.NDaihyoshaName = txtDaihyoshaName.DBValue
        row.DaihyoshaNameKbn = txtDaihyoshaName.IsOverWrite
        row.NShokan = txtShokan.DBValue
        row.NYohi = txtYohi.DBValue
        row.NFromKazeiKikan = txtFromKazeiKikan.DBValue
        row.NToKazeiKikan = txtToKazeiKikan.DBValue
        ' The selected combo value is passed through ShzNullReplace.NStr with False before it is
        ' stored. cboBankKbn and cboShitenKbn below use the same pattern.
        row.ShinkokushoKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShinkokusho), False)
        row.NFromChukanShinkokuKikan = txtFromChukanShinkokuKikan.DBValue
        row.NToChukanShinkokuKikan = txtToChukanShinkokuKikan.DBValue

        ' ** 個別項目 **
        row.NKaniKingaku1 = txtKaniKingaku1.DBValue
        ' When m_isUseOverWriteKomoku1 is False this column is not assigned, so it keeps whatever
        ' value the row already held.
        If m_isUseOverWriteKomoku1 Then
            row.KaniKingaku1Kbn = txtKaniKingaku1.IsOverWrite
        End If
        row.NKaniKingaku6 = txtKaniKingaku6.DBValue
        ' "1".Equals is an exact string comparison, so Nothing or a value such as "01" skips the
        ' flag and leaves the existing column value in place.
        If "1".Equals(m_fuhyoYoshikiKbn) Then
            row.KaniKingaku6Kbn = txtKaniKingaku6.IsOverWrite
        End If
        row.NKaniKingaku2 = txtKaniKingaku2.DBValue
        row.KaniKingaku2Kbn = txtKaniKingaku2.IsOverWrite
        row.NKaniKingaku3 = txtKaniKingaku3.DBValue
        row.KaniKingaku3Kbn = txtKaniKingaku3.IsOverWrite
        row.NKaniKingaku4 = txtKaniKingaku4.DBValue
        row.KaniKingaku4Kbn = txtKaniKingaku4.IsOverWrite
        row.NKaniKingaku5 = txtKaniKingaku5.DBValue
        row.KaniKingaku5Kbn = txtKaniKingaku5.IsOverWrite
        ' Amounts 7 through 14, 16 and 19 through 26 store only their values here; no Kbn column
        ' is written for them.
        row.NKaniKingaku7 = txtKaniKingaku7.DBValue
        row.NKaniKingaku8 = txtKaniKingaku8.DBValue
        row.NKaniKingaku9 = txtKaniKingaku9.DBValue
        row.NKaniKingaku10 = txtKaniKingaku10.DBValue
        row.NKaniKingaku11 = txtKaniKingaku11.DBValue
        row.NKaniKingaku12 = txtKaniKingaku12.DBValue
        row.NKaniKingaku13 = txtKaniKingaku13.DBValue
        row.NKaniKingaku14 = txtKaniKingaku14.DBValue
        row.NKaniKingaku15 = txtKaniKingaku15.DBValue
        If m_isUseOverWriteKomoku15 Then
            row.KaniKingaku15Kbn = txtKaniKingaku15.IsOverWrite
        End If
        row.NKaniKingaku16 = txtKaniKingaku16.DBValue
        row.NKaniKingaku17 = txtKaniKingaku17.DBValue
        row.KaniKingaku17Kbn = txtKaniKingaku17.IsOverWrite
        row.NKaniKingaku18 = txtKaniKingaku18.DBValue
        row.KaniKingaku18Kbn = txtKaniKingaku18.IsOverWrite
        row.NKaniKingaku19 = txtKaniKingaku19.DBValue
        row.NKaniKingaku20 = txtKaniKingaku20.DBValue
        row.NKaniKingaku21 = txtKaniKingaku21.DBValue
        row.NKaniKingaku22 = txtKaniKingaku22.DBValue
        row.NKaniKingaku23 = txtKaniKingaku23.DBValue
        row.NKaniKingaku24 = txtKaniKingaku24.DBValue
        row.NKaniKingaku25 = txtKaniKingaku25.DBValue
        row.NKaniKingaku26 = txtKaniKingaku26.DBValue
        ' Each Yuko/Muko pair is copied as two independent booleans. Nothing here stops both boxes
        ' in a pair from being stored as True.
        row.KappuKijunYuko = chkKappuKijunYuko.Checked
        row.KappuKijunMuko = chkKappuKijunMuko.Checked
        row.NobebaraiKijunYuko = chkNobebaraiKijunYuko.Checked
        row.NobebaraiKijunMuko = chkNobebaraiKijunMuko.Checked
        row.KojiShinkoKijunYuko = chkKojiShinkoKijunYuko.Checked
        row.KojiShinkoKijunMuko = chkKojiShinkoKijunMuko.Checked
        row.GenkinShugiYuko = chkGenkinShugiYuko.Checked
        row.GenkinShugiMuko = chkGenkinShugiMuko.Checked
        row.TokureiYuko = chkTokureiYuko.Checked
        row.TokureiMuko = chkTokureiMuko.Checked
        row.NKazeiUriage1Kingaku = txtKazeiUriage1Kingaku.DBValue
        ' The rate flags for all six entries are written unconditionally, unlike the amount flags
        ' below.
        row.NKazeiUriage1Rate = txtKazeiUriage1Rate.DBValue
        row.KazeiUriage1RateKbn = txtKazeiUriage1Rate.IsOverWrite
        row.NKazeiUriage2Kingaku = txtKazeiUriage2Kingaku.DBValue
        row.NKazeiUriage2Rate = txtKazeiUriage2Rate.DBValue
        row.KazeiUriage2RateKbn = txtKazeiUriage2Rate.IsOverWrite
        row.NKazeiUriage3Kingaku = txtKazeiUriage3Kingaku.DBValue
        row.NKazeiUriage3Rate = txtKazeiUriage3Rate.DBValue
        row.KazeiUriage3RateKbn = txtKazeiUriage3Rate.IsOverWrite
        row.NKazeiUriage4Kingaku = txtKazeiUriage4Kingaku.DBValue
        row.NKazeiUriage4Rate = txtKazeiUriage4Rate.DBValue
        row.KazeiUriage4RateKbn = txtKazeiUriage4Rate.IsOverWrite
        row.NKazeiUriage5Kingaku = txtKazeiUriage5Kingaku.DBValue
        row.NKazeiUriage5Rate = txtKazeiUriage5Rate.DBValue
        row.KazeiUriage5RateKbn = txtKazeiUriage5Rate.IsOverWrite
        row.NKazeiUriage6Kingaku = txtKazeiUriage6Kingaku.DBValue
        row.NKazeiUriage6Rate = txtKazeiUriage6Rate.DBValue
        row.KazeiUriage6RateKbn = txtKazeiUriage6Rate.IsOverWrite
        ' The amount flags for the six KazeiUriage entries are written only when the first
        ' M_CmmKomonsakiInfo row has JigyobunruiKbn set. Otherwise they keep their previous
        ' values.
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn Then
            row.KazeiUriage1KingakuKbn = txtKazeiUriage1Kingaku.IsOverWrite
            row.KazeiUriage2KingakuKbn = txtKazeiUriage2Kingaku.IsOverWrite
            row.KazeiUriage3KingakuKbn = txtKazeiUriage3Kingaku.IsOverWrite
            row.KazeiUriage4KingakuKbn = txtKazeiUriage4Kingaku.IsOverWrite
            row.KazeiUriage5KingakuKbn = txtKazeiUriage5Kingaku.IsOverWrite
            row.KazeiUriage6KingakuKbn = txtKazeiUriage6Kingaku.IsOverWrite
        End If

        row.TokureitekiyoYuko = chkTokureitekiyoYuko.Checked
        row.TokureitekiyoMuko = chkTokureitekiyoMuko.Checked
        row.NKazeiHyojun3PKingaku = txtKazeiHyojun3PKingaku.DBValue
        row.KazeiHyojun3PKingakuKbn = txtKazeiHyojun3PKingaku.IsOverWrite
        row.NShohizei3PKingaku = txtShohizei3PKingaku.DBValue
        row.Shohizei3PKingakuKbn = txtShohizei3PKingaku.IsOverWrite
        row.NKazeiHyojun4PKingaku = txtKazeiHyojun4PKingaku.DBValue
        row.KazeiHyojun4PKingakuKbn = txtKazeiHyojun4PKingaku.IsOverWrite
        row.NShohizei4PKingaku = txtShohizei4PKingaku.DBValue
        row.Shohizei4PKingakuKbn = txtShohizei4PKingaku.IsOverWrite
        row.NKazeiHyojun6_3PKingaku = txtKazeiHyojun63PKingaku.DBValue
        row.KazeiHyojun6_3PKingakuKbn = txtKazeiHyojun63PKingaku.IsOverWrite
        row.NShohizei6_3PKingaku = txtShohizei63PKingaku.DBValue
        row.Shohizei6_3PKingakuKbn = txtShohizei63PKingaku.IsOverWrite
        row.NChihoShohizei4PKingaku = txtChihoShohizei4PKingaku.DBValue
        row.ChihoShohizei4PKingakuKbn = txtChihoShohizei4PKingaku.IsOverWrite
        row.NChihoShohizei6_3PKingaku = txtChihoShohizei63PKingaku.DBValue
        row.ChihoShohizei6_3PKingakuKbn = txtChihoShohizei63PKingaku.IsOverWrite
        ' BankName and YokinName take the combo's Text, so typed text is kept as well as list
        ' items. BankKbn and ShitenKbn take the selected value instead.
        row.BankName = cboBankName.Text
        row.BankKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboBankKbn), False)
        row.NShitenName = txtShitenName.DBValue
        row.ShitenKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShitenKbn), False)
        row.YokinName = cboYokinName.Text
        row.NKozaBango = txtKozaBango.DBValue
        row.NYokinNo1 = txtYokinNo1.DBValue
        row.NYokinNo2 = txtYokinNo2.DBValue
        ' In these three pairs the flag is written before the value. The two columns are
        ' independent, so the order has no effect.
        shzBaserow.NZeirishiJimushoNameKbn = txtJimushoName.IsOverWrite
        shzBaserow.NZeirishiJimushoName = txtJimushoName.DBValue
        shzBaserow.NZeirishiNameKbn = txtZeirishiName.IsOverWrite
        shzBaserow.NZeirishiName = txtZeirishiName.DBValue
        shzBaserow.NZeirishiTelKbn = txtZeirishiTel.IsOverWrite
        shzBaserow.NZeirishiTel = txtZeirishiTel.DBValue
        row.NYubinkyokuName = txtYubinkyokuName.DBValue
        row.NRangaiLower1 = txtRangaiLower1.DBValue
        row.NRangaiLower2 = txtRangaiLower2.DBValue
        ' The row is stamped with the current user's ID after all the field values have been
        ' copied.
        row.LastUpdateUserID = UserContext.User.UserID
    End Sub

    ''' <summary>
    ''' 画面遷移後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' The base page logic runs first, and the scroll reset follows so that the panel is at its
        ' origin once that logic has finished.
        MyBase.PageAfterSelect()
        ' Setting AutoScrollPosition to (0, 0) scrolls the panel back to its top-left corner each
        ' time this page is selected.
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub
#End Region

    ''' <summary>
    ''' 負の数字が入った場合、0に置き換えて返す
    ''' </summary>
    ''' <param name="value">対象の数字</param>
    ''' <returns>負の数字(対象の数字&lt;0)の場合、0を返す</returns>
    ''' <remarks></remarks>
    Private Function ReplaceLessThanZeroRate(ByVal value As Decimal) As Decimal
        ' Clamps the value at zero. For example, -3.5 returns 0, while 0 and 2.5 are returned
        ' unchanged.
        If value < 0 Then Return 0
        Return value
    End Function


End Class
