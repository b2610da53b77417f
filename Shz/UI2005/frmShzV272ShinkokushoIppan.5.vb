' Loads one consumption tax return page into its controls, reading the first row of the client
' info table, the shared base table and this form's own table. Values that can be overwritten are
' registered with m_overWriteControler through Add, which takes the control, the row's stored
' value, a second source value and the row's matching Kbn column. Other values go straight into
' the controls, either directly or through ShzUICommon.SetValue and SelectComboBoxItem. Branches
' choose different second sources for individual and corporate clients. The return type value at
' the end enables or disables groups of amount editors.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Each of the three tables must already hold at least one row, because every lookup below uses
    ''' index 0 and fails on an empty table.
    ''' </summary>
    Friend Overrides Sub ShowData()
        ' Client master row. It supplies the second source for the name, address, phone and
        ' representative fields, plus the tax office name, corporate number and filing number.
        Dim komonsakiRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        ' Base row shared across forms. It supplies the tax accountant office, name and phone
        ' (stored value and Kbn) and the TokuKazeiShiireKbn checkbox.
        Dim shzBaseRow As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)
        ' The form's own row, holding every stored value and every Kbn column read in this method.
        Dim shzRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)

        '上書コントローラーへ値セット
        m_overWriteControler.Add(txtZeimuShochoName, shzRow.NZeimuShochoName, komonsakiRow.NTeishutsusakiZeimushoName, shzRow.NZeimuShochoNameKbn)

        '欄外（上付）書き
        txtRangaiUpper1.Text = shzRow.RangaiUpper1
        txtRangaiUpper2.Text = shzRow.RangaiUpper2

        '個人・法人事項切り替え
        If (IsKojinKomonsaki()) Then

            '● 個人事項

            '納税地所在地（住所・電話）
            If ("1".Equals(shzRow.NozeichiAddressInyoMotoKbn)) Then
                ' In the "1" branch, the address and phone second sources come from the client's
                ' own Address1, Address2 and Tel1. Tel1 is passed through UIUtil.SetTelText before
                ' registration.
                optNozeichiAddressInyoMotoKbn1.Checked = True

                m_overWriteControler.Add(txtNozeichiAddress1, shzRow.NNozeichiAddress1, komonsakiRow.NAddress1, shzRow.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, shzRow.NNozeichiAddress2, komonsakiRow.NAddress2, shzRow.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiTel, shzRow.NNozeichiTel, UIUtil.SetTelText(komonsakiRow.Tel1), shzRow.NNozeichiTelKbn)

            ElseIf ("0".Equals(shzRow.NozeichiAddressInyoMotoKbn)) Then
                ' In the "0" branch, the second sources are the representative's address and phone
                ' instead. With any other value, neither radio button is checked here and the
                ' three address and phone controls get no Add call at all.
                optNozeichiAddressInyoMotoKbn0.Checked = True

                m_overWriteControler.Add(txtNozeichiAddress1, shzRow.NNozeichiAddress1, komonsakiRow.NDaihyoshaAddress1, shzRow.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, shzRow.NNozeichiAddress2, komonsakiRow.NDaihyoshaAddress2, shzRow.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiTel, shzRow.NNozeichiTel, UIUtil.SetTelText(komonsakiRow.NDaihyoshaTel), shzRow.NNozeichiTelKbn)

            End If

            ' For an individual client, the trade name and its furigana default to the client's
            ' NYago and NYagoFurigana columns.
            m_overWriteControler.Add(txtYagoFurigana, shzRow.NYagoFurigana, komonsakiRow.NYagoFurigana, shzRow.NYagoFuriganaKbn)
            m_overWriteControler.Add(txtYago, shzRow.NYago, komonsakiRow.NYago, shzRow.NYagoKbn)

        Else
            '● 法人事項

            '納税地所在地（住所・電話）
            m_overWriteControler.Add(txtNozeichiAddress1, shzRow.NNozeichiAddress1, komonsakiRow.NAddress1, shzRow.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiAddress2, shzRow.NNozeichiAddress2, komonsakiRow.NAddress2, shzRow.NNozeichiAddressKbn)
            ' The corporate branch always uses the client's own address, and it reads the phone
            ' from NTel1, whereas the individual "1" branch reads Tel1.
            m_overWriteControler.Add(txtNozeichiTel, shzRow.NNozeichiTel, UIUtil.SetTelText(komonsakiRow.NTel1), shzRow.NNozeichiTelKbn)

            ' For a corporation, the trade name fields reuse the client's company name and its
            ' furigana as the second source.
            m_overWriteControler.Add(txtYagoFurigana, shzRow.NYagoFurigana, komonsakiRow.NKomonsakiNameFurigana, shzRow.NYagoFuriganaKbn)
            m_overWriteControler.Add(txtYago, shzRow.NYago, komonsakiRow.NKomonsakiName, shzRow.NYagoKbn)

        End If

        '代表者のフリガナ
        m_overWriteControler.Add(txtDaihyoshaNameFrigana, shzRow.NDaihyoshaFurigana, komonsakiRow.NDaihyoshaNameFurigana, shzRow.NDaihyoshaFuriganaKbn)

        '代表者氏名
        m_overWriteControler.Add(txtDaihyoshaName, shzRow.NDaihyoshaName, komonsakiRow.NDaihyoshaName, shzRow.NDaihyoshaNameKbn)

        '法人の場合法人番号表示
        If IsHojinKomonsaki() Then
            ' The corporate number is written only when IsHojinKomonsaki is true. For other
            ' clients the control keeps whatever value it already had.
            txtHojinNumber.DBValue = komonsakiRow.HojinNumber
        End If

        '署名押印欄
        txtShokan.DBValue = shzRow.NShokan

        '摘要欄
        txtYohi.DBValue = shzRow.Yohi.Trim

        ' 整理番号
        txtSeiriCode.DBValue = komonsakiRow.NSeiriCode

        ' 課税期間　自・至
        With shzRow
            ' The stored start date is copied only when it is not null and the control still reads
            ' year, month and day as 0. A control already showing a date, for example 1 April,
            ' keeps that date rather than being replaced.
            If Not .IsFromKazeiKikanNull AndAlso txtFromKazeiKikan.Year = 0 AndAlso txtFromKazeiKikan.Month = 0 AndAlso txtFromKazeiKikan.Day = 0 Then
                txtFromKazeiKikan.DBValue = .NFromKazeiKikan
            End If
            ' The end of the taxable period follows the same rule: only a non-null value goes into
            ' a still-empty control.
            If Not .IsToKazeiKikanNull AndAlso txtToKazeiKikan.Year = 0 AndAlso txtToKazeiKikan.Month = 0 AndAlso txtToKazeiKikan.Day = 0 Then
                txtToKazeiKikan.DBValue = .NToKazeiKikan
            End If
        End With

        ' コンボ「申告書」
        ShzUICommon.SelectComboBoxItem(cboShinkokusho, shzRow.NShinkokushoKbn)

        ' 中間申告対象期間　自・至
        With shzRow
            ' The interim return period dates use the same rule, so a date already entered in
            ' either control survives a reload.
            If Not .IsFromChukanShinkokuKikanNull AndAlso txtFromChukanShinkokuKikan.Year = 0 AndAlso txtFromChukanShinkokuKikan.Month = 0 AndAlso txtFromChukanShinkokuKikan.Day = 0 Then
                txtFromChukanShinkokuKikan.DBValue = .NFromChukanShinkokuKikan
            End If
            If Not .IsToChukanShinkokuKikanNull AndAlso txtToChukanShinkokuKikan.Year = 0 AndAlso txtToChukanShinkokuKikan.Month = 0 AndAlso txtToChukanShinkokuKikan.Day = 0 Then
                txtToChukanShinkokuKikan.DBValue = .NToChukanShinkokuKikan
            End If
        End With

        ' 一般 [1]
        'SEQ003
        If Not m_shudoResultNumericEditors.Contains(txtIppanKingaku1) Then
            ' Amount 1 is registered with the controller only when it is not in
            ' m_shudoResultNumericEditors. If it is in that collection, the else branch writes the
            ' value directly and no Kbn is involved. The stored column is passed as both sources.
            m_overWriteControler.Add(txtIppanKingaku1, shzRow.NIppanKingaku1, shzRow.NIppanKingaku1, shzRow.NIppanKingaku1Kbn)
        Else
            ShzUICommon.SetValue(txtIppanKingaku1, shzRow.NIppanKingaku1)
        End If

        ' 一般 [2]
        m_overWriteControler.Add(txtIppanKingaku2, shzRow.NIppanKingaku2, shzRow.NIppanKingaku2, shzRow.NIppanKingaku2Kbn)

        ' 一般 [3]
        m_overWriteControler.Add(txtIppanKingaku3, shzRow.NIppanKingaku3, shzRow.NIppanKingaku3, shzRow.NIppanKingaku3Kbn)

        ' 一般 [4]
        m_overWriteControler.Add(txtIppanKingaku4, shzRow.NIppanKingaku4, shzRow.NIppanKingaku4, shzRow.NIppanKingaku4Kbn)

        ' 一般 [5]
        'SEQ003
        If Not m_shudoResultNumericEditors.Contains(txtIppanKingaku5) Then
            ' Amount 5 uses the same split: controller registration normally, a direct SetValue
            ' when listed in m_shudoResultNumericEditors.
            m_overWriteControler.Add(txtIppanKingaku5, shzRow.NIppanKingaku5, shzRow.NIppanKingaku5, shzRow.NIppanKingaku5Kbn)
        Else
            ShzUICommon.SetValue(txtIppanKingaku5, shzRow.NIppanKingaku5)
        End If

        ' 一般 [6]
        'SEQ003
        If Not m_shudoResultNumericEditors.Contains(txtIppanKingaku6) Then
            ' Amount 6 is handled identically to amounts 1 and 5.
            m_overWriteControler.Add(txtIppanKingaku6, shzRow.NIppanKingaku6, shzRow.NIppanKingaku6, shzRow.NIppanKingaku6Kbn)
        Else
            ShzUICommon.SetValue(txtIppanKingaku6, shzRow.NIppanKingaku6)
        End If

        ' 一般 [7]
        ShzUICommon.SetValue(txtIppanKingaku7, shzRow.NIppanKingaku7)

        ' 一般 [8]
        ShzUICommon.SetValue(txtIppanKingaku8, shzRow.NIppanKingaku8)

        ' 一般 [9]
        ShzUICommon.SetValue(txtIppanKingaku9, shzRow.NIppanKingaku9)

        ' 一般 [10]
        ShzUICommon.SetValue(txtIppanKingaku10, shzRow.NIppanKingaku10)

        ' 一般 [11]
        ShzUICommon.SetValue(txtIppanKingaku11, shzRow.NIppanKingaku11)

        ' 一般 [12]
        ShzUICommon.SetValue(txtIppanKingaku12, shzRow.NIppanKingaku12)

        ' 一般 [13]
        ShzUICommon.SetValue(txtIppanKingaku13, shzRow.NIppanKingaku13)

        ' 一般 [14]
        ShzUICommon.SetValue(txtIppanKingaku14, shzRow.NIppanKingaku14)

        ' 一般 [15]
        m_overWriteControler.Add(txtIppanKingaku15, shzRow.NIppanKingaku15, shzRow.NIppanKingaku15, shzRow.NIppanKingaku15Kbn)

        ' 一般 [16]
        m_overWriteControler.Add(txtIppanKingaku16, shzRow.NIppanKingaku16, shzRow.NIppanKingaku16, shzRow.NIppanKingaku16Kbn)

        ' 一般 [18]
        m_overWriteControler.Add(txtIppanKingaku18, shzRow.NIppanKingaku18, shzRow.NIppanKingaku18, shzRow.NIppanKingaku18Kbn)

        ' 一般 [19]
        ShzUICommon.SetValue(txtIppanKingaku19, shzRow.NIppanKingaku19)

        ' 一般 [20]
        ShzUICommon.SetValue(txtIppanKingaku20, shzRow.NIppanKingaku20)

        ' 一般 [21]
        ShzUICommon.SetValue(txtIppanKingaku21, shzRow.NIppanKingaku21)

        ' 一般 [22]
        ShzUICommon.SetValue(txtIppanKingaku22, shzRow.NIppanKingaku22)

        ' 一般 [23]
        ShzUICommon.SetValue(txtIppanKingaku23, shzRow.NIppanKingaku23)

        ' 一般 [24]
        ShzUICommon.SetValue(txtIppanKingaku24, shzRow.NIppanKingaku24)

        ' 一般 [25]
        ShzUICommon.SetValue(txtIppanKingaku25, shzRow.NIppanKingaku25)

        ' 一般 [26]
        ShzUICommon.SetValue(txtIppanKingaku26, shzRow.NIppanKingaku26)

        ' 割賦基準の適用 ＞ 有
        chkKappuKijunYuko.Checked = shzRow.KappuKijunYuko

        ' 割賦基準の適用 ＞ 無
        chkKappuKijunMuko.Checked = shzRow.KappuKijunMuko

        ' 延べ払い基準の場合額の計算に関する明細書の添付 ＞ 有
        chkNobebaraiKijunYuko.Checked = shzRow.NobebaraiKijunYuko

        ' 延べ払い基準の場合額の計算に関する明細書の添付 ＞ 無
        chkNobebaraiKijunMuko.Checked = shzRow.NobebaraiKijunMuko

        ' 工事進行基準の計算に関する明細書の添付 ＞ 有
        chkKojiShinkoKijunYuko.Checked = shzRow.KojiShinkoKijunYuko

        ' 工事進行基準の計算に関する明細書の添付 ＞ 無
        chkKojiShinkoKijunMuko.Checked = shzRow.KojiShinkoKijunMuko

        ' 現金主義の場合額の計算に関する明細書の添付 ＞ 有
        chkGenkinShugiYuko.Checked = shzRow.GenkinShugiYuko

        ' 現金主義の場合額の計算に関する明細書の添付 ＞ 無
        chkGenkinShugiMuko.Checked = shzRow.GenkinShugiMuko

        ' 特例計算の場合額及び控除額の計算に関する明細書の添付 ＞ 有
        chkTokureiYuko.Checked = shzRow.TokureiYuko

        ' 特例計算の場合額及び控除額の計算に関する明細書の添付 ＞ 無
        chkTokureiMuko.Checked = shzRow.TokureiMuko

        ' 課税売上げに係る消費税額の控除の計算方法
        Select Case shzRow.KoujoZeigakuCalc
            ' The deduction method column selects one of three radio buttons. A value other than
            ' "1", "2" or "3" checks none of them, so the buttons keep their previous state.
            Case "1"
                optKoujoZeigakuCalc1.Checked = True
            Case "2"
                optKoujoZeigakuCalc2.Checked = True
            Case "3"
                optKoujoZeigakuCalc3.Checked = True
        End Select

        ' 特定課税仕入れの計算の原則を選択
        chkTokuKazeiBepyoKbn.Checked = shzBaseRow.TokuKazeiShiireKbn

        ' 課税標準額の対する消費税額の計算に関する経過措置を適用を適用する課税期間の課税標準額
        ShzUICommon.SetValue(txtKijunkikanKazeiuriage, shzRow.NKijunkikanKazeiuriage)

        ' The tax base and tax amount cells for the 3%, 4% and 6.3% columns are registered with
        ' the same column as both sources, each with its own Kbn.
        m_overWriteControler.Add(txtKazeiHyojun3PKingaku, shzRow.NKazeiHyojun3PKingaku, shzRow.NKazeiHyojun3PKingaku, shzRow.NKazeiHyojun3PKingakuKbn)
        m_overWriteControler.Add(txtKazeiHyojun4PKingaku, shzRow.NKazeiHyojun4PKingaku, shzRow.NKazeiHyojun4PKingaku, shzRow.NKazeiHyojun4PKingakuKbn)
        m_overWriteControler.Add(txtKazeiHyojun63PKingaku, shzRow.NKazeiHyojun6_3PKingaku, shzRow.NKazeiHyojun6_3PKingaku, shzRow.NKazeiHyojun6_3PKingakuKbn)
        m_overWriteControler.Add(txtShohizei3PKingaku, shzRow.NShohizei3PKingaku, shzRow.NShohizei3PKingaku, shzRow.NShohizei3PKingakuKbn)
        m_overWriteControler.Add(txtShohizei4PKingaku, shzRow.NShohizei4PKingaku, shzRow.NShohizei4PKingaku, shzRow.NShohizei4PKingakuKbn)
        m_overWriteControler.Add(txtShohizei63PKingaku, shzRow.NShohizei6_3PKingaku, shzRow.NShohizei6_3PKingaku, shzRow.NShohizei6_3PKingakuKbn)

        ' The freely labelled rate column is not registered with the controller. Its label goes
        ' into DBValue and its amounts go through SetValue.
        txtKazeiHyojunBlankKbn.DBValue = shzRow.NKazeiHyojunBlankKbn
        ShzUICommon.SetValue(txtKazeiHyojunBlankKingaku, shzRow.NKazeiHyojunBlankKingaku)
        ShzUICommon.SetValue(txtShohizeiBlankKingaku, shzRow.NShohizeiBlankKingaku)

        txtChihoShohizeiBlankKbn.DBValue = shzRow.NChihoShohizeiBlankKbn

        ' Local tax amounts for the 4% and 6.3% columns are registered with the controller, while
        ' the free-label local amount is set directly like the national one.
        m_overWriteControler.Add(txtChihoShohizei4PKingaku, shzRow.NChihoShohizei4PKingaku, shzRow.NChihoShohizei4PKingaku, shzRow.NChihoShohizei4PKingakuKbn)
        m_overWriteControler.Add(txtChihoShohizei6_3PKingaku, shzRow.NChihoShohizei6_3PKingaku, shzRow.NChihoShohizei6_3PKingaku, shzRow.NChihoShohizei6_3PKingakuKbn)
        ShzUICommon.SetValue(txtChihoShohizeiBlankKingaku, shzRow.NChihoShohizeiBlankKingaku)

        ' The bank and branch names are copied as plain text, and their type combos are selected
        ' from the N-prefixed Kbn values.
        cboBankName.Text = shzRow.BankName '金融機関名称
        ShzUICommon.SelectComboBoxItem(cboBankKbn, shzRow.NBankKbn) '区分

        txtShitenName.Text = shzRow.ShitenName '支店名
        ShzUICommon.SelectComboBoxItem(cboShitenKbn, shzRow.NShitenKbn) '区分

        cboYokinName.Text = shzRow.YokinName '預金の種類
        txtKozaBango.Text = shzRow.KozaBango '口座番号

        ' The two account number parts are copied as text, separately from KozaBango above.
        txtYokinNo1.Text = shzRow.YokinNo1  '口座番号①
        txtYokinNo2.Text = shzRow.YokinNo2  '口座番号②

        txtYubinkyokuName.Text = shzRow.YubinkyokuName '郵便局等の名称

        '上書コントローラーへ値セット
        ' 税理士法人事務所名
        m_overWriteControler.Add(txtJimushoName, shzBaseRow.NZeirishiJimushoName, jimushoName, shzBaseRow.ZeirishiJimushoNameKbn)

        ' 税理士名
        m_overWriteControler.Add(txtZeirishiName, shzBaseRow.NZeirishiName, zeirishiName, shzBaseRow.ZeirishiNameKbn)
        '電話番号
        m_overWriteControler.Add(txtZeirishiTel, shzBaseRow.NZeirishiTel, UIUtil.SetTelText(komonsakiRow.NKanyoZeirishiTel), shzBaseRow.ZeirishiTelKbn)

        ' The lower margin notes are plain text with no controller registration, matching the
        ' upper notes.
        txtRangaiLower1.Text = shzRow.RangaiLower1  '欄外（下付）書き1
        txtRangaiLower2.Text = shzRow.RangaiLower2  '欄外（下付）書き2

        'Premium対応    2014.02.05    START  *******************************************

        If shzRow.ShinkokushoKbn.Equals("1") OrElse shzRow.ShinkokushoKbn.Equals("2") Then
            ' Return type "1" or "2" disables amounts 13, 14, 24 and 25, passing False for both
            ' flags. Any other type enables them, with the third argument True only for 14 and 25.
            SetNumericEditorEnable(txtIppanKingaku13, False, False)
            SetNumericEditorEnable(txtIppanKingaku14, False, False)
            SetNumericEditorEnable(txtIppanKingaku24, False, False)
            SetNumericEditorEnable(txtIppanKingaku25, False, False)
        Else
            SetNumericEditorEnable(txtIppanKingaku13, True, False)
            SetNumericEditorEnable(txtIppanKingaku14, True, True)
            SetNumericEditorEnable(txtIppanKingaku24, True, False)
            SetNumericEditorEnable(txtIppanKingaku25, True, True)
        End If

        ' Return type "2" or "4" disables the second group (8, 10, 12, 17, 19, 21, 23). Combined
        ' with the check above: type "2" disables all eleven editors, "1" disables only the first
        ' group, "4" only the second, and "3" neither.
        If shzRow.ShinkokushoKbn.Equals("2") OrElse shzRow.ShinkokushoKbn.Equals("4") Then
            SetNumericEditorEnable(txtIppanKingaku8, False, False)
            SetNumericEditorEnable(txtIppanKingaku10, False, False)
            SetNumericEditorEnable(txtIppanKingaku12, False, False)

            'セット後も操作可/不可に…
            SetResultNumericEditorEnable(txtIppanKingaku17, False, False)
            SetNumericEditorEnable(txtIppanKingaku19, False, False)
            SetNumericEditorEnable(txtIppanKingaku21, False, False)
            SetNumericEditorEnable(txtIppanKingaku23, False, False)
        Else
            SetNumericEditorEnable(txtIppanKingaku8, True, True)
            SetNumericEditorEnable(txtIppanKingaku10, True, False)
            SetNumericEditorEnable(txtIppanKingaku12, True, True)

            ' In the enabled branch, amount 17 receives its Kbn column as the third argument and
            ' is then registered with the controller. This is the only amount whose registration
            ' depends on the return type.
            SetResultNumericEditorEnable(txtIppanKingaku17, True, shzRow.IppanKingaku17Kbn)
            m_overWriteControler.Add(txtIppanKingaku17, shzRow.NIppanKingaku17, shzRow.NIppanKingaku17, shzRow.NIppanKingaku17Kbn)
            SetNumericEditorEnable(txtIppanKingaku19, True, True)
            SetNumericEditorEnable(txtIppanKingaku21, True, False)
            SetNumericEditorEnable(txtIppanKingaku23, True, True)
        End If

        'Premium対応    2014.02.05    END    *******************************************

    End Sub

End Class
