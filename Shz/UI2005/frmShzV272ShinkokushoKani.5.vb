' Loads one return record into the simplified consumption-tax return form. The record's amounts,
' dates, flags and bank details fill the screen, with default names and addresses taken from the
' client master and the base record. Overwritable fields are registered with m_overWriteControler
' together with their stored value, their default value and their overwrite flag, while the other
' fields are written straight to their controls. Branches depend on m_HojinKojinKbn, the
' address-source code and several configuration flags. The return-kind code then decides which
' amount boxes are cleared and disabled, so that step must run after the boxes have been filled.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinEditors

Partial Public Class frmShzV272ShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region " 表示処理 "
    ''' <summary>
    ''' Reads row 0 of the client-master table, the base table and the return table, so each table
    ''' must hold at least one row before this runs. Every later step uses these three rows.
    ''' </summary>
    Friend Overrides Sub ShowData()

        '事項書きマスタ
        Dim maDR As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        ' baseDR supplies FuhyoYoshikiKbn, which picks how item 6 is shown. It also supplies the
        ' tax accountant's office name, name, phone and their overwrite flags.
        Dim baseDR As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)

        ' dr is the return row and the source of nearly every displayed value; its Kbn columns
        ' tell m_overWriteControler whether a field holds a manual overwrite.
        Dim dr As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow = CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)

        ' 欄外記載上部
        txtRangaiUpper1.Text = dr.RangaiUpper1
        ' The upper and lower margin notes are plain text copies with no overwrite handling.
        txtRangaiUpper2.Text = dr.RangaiUpper2

        ' 住所（帳票の項目【入力元】に依存）
        ' 納税地
        ' 税務署長名
        m_overWriteControler.Add(txtZeimuShochoName, dr.NZeimuShochoName, maDR.NTeishutsusakiZeimushoName, dr.NZeimuShochoNameKbn)

        ' 法人の場合
        If m_HojinKojinKbn Then
            ' 納税地入力元フラグ: 代表者の住所(T23),(T24),(T25)
            If (dr.NozeichiAddressInyoMotoKbn.Equals("0")) Then
                ' Address-source code "0" takes the representative's address and phone from the
                ' client master as defaults. Code "1" takes the client's own address and Tel1. For
                ' any other code, no option button is set and the address and phone fields are not
                ' registered.
                optNozeichiAddressInyoMotoKbn0.Checked = True
                m_overWriteControler.Add(txtNozeichiAddress1, dr.NNozeichiAddress1, maDR.NDaihyoshaAddress1, dr.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, dr.NNozeichiAddress2, maDR.NDaihyoshaAddress2, dr.NNozeichiAddressKbn)
                ' The default phone number is formatted by UIUtil.SetTelText before registration,
                ' while the stored value dr.NNozeichiTel is passed as it is.
                m_overWriteControler.Add(txtNozeichiTel, dr.NNozeichiTel, UIUtil.SetTelText(maDR.NDaihyoshaTel), dr.NNozeichiTelKbn)
            ElseIf (dr.NozeichiAddressInyoMotoKbn.Equals("1")) Then
                optNozeichiAddressInyoMotoKbn1.Checked = True
                m_overWriteControler.Add(txtNozeichiAddress1, dr.NNozeichiAddress1, maDR.NAddress1, dr.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, dr.NNozeichiAddress2, maDR.NAddress2, dr.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiTel, dr.NNozeichiTel, UIUtil.SetTelText(maDR.Tel1), dr.NNozeichiTelKbn)
            End If

            ' 屋号（フリガナ）: 事項書き(T33)
            m_overWriteControler.Add(txtYagoFurigana, dr.NYagoFurigana, maDR.NYagoFurigana, dr.NYagoFuriganaKbn)

            ' 屋号: 事項書き(T41)
            m_overWriteControler.Add(txtYago, dr.NYago, maDR.NYago, dr.NYagoKbn)
            ' 個人の場合
        Else
            ' 納税地入力元フラグ: 事項書き(T21),(T22),(T23)
            m_overWriteControler.Add(txtNozeichiAddress1, dr.NNozeichiAddress1, maDR.NAddress1, dr.NNozeichiAddressKbn)
            ' When m_HojinKojinKbn is False, the address defaults always come from the client's
            ' own address, and the phone default comes from NTel1 rather than Tel1.
            m_overWriteControler.Add(txtNozeichiAddress2, dr.NNozeichiAddress2, maDR.NAddress2, dr.NNozeichiAddressKbn)
            ' The stored phone value is passed as it is, while the default from NTel1 is formatted
            ' by UIUtil.SetTelText.
            m_overWriteControler.Add(txtNozeichiTel, dr.NNozeichiTel, UIUtil.SetTelText(maDR.NTel1), dr.NNozeichiTelKbn)

            ' 屋号（フリガナ）: 事項書き(T28)
            m_overWriteControler.Add(txtYagoFurigana, dr.NYagoFurigana, maDR.NKomonsakiNameFurigana, dr.NYagoFuriganaKbn)
            ' 屋号: 事項書き(T29)
            m_overWriteControler.Add(txtYago, dr.NYago, maDR.NKomonsakiName, dr.NYagoKbn)

            ' 個人の場合、整理番号(T27)を表示する
            txtHojinNumber.DBValue = maDR.NHojinNumber
        End If

        ' The representative's name and reading are registered in both branches, with the client
        ' master's representative fields as defaults.
        m_overWriteControler.Add(txtDaihyoshaNameFrigana, dr.NDaihyoshaFurigana, maDR.NDaihyoshaNameFurigana, dr.NDaihyoshaFuriganaKbn)
        m_overWriteControler.Add(txtDaihyoshaName, dr.NDaihyoshaName, maDR.NDaihyoshaName, dr.NDaihyoshaNameKbn)

        ' 捺印
        txtShokan.DBValue = dr.NShokan

        ' 予備
        txtYohi.DBValue = dr.Yohi.Trim

        ' 整理番号
        txtSeiriCode.DBValue = maDR.NSeiriCode

        ' 課税期間自
        If (Not dr.IsFromKazeiKikanNull) AndAlso txtFromKazeiKikan.Year = 0 AndAlso txtFromKazeiKikan.Month = 0 AndAlso txtFromKazeiKikan.Day = 0 Then
            ' A period date is written only if the row has one and the control's year, month and
            ' day are all zero. A date the control already shows is kept, and a null in the row
            ' leaves the control untouched.
            txtFromKazeiKikan.DBValue = dr.NFromKazeiKikan
        End If
        ' 課税期間至
        If (Not dr.IsToKazeiKikanNull) AndAlso txtToKazeiKikan.Year = 0 AndAlso txtToKazeiKikan.Month = 0 AndAlso txtToKazeiKikan.Day = 0 Then
            ' Same rule as the start date: the row's end date is written only when the row is not
            ' null and the control shows 0 for year, month and day.
            txtToKazeiKikan.DBValue = dr.NToKazeiKikan
        End If
        ' 申告区分
        ShzUICommon.SelectComboBoxItem(cboShinkokusho, dr.NShinkokushoKbn)

        ' 中間申告 自
        If (Not dr.IsFromChukanShinkokuKikanNull) AndAlso txtFromChukanShinkokuKikan.Year = 0 AndAlso txtFromChukanShinkokuKikan.Month = 0 AndAlso txtFromChukanShinkokuKikan.Day = 0 Then
            ' The interim-period start follows the same fill-only-when-blank rule as the taxable
            ' period.
            txtFromChukanShinkokuKikan.DBValue = dr.NFromChukanShinkokuKikan
        End If
        ' 中間申告 至
        If (Not dr.IsToChukanShinkokuKikanNull) AndAlso txtToChukanShinkokuKikan.Year = 0 AndAlso txtToChukanShinkokuKikan.Month = 0 AndAlso txtToChukanShinkokuKikan.Day = 0 Then
            ' The interim-period end also fills only a blank control and skips a null row value.
            txtToChukanShinkokuKikan.DBValue = dr.NToChukanShinkokuKikan
        End If

        ' m_isUseOverWriteKomoku1 decides whether item 1 can be overwritten. For amount fields the
        ' stored amount is passed as both the stored value and the default, so the default never
        ' differs from what was saved.
        If m_isUseOverWriteKomoku1 Then
            m_overWriteControler.Add(txtKaniKingaku1, dr.NKaniKingaku1, dr.NKaniKingaku1, dr.NKaniKingaku1Kbn)
        Else
            ShzUICommon.SetValue(txtKaniKingaku1, dr.NKaniKingaku1)
        End If

        ' Items 2 to 5 are always registered as overwritable, with no configuration check.
        m_overWriteControler.Add(txtKaniKingaku2, dr.NKaniKingaku2, dr.NKaniKingaku2, dr.NKaniKingaku2Kbn)
        m_overWriteControler.Add(txtKaniKingaku3, dr.NKaniKingaku3, dr.NKaniKingaku3, dr.NKaniKingaku3Kbn)
        m_overWriteControler.Add(txtKaniKingaku4, dr.NKaniKingaku4, dr.NKaniKingaku4, dr.NKaniKingaku4Kbn)
        m_overWriteControler.Add(txtKaniKingaku5, dr.NKaniKingaku5, dr.NKaniKingaku5, dr.NKaniKingaku5Kbn)

        ' Only a FuhyoYoshikiKbn of exactly "0" shows item 6 as a plain value. Any other code,
        ' including Nothing, registers it as overwritable, because the call is made on the literal
        ' and does not throw on Nothing.
        If "0".Equals(baseDR.FuhyoYoshikiKbn) Then
            ShzUICommon.SetValue(txtKaniKingaku6, dr.NKaniKingaku6)
        Else
            m_overWriteControler.Add(txtKaniKingaku6, dr.NKaniKingaku6, dr.NKaniKingaku6, dr.NKaniKingaku6Kbn)
        End If
        ' Items 7 to 16, 19 to 26 and, when its flag is off, 15 are set directly. Item 17 is not
        ' set here; the return-kind block at the end handles it.
        ShzUICommon.SetValue(txtKaniKingaku7, dr.NKaniKingaku7)
        ShzUICommon.SetValue(txtKaniKingaku8, dr.NKaniKingaku8)
        ShzUICommon.SetValue(txtKaniKingaku9, dr.NKaniKingaku9)
        ShzUICommon.SetValue(txtKaniKingaku10, dr.NKaniKingaku10)
        ShzUICommon.SetValue(txtKaniKingaku11, dr.NKaniKingaku11)
        ShzUICommon.SetValue(txtKaniKingaku12, dr.NKaniKingaku12)
        ShzUICommon.SetValue(txtKaniKingaku13, dr.NKaniKingaku13)
        ShzUICommon.SetValue(txtKaniKingaku14, dr.NKaniKingaku14)
        If m_isUseOverWriteKomoku15 Then
            m_overWriteControler.Add(txtKaniKingaku15, dr.NKaniKingaku15, dr.NKaniKingaku15, dr.NKaniKingaku15Kbn)
        Else
            ShzUICommon.SetValue(txtKaniKingaku15, dr.NKaniKingaku15)
        End If
        ShzUICommon.SetValue(txtKaniKingaku16, dr.NKaniKingaku16)
        ' Item 18 is always overwritable, and item 17 between 16 and 18 is deferred to the final
        ' block.
        m_overWriteControler.Add(txtKaniKingaku18, dr.NKaniKingaku18, dr.NKaniKingaku18, dr.NKaniKingaku18Kbn)
        ShzUICommon.SetValue(txtKaniKingaku19, dr.NKaniKingaku19)
        ShzUICommon.SetValue(txtKaniKingaku20, dr.NKaniKingaku20)
        ShzUICommon.SetValue(txtKaniKingaku21, dr.NKaniKingaku21)
        ShzUICommon.SetValue(txtKaniKingaku22, dr.NKaniKingaku22)
        ShzUICommon.SetValue(txtKaniKingaku23, dr.NKaniKingaku23)
        ShzUICommon.SetValue(txtKaniKingaku24, dr.NKaniKingaku24)
        ShzUICommon.SetValue(txtKaniKingaku25, dr.NKaniKingaku25)
        ShzUICommon.SetValue(txtKaniKingaku26, dr.NKaniKingaku26)

        ' Each Yuko/Muko pair is copied independently from the row, and nothing here makes the two
        ' boxes of a pair exclusive.
        chkKappuKijunYuko.Checked = dr.KappuKijunYuko

        chkKappuKijunMuko.Checked = dr.KappuKijunMuko

        chkNobebaraiKijunYuko.Checked = dr.NobebaraiKijunYuko

        chkNobebaraiKijunMuko.Checked = dr.NobebaraiKijunMuko

        chkKojiShinkoKijunYuko.Checked = dr.KojiShinkoKijunYuko
        chkKojiShinkoKijunMuko.Checked = dr.KojiShinkoKijunMuko

        chkGenkinShugiYuko.Checked = dr.GenkinShugiYuko
        chkGenkinShugiMuko.Checked = dr.GenkinShugiMuko

        chkTokureiYuko.Checked = dr.TokureiYuko
        chkTokureiMuko.Checked = dr.TokureiMuko

        '課税売上額
        If maDR.JigyobunruiKbn Then
            ' When JigyobunruiKbn is True, the six taxable-sales amounts are registered as
            ' overwritable. Otherwise they are plain values.
            m_overWriteControler.Add(txtKazeiUriage1Kingaku, dr.NKazeiUriage1Kingaku, dr.NKazeiUriage1Kingaku, dr.NKazeiUriage1KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage2Kingaku, dr.NKazeiUriage2Kingaku, dr.NKazeiUriage2Kingaku, dr.NKazeiUriage2KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage3Kingaku, dr.NKazeiUriage3Kingaku, dr.NKazeiUriage3Kingaku, dr.NKazeiUriage3KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage4Kingaku, dr.NKazeiUriage4Kingaku, dr.NKazeiUriage4Kingaku, dr.NKazeiUriage4KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage5Kingaku, dr.NKazeiUriage5Kingaku, dr.NKazeiUriage5Kingaku, dr.NKazeiUriage5KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage6Kingaku, dr.NKazeiUriage6Kingaku, dr.NKazeiUriage6Kingaku, dr.NKazeiUriage6KingakuKbn)
        Else
            ShzUICommon.SetValue(txtKazeiUriage1Kingaku, dr.NKazeiUriage1Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage2Kingaku, dr.NKazeiUriage2Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage3Kingaku, dr.NKazeiUriage3Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage4Kingaku, dr.NKazeiUriage4Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage5Kingaku, dr.NKazeiUriage5Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage6Kingaku, dr.NKazeiUriage6Kingaku)
        End If
        '課税売上額の率
        m_overWriteControler.Add(txtKazeiUriage1Rate, ReplaceLessThanZeroRate(dr.KazeiUriage1Rate), ReplaceLessThanZeroRate(dr.KazeiUriage1Rate), dr.NKazeiUriage1RateKbn)
        ' Each rate goes through ReplaceLessThanZeroRate, and the same converted value serves as
        ' both the stored value and the default for the overwrite controller.
        m_overWriteControler.Add(txtKazeiUriage2Rate, ReplaceLessThanZeroRate(dr.KazeiUriage2Rate), ReplaceLessThanZeroRate(dr.KazeiUriage2Rate), dr.NKazeiUriage2RateKbn)
        m_overWriteControler.Add(txtKazeiUriage3Rate, ReplaceLessThanZeroRate(dr.KazeiUriage3Rate), ReplaceLessThanZeroRate(dr.KazeiUriage3Rate), dr.NKazeiUriage3RateKbn)
        m_overWriteControler.Add(txtKazeiUriage4Rate, ReplaceLessThanZeroRate(dr.KazeiUriage4Rate), ReplaceLessThanZeroRate(dr.KazeiUriage4Rate), dr.NKazeiUriage4RateKbn)
        m_overWriteControler.Add(txtKazeiUriage5Rate, ReplaceLessThanZeroRate(dr.KazeiUriage5Rate), ReplaceLessThanZeroRate(dr.KazeiUriage5Rate), dr.NKazeiUriage5RateKbn)
        m_overWriteControler.Add(txtKazeiUriage6Rate, ReplaceLessThanZeroRate(dr.KazeiUriage6Rate), ReplaceLessThanZeroRate(dr.KazeiUriage6Rate), dr.NKazeiUriage6RateKbn)

        ' The special-application pair is copied independently, like the earlier Yuko/Muko pairs.
        chkTokureitekiyoYuko.Checked = dr.TokureitekiyoYuko

        chkTokureitekiyoMuko.Checked = dr.TokureitekiyoMuko

        '課税標準額3%適用分
        m_overWriteControler.Add(txtKazeiHyojun3PKingaku, dr.NKazeiHyojun3PKingaku, dr.NKazeiHyojun3PKingaku, dr.NKazeiHyojun3PKingakuKbn)
        '消費税額3%額適用分
        m_overWriteControler.Add(txtShohizei3PKingaku, dr.NShohizei3PKingaku, dr.NShohizei3PKingaku, dr.NShohizei3PKingakuKbn)
        '課税標準額4%適用分
        m_overWriteControler.Add(txtKazeiHyojun4PKingaku, dr.NKazeiHyojun4PKingaku, dr.NKazeiHyojun4PKingaku, dr.NKazeiHyojun4PKingakuKbn)
        '消費税額4%適用分
        m_overWriteControler.Add(txtShohizei4PKingaku, dr.NShohizei4PKingaku, dr.NShohizei4PKingaku, dr.NShohizei4PKingakuKbn)
        '課税標準額6.3%適用分
        m_overWriteControler.Add(txtKazeiHyojun63PKingaku, dr.NKazeiHyojun6_3PKingaku, dr.NKazeiHyojun6_3PKingaku, dr.NKazeiHyojun6_3PKingakuKbn)
        '消費税額6.3%適用分
        m_overWriteControler.Add(txtShohizei63PKingaku, dr.NShohizei6_3PKingaku, dr.NShohizei6_3PKingaku, dr.NShohizei6_3PKingakuKbn)
        '地方消費税額4%適用分
        m_overWriteControler.Add(txtChihoShohizei4PKingaku, dr.NChihoShohizei4PKingaku, dr.NChihoShohizei4PKingaku, dr.NChihoShohizei4PKingakuKbn)
        '地方消費税額6.3%適用分
        m_overWriteControler.Add(txtChihoShohizei63PKingaku, dr.NChihoShohizei6_3PKingaku, dr.NChihoShohizei6_3PKingaku, dr.NChihoShohizei6_3PKingakuKbn)

        ' 銀行
        cboBankName.Text = dr.BankName
        ' 銀行種類
        ShzUICommon.SelectComboBoxItem(cboBankKbn, dr.NBankKbn)
        ' 支店
        txtShitenName.Text = dr.ShitenName
        ' 支店種類
        ShzUICommon.SelectComboBoxItem(cboShitenKbn, dr.NShitenKbn)
        ' 預金
        cboYokinName.Text = dr.YokinName
        ' 口座番号
        txtKozaBango.Text = dr.KozaBango
        ' 預金No１
        txtYokinNo1.Text = dr.YokinNo1
        ' 預金No2
        txtYokinNo2.Text = dr.YokinNo2
        ' 郵便局名
        txtYubinkyokuName.Text = dr.YubinkyokuName
        ' 事務所名
        m_overWriteControler.Add(txtJimushoName, baseDR.NZeirishiJimushoName, jimushoName, baseDR.ZeirishiJimushoNameKbn)
        ' 税理士名
        m_overWriteControler.Add(txtZeirishiName, baseDR.NZeirishiName, zeirishiName, baseDR.ZeirishiNameKbn)
        ' 電話番号
        m_overWriteControler.Add(txtZeirishiTel, baseDR.NZeirishiTel, UIUtil.SetTelText(maDR.NKanyoZeirishiTel), baseDR.ZeirishiTelKbn)

        ' 欄外記載下部
        txtRangaiLower1.Text = dr.RangaiLower1
        ' After the margin notes, every control holds its loaded value. The clearing below
        ' therefore overrides what was just displayed.
        txtRangaiLower2.Text = dr.RangaiLower2


        '=====================================================================
        'Pコードの処理 [H19][20]変更
        '=====================================================================
        Dim bEnable As Boolean = True
        ' 1：修正申告である場合
        If "1".Equals(dr.ShinkokushoKbn) OrElse "2".Equals(dr.ShinkokushoKbn) Then
            ' ShinkokushoKbn "1" or "2" disables items 13, 14, 24 and 25. The raw ShinkokushoKbn
            ' column is compared here, not the NShinkokushoKbn used for the combo box.
            bEnable = False

            ' Clearing after loading means that, for these return kinds, the four boxes show empty
            ' whatever amounts the row holds.
            txtKaniKingaku13.Clear()
            txtKaniKingaku14.Clear()
            txtKaniKingaku24.Clear()
            txtKaniKingaku25.Clear()
        Else
            bEnable = True
        End If
        ' Each box gets its own enabled-state style: 13 and 24 take Nyuryoku, and 14 and 25 take
        ' Keisange. The style applies only when bEnable is True.
        UIUtil.SetEnable(txtKaniKingaku13, bEnable, UIUtil.TextState.Nyuryoku)
        UIUtil.SetEnable(txtKaniKingaku14, bEnable, UIUtil.TextState.Keisange)
        UIUtil.SetEnable(txtKaniKingaku24, bEnable, UIUtil.TextState.Nyuryoku)
        UIUtil.SetEnable(txtKaniKingaku25, bEnable, UIUtil.TextState.Keisange)
        '=====================================================================
        'Pコードの処理 [H19][20]101201_01対応
        '=====================================================================
        Dim seigenKingakuBool As Boolean = True
        Dim seigenKingakuState As UIUtil.TextState = UIUtil.TextState.Kotei
        ' Kind "2" or "4" switches off items 8, 10, 12, 17, 19, 21 and 23. Kind "2" hits both
        ' blocks, so it clears and disables those seven boxes plus 13, 14, 24 and 25: eleven in
        ' all.
        If "2".Equals(dr.ShinkokushoKbn) OrElse "4".Equals(dr.ShinkokushoKbn) Then
            seigenKingakuBool = False
            seigenKingakuState = UIUtil.TextState.Kotei
        Else
            seigenKingakuBool = True
            ' For the other kinds, KaniKingaku17Kbn picks item 17's style. True gives Uwagaki,
            ' showing an overwritten value, and False gives Kotei.
            If dr.KaniKingaku17Kbn Then
                seigenKingakuState = UIUtil.TextState.Uwagaki
            Else
                seigenKingakuState = UIUtil.TextState.Kotei
            End If
        End If
        If Not seigenKingakuBool Then
            txtKaniKingaku8.Clear()
            txtKaniKingaku10.Clear()
            txtKaniKingaku12.Clear()
            txtKaniKingaku17.Clear()
            txtKaniKingaku19.Clear()
            txtKaniKingaku21.Clear()
            txtKaniKingaku23.Clear()
            ' For kinds "2" and "4", item 17 loses its overwrite ability and is never registered
            ' with the controller, so its row value is not shown.
            txtKaniKingaku17.UseOverWrite = False
            UIUtil.SetEnable(txtKaniKingaku17, seigenKingakuBool, seigenKingakuState)
        Else
            txtKaniKingaku17.UseOverWrite = True
            ' The order matters: overwrite is turned on and the style applied before registration,
            ' so the controller receives a box already set up to be overwritable.
            UIUtil.SetEnable(txtKaniKingaku17, seigenKingakuBool, seigenKingakuState)
            m_overWriteControler.Add(txtKaniKingaku17, dr.NKaniKingaku17, dr.NKaniKingaku17, dr.NKaniKingaku17Kbn)
        End If
        ' The remaining boxes are enabled or disabled together. Items 8, 12, 19 and 23 take
        ' Keisange, and items 10 and 21 take Nyuryoku.
        UIUtil.SetEnable(txtKaniKingaku8, seigenKingakuBool, UIUtil.TextState.Keisange)
        UIUtil.SetEnable(txtKaniKingaku10, seigenKingakuBool, UIUtil.TextState.Nyuryoku)
        UIUtil.SetEnable(txtKaniKingaku12, seigenKingakuBool, UIUtil.TextState.Keisange)
        UIUtil.SetEnable(txtKaniKingaku19, seigenKingakuBool, UIUtil.TextState.Keisange)
        UIUtil.SetEnable(txtKaniKingaku21, seigenKingakuBool, UIUtil.TextState.Nyuryoku)
        UIUtil.SetEnable(txtKaniKingaku23, seigenKingakuBool, UIUtil.TextState.Keisange)
    End Sub
#End Region

End Class
