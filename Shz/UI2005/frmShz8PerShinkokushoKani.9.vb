' Fills the simplified-method consumption tax return screen from the typed datasets in CommonDS
' and copies their values into the form's controls. It reads the first row of the client master,
' of the accounting contact (or a blank new row when none exists), of the base settings and of the
' return itself. Paired fields go through shzOverWriteControler.Add, which receives the control,
' the stored value, a second source value and the row's Kbn flag. For names and addresses that
' second value comes from the client master; for amounts it is the stored value again. The rest
' are written directly with Text, Checked, DBValue or ShzUICommon.SetValue, and period dates load
' only when the stored value is non-null and the date box still reads year, month and day 0, so a
' date already on screen is kept. After all values are in place, the return type code
' ShinkokushoKbn clears and disables the amount boxes that do not apply to it, so that step must
' stay last.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region "データの表示用プロシージャ"
    ''' <summary>
    ''' データの表示用プロシージャ
    ''' </summary>
    ''' <remarks>メイン</remarks>
    Friend Overrides Sub ShowData()
        '名義変更用
        Dim KomonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        ' The accounting contact table may be empty; in that case a detached new row supplies
        ' default column values, so the later read of NKeiriTantoshaName does not index into an
        ' empty table.
        Dim KomonsakiKeiriTantosha As ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow
        If CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
            KomonsakiKeiriTantosha = CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
        Else
            KomonsakiKeiriTantosha = CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0)
        End If

        ' Like the other row reads here, index 0 requires the table to hold at least one row; an
        ' empty table throws before any control is filled.
        Dim ShzBase As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)
        ' Kept in the form-level field fuhyoYoshikiKbn; the same code also chooses below whether
        ' box 6 is registered with shzOverWriteControler or written directly.
        fuhyoYoshikiKbn = ShzBase.FuhyoYoshikiKbn

        Dim Shz8perShinkokushoKani As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = CommonDS.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0)

        With Shz8perShinkokushoKani
            '欄外上段
            txtRangaiUpper1.Text = .RangaiUpper1
            txtRangaiUpper2.Text = .RangaiUpper2

            '税務署名用名義変更
            shzOverWriteControler.Add(txtZeimuShochoName, .NZeimuShochoName, KomonsakiInfo.NTeishutsusakiZeimushoName, .NZeimuShochoNameKbn)

            '申告人住所
            '申告人フリガナ

            '申告人電話番号
            '納税地

            '法人個人の場合、納税地、納税地フリガナ、納税地電話番号、
            'もしくは、申告人住所、申告人フリガナ、申告人電話番号を更新対象とする
            If m_HojinKojinKbn = True Then
                ' Only "0" and "1" are handled: "0" takes address and phone from the
                ' representative's fields, "1" from the client's own address and first phone
                ' number, each phone formatted by UIUtil.SetTelText; any other code leaves both
                ' radio buttons and the three controls untouched.
                If .NozeichiAddressInyoMotoKbn.Equals("0") Then
                    optNozeichiAddressInyoMotoKbn0.Checked = True
                    shzOverWriteControler.Add(txtNozeichiAddress1, .NNozeichiAddress1, KomonsakiInfo.NDaihyoshaAddress1, .NNozeichiAddressKbn)
                    shzOverWriteControler.Add(txtNozeichiAddress2, .NNozeichiAddress2, KomonsakiInfo.NDaihyoshaAddress2, .NNozeichiAddressKbn)
                    shzOverWriteControler.Add(txtNozeichiTel, .NNozeichiTel, UIUtil.SetTelText(KomonsakiInfo.NDaihyoshaTel), .NNozeichiTelKbn)
                ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then
                    optNozeichiAddressInyoMotoKbn1.Checked = True
                    shzOverWriteControler.Add(txtNozeichiAddress1, .NNozeichiAddress1, KomonsakiInfo.NAddress1, .NNozeichiAddressKbn)
                    shzOverWriteControler.Add(txtNozeichiAddress2, .NNozeichiAddress2, KomonsakiInfo.NAddress2, .NNozeichiAddressKbn)
                    shzOverWriteControler.Add(txtNozeichiTel, .NNozeichiTel, UIUtil.SetTelText(KomonsakiInfo.NTel1), .NNozeichiTelKbn)
                End If

                '納税地フリガナ
                '納税者名(納税者名、屋号)
                '納税地電話番号
                shzOverWriteControler.Add(txtYagoFurigana, .NYagoFurigana, KomonsakiInfo.NYagoFurigana, .NYagoFuriganaKbn)
                shzOverWriteControler.Add(txtYago, .NYago, KomonsakiInfo.NYago, .NYagoKbn)
            Else
                '住民・その他の場合、申告人住所、申告人フリガナ、申告人電話番号を更新対象とする
                shzOverWriteControler.Add(txtNozeichiAddress1, .NNozeichiAddress1, KomonsakiInfo.NAddress1, .NNozeichiAddressKbn)
                ' Unlike the branch above, no radio button is set here, the address always comes
                ' from the client's own fields, and the client name and its furigana feed the
                ' trade-name controls.
                shzOverWriteControler.Add(txtNozeichiAddress2, .NNozeichiAddress2, KomonsakiInfo.NAddress2, .NNozeichiAddressKbn)
                shzOverWriteControler.Add(txtNozeichiTel, .NNozeichiTel, UIUtil.SetTelText(KomonsakiInfo.NTel1), .NNozeichiTelKbn)
                shzOverWriteControler.Add(txtYagoFurigana, .NYagoFurigana, KomonsakiInfo.NKomonsakiNameFurigana, .NYagoFuriganaKbn)
                shzOverWriteControler.Add(txtYago, .NYago, KomonsakiInfo.NKomonsakiName, .NYagoKbn)
            End If

            '代表者フリガナ
            '代表者氏名
            shzOverWriteControler.Add(txtDaihyoshaNameFrigana, .NDaihyoshaFurigana, KomonsakiInfo.NDaihyoshaNameFurigana, .NDaihyoshaFuriganaKbn)
            shzOverWriteControler.Add(txtDaihyoshaName, .NDaihyoshaName, KomonsakiInfo.NDaihyoshaName, .NDaihyoshaNameKbn)

            '経理担当者
            shzOverWriteControler.Add(txtKeiriTantoshaName, .NKeiriTantoshaName, KomonsakiKeiriTantosha.NKeiriTantoshaName, .NKeiriTantoshaNameKbn)

            '申告書送付区分
            optShinkokushoSofuKbn0.Checked = Not .ShinkokushoSofuKbn
            ' ShinkokushoSofuKbn is a single Boolean mirrored onto two option buttons, so option 0
            ' is checked exactly when the flag is false.
            optShinkokushoSofuKbn1.Checked = .ShinkokushoSofuKbn

            '所管
            txtShokan.DBValue = .NShokan

            'その他
            txtYohi.DBValue = .Yohi.Trim()

            '整理番号
            txtSeiriCode.DBValue = KomonsakiInfo.NSeiriCode

            '課税期間自
            If Not .IsFromKazeiKikanNull AndAlso txtFromKazeiKikan.Year = 0 AndAlso txtFromKazeiKikan.Month = 0 AndAlso txtFromKazeiKikan.Day = 0 Then txtFromKazeiKikan.DBValue = .NFromKazeiKikan

            '課税期間至
            If Not .IsToKazeiKikanNull AndAlso txtToKazeiKikan.Year = 0 AndAlso txtToKazeiKikan.Month = 0 AndAlso txtToKazeiKikan.Day = 0 Then txtToKazeiKikan.DBValue = .NToKazeiKikan

            '申告区分
            ShzUICommon.SelectComboBoxItem(cboShinkokusho, .NShinkokushoKbn)

            '中間申告自
            If Not .IsFromChukanShinkokuKikanNull AndAlso txtFromChukanShinkokuKikan.Year = 0 AndAlso txtFromChukanShinkokuKikan.Month = 0 AndAlso txtFromChukanShinkokuKikan.Day = 0 Then txtFromChukanShinkokuKikan.DBValue = .NFromChukanShinkokuKikan

            '中間申告至
            If Not .IsToChukanShinkokuKikanNull AndAlso txtToChukanShinkokuKikan.Year = 0 AndAlso txtToChukanShinkokuKikan.Month = 0 AndAlso txtToChukanShinkokuKikan.Day = 0 Then txtToChukanShinkokuKikan.DBValue = .NToChukanShinkokuKikan

            '内容
            '課税標準が純課税売上高と共通の場合は、何もしない（既に画面上で同じ値が設定されている為）
            If UseOverWrite1 = True Then
                ' With UseOverWrite1 set, the stored amount is passed as both the saved and the
                ' source value together with its Kbn flag; otherwise it is written directly and
                ' the flag is not used.
                shzOverWriteControler.Add(txtKaniKingaku1, .NKaniKingaku1, .NKaniKingaku1, .NKaniKingaku1Kbn)
            Else
                ShzUICommon.SetValue(txtKaniKingaku1, .NKaniKingaku1)
            End If
            ' FuhyoYoshikiKbn "0" writes box 6 directly, while any other code, for example "1",
            ' registers it with NKaniKingaku6Kbn.
            If ShzBase.FuhyoYoshikiKbn.Equals("0") Then
                '非表示
                ShzUICommon.SetValue(txtKaniKingaku6, .NKaniKingaku6)
            Else
                shzOverWriteControler.Add(txtKaniKingaku6, .NKaniKingaku6, .NKaniKingaku6, .NKaniKingaku6Kbn)
            End If

            ' Boxes 2 through 5 are registered unconditionally, each with the stored amount as
            ' both values.
            shzOverWriteControler.Add(txtKaniKingaku2, .NKaniKingaku2, .NKaniKingaku2, .NKaniKingaku2Kbn)
            shzOverWriteControler.Add(txtKaniKingaku3, .NKaniKingaku3, .NKaniKingaku3, .NKaniKingaku3Kbn)
            shzOverWriteControler.Add(txtKaniKingaku4, .NKaniKingaku4, .NKaniKingaku4, .NKaniKingaku4Kbn)
            shzOverWriteControler.Add(txtKaniKingaku5, .NKaniKingaku5, .NKaniKingaku5, .NKaniKingaku5Kbn)

            ' Box 7 and boxes 8 to 16 other than 15 are plain display values; boxes 8, 10, 12, 13
            ' and 14 among them may still be cleared at the end depending on the return type.
            ShzUICommon.SetValue(txtKaniKingaku7, .NKaniKingaku7)

            ShzUICommon.SetValue(txtKaniKingaku8, .NKaniKingaku8)
            ShzUICommon.SetValue(txtKaniKingaku9, .NKaniKingaku9)
            ShzUICommon.SetValue(txtKaniKingaku10, .NKaniKingaku10)
            ShzUICommon.SetValue(txtKaniKingaku11, .NKaniKingaku11)
            ShzUICommon.SetValue(txtKaniKingaku12, .NKaniKingaku12)
            ShzUICommon.SetValue(txtKaniKingaku13, .NKaniKingaku13)
            ShzUICommon.SetValue(txtKaniKingaku14, .NKaniKingaku14)
            ' Box 15 follows the same rule as box 1, keyed on UseOverWrite15 instead.
            If UseOverWrite15 = True Then
                shzOverWriteControler.Add(txtKaniKingaku15, .NKaniKingaku15, .NKaniKingaku15, .NKaniKingaku15Kbn)
            Else
                ShzUICommon.SetValue(txtKaniKingaku15, .NKaniKingaku15)
            End If
            ShzUICommon.SetValue(txtKaniKingaku16, .NKaniKingaku16)
            '納付税額消費税合計は白で出力
            shzOverWriteControler.Add(txtKaniKingaku18, .NKaniKingaku18, .NKaniKingaku18, .NKaniKingaku18Kbn)
            ' Box 17 is not loaded here; it is registered only in the final block, and only for
            ' return types other than "2" and "4".
            ShzUICommon.SetValue(txtKaniKingaku19, .NKaniKingaku19)
            ShzUICommon.SetValue(txtKaniKingaku20, .NKaniKingaku20)
            ShzUICommon.SetValue(txtKaniKingaku21, .NKaniKingaku21)
            ShzUICommon.SetValue(txtKaniKingaku22, .NKaniKingaku22)
            ShzUICommon.SetValue(txtKaniKingaku23, .NKaniKingaku23)
            ShzUICommon.SetValue(txtKaniKingaku24, .NKaniKingaku24)
            ShzUICommon.SetValue(txtKaniKingaku25, .NKaniKingaku25)
            ShzUICommon.SetValue(txtKaniKingaku26, .NKaniKingaku26)

            '確定申告基準
            chkKappuKijunYuko.Checked = .KappuKijunYuko
            ' Each filing basis keeps separate Yuko and Muko flags on separate check boxes, so
            ' both, one or neither can appear checked exactly as stored.
            chkKappuKijunMuko.Checked = .KappuKijunMuko

            '延納届出基準
            chkNobebaraiKijunYuko.Checked = .NobebaraiKijunYuko
            chkNobebaraiKijunMuko.Checked = .NobebaraiKijunMuko

            '工事進行基準
            chkKojiShinkoKijunYuko.Checked = .KojiShinkoKijunYuko
            chkKojiShinkoKijunMuko.Checked = .KojiShinkoKijunMuko

            '現金主義会計
            chkGenkinShugiYuko.Checked = .GenkinShugiYuko
            chkGenkinShugiMuko.Checked = .GenkinShugiMuko

            '特例計算の適用の関係
            chkTokureiYuko.Checked = .TokureiYuko
            chkTokureiMuko.Checked = .TokureiMuko

            '第１０－①表（課税標準額）
            If KomonsakiInfo.JigyobunruiKbn = True Then
                '事業区分有りの場合
                shzOverWriteControler.Add(txtKazeiUriage1Kingaku, .NKazeiUriage1Kingaku, .NKazeiUriage1Kingaku, .NKazeiUriage1KingakuKbn)
                ' With JigyobunruiKbn true, all five business-class sales amounts are registered
                ' with their Kbn flags; otherwise they are written directly, while the total below
                ' is registered in both cases.
                shzOverWriteControler.Add(txtKazeiUriage2Kingaku, .NKazeiUriage2Kingaku, .NKazeiUriage2Kingaku, .NKazeiUriage2KingakuKbn)
                shzOverWriteControler.Add(txtKazeiUriage3Kingaku, .NKazeiUriage3Kingaku, .NKazeiUriage3Kingaku, .NKazeiUriage3KingakuKbn)
                shzOverWriteControler.Add(txtKazeiUriage4Kingaku, .NKazeiUriage4Kingaku, .NKazeiUriage4Kingaku, .NKazeiUriage4KingakuKbn)
                shzOverWriteControler.Add(txtKazeiUriage5Kingaku, .NKazeiUriage5Kingaku, .NKazeiUriage5Kingaku, .NKazeiUriage5KingakuKbn)
            Else
                '事業区分なしの場合
                ShzUICommon.SetValue(txtKazeiUriage1Kingaku, .NKazeiUriage1Kingaku)
                ShzUICommon.SetValue(txtKazeiUriage2Kingaku, .NKazeiUriage2Kingaku)
                ShzUICommon.SetValue(txtKazeiUriage3Kingaku, .NKazeiUriage3Kingaku)
                ShzUICommon.SetValue(txtKazeiUriage4Kingaku, .NKazeiUriage4Kingaku)
                ShzUICommon.SetValue(txtKazeiUriage5Kingaku, .NKazeiUriage5Kingaku)
            End If
            shzOverWriteControler.Add(txtKazeiUriagekei, .NKazeiUriagekei, .NKazeiUriagekei, .NKazeiUriagekeiKbn)
            ' CheckKazeiUriageRate is called twice per rate, once for each argument, and its
            ' result serves as both the stored and the source value.
            shzOverWriteControler.Add(txtKazeiUriage1Rate, CheckKazeiUriageRate(.KazeiUriage1Rate), CheckKazeiUriageRate(.KazeiUriage1Rate), .NKazeiUriage1RateKbn)
            shzOverWriteControler.Add(txtKazeiUriage2Rate, CheckKazeiUriageRate(.KazeiUriage2Rate), CheckKazeiUriageRate(.KazeiUriage2Rate), .NKazeiUriage2RateKbn)
            shzOverWriteControler.Add(txtKazeiUriage3Rate, CheckKazeiUriageRate(.KazeiUriage3Rate), CheckKazeiUriageRate(.KazeiUriage3Rate), .NKazeiUriage3RateKbn)
            shzOverWriteControler.Add(txtKazeiUriage4Rate, CheckKazeiUriageRate(.KazeiUriage4Rate), CheckKazeiUriageRate(.KazeiUriage4Rate), .NKazeiUriage4RateKbn)
            shzOverWriteControler.Add(txtKazeiUriage5Rate, CheckKazeiUriageRate(.KazeiUriage5Rate), CheckKazeiUriageRate(.KazeiUriage5Rate), .NKazeiUriage5RateKbn)

            '特定課税仕入れの適用規定
            chkTokureitekiyoYuko.Checked = .TokureitekiyoYuko
            chkTokureitekiyoMuko.Checked = .TokureitekiyoMuko

            '②と④経過措置は消費税と地方消費税を表示
            '－－－－－－以下税率の表示－－－－－－－－
            shzOverWriteControler.Add(txtKazeiHyojun3PKingaku, .NKazeiHyojun3PKingaku, .NKazeiHyojun3PKingaku, .NKazeiHyojun3PKingakuKbn)
            ' All tax-rate base and tax amounts, including the local consumption tax pairs, are
            ' registered regardless of return type, each with the stored amount doubled as the
            ' source value.
            shzOverWriteControler.Add(txtShohizei3PKingaku, .NShohizei3PKingaku, .NShohizei3PKingaku, .NShohizei3PKingakuKbn)
            shzOverWriteControler.Add(txtKazeiHyojun4PKingaku, .NKazeiHyojun4PKingaku, .NKazeiHyojun4PKingaku, .NKazeiHyojun4PKingakuKbn)
            shzOverWriteControler.Add(txtShohizei4PKingaku, .NShohizei4PKingaku, .NShohizei4PKingaku, .NShohizei4PKingakuKbn)
            shzOverWriteControler.Add(txtKazeiHyojun63PKingaku, .NKazeiHyojun6_3PKingaku, .NKazeiHyojun6_3PKingaku, .NKazeiHyojun6_3PKingakuKbn)
            shzOverWriteControler.Add(txtShohizei63PKingaku, .NShohizei6_3PKingaku, .NShohizei6_3PKingaku, .NShohizei6_3PKingakuKbn)
            shzOverWriteControler.Add(txtChihoShohizei4PKingaku, .NChihoShohizei4PKingaku, .NChihoShohizei4PKingaku, .NChihoShohizei4PKingakuKbn)
            shzOverWriteControler.Add(txtChihoShohizei63PKingaku, .NChihoShohizei6_3PKingaku, .NChihoShohizei6_3PKingaku, .NChihoShohizei6_3PKingakuKbn)
            '－－－－－－以下、還付申告のみに表示する項目の表示－－－－－－－－
            cboBankName.Text = .BankName '金融機関名
            ShzUICommon.SelectComboBoxItem(cboBankKbn, .NBankKbn) '金融機関区分
            txtShitenName.Text = .ShitenName '店舗名
            ShzUICommon.SelectComboBoxItem(cboShitenKbn, .NShitenKbn) '店舗区分
            cboYokinName.Text = .YokinName '預金の種類
            txtKozaBango.Text = .KozaBango '口座番号
            txtYokinNo1.Text = .YokinNo1 '預貯金番号１
            txtYokinNo2.Text = .YokinNo2 '預貯金番号２
            txtYubinkyokuName.Text = .YubinkyokuName '郵便局名
            txtRangaiLower1.Text = .RangaiLower1 '欄外下段
            txtRangaiLower2.Text = .RangaiLower2 '欄外下段

            ' Codes "1" and "2" clear and disable boxes 13, 14, 24 and 25 after their values were
            ' loaded above. Traced: "2" also matches the next block, so all eleven boxes (8, 10,
            ' 12, 13, 14, 17, 19, 21, 23, 24, 25) end empty. "1" clears only these four, "4" only
            ' the next seven, and any other code leaves all enabled.
            If .ShinkokushoKbn.Equals("1") OrElse  '中間
               .ShinkokushoKbn.Equals("2") Then '指定事由
                txtKaniKingaku13.Clear()
                UIUtil.SetEnable(txtKaniKingaku13, False)

                txtKaniKingaku14.Clear()
                UIUtil.SetEnable(txtKaniKingaku14, False, UIUtil.TextState.Clean)

                txtKaniKingaku24.Clear()
                UIUtil.SetEnable(txtKaniKingaku24, False)

                txtKaniKingaku25.Clear()
                UIUtil.SetEnable(txtKaniKingaku25, False, UIUtil.TextState.Clean)
            Else
                ' Each box is re-enabled with the same TextState argument it receives when
                ' disabled, so a later call with a different return type does not leave a box in a
                ' state left over from the earlier one.
                UIUtil.SetEnable(txtKaniKingaku13, True)
                UIUtil.SetEnable(txtKaniKingaku14, True, UIUtil.TextState.Clean)
                UIUtil.SetEnable(txtKaniKingaku24, True)
                UIUtil.SetEnable(txtKaniKingaku25, True, UIUtil.TextState.Clean)
            End If

            If .ShinkokushoKbn.Equals("2") OrElse  '指定事由　
               .ShinkokushoKbn.Equals("4") Then '予定
                txtKaniKingaku8.Clear()
                UIUtil.SetEnable(txtKaniKingaku8, False, UIUtil.TextState.Clean)

                txtKaniKingaku10.Clear()
                UIUtil.SetEnable(txtKaniKingaku10, False)

                txtKaniKingaku12.Clear()
                UIUtil.SetEnable(txtKaniKingaku12, False, UIUtil.TextState.Clean)

                ' Overwrite is switched off on box 17 before it is cleared and set read-only, and
                ' in this branch it is never registered with shzOverWriteControler.
                txtKaniKingaku17.UseOverWrite = False

                txtKaniKingaku17.Clear()
                UIUtil.SetEnable(txtKaniKingaku17, False, UIUtil.TextState.ReadOnly)

                txtKaniKingaku19.Clear()
                UIUtil.SetEnable(txtKaniKingaku19, False, UIUtil.TextState.Clean)

                txtKaniKingaku21.Clear()
                UIUtil.SetEnable(txtKaniKingaku21, False)

                txtKaniKingaku23.Clear()
                UIUtil.SetEnable(txtKaniKingaku23, False, UIUtil.TextState.Clean)
            Else
                UIUtil.SetEnable(txtKaniKingaku8, True, UIUtil.TextState.Clean)
                UIUtil.SetEnable(txtKaniKingaku10, True)
                UIUtil.SetEnable(txtKaniKingaku12, True, UIUtil.TextState.Clean)

                ' Overwrite is re-enabled here, and KaniKingaku17Kbn then picks the state: true
                ' makes the box editable, false makes it read-only.
                txtKaniKingaku17.UseOverWrite = True

                If .KaniKingaku17Kbn = True Then
                    UIUtil.SetEnable(txtKaniKingaku17, True, UIUtil.TextState.Enable)
                Else
                    UIUtil.SetEnable(txtKaniKingaku17, True, UIUtil.TextState.ReadOnly)
                End If

                ' In both states the box is registered with its stored amount as both values and
                ' its Kbn flag, and this happens after the state is set.
                shzOverWriteControler.Add(txtKaniKingaku17, .NKaniKingaku17, .NKaniKingaku17, .NKaniKingaku17Kbn)

                UIUtil.SetEnable(txtKaniKingaku19, True, UIUtil.TextState.Clean)
                UIUtil.SetEnable(txtKaniKingaku21, True)
                UIUtil.SetEnable(txtKaniKingaku23, True, UIUtil.TextState.Clean)
            End If

        End With
    End Sub
#End Region

End Class
