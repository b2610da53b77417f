' Loads the saved simplified consumption-tax return into the form, reading the first row of the
' client info table, the base data table and the return table in the shared CommonDS. Most text
' boxes are passed to m_overWriteControler together with the saved row value, a value taken from
' client or base data and the row's matching Kbn flag. Other fields are written directly with
' SetValue or Text. After loading, the return kind in row.ShinkokushoKbn decides which amount
' boxes are cleared and disabled, so those steps must stay after the loads. The tax accountant
' fields come from the base row rather than the return row.
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.ReportEngine
Imports Jalnorex.Ixvorio.Framework.Excel.WorkBookUtil
Imports Jalnorex.Ixvorio.Shz.UI2005.ShzUICommon
Imports Jalnorex.Ixvorio.Shz.UI2005.ShzVR056YakuinTorihikiTaishokushikinShotokuUtil
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Infragistics.Win

Partial Public Class frmShzVR051ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()

        ' Each of the three tables must already hold at least one row. With an empty table,
        ' indexing row 0 fails before any control is filled.
        Dim komonsaki As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        Dim base As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)
        ' Every later read uses this single row, so the form always shows the first return row and
        ' ignores any others.
        Dim row As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow = CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0)

        '欄外データ
        Me.txtRangaiUpper1.Text = row.RangaiUpper1
        ' Margin notes are copied straight into the text boxes without a Kbn flag, unlike the
        ' registered fields below.
        Me.txtRangaiUpper2.Text = row.RangaiUpper2

        'タイトル
        m_overWriteControler.Add(txtZeimuShochoName, row.NZeimuShochoName _
                                 , komonsaki.NTeishutsusakiZeimushoName, row.NZeimuShochoNameKbn)

        ' When m_HojinKojinKbn is True, the tax-place fallback values depend on
        ' NozeichiAddressInyoMotoKbn. "0" takes the representative's zip, address, furigana and
        ' phone, and "1" takes the client's own address fields and Tel1. With any other value,
        ' neither option button is checked and none of the tax-place boxes is registered.
        If m_HojinKojinKbn = True Then
            'NozeichiAddressInyoMotoKbn  納税地等（1：住所地、0：事業所、事務所等）
            'M_CmmKomonsakiInfo.住所区分 、住所２  定期提出先の住所区分、住所
            If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                ' Only the button for the saved choice is set to True. The other button is never
                ' set to False here, so it keeps whatever state it already had.
                optNozeichiAddressInyoMotoKbn0.Checked = True

                ' Zip and phone fallbacks go through UIUtil.SetZipText and SetTelText before
                ' registration. The raw address and furigana values are passed as they are.
                m_overWriteControler.Add(txtNozeichiYubin, row.NNozeichiYubin _
                                 , UIUtil.SetZipText(komonsaki.NDaihyoshaZipCode) _
                                 , row.NNozeichiYubinKbn)
                m_overWriteControler.Add(txtNozeichiAddress1, row.NNozeichiAddress1 _
                                     , komonsaki.NDaihyoshaAddress1, row.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, row.NNozeichiAddress2 _
                                     , komonsaki.NDaihyoshaAddress2, row.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana1, row.NNozeichiAddressFurigana1 _
                                     , komonsaki.NDaihyoshaAddressFurigana1, row.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana2, row.NNozeichiAddressFurigana2 _
                                     , komonsaki.NDaihyoshaAddressFurigana2, row.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiTel, row.NNozeichiTel _
                    , UIUtil.SetTelText(komonsaki.NDaihyoshaTel) _
                    , row.NNozeichiTelKbn)
            ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then
                optNozeichiAddressInyoMotoKbn1.Checked = True

                ' The "1" branch and the other-case branch use the same client address columns.
                ' The phone fallback differs, though: Tel1 here and NTel1 in the other case.
                m_overWriteControler.Add(txtNozeichiYubin, row.NNozeichiYubin _
                    , UIUtil.SetZipText(komonsaki.NZipCode) _
                                     , row.NNozeichiYubinKbn)
                m_overWriteControler.Add(txtNozeichiAddress1, row.NNozeichiAddress1 _
                                     , komonsaki.NAddress1, row.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, row.NNozeichiAddress2 _
                                     , komonsaki.NAddress2, row.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana1, row.NNozeichiAddressFurigana1 _
                                     , komonsaki.NAddressFurigana1, row.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana2, row.NNozeichiAddressFurigana2 _
                                     , komonsaki.NAddressFurigana2, row.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiTel, row.NNozeichiTel _
                    , UIUtil.SetTelText(komonsaki.Tel1) _
                    , row.NNozeichiTelKbn)
            End If

            ' In this branch the trade name and its furigana fall back to the client's NYago
            ' columns. In the other branch they fall back to the client name columns instead.
            m_overWriteControler.Add(txtYagoFurigana, row.NYagoFurigana _
                                 , komonsaki.NYagoFurigana, row.NYagoFuriganaKbn)
            m_overWriteControler.Add(txtYago, row.NYago _
                                 , komonsaki.NYago, row.NYagoKbn)
        Else
            ' When m_HojinKojinKbn is False, no option button is set, and the tax place always
            ' falls back to the client's own address and NTel1.
            m_overWriteControler.Add(txtNozeichiYubin, row.NNozeichiYubin _
                , UIUtil.SetZipText(komonsaki.NZipCode) _
                                     , row.NNozeichiYubinKbn)
            m_overWriteControler.Add(txtNozeichiAddress1, row.NNozeichiAddress1 _
                                     , komonsaki.NAddress1, row.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiAddress2, row.NNozeichiAddress2 _
                                     , komonsaki.NAddress2, row.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiAddressFurigana1, row.NNozeichiAddressFurigana1 _
                                     , komonsaki.NAddressFurigana1, row.NNozeichiAddressFuriganaKbn)
            m_overWriteControler.Add(txtNozeichiAddressFurigana2, row.NNozeichiAddressFurigana2 _
                                     , komonsaki.NAddressFurigana2, row.NNozeichiAddressFuriganaKbn)
            m_overWriteControler.Add(txtNozeichiTel, row.NNozeichiTel _
                , UIUtil.SetTelText(komonsaki.NTel1) _
                , row.NNozeichiTelKbn)
            m_overWriteControler.Add(txtYagoFurigana, row.NYagoFurigana _
                                 , komonsaki.NKomonsakiNameFurigana, row.NYagoFuriganaKbn)
            m_overWriteControler.Add(txtYago, row.NYago _
                                 , komonsaki.NKomonsakiName, row.NYagoKbn)
            ' The corporate number is written straight to the box, and only in this branch. It is
            ' not registered with the overwrite controller.
            Me.txtHojinNumber.DBValue = komonsaki.NHojinNumber
        End If

        ' The representative name and furigana are registered in both branches, so they take no
        ' part in the address choice above.
        m_overWriteControler.Add(txtDaihyoshaFrigana, row.NDaihyoshaFurigana _
                                 , komonsaki.NDaihyoshaNameFurigana, row.NDaihyoshaFuriganaKbn)
        m_overWriteControler.Add(txtDaihyoshaName, row.NDaihyoshaName _
                                 , komonsaki.NDaihyoshaName, row.NDaihyoshaNameKbn)

        'NFromKazeiKikan   自　課税期間
        If Not row.IsFromKazeiKikanNull Then
            ' A saved date is copied only when the row value is not null and the control's year,
            ' month and day are all zero. A date already in the box therefore wins over the row.
            ' The same rule applies to the three dates that follow.
            If Me.txtFromKazeiKikan.Year = 0 AndAlso Me.txtFromKazeiKikan.Month = 0 AndAlso Me.txtFromKazeiKikan.Day = 0 Then
                Me.txtFromKazeiKikan.DBValue = row.NFromKazeiKikan
            End If
        End If

        'NToKazeiKikan 至　課税期間
        If Not row.IsToKazeiKikanNull Then
            If Me.txtToKazeiKikan.Year = 0 AndAlso Me.txtToKazeiKikan.Month = 0 AndAlso Me.txtToKazeiKikan.Day = 0 Then
                Me.txtToKazeiKikan.DBValue = row.NToKazeiKikan
            End If
        End If

        'NShinkokushoKbn   申告書名
        ShzUICommon.SelectComboBoxItem(cboShinkokushoKbn, row.NShinkokushoKbn)

        'NFromChukanShinkokuKikan  中間申告対象期間
        If Not row.IsFromChukanShinkokuKikanNull Then
            If Me.txtFromChukanShinkokuKikan.Year = 0 AndAlso Me.txtFromChukanShinkokuKikan.Month = 0 AndAlso Me.txtFromChukanShinkokuKikan.Day = 0 Then
                Me.txtFromChukanShinkokuKikan.DBValue = row.NFromChukanShinkokuKikan
            End If
        End If

        'NToChukanShinkokuKikan    中間申告対象期間
        If Not row.IsToChukanShinkokuKikanNull Then
            If Me.txtToChukanShinkokuKikan.Year = 0 AndAlso Me.txtToChukanShinkokuKikan.Month = 0 AndAlso Me.txtToChukanShinkokuKikan.Day = 0 Then
                Me.txtToChukanShinkokuKikan.DBValue = row.NToChukanShinkokuKikan
            End If
        End If

        ' Unlike the address fields, these amounts have no separate fallback source. The same row
        ' value is passed in both positions, and only the Kbn flag differs per field.
        m_overWriteControler.Add(txtKaniKingaku1, row.NKaniKingaku1, row.NKaniKingaku1, row.NKaniKingaku1Kbn)
        m_overWriteControler.Add(txtKaniKingaku2, row.NKaniKingaku2, row.NKaniKingaku2, row.NKaniKingaku2Kbn)
        m_overWriteControler.Add(txtKaniKingaku3, row.NKaniKingaku3, row.NKaniKingaku3, row.NKaniKingaku3Kbn)
        m_overWriteControler.Add(txtKaniKingaku4, row.NKaniKingaku4, row.NKaniKingaku4, row.NKaniKingaku4Kbn)
        m_overWriteControler.Add(txtKaniKingaku5, row.NKaniKingaku5, row.NKaniKingaku5, row.NKaniKingaku5Kbn)
        m_overWriteControler.Add(txtKaniKingaku6, row.NKaniKingaku6, row.NKaniKingaku6, row.NKaniKingaku6Kbn)
        ' Amounts 7 to 14, 16 and 19 to 25 are written directly with SetValue and are not
        ' registered with the overwrite controller, so they carry no Kbn flag.
        SetValue(txtKaniKingaku7, row.NKaniKingaku7)
        SetValue(txtKaniKingaku8, row.NKaniKingaku8)
        SetValue(txtKaniKingaku9, row.NKaniKingaku9)
        SetValue(txtKaniKingaku10, row.NKaniKingaku10)
        SetValue(txtKaniKingaku11, row.NKaniKingaku11)
        SetValue(txtKaniKingaku12, row.NKaniKingaku12)
        SetValue(txtKaniKingaku13, row.NKaniKingaku13)
        SetValue(txtKaniKingaku14, row.NKaniKingaku14)
        ' Amount 15 is registered with its Kbn flag only when m_isUseOverWrite is True. Otherwise
        ' it is written directly like its neighbours.
        If m_isUseOverWrite = True Then
            m_overWriteControler.Add(txtKaniKingaku15, row.NKaniKingaku15, row.NKaniKingaku15, row.NKaniKingaku15Kbn)
        Else
            SetValue(txtKaniKingaku15, row.NKaniKingaku15)
        End If
        SetValue(txtKaniKingaku16, row.NKaniKingaku16)
        ' Amounts 17, 18 and 26 are always registered, whatever m_isUseOverWrite holds.
        m_overWriteControler.Add(txtKaniKingaku17, row.NKaniKingaku17, row.NKaniKingaku17, row.NKaniKingaku17Kbn)
        m_overWriteControler.Add(txtKaniKingaku18, row.NKaniKingaku18, row.NKaniKingaku18, row.NKaniKingaku18Kbn)
        SetValue(txtKaniKingaku19, row.NKaniKingaku19)
        SetValue(txtKaniKingaku20, row.NKaniKingaku20)
        SetValue(txtKaniKingaku21, row.NKaniKingaku21)
        SetValue(txtKaniKingaku22, row.NKaniKingaku22)
        SetValue(txtKaniKingaku23, row.NKaniKingaku23)
        SetValue(txtKaniKingaku24, row.NKaniKingaku24)
        SetValue(txtKaniKingaku25, row.NKaniKingaku25)
        m_overWriteControler.Add(txtKaniKingaku26, row.NKaniKingaku26, row.NKaniKingaku26, row.NKaniKingaku26Kbn)

        '書込項目　「割賦基準」
        chkKappuKijunYuko.Checked = row.KappuKijunYuko
        ' Each Yuko/Muko pair is loaded from two separate columns, so nothing here stops both
        ' boxes of a pair being checked, or neither.
        chkKappuKijunMuko.Checked = row.KappuKijunMuko

        '書込項目　「延払基準」
        chkNobebaraiKijunYuko.Checked = row.NobebaraiKijunYuko
        chkNobebaraiKijunMuko.Checked = row.NobebaraiKijunMuko

        '書込項目　「工事進行基準」
        chkKojiShinkoKijunYuko.Checked = row.KojiShinkoKijunYuko
        chkKojiShinkoKijunMuko.Checked = row.KojiShinkoKijunMuko

        '書込項目　「現金主義の適用」
        chkGenkinShugiYuko.Checked = row.GenkinShugiYuko
        chkGenkinShugiMuko.Checked = row.GenkinShugiMuko

        '書込項目　「特例（長期大規模工事）の適用」
        chkTokureiYuko.Checked = row.TokureiYuko
        chkTokureiMuko.Checked = row.TokureiMuko

        '課税売上高
        If komonsaki.JigyobunruiKbn = True Then
            ' When the client's JigyobunruiKbn is True, the six sales amounts are registered with
            ' their Kbn flags. Otherwise they are set directly and then passed through SetFormat2
            ' with True.
            m_overWriteControler.Add(txtKazeiUriage1Kingaku, row.NKazeiUriage1Kingaku, row.NKazeiUriage1Kingaku, row.NKazeiUriage1KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage2Kingaku, row.NKazeiUriage2Kingaku, row.NKazeiUriage2Kingaku, row.NKazeiUriage2KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage3Kingaku, row.NKazeiUriage3Kingaku, row.NKazeiUriage3Kingaku, row.NKazeiUriage3KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage4Kingaku, row.NKazeiUriage4Kingaku, row.NKazeiUriage4Kingaku, row.NKazeiUriage4KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage5Kingaku, row.NKazeiUriage5Kingaku, row.NKazeiUriage5Kingaku, row.NKazeiUriage5KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage6Kingaku, row.NKazeiUriage6Kingaku, row.NKazeiUriage6Kingaku, row.NKazeiUriage6KingakuKbn)
        Else
            SetValue(Me.txtKazeiUriage1Kingaku, row.NKazeiUriage1Kingaku)
            SetValue(Me.txtKazeiUriage2Kingaku, row.NKazeiUriage2Kingaku)
            SetValue(Me.txtKazeiUriage3Kingaku, row.NKazeiUriage3Kingaku)
            SetValue(Me.txtKazeiUriage4Kingaku, row.NKazeiUriage4Kingaku)
            SetValue(Me.txtKazeiUriage5Kingaku, row.NKazeiUriage5Kingaku)
            SetValue(Me.txtKazeiUriage6Kingaku, row.NKazeiUriage6Kingaku)
            ' SetFormat2 runs after SetValue, so any formatting it applies acts on boxes that
            ' already hold their values.
            SetFormat2(txtKazeiUriage1Kingaku, True)
            SetFormat2(txtKazeiUriage2Kingaku, True)
            SetFormat2(txtKazeiUriage3Kingaku, True)
            SetFormat2(txtKazeiUriage4Kingaku, True)
            SetFormat2(txtKazeiUriage5Kingaku, True)
            SetFormat2(txtKazeiUriage6Kingaku, True)
        End If
        ' Every rate goes through ReplaceLessThanZeroRate before registration, for both the saved
        ' and the fallback position. Rates are registered this way whatever JigyobunruiKbn holds.
        m_overWriteControler.Add(txtKazeiUriage1Rate, ReplaceLessThanZeroRate(row.KazeiUriage1Rate), ReplaceLessThanZeroRate(row.KazeiUriage1Rate), row.NKazeiUriage1RateKbn)
        m_overWriteControler.Add(txtKazeiUriage2Rate, ReplaceLessThanZeroRate(row.KazeiUriage2Rate), ReplaceLessThanZeroRate(row.KazeiUriage2Rate), row.NKazeiUriage2RateKbn)
        m_overWriteControler.Add(txtKazeiUriage3Rate, ReplaceLessThanZeroRate(row.KazeiUriage3Rate), ReplaceLessThanZeroRate(row.KazeiUriage3Rate), row.NKazeiUriage3RateKbn)
        m_overWriteControler.Add(txtKazeiUriage4Rate, ReplaceLessThanZeroRate(row.KazeiUriage4Rate), ReplaceLessThanZeroRate(row.KazeiUriage4Rate), row.NKazeiUriage4RateKbn)
        m_overWriteControler.Add(txtKazeiUriage5Rate, ReplaceLessThanZeroRate(row.KazeiUriage5Rate), ReplaceLessThanZeroRate(row.KazeiUriage5Rate), row.NKazeiUriage5RateKbn)
        m_overWriteControler.Add(txtKazeiUriage6Rate, ReplaceLessThanZeroRate(row.KazeiUriage6Rate), ReplaceLessThanZeroRate(row.KazeiUriage6Rate), row.NKazeiUriage6RateKbn)

        '特定収入利用割合を課税売上割合に準ずる割合
        '書込不可
        chkTokureitekiyoYuko.Checked = row.TokureitekiyoYuko
        ' Checked is set before Enabled is turned off, so each box shows the stored value, but the
        ' user cannot change it on this screen.
        chkTokureitekiyoYuko.Enabled = False
        chkTokureitekiyoMuko.Checked = row.TokureitekiyoMuko
        chkTokureitekiyoMuko.Enabled = False

        ' This flag is loaded as stored and stays editable, unlike the pair above.
        chkNiwaritokureiKbn.Checked = row.NiwaritokureiKbn

        ' Bank and branch names are assigned as free text. Their kind codes are chosen through
        ' SelectComboBoxItem by stored code.
        cboBankName.Text = row.BankName
        ShzUICommon.SelectComboBoxItem(cboBankKbn, row.NBankKbn)
        txtShitenName.Text = row.ShitenName
        ShzUICommon.SelectComboBoxItem(cboShitenKbn, row.NShitenKbn)

        cboYokinName.Text = row.YokinName
        ' Account, savings and post office fields are plain text copies with no Kbn flag and no
        ' fallback.
        txtKozaBango.Text = row.KozaBango

        'NYokinNo1 預金記号番号
        txtYokinNo1.Text = row.YokinNo1
        'NYokinNo2 預金記号番号
        txtYokinNo2.Text = row.YokinNo2
        'NYubinkyokuName   郵便局名
        txtYubinkyokuName.Text = row.YubinkyokuName

        '事務所名
        m_overWriteControler.Add(txtJimushoName, base.NZeirishiJimushoName _
                                 , jimushoName, base.ZeirishiJimushoNameKbn)
        '税理士氏名
        m_overWriteControler.Add(txtZeirishiName, base.NZeirishiName _
                                 , zeirishiName, base.ZeirishiNameKbn)
        '電話番号
        '常に標準情報から取得
        m_overWriteControler.Add(txtZeirishiTel, base.NZeirishiTel _
            , UIUtil.SetTelText(komonsaki.NKanyoZeirishiTel) _
            , base.ZeirishiTelKbn)
        'NZeirishiho30Jo30条の規定の適用を受ける旨の
        m_overWriteControler.Add(Me.txtZeirishiho30JoKbn, row.NZeirishiho30Jo, komonsaki.NZeirishiho30Jo, row.NZeirishiho30JoKbn)
        'NZeirishiho33Jo2 33条の2第2項の規定に係る承認の申請をしている旨の
        m_overWriteControler.Add(Me.txtZeirishiho33Jo2Kbn, row.NZeirishiho33Jo2, komonsaki.NZeirishiho33Jo2, row.Zeirishiho33Jo2Kbn)

        '欄外データ
        Me.txtRangaiLower1.Text = row.RangaiLower1
        ' The lower margin notes are copied last, after the accountant fields from the base row.
        Me.txtRangaiLower2.Text = row.RangaiLower2




        '【1.申告書種類】==1,2
        Dim isShinkokushoKbn09 As Boolean = True

        ' The check uses row.ShinkokushoKbn, the raw code, not the NShinkokushoKbn used to select
        ' the combo box. For "1" or "2", amounts 13, 14, 24 and 25 are cleared after being loaded
        ' above. Moving this block before the loads would let the saved values show again.
        If "1".Equals(row.ShinkokushoKbn) OrElse "2".Equals(row.ShinkokushoKbn) Then
            '26. 控除不足還付税額 27. 差引納付税額(１)－(26）
            '28. 中間納付税額 29. 納付税額(27)－(28)
            isShinkokushoKbn09 = False
            ' Clear empties only the control. The row keeps its stored amounts.
            txtKaniKingaku13.Clear()
            txtKaniKingaku14.Clear()
            txtKaniKingaku24.Clear()
            txtKaniKingaku25.Clear()
        Else
            isShinkokushoKbn09 = True
        End If
        ' The same flag both enables and disables, so a later call with another kind re-enables
        ' these boxes. TextState alternates between Normal and Result per box as listed.
        UIUtil.SetEnable(txtKaniKingaku13, isShinkokushoKbn09, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku14, isShinkokushoKbn09, UIUtil.TextState.Result)
        UIUtil.SetEnable(txtKaniKingaku24, isShinkokushoKbn09, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku25, isShinkokushoKbn09, UIUtil.TextState.Result)

        '【6.申告書種類】==2,4
        Dim isShinkokushoKbn11_14_16_19_21 As Boolean = True
        ' For "2" or "4", amounts 10, 12, 19, 21 and 23 are cleared and disabled. Worked cases:
        ' kind "2" meets both checks and clears 10, 12, 13, 14, 19, 21, 23, 24 and 25. Kind "4"
        ' clears only 10, 12, 19, 21 and 23. Kind "3" clears nothing and leaves all of them
        ' enabled.
        If "2".Equals(row.ShinkokushoKbn) OrElse "4".Equals(row.ShinkokushoKbn) Then
            ' 11. 控除超過還付税額
            ' 14. 還付額(6)－(11)
            ' 16. 中間納付還付税額
            ' 19. 納付税額
            ' 21. 納付税額
            isShinkokushoKbn11_14_16_19_21 = False
        Else
            isShinkokushoKbn11_14_16_19_21 = True
        End If
        ' Clearing happens only on the False path, and it also comes after the loads, so the order
        ' with the SetValue calls above matters.
        If isShinkokushoKbn11_14_16_19_21 = False Then
            txtKaniKingaku10.Clear()
            txtKaniKingaku12.Clear()
            txtKaniKingaku19.Clear()
            txtKaniKingaku21.Clear()
            txtKaniKingaku23.Clear()
        End If
        ' Each box gets the state it is listed with: 10 and 21 use Normal, and 12, 19 and 23 use
        ' Result.
        UIUtil.SetEnable(txtKaniKingaku10, isShinkokushoKbn11_14_16_19_21, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku12, isShinkokushoKbn11_14_16_19_21, UIUtil.TextState.Result)
        UIUtil.SetEnable(txtKaniKingaku19, isShinkokushoKbn11_14_16_19_21, UIUtil.TextState.Result)
        UIUtil.SetEnable(txtKaniKingaku21, isShinkokushoKbn11_14_16_19_21, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku23, isShinkokushoKbn11_14_16_19_21, UIUtil.TextState.Result)

        ' The label is enabled only when IsHojinKomonsaki returns False. This runs last and does
        ' not depend on the return kind.
        UIUtil.SetEnable(lblKozaDoiKbn, Not IsHojinKomonsaki(), UIUtil.TextState.Normal)
    End Sub

End Class
