' Copies the edited values of a simplified-taxation consumption tax return screen back into the
' shared dataset row, and resets the scroll position when the page is selected. SetData reads the
' input controls and writes them into the first row of T_Shz6ShuShinkokushoKani, held in CommonDS
' and shared with the base page class. Many amount and rate fields are paired with a flag column
' that records whether the user overwrote the value. Some of those flags are written only under
' conditions held in member fields or in the client info row. A small helper clamps negative
' values to zero.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShz6ShuShinkokushoKani
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Flag assignments guarded by an If leave the row's earlier flag in place when their condition
    ''' is false, rather than clearing it, so a stale flag can survive a save.
    ''' </summary>
    Friend Overrides Sub SetData()

        ' The table must already hold at least one row, and only index 0 is written, so the return
        ' is kept as a single row.
        With CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)

            .NRangaiUpper1 = Me.txtRangaiUpper1.DBValue
            .NRangaiUpper2 = Me.txtRangaiUpper2.DBValue
            .NZeimuShochoName = Me.txtZeimuShochoName.DBValue
            ' Each ...Kbn column takes the control's IsOverWrite flag next to its DBValue, which
            ' keeps a user-typed value apart from one filled in another way.
            .ZeimuShochoNameKbn = Me.txtZeimuShochoName.IsOverWrite

            '納税地（請求先）
            If Me.optNozeichiAddressInyoMotoKbn1.Checked = True Then
                ' Stored as the string "1" or "0" rather than a Boolean; any state other than
                ' optNozeichiAddressInyoMotoKbn1 being checked maps to "0".
                .NozeichiAddressInyoMotoKbn = "1"
            Else
                .NozeichiAddressInyoMotoKbn = "0"
            End If
            .NNozeichiAddress1 = Me.txtNozeichiAddress1.DBValue
            .NNozeichiAddress2 = Me.txtNozeichiAddress2.DBValue
            ' The overwrite flag comes from the first address box only, and it covers both address
            ' lines.
            .NozeichiAddressKbn = Me.txtNozeichiAddress1.IsOverWrite


            ' An empty Value stores an empty string. Otherwise the control's Text is stored rather
            ' than its DBValue, unlike the neighbouring fields.
            If String.IsNullOrEmpty(Me.txtNozeichiTel.Value) Then
                .NozeichiTel = String.Empty
            Else
                .NozeichiTel = Me.txtNozeichiTel.Text
            End If

            .NozeichiTelKbn = Me.txtNozeichiTel.IsOverWrite

            .NYagoFurigana = Me.txtYagoFurigana.DBValue
            .YagoFuriganaKbn = Me.txtYagoFurigana.IsOverWrite

            .NYago = Me.txtYago.DBValue
            .YagoKbn = Me.txtYago.IsOverWrite
            .NDaihyoshaFurigana = Me.txtDaihyoshaNameFrigana.DBValue
            .DaihyoshaFuriganaKbn = Me.txtDaihyoshaNameFrigana.IsOverWrite
            .NDaihyoshaName = Me.txtDaihyoshaName.DBValue
            .DaihyoshaNameKbn = Me.txtDaihyoshaName.IsOverWrite
            .NKeiriTantoshaName = Me.txtKeiriTantoshaName.DBValue
            .KeiriTantoshaNameKbn = Me.txtKeiriTantoshaName.IsOverWrite
            ' True only when optShinkokushoSofuKbn1 is checked; any other choice is saved as
            ' False.
            .ShinkokushoSofuKbn = optShinkokushoSofuKbn1.Checked

            .NShokan = Me.txtShokan.DBValue
            .NYohi = Me.txtYohi.DBValue
            .NFromKazeiKikan = Me.txtFromKazeiKikan.DBValue
            .NToKazeiKikan = Me.txtToKazeiKikan.DBValue
            ' The selected combo value is passed through ShzNullReplace.NStr before it is stored,
            ' the same way as the bank and branch kinds further down.
            .ShinkokushoKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(Me.cboShinkokusho), False)
            .NFromChukanShinkokuKikan = Me.txtFromChukanShinkokuKikan.DBValue
            .NToChukanShinkokuKikan = Me.txtToChukanShinkokuKikan.DBValue

            .NKaniKingaku1 = Me.txtKaniKingaku1.DBValue
            ' The flag for amount 1 is written only when m_isUseOverWriteKomoku1 is set. Amount 6
            ' needs m_fuhyoYoshikiKbn to equal "1" exactly, and amount 15 needs
            ' m_isUseOverWriteKomoku15. Amounts 7 to 14, 16 and 19 to 26 store no flag at all.
            If Me.m_isUseOverWriteKomoku1 Then
                .KaniKingaku1Kbn = Me.txtKaniKingaku1.IsOverWrite
            End If
            .NKaniKingaku6 = Me.txtKaniKingaku6.DBValue
            If "1".Equals(Me.m_fuhyoYoshikiKbn) Then
                .KaniKingaku6Kbn = Me.txtKaniKingaku6.IsOverWrite
            End If
            .NKaniKingaku2 = Me.txtKaniKingaku2.DBValue
            .KaniKingaku2Kbn = Me.txtKaniKingaku2.IsOverWrite
            .NKaniKingaku3 = Me.txtKaniKingaku3.DBValue
            .KaniKingaku3Kbn = Me.txtKaniKingaku3.IsOverWrite
            .NKaniKingaku4 = Me.txtKaniKingaku4.DBValue
            .KaniKingaku4Kbn = Me.txtKaniKingaku4.IsOverWrite
            .NKaniKingaku5 = Me.txtKaniKingaku5.DBValue
            .KaniKingaku5Kbn = Me.txtKaniKingaku5.IsOverWrite
            .NKaniKingaku7 = Me.txtKaniKingaku7.DBValue
            .NKaniKingaku8 = Me.txtKaniKingaku8.DBValue
            .NKaniKingaku9 = Me.txtKaniKingaku9.DBValue
            .NKaniKingaku10 = Me.txtKaniKingaku10.DBValue
            .NKaniKingaku11 = Me.txtKaniKingaku11.DBValue
            .NKaniKingaku12 = Me.txtKaniKingaku12.DBValue
            .NKaniKingaku13 = Me.txtKaniKingaku13.DBValue
            .NKaniKingaku14 = Me.txtKaniKingaku14.DBValue
            .NKaniKingaku15 = Me.txtKaniKingaku15.DBValue
            If Me.m_isUseOverWriteKomoku15 Then
                .KaniKingaku15Kbn = Me.txtKaniKingaku15.IsOverWrite
            End If
            .NKaniKingaku16 = Me.txtKaniKingaku16.DBValue
            .NKaniKingaku17 = Me.txtKaniKingaku17.DBValue
            .KaniKingaku17Kbn = Me.txtKaniKingaku17.IsOverWrite
            .NKaniKingaku18 = Me.txtKaniKingaku18.DBValue
            .KaniKingaku18Kbn = Me.txtKaniKingaku18.IsOverWrite
            .NKaniKingaku19 = Me.txtKaniKingaku19.DBValue
            .NKaniKingaku20 = Me.txtKaniKingaku20.DBValue
            .NKaniKingaku21 = Me.txtKaniKingaku21.DBValue
            .NKaniKingaku22 = Me.txtKaniKingaku22.DBValue
            .NKaniKingaku23 = Me.txtKaniKingaku23.DBValue
            .NKaniKingaku24 = Me.txtKaniKingaku24.DBValue
            .NKaniKingaku25 = Me.txtKaniKingaku25.DBValue
            .NKaniKingaku26 = Me.txtKaniKingaku26.DBValue


            ' Each Yuko/Muko pair is saved as two independent Booleans, and nothing here stops
            ' both boxes from being checked or both from being cleared.
            .KappuKijunYuko = chkKappuKijunYuko.Checked
            .KappuKijunMuko = chkKappuKijunMuko.Checked
            .NobebaraiKijunYuko = chkNobebaraiKijunYuko.Checked
            .NobebaraiKijunMuko = chkNobebaraiKijunMuko.Checked
            .KojiShinkoKijunYuko = chkKojiShinkoKijunYuko.Checked
            .KojiShinkoKijunMuko = chkKojiShinkoKijunMuko.Checked

            .GenkinShugiYuko = chkGenkinShugiYuko.Checked
            .GenkinShugiMuko = chkGenkinShugiMuko.Checked

            .TokureiYuko = chkTokureiYuko.Checked
            .TokureiMuko = chkTokureiMuko.Checked

            '売上金額・料率
            .NKazeiUriage1Kingaku = Me.txtKazeiUriage1Kingaku.DBValue
            ' Rate overwrite flags are saved on every call, while the matching sales-amount flags
            ' below depend on the client setting.
            .NKazeiUriage1Rate = Me.txtKazeiUriage1Rate.DBValue
            .KazeiUriage1RateKbn = Me.txtKazeiUriage1Rate.IsOverWrite
            .NKazeiUriage2Kingaku = Me.txtKazeiUriage2Kingaku.DBValue
            .NKazeiUriage2Rate = Me.txtKazeiUriage2Rate.DBValue
            .KazeiUriage2RateKbn = Me.txtKazeiUriage2Rate.IsOverWrite
            .NKazeiUriage3Kingaku = Me.txtKazeiUriage3Kingaku.DBValue
            .NKazeiUriage3Rate = Me.txtKazeiUriage3Rate.DBValue
            .KazeiUriage3RateKbn = Me.txtKazeiUriage3Rate.IsOverWrite
            .NKazeiUriage4Kingaku = Me.txtKazeiUriage4Kingaku.DBValue
            .NKazeiUriage4Rate = Me.txtKazeiUriage4Rate.DBValue
            .KazeiUriage4RateKbn = Me.txtKazeiUriage4Rate.IsOverWrite
            .NKazeiUriage5Kingaku = Me.txtKazeiUriage5Kingaku.DBValue
            .NKazeiUriage5Rate = Me.txtKazeiUriage5Rate.DBValue
            .KazeiUriage5RateKbn = Me.txtKazeiUriage5Rate.IsOverWrite
            .NKazeiUriage6Kingaku = Me.txtKazeiUriage6Kingaku.DBValue
            .NKazeiUriage6Rate = Me.txtKazeiUriage6Rate.DBValue
            .KazeiUriage6RateKbn = Me.txtKazeiUriage6Rate.IsOverWrite

            ' Sales-amount flags are saved only when row 0 of M_CmmKomonsakiInfo has
            ' JigyobunruiKbn set to True. When it is False, the six KingakuKbn columns keep their
            ' previous values.
            If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then
                .KazeiUriage1KingakuKbn = Me.txtKazeiUriage1Kingaku.IsOverWrite
                .KazeiUriage2KingakuKbn = Me.txtKazeiUriage2Kingaku.IsOverWrite
                .KazeiUriage3KingakuKbn = Me.txtKazeiUriage3Kingaku.IsOverWrite
                .KazeiUriage4KingakuKbn = Me.txtKazeiUriage4Kingaku.IsOverWrite
                .KazeiUriage5KingakuKbn = Me.txtKazeiUriage5Kingaku.IsOverWrite
                .KazeiUriage6KingakuKbn = Me.txtKazeiUriage6Kingaku.IsOverWrite
            End If

            ' Stored as two separate Booleans, just like the earlier Yuko/Muko pairs.
            .TokureitekiyoYuko = Me.chkTokureitekiyoYuko.Checked
            .TokureitekiyoMuko = Me.chkTokureitekiyoMuko.Checked

            '消費税等
            .NKazeiHyojun3PKingaku = Me.txtKazeiHyojun3PKingaku.DBValue
            .KazeiHyojun3PKingakuKbn = Me.txtKazeiHyojun3PKingaku.IsOverWrite
            .NShohizei3PKingaku = Me.txtShohizei3PKingaku.DBValue
            .Shohizei3PKingakuKbn = Me.txtShohizei3PKingaku.IsOverWrite
            .NKazeiHyojun4PKingaku = Me.txtKazeiHyojun4PKingaku.DBValue
            .KazeiHyojun4PKingakuKbn = Me.txtKazeiHyojun4PKingaku.IsOverWrite
            .NShohizei4PKingaku = Me.txtShohizei4PKingaku.DBValue
            .Shohizei4PKingakuKbn = Me.txtShohizei4PKingaku.IsOverWrite
            .NKazeiHyojun6_3PKingaku = Me.txtKazeiHyojun63PKingaku.DBValue
            .KazeiHyojun6_3PKingakuKbn = Me.txtKazeiHyojun63PKingaku.IsOverWrite
            .NShohizei6_3PKingaku = Me.txtShohizei63PKingaku.DBValue
            .Shohizei6_3PKingakuKbn = Me.txtShohizei63PKingaku.IsOverWrite
            '地方消費税
            .NChihoShohizei4PKingaku = Me.txtChihoShohizei4PKingaku.DBValue
            .ChihoShohizei4PKingakuKbn = Me.txtChihoShohizei4PKingaku.IsOverWrite
            .NChihoShohizei6_3PKingaku = Me.txtChihoShohizei63PKingaku.DBValue
            .ChihoShohizei6_3PKingakuKbn = Me.txtChihoShohizei63PKingaku.IsOverWrite

            ' The bank and deposit names take the combo's Text, so typed free text is kept as
            ' entered. The bank and branch kinds take the selected item's value instead.
            .BankName = Me.cboBankName.Text
            .BankKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(Me.cboBankKbn), False)
            .NShitenName = Me.txtShitenName.DBValue
            .ShitenKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(Me.cboShitenKbn), False)
            .YokinName = Me.cboYokinName.Text
            .NKozaBango = Me.txtKozaBango.DBValue
            .NYokinNo1 = Me.txtYokinNo1.DBValue
            .NYokinNo2 = Me.txtYokinNo2.DBValue
            .NYubinkyokuName = Me.txtYubinkyokuName.DBValue
            .NRangaiLower1 = Me.txtRangaiLower1.DBValue
            .NRangaiLower2 = Me.txtRangaiLower2.DBValue

            ' The current user's ID is stamped on the row each time SetData runs, even if no field
            ' changed.
            .LastUpdateUserID = UserContext.User.UserID

        End With

    End Sub

    Protected Overrides Sub PageAfterSelect()
        ' The base handling runs first and the scroll reset comes after it, so a newly selected
        ' page opens at its top-left corner instead of where the panel was last scrolled.
        MyBase.PageAfterSelect()
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' 0より小さい値を0にする
    ''' </summary>
    Private Function ReplaceLessThanZeroRate(ByVal value As Decimal) As Decimal
        ' Only strictly negative values change. For example, -0.5 returns 0, while 0 and 3.2 come
        ' back unchanged.
        If value < 0 Then
            Return 0
        End If
        Return value
    End Function

End Class
