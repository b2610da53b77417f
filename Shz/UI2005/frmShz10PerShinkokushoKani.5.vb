' Moves the values on a tax-return input page into the shared dataset `CommonDS`, sets the initial
' scroll and focus when the page is selected, and builds the label text that lists the output
' forms. `SetData` reads the controls and writes them onto the first row of the return table and
' the first row of the base table. Most amounts are stored with a matching `...Kbn` field taken
' from the control's `IsOverWrite`. Several steps depend on data already held in `CommonDS`: the
' base row's form kind, the first client-info row's `JigyobunruiKbn` flag, and the
' `m_isUseOverWrite` field.
Imports System.Text
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Framework.UI.ServiceGateway

Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region " データ格納 "

    ''------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面値をバインドしDSに値を格納する
    ''' </summary>
    Friend Overrides Sub SetData()
        ' Both tables are read at index 0, so each must already hold at least one row or the
        ' indexing throws. The rows are edited in place, so `SetData` only changes values already
        ' loaded into `CommonDS`.
        Dim row As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = Me.CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)
        Dim shzBaseRow As ShzBaseData.T_ShzBaseRow = Me.CommonDS.ShzBaseData.T_ShzBase(0)

        '新規－課税期間延長届出書の提出承認申請が承認された課税期間の特例
        row.CoronaKbn = Me.chkNewCoronaKigenEnchoKbn.Checked

        '令和元年１０月１日前に締結した請負契約に係る工事に関し、消費税の税率の引上げに伴い請負金額を変更する場合
        row.NRangaiUpper1 = Me.txtRangaiUpper1.DBValue
        row.NRangaiUpper2 = Me.txtRangaiUpper2.DBValue

        '税務署長等印字区分
        row.NZeimuShochoName = Me.txtZeimuShochoName.DBValue
        ' This value/flag pairing recurs through the method: the `N...` field gets `DBValue` and
        ' the `...Kbn` field records whether the user overwrote the control.
        row.ZeimuShochoNameKbn = Me.txtZeimuShochoName.IsOverWrite

        '納税地取込元区分
        If Me.optNozeichiAddressInyoMotoKbn1.Checked Then
            ' Falls back to "0" whenever option 1 is not checked, including when no option is
            ' checked, so this field is always set.
            row.NozeichiAddressInyoMotoKbn = "1"
        Else
            row.NozeichiAddressInyoMotoKbn = "0"
        End If

        '納税地住所
        row.NNozeichiAddress1 = Me.txtNozeichiAddress1.DBValue
        row.NNozeichiAddress2 = Me.txtNozeichiAddress2.DBValue
        ' The address overwrite flag comes from the first address control alone.
        ' `txtNozeichiAddress2` has no flag of its own.
        row.NozeichiAddressKbn = Me.txtNozeichiAddress1.IsOverWrite

        '納税地電話番号
        row.NNozeichiTel = Me.txtNozeichiTel.DBValue
        row.NozeichiTelKbn = Me.txtNozeichiTel.IsOverWrite

        '屋号フリガナ
        row.NYagoFurigana = Me.txtYagoFurigana.DBValue
        row.YagoFuriganaKbn = Me.txtYagoFurigana.IsOverWrite

        '屋号
        row.NYago = Me.txtYago.DBValue
        row.YagoKbn = Me.txtYago.IsOverWrite

        '代表者フリガナ
        row.NDaihyoshaFurigana = Me.txtDaihyoshaFrigana.DBValue
        row.DaihyoshaFuriganaKbn = Me.txtDaihyoshaFrigana.IsOverWrite

        '代表者名
        row.NDaihyoshaName = Me.txtDaihyoshaName.DBValue
        row.DaihyoshaNameKbn = Me.txtDaihyoshaName.IsOverWrite

        '捺印
        row.NShokan = Me.txtShokan.DBValue

        '要否
        row.NYohi = Me.txtYohi.DBValue

        'Ｚ．申告に係る課税期間
        row.NFromKazeiKikan = Me.txtFromKazeiKikan.DBValue()
        row.NToKazeiKikan = Me.txtToKazeiKikan.DBValue()

        '新規－中間申告書等の区分
        row.ShinkokushoKbn = NStr(ShzUICommon.GetSelectedComboValue(Me.cboShinkokushoKbn), False)
        '中間申告対象期間
        row.NFromChukanShinkokuKikan = Me.txtFromChukanShinkokuKikan.DBValue()
        row.NToChukanShinkokuKikan = Me.txtToChukanShinkokuKikan.DBValue()

        '１項目（課税標準額）
        row.NKaniKingaku1 = Me.txtKaniKingaku1.DBValue
        row.KaniKingaku1Kbn = Me.txtKaniKingaku1.IsOverWrite

        '６項目（控除対象仕入税額）
        row.NKaniKingaku6 = Me.txtKaniKingaku6.DBValue
        row.KaniKingaku6Kbn = Me.txtKaniKingaku6.IsOverWrite

        '２項目（消費税額）
        row.NKaniKingaku2 = Me.txtKaniKingaku2.DBValue
        row.KaniKingaku2Kbn = Me.txtKaniKingaku2.IsOverWrite

        '３項目（控除金額）
        row.NKaniKingaku3 = Me.txtKaniKingaku3.DBValue
        row.KaniKingaku3Kbn = Me.txtKaniKingaku3.IsOverWrite

        '４項目（控除不足還付税額）
        row.NKaniKingaku4 = Me.txtKaniKingaku4.DBValue
        row.KaniKingaku4Kbn = Me.txtKaniKingaku4.IsOverWrite

        '５項目（中間納付税額）
        row.NKaniKingaku5 = Me.txtKaniKingaku5.DBValue
        row.KaniKingaku5Kbn = Me.txtKaniKingaku5.IsOverWrite

        '７項目（差引税額）
        row.NKaniKingaku7 = Me.txtKaniKingaku7.DBValue

        '８項目（地方消費税の課税標準となる消費税額）
        row.NKaniKingaku8 = Me.txtKaniKingaku8.DBValue

        '９項目（控除対象仕入税額）
        row.NKaniKingaku9 = Me.txtKaniKingaku9.DBValue

        '１０項目（控除不足還付税額）
        row.NKaniKingaku10 = Me.txtKaniKingaku10.DBValue

        '１１項目（差引税額）
        row.NKaniKingaku11 = Me.txtKaniKingaku11.DBValue

        '１２項目（譲渡割額）
        row.NKaniKingaku12 = Me.txtKaniKingaku12.DBValue

        '１３項目（中間納付譲渡割額）
        row.NKaniKingaku13 = Me.txtKaniKingaku13.DBValue

        '１４項目（納付譲渡割額）
        row.NKaniKingaku14 = Me.txtKaniKingaku14.DBValue

        '１５項目（消費税額及び地方消費税額の合計（納付又は還付）税額）
        row.NKaniKingaku15 = Me.txtKaniKingaku15.DBValue
        ' The overwrite flag for item 15 is written only when `m_isUseOverWrite` is True.
        ' Otherwise `KaniKingaku15Kbn` keeps whatever the row already held, while the amount
        ' itself is always updated.
        If m_isUseOverWrite Then
            row.KaniKingaku15Kbn = Me.txtKaniKingaku15.IsOverWrite
        End If

        '１６項目（自動車等に係る消費税額及び地方消費税額の合計（納付又は還付）税額）
        row.NKaniKingaku16 = Me.txtKaniKingaku16.DBValue

        '１７項目（合計（納付又は還付）税額）
        row.NKaniKingaku17 = Me.txtKaniKingaku17.DBValue
        ' Items 17 and 18 store overwrite flags, but neighbouring items such as 16, 19 and 20
        ' store only their amounts.
        row.KaniKingaku17Kbn = Me.txtKaniKingaku17.IsOverWrite

        '１８項目（中間納付額）
        row.NKaniKingaku18 = Me.txtKaniKingaku18.DBValue
        row.KaniKingaku18Kbn = Me.txtKaniKingaku18.IsOverWrite

        '１９項目（納付額）
        row.NKaniKingaku19 = Me.txtKaniKingaku19.DBValue

        '２０項目（差引税額）
        row.NKaniKingaku20 = Me.txtKaniKingaku20.DBValue

        '２１項目（譲渡割額）
        row.NKaniKingaku21 = Me.txtKaniKingaku21.DBValue

        '２２項目（中間納付譲渡割額）
        row.NKaniKingaku22 = Me.txtKaniKingaku22.DBValue

        '２３項目（納付譲渡割額）
        row.NKaniKingaku23 = Me.txtKaniKingaku23.DBValue

        '２４項目（合計（納付）税額）
        row.NKaniKingaku24 = Me.txtKaniKingaku24.DBValue

        '２５項目（差引納付税額）
        row.NKaniKingaku25 = Me.txtKaniKingaku25.DBValue

        '２６項目
        row.NKaniKingaku26 = Me.txtKaniKingaku26.DBValue
        '単位変更対応
        row.NKaniKingaku26Kbn = Me.txtKaniKingaku26.IsOverWrite

        'Ａ.個別対応方式等により控除対象仕入税額等の計算をする場合の経過措置対象課税資産の譲渡等があるときの控除対象仕入税額の計算の方法（全体）－付表２－１
        row.KappuKijunYuko = Me.chkKappuKijunYuko.Checked
        ' Each "Yuko"/"Muko" pair is copied as two independent booleans. Nothing here stops both
        ' of a pair from being True or both False.
        row.KappuKijunMuko = Me.chkKappuKijunMuko.Checked
        row.NobebaraiKijunYuko = Me.chkNobebaraiKijunYuko.Checked
        row.NobebaraiKijunMuko = Me.chkNobebaraiKijunMuko.Checked
        row.KojiShinkoKijunYuko = Me.chkKojiShinkoKijunYuko.Checked
        row.KojiShinkoKijunMuko = Me.chkKojiShinkoKijunMuko.Checked
        row.GenkinShugiYuko = Me.chkGenkinShugiYuko.Checked
        row.GenkinShugiMuko = Me.chkGenkinShugiMuko.Checked
        row.TokureiYuko = Me.chkTokureiYuko.Checked
        row.TokureiMuko = Me.chkTokureiMuko.Checked

        '消費税額の計算の特例の適用に関する明細書
        '課税資産の譲渡等の対価の額
        row.NKazeiUriage1Kingaku = Me.txtKazeiUriage1Kingaku.DBValue
        row.NKazeiUriage1Rate = Me.txtKazeiUriage1Rate.DBValue
        ' The rate overwrite flags for all six sales lines are saved unconditionally. The amount
        ' flags further down are saved only under a condition.
        row.KazeiUriage1RateKbn = Me.txtKazeiUriage1Rate.IsOverWrite

        row.NKazeiUriage2Kingaku = Me.txtKazeiUriage2Kingaku.DBValue
        row.NKazeiUriage2Rate = Me.txtKazeiUriage2Rate.DBValue
        row.KazeiUriage2RateKbn = Me.txtKazeiUriage2Rate.IsOverWrite

        '旧－322 第6回追加開発要望一覧 No.2
        row.NKazeiUriage3Kingaku = Me.txtKazeiUriage3Kingaku.DBValue
        row.NKazeiUriage3Rate = Me.txtKazeiUriage3Rate.DBValue
        row.KazeiUriage3RateKbn = Me.txtKazeiUriage3Rate.IsOverWrite

        row.NKazeiUriage4Kingaku = Me.txtKazeiUriage4Kingaku.DBValue
        row.NKazeiUriage4Rate = Me.txtKazeiUriage4Rate.DBValue
        row.KazeiUriage4RateKbn = Me.txtKazeiUriage4Rate.IsOverWrite

        '新－3) 消費税額の計算の特例の適用関する明細書
        row.NKazeiUriage5Kingaku = Me.txtKazeiUriage5Kingaku.DBValue
        row.NKazeiUriage5Rate = Me.txtKazeiUriage5Rate.DBValue
        row.KazeiUriage5RateKbn = Me.txtKazeiUriage5Rate.IsOverWrite

        row.NKazeiUriage6Kingaku = Me.txtKazeiUriage6Kingaku.DBValue
        row.NKazeiUriage6Rate = Me.txtKazeiUriage6Rate.DBValue
        row.KazeiUriage6RateKbn = Me.txtKazeiUriage6Rate.IsOverWrite

        '第31回追加開発要望一覧 No.2 売上(収入)金額の区分
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn Then
            ' The six amount overwrite flags are saved only when the first client-info row's
            ' `JigyobunruiKbn` is True. When it is False the row keeps its previous amount flags,
            ' although the amounts themselves were already updated above.
            row.KazeiUriage1KingakuKbn = Me.txtKazeiUriage1Kingaku.IsOverWrite
            row.KazeiUriage2KingakuKbn = Me.txtKazeiUriage2Kingaku.IsOverWrite
            row.KazeiUriage3KingakuKbn = Me.txtKazeiUriage3Kingaku.IsOverWrite
            row.KazeiUriage4KingakuKbn = Me.txtKazeiUriage4Kingaku.IsOverWrite
            row.KazeiUriage5KingakuKbn = Me.txtKazeiUriage5Kingaku.IsOverWrite
            row.KazeiUriage6KingakuKbn = Me.txtKazeiUriage6Kingaku.IsOverWrite
        End If

        row.TokureitekiyoYuko = Me.chkTokureitekiyoYuko.Checked
        row.TokureitekiyoMuko = Me.chkTokureitekiyoMuko.Checked


        '新－金融機関名
        row.BankName = cboBankName.Text
        ' The bank name comes from the combo's displayed `Text`, while the bank kind comes from
        ' its selected value through `NStr`. A typed name is therefore kept even when no list item
        ' is chosen.
        row.BankKbn = NStr(ShzUICommon.GetSelectedComboValue(Me.cboBankKbn), False)
        row.NShitenName = Me.txtShitenName.DBValue
        row.ShitenKbn = NStr(ShzUICommon.GetSelectedComboValue(Me.cboShitenKbn), False)
        row.YokinName = Me.cboYokinName.Text
        row.NKozaBango = Me.txtKozaBango.DBValue
        row.NYokinNo1 = Me.txtYokinNo1.DBValue
        row.NYokinNo2 = Me.txtYokinNo2.DBValue

        '新－ 第9回追加開発要望一覧No.53 (対応済)
        shzBaseRow.NZeirishiJimushoNameKbn = Me.txtJimushoName.IsOverWrite
        ' These values go to the base row fetched at the top, not to the return row, so the data
        ' for these three fields lives in the base table.
        shzBaseRow.NZeirishiJimushoName = Me.txtJimushoName.DBValue
        shzBaseRow.NZeirishiNameKbn = Me.txtZeirishiName.IsOverWrite
        shzBaseRow.NZeirishiName = Me.txtZeirishiName.DBValue
        shzBaseRow.NZeirishiTelKbn = Me.txtZeirishiTel.IsOverWrite
        shzBaseRow.NZeirishiTel = Me.txtZeirishiTel.DBValue

        '新－税理士法30条の書面
        row.NZeirishiho30Jo = NBool(ShzUICommon.GetSelectedComboValue(Me.txtZeirishiho30JoKbn))
        ' The "txt" controls here are passed to `GetSelectedComboValue`, and the result is
        ' converted with `NBool`. The overwrite flag is read from the same control.
        row.Zeirishiho30JoKbn = Me.txtZeirishiho30JoKbn.IsOverWrite
        row.NZeirishiho33Jo2 = NBool(ShzUICommon.GetSelectedComboValue(Me.txtZeirishiho33Jo2Kbn))
        row.Zeirishiho33Jo2Kbn = Me.txtZeirishiho33Jo2Kbn.IsOverWrite

        '新－郵便局名
        row.NYubinkyokuName = Me.txtYubinkyokuName.DBValue
        'オリジナル項目対応
        row.NRangaiLower1 = Me.txtRangaiLower1.DBValue
        ' The lower margin fields store only values, with no overwrite flags.
        row.NRangaiLower2 = Me.txtRangaiLower2.DBValue

        '新－231005 実装方針対応
        If optShinkokushoYoshiki2Kbn0.Checked Then
            ' Unlike the address option above, there is no `Else` here. If neither option is
            ' checked, `ShinkokushoYoshiki2Kbn` keeps its previous value.
            row.ShinkokushoYoshiki2Kbn = "0"
        ElseIf optShinkokushoYoshiki2Kbn1.Checked Then
            row.ShinkokushoYoshiki2Kbn = "1"
        End If

        '231026 振替継続
        row.FurikaeKeizokuKbn = chkFurikaeKeizokuKbn.Checked

        '231026 口座振替依頼書兼同意書
        row.KozaDoiKbn = chkKozaDoiKbn.Checked

        '231026 通知希望
        row.TsuchiKiboKbn = chkTsuchiKiboKbn.Checked

        ' The current user's ID is stamped on the return row only. The base row edited above does
        ' not receive it here.
        row.LastUpdateUserID = Me.UserContext.User.UserID

    End Sub
#End Region

    ''------------------------------------------------------------------------------
    ''' <summary>
    ''' 選択後イベント
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' The base page handling runs first, and then the panel scroll is reset to the top-left
        ' corner.
        MyBase.PageAfterSelect()

        '初期スクロール位置戻し
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)

        '231005 実装方針対応

        If CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "5" Then
            ' When the base row's form kind is "5", focus goes to whichever form-style option is
            ' checked. If neither is checked, no control is selected. For every other form kind,
            ' focus goes to the first upper margin box.
            If Me.optShinkokushoYoshiki2Kbn1.Checked Then
                optShinkokushoYoshiki2Kbn1.Select()
            ElseIf Me.optShinkokushoYoshiki2Kbn0.Checked Then
                optShinkokushoYoshiki2Kbn0.Select()
            End If
        Else
            txtRangaiUpper1.Select()
        End If

    End Sub

    ''' <summary>
    ''' 0未満の値は0に置き換える
    ''' </summary>
    Private Function ReplaceLessThanZeroRate(ByVal value As Decimal) As Decimal
        ' Negative inputs are clamped to zero and all others pass unchanged. For example, -3.5
        ' returns 0, 0 returns 0, and 2.5 returns 2.5.
        If value < 0 Then
            Return 0
        Else
            Return value
        End If
    End Function

    Friend Sub SetShuturyokuYoshiki()
        Dim str As StringBuilder = New StringBuilder
        str.Length = 0
        str.Append("以下の用紙が出力されます。")
        str.Append(vbCrLf)

        ' There are three outcomes. With option 1 checked and `IsHojinKomonsaki` True, the
        ' first-table line uses the older period wording and the second-table line uses the newer
        ' one. With option 1 checked and `IsHojinKomonsaki` False, both lines use the newer
        ' wording. With option 1 unchecked, both lines use the older wording, whatever the client
        ' type.
        If Me.optShinkokushoYoshiki2Kbn1.Checked Then
            If IsHojinKomonsaki() Then
                str.Append("　第一表 令和元年十月一日以後終了課税期間分の用紙")
                str.Append(vbCrLf)
                str.Append("　第二表 令和四年四月一日以後終了課税期間分の用紙")
            Else
                str.Append("　第一表 令和四年四月一日以後終了課税期間分の用紙")
                str.Append(vbCrLf)
                str.Append("　第二表 令和四年四月一日以後終了課税期間分の用紙")
            End If
        Else
            str.Append("　第一表 令和元年十月一日以後終了課税期間分の用紙")
            str.Append(vbCrLf)
            str.Append("　第二表 令和元年十月一日以後終了課税期間分の用紙")
        End If

        ' The label text is replaced whole: a heading line followed by two form lines, separated
        ' by `vbCrLf`. Calling this again after the option changes rebuilds the text from scratch.
        Me.lblShuturyokuYoshiki.Text = str.ToString
    End Sub
End Class
