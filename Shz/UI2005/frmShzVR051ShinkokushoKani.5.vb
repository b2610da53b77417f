' Copies what the user entered on this return page into two dataset rows, resets the view when the
' page is shown, and clamps negative rates to zero. SetData writes into the first row of the
' T_ShzVR051ShinkokushoKani table and the first row of the T_ShzBase table. Most fields are
' written as a pair: the control's DBValue goes into the value column, and its IsOverWrite state
' goes into a matching Kbn column. PageAfterSelect lets the base class run first, then scrolls to
' the top and puts the cursor in the first field.
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzVR051ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    '上書き可能の場合True

    Friend Overrides Sub SetData()
        '編集画面項目→データセットへ
        Dim row As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow = Me.CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0)
        ' Both rows are fetched by index 0, so both tables must already hold a row; an empty table
        ' throws here. The tax accountant fields near the end go into rowBase, not into the return
        ' row.
        Dim rowBase As ShzBaseData.T_ShzBaseRow = Me.CommonDS.ShzBaseData.T_ShzBase(0)

        '欄外（上）
        row.NRangaiUpper1 = Me.txtRangaiUpper1.DBValue
        row.NRangaiUpper2 = Me.txtRangaiUpper2.DBValue

        '税務署長名
        row.NZeimuShochoName = Me.txtZeimuShochoName.DBValue
        ' The Kbn column keeps the control's IsOverWrite state next to the value, so the row
        ' records whether this text was overwritten on the screen.
        row.ZeimuShochoNameKbn = txtZeimuShochoName.IsOverWrite

        '住所・所在地の引用元
        If optNozeichiAddressInyoMotoKbn1.Checked = True Then
            ' Only option 1 being checked gives "1". Every other state of the radio buttons,
            ' including none checked, is stored as "0".
            row.NozeichiAddressInyoMotoKbn = "1"
        Else
            row.NozeichiAddressInyoMotoKbn = "0"
        End If

        '納税地（〒）
        If Me.txtNozeichiYubin.DBValue Is DBNull.Value Then
            ' An empty postal code is stored as DBNull. A filled one is stored from Text rather
            ' than DBValue, so the row gets the string exactly as the control shows it.
            row.NNozeichiYubin = DBNull.Value
        Else
            row.NNozeichiYubin = Me.txtNozeichiYubin.Text
        End If
        row.NozeichiYubinKbn = txtNozeichiYubin.IsOverWrite

        '納税地（都道府県市区町村）
        row.NNozeichiAddress1 = Me.txtNozeichiAddress1.DBValue

        '納税地（町名番地等）
        row.NNozeichiAddress2 = Me.txtNozeichiAddress2.DBValue
        ' A single flag, taken from the first address box, covers both address parts. The second
        ' box's IsOverWrite state is not stored.
        row.NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite

        '納税地フリガナ（都道府県市区町村）
        row.NNozeichiAddressFurigana1 = txtNozeichiAddressFurigana1.DBValue

        '納税地フリガナ（町名番地等）
        row.NNozeichiAddressFurigana2 = txtNozeichiAddressFurigana2.DBValue
        ' As with the address, only the first furigana box supplies the flag shared by both
        ' furigana parts.
        row.NozeichiAddressFuriganaKbn = txtNozeichiAddressFurigana1.IsOverWrite

        '納税地（電話）
        row.NNozeichiTel = Me.txtNozeichiTel.DBValue
        row.NozeichiTelKbn = txtNozeichiTel.IsOverWrite

        '屋号（フリガナ）
        row.NYagoFurigana = Me.txtYagoFurigana.DBValue
        row.YagoFuriganaKbn = txtYagoFurigana.IsOverWrite

        '屋号（名称）
        row.NYago = Me.txtYago.DBValue
        row.YagoKbn = txtYago.IsOverWrite

        '代表者（フリガナ）
        row.NDaihyoshaFurigana = Me.txtDaihyoshaFrigana.DBValue
        row.DaihyoshaFuriganaKbn = txtDaihyoshaFrigana.IsOverWrite

        '代表者（氏名）
        row.NDaihyoshaName = Me.txtDaihyoshaName.DBValue
        row.DaihyoshaNameKbn = txtDaihyoshaName.IsOverWrite

        '課税期間（自）
        row.NFromKazeiKikan = Me.txtFromKazeiKikan.DBValue

        '課税期間（至）
        row.NToKazeiKikan = Me.txtToKazeiKikan.DBValue

        '申告書の種類
        row.ShinkokushoKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(Me.cboShinkokushoKbn), False)

        '課税期間に係る中間申告の対象期間（自）
        row.NFromChukanShinkokuKikan = Me.txtFromChukanShinkokuKikan.DBValue
        '課税期間に係る中間申告の対象期間（至）
        row.NToChukanShinkokuKikan = Me.txtToChukanShinkokuKikan.DBValue

        ' The amounts are copied in the order 1, 6, 2, 3, and so on. Only some items store an
        ' override flag: 1 to 6, 15 (conditionally), 17, 18 and 26. The others store only their
        ' value.
        row.NKaniKingaku1 = Me.txtKaniKingaku1.DBValue
        row.KaniKingaku1Kbn = txtKaniKingaku1.IsOverWrite

        row.NKaniKingaku6 = Me.txtKaniKingaku6.DBValue
        row.KaniKingaku6Kbn = txtKaniKingaku6.IsOverWrite

        row.NKaniKingaku2 = Me.txtKaniKingaku2.DBValue
        row.KaniKingaku2Kbn = txtKaniKingaku2.IsOverWrite

        row.NKaniKingaku3 = Me.txtKaniKingaku3.DBValue
        row.KaniKingaku3Kbn = txtKaniKingaku3.IsOverWrite

        row.NKaniKingaku4 = Me.txtKaniKingaku4.DBValue
        row.KaniKingaku4Kbn = txtKaniKingaku4.IsOverWrite

        row.NKaniKingaku5 = Me.txtKaniKingaku5.DBValue
        row.KaniKingaku5Kbn = txtKaniKingaku5.IsOverWrite

        row.NKaniKingaku7 = Me.txtKaniKingaku7.DBValue

        row.NKaniKingaku8 = Me.txtKaniKingaku8.DBValue

        row.NKaniKingaku9 = Me.txtKaniKingaku9.DBValue

        row.NKaniKingaku10 = Me.txtKaniKingaku10.DBValue

        row.NKaniKingaku11 = Me.txtKaniKingaku11.DBValue

        row.NKaniKingaku12 = Me.txtKaniKingaku12.DBValue

        row.NKaniKingaku13 = Me.txtKaniKingaku13.DBValue

        row.NKaniKingaku14 = Me.txtKaniKingaku14.DBValue

        row.NKaniKingaku15 = Me.txtKaniKingaku15.DBValue
        '一つの印影をどちらかに使うので消費税の確定申告書で使った場合のみ更新
        If m_isUseOverWrite = True Then
            ' When m_isUseOverWrite is False, KaniKingaku15Kbn is not touched and keeps whatever
            ' value the row already held.
            row.KaniKingaku15Kbn = Me.txtKaniKingaku15.IsOverWrite
        End If

        row.NKaniKingaku16 = Me.txtKaniKingaku16.DBValue

        row.NKaniKingaku17 = Me.txtKaniKingaku17.DBValue
        row.KaniKingaku17Kbn = txtKaniKingaku17.IsOverWrite

        row.NKaniKingaku18 = Me.txtKaniKingaku18.DBValue
        row.KaniKingaku18Kbn = txtKaniKingaku18.IsOverWrite

        row.NKaniKingaku19 = Me.txtKaniKingaku19.DBValue

        row.NKaniKingaku20 = Me.txtKaniKingaku20.DBValue

        row.NKaniKingaku21 = Me.txtKaniKingaku21.DBValue

        row.NKaniKingaku22 = Me.txtKaniKingaku22.DBValue

        row.NKaniKingaku23 = Me.txtKaniKingaku23.DBValue

        row.NKaniKingaku24 = Me.txtKaniKingaku24.DBValue

        row.NKaniKingaku25 = Me.txtKaniKingaku25.DBValue

        row.NKaniKingaku26 = Me.txtKaniKingaku26.DBValue
        ' The flag column for item 26 carries the N prefix, unlike the other amount flags. It must
        ' be referred to by that exact name.
        row.NKaniKingaku26Kbn = Me.txtKaniKingaku26.IsOverWrite

        '割賦基準の適用      有
        row.KappuKijunYuko = Me.chkKappuKijunYuko.Checked

        '割賦基準の適用      無
        row.KappuKijunMuko = Me.chkKappuKijunMuko.Checked

        '延払基準等の適用  有
        '延払基準等の適用  無
        row.NobebaraiKijunYuko = Me.chkNobebaraiKijunYuko.Checked
        ' Each applies/does-not-apply pair is stored as two separate booleans, each copied
        ' straight from its own checkbox. Nothing here makes the two values of a pair agree with
        ' each other.
        row.NobebaraiKijunMuko = Me.chkNobebaraiKijunMuko.Checked

        '工事進行基準の適用  有
        row.KojiShinkoKijunYuko = Me.chkKojiShinkoKijunYuko.Checked
        '工事進行基準の適用  無
        row.KojiShinkoKijunMuko = Me.chkKojiShinkoKijunMuko.Checked

        '現金主義会計の適用                有
        '現金主義会計の適用                無
        row.GenkinShugiYuko = Me.chkGenkinShugiYuko.Checked
        row.GenkinShugiMuko = Me.chkGenkinShugiMuko.Checked

        ' 特例計算の適用                        有
        row.TokureiYuko = Me.chkTokureiYuko.Checked

        ' 特例計算の適用                        無
        row.TokureiMuko = Me.chkTokureiMuko.Checked

        '課税売上高  第一種
        row.NKazeiUriage1Kingaku = Me.txtKazeiUriage1Kingaku.DBValue
        ' The rate flags for all six categories are always written. The amount flags are written
        ' only when the client's JigyobunruiKbn is True; otherwise they keep their earlier values.
        row.NKazeiUriage1Rate = Me.txtKazeiUriage1Rate.DBValue
        row.KazeiUriage1RateKbn = Me.txtKazeiUriage1Rate.IsOverWrite

        '課税売上高  第二種
        row.NKazeiUriage2Kingaku = Me.txtKazeiUriage2Kingaku.DBValue
        row.NKazeiUriage2Rate = Me.txtKazeiUriage2Rate.DBValue
        row.KazeiUriage2RateKbn = Me.txtKazeiUriage2Rate.IsOverWrite

        '課税売上高  第三種
        row.NKazeiUriage3Kingaku = Me.txtKazeiUriage3Kingaku.DBValue
        row.NKazeiUriage3Rate = Me.txtKazeiUriage3Rate.DBValue
        row.KazeiUriage3RateKbn = Me.txtKazeiUriage3Rate.IsOverWrite

        '課税売上高  第四種
        row.NKazeiUriage4Kingaku = Me.txtKazeiUriage4Kingaku.DBValue
        row.NKazeiUriage4Rate = Me.txtKazeiUriage4Rate.DBValue
        row.KazeiUriage4RateKbn = Me.txtKazeiUriage4Rate.IsOverWrite

        '課税売上高  第五種
        row.NKazeiUriage5Kingaku = Me.txtKazeiUriage5Kingaku.DBValue
        row.NKazeiUriage5Rate = Me.txtKazeiUriage5Rate.DBValue
        row.KazeiUriage5RateKbn = Me.txtKazeiUriage5Rate.IsOverWrite

        '課税売上高  第六種
        row.NKazeiUriage6Kingaku = Me.txtKazeiUriage6Kingaku.DBValue
        row.NKazeiUriage6Rate = Me.txtKazeiUriage6Rate.DBValue
        row.KazeiUriage6RateKbn = Me.txtKazeiUriage6Rate.IsOverWrite

        '事業区分有
        If (Me.CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True) Then
            '課税売上高  第一種
            row.KazeiUriage1KingakuKbn = Me.txtKazeiUriage1Kingaku.IsOverWrite

            '課税売上高  第二種
            row.KazeiUriage2KingakuKbn = Me.txtKazeiUriage2Kingaku.IsOverWrite

            '課税売上高  第三種
            row.KazeiUriage3KingakuKbn = Me.txtKazeiUriage3Kingaku.IsOverWrite

            '課税売上高  第四種
            row.KazeiUriage4KingakuKbn = Me.txtKazeiUriage4Kingaku.IsOverWrite

            '課税売上高  第五種
            row.KazeiUriage5KingakuKbn = Me.txtKazeiUriage5Kingaku.IsOverWrite

            '課税売上高  第六種
            row.KazeiUriage6KingakuKbn = Me.txtKazeiUriage6Kingaku.IsOverWrite
        End If

        '特例の適用              有
        row.TokureitekiyoYuko = Me.chkTokureitekiyoYuko.Checked

        '特例の適用              無
        row.TokureitekiyoMuko = Me.chkTokureitekiyoMuko.Checked

        '2割特例の適用
        row.NiwaritokureiKbn = Me.chkNiwaritokureiKbn.Checked

        '国税還付金等の振込指定先
        row.BankName = Me.cboBankName.Text

        ' 国税還付金等の振込指定先　銀行区分
        row.BankKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(Me.cboBankKbn), False)

        '支店名
        row.NShitenName = Me.txtShitenName.DBValue
        ' 国税還付金等の振込指定先　支店区分
        row.ShitenKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(Me.cboShitenKbn), False)

        ' 預金の種類
        row.YokinName = Me.cboYokinName.Text

        ' 口座番号
        row.NKozaBango = Me.txtKozaBango.DBValue

        ' 貯金記号番号
        row.NYokinNo1 = Me.txtYokinNo1.DBValue
        ' Both parts of the savings account number are stored as separate columns, each taken from
        ' its own control's DBValue.
        row.NYokinNo2 = Me.txtYokinNo2.DBValue

        '税理士事務所名
        rowBase.NZeirishiJimushoNameKbn = Me.txtJimushoName.IsOverWrite
        ' In this block the flag is set before the value. That order has no effect, because both
        ' target columns on rowBase are independent.
        rowBase.NZeirishiJimushoName = Me.txtJimushoName.DBValue
        '税理士署名
        rowBase.NZeirishiNameKbn = Me.txtZeirishiName.IsOverWrite
        rowBase.NZeirishiName = Me.txtZeirishiName.DBValue

        '電話番号
        rowBase.NZeirishiTelKbn = Me.txtZeirishiTel.IsOverWrite
        rowBase.NZeirishiTel = Me.txtZeirishiTel.DBValue

        ' 関与先の税理士法第30条の書面提出有
        row.NZeirishiho30Jo = ShzNullReplace.NBool(ShzUICommon.GetSelectedComboValue(Me.txtZeirishiho30JoKbn))
        ' The value is read with GetSelectedComboValue and converted by NBool, and the override
        ' flag comes from the same control. So this control works as a combo box even though its
        ' name starts with txt.
        row.Zeirishiho30JoKbn = Me.txtZeirishiho30JoKbn.IsOverWrite

        ' 関与先の税理士法第33条の２第１項の書面添付有
        row.NZeirishiho33Jo2 = ShzNullReplace.NBool(ShzUICommon.GetSelectedComboValue(Me.txtZeirishiho33Jo2Kbn))
        ' This follows the same pattern as the section 30 field: a combo selection converted with
        ' NBool, plus that control's IsOverWrite state.
        row.Zeirishiho33Jo2Kbn = Me.txtZeirishiho33Jo2Kbn.IsOverWrite

        '郵便局等
        row.NYubinkyokuName = Me.txtYubinkyokuName.DBValue

        '欄外（下）
        row.NRangaiLower1 = Me.txtRangaiLower1.DBValue
        ' The lower margin has two lines, matching the two upper margin lines written at the start
        ' of the method.
        row.NRangaiLower2 = Me.txtRangaiLower2.DBValue

        '振替継続希望
        row.FurikaeKeizokuKbn = False

        ' FurikaeKeizokuKbn just above is forced to False whatever the screen shows, while
        ' KozaDoiKbn comes from its checkbox.
        row.KozaDoiKbn = Me.chkKozaDoiKbn.Checked

        '通知を希望する場合
        row.TsuchiKiboKbn = Me.chkTsuchiKiboKbn.Checked

        '更新ユーザーID
        row.LastUpdateUserID = UserContext.User.UserID

    End Sub

    ''' <summary>
    ''' ページ切替み後のデータ表示処理
    ''' </summary>
    ''' <remarks>
    ''' スクロール位置を先頭にします。
    ''' </remarks>
    Protected Overrides Sub PageAfterSelect()
        ' The base page-switch handling runs before the scroll reset and the focus change. That
        ' way, whatever the base class does to the view is overridden by the top-of-page position
        ' set below.
        MyBase.PageAfterSelect()
        ' Setting AutoScrollPosition to (0, 0) scrolls the main panel back to its top-left corner.
        ' Then the first field, selected next, is on screen.
        pnlMain.AutoScrollPosition = New Point(0, 0)

        '一番上の欄にカーソルを設定する。
        txtRangaiUpper1.Select()
    End Sub


    ''' <summary>
    ''' 0未満の値を0にする。
    ''' </summary>
    Private Function ReplaceLessThanZeroRate(ByVal value As Decimal) As Decimal
        ' Any negative input returns 0. For example, -0.5 gives 0, and 3.2 falls through
        ' unchanged.
        If (value < 0) Then
            Return 0
        End If

        ' Zero and all positive values reach this line and are returned unchanged.
        Return value

    End Function

End Class
