' Fills the consumption tax general return form from three rows held in CommonDS: the client
' information row, the shared base row and this form's own row. ShowData takes the first row of
' each table. It passes most text and amount controls to m_overWriteControler as a form row value,
' an alternative value usually taken from the client row, and the row's matching Kbn column. Other
' fields are copied straight into controls, and dates go only into blank date controls. The amount
' editors are enabled or disabled last, according to ShinkokushoKbn.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Overrides the page base's ShowData. The three row variables below are locals, so each call
    ''' reads index 0 of the tables again.
    ''' </summary>
    Friend Overrides Sub ShowData()

        ' Index 0 of each typed table is treated as the only row for this form. An empty table
        ' makes the indexer throw before any control is touched.
        Dim komonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = _
                CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        Dim shzBaseInfo As ShzBaseData.T_ShzBaseRow = _
                CommonDS.ShzBaseData.T_ShzBase(0)
        Dim info As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow = _
                CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)

        ' Every Add call in this method uses the same argument order: control, form row value,
        ' alternative value, then the row's Kbn column for that item.
        m_overWriteControler.Add(txtZeimuShochoName, info.NZeimuShochoName, komonsakiInfo.NTeishutsusakiZeimushoName, info.NZeimuShochoNameKbn)

        ' Free text above the body is copied directly, without going through the controller.
        txtRangaiUpper1.Text = info.RangaiUpper1
        txtRangaiUpper2.Text = info.RangaiUpper2

        '納税地・電話（個人の場合は個人番号が振られている住所を出力するので）
        If IsKojinKomonsaki() Then

            ' NozeichiAddressInyoMotoKbn picks the alternative source for the tax-place block. "1"
            ' uses the client's own zip, address, furigana and Tel1, and "0" uses the
            ' representative's. Any other value checks neither option and registers none of the
            ' six address controls.
            If "1".Equals(info.NozeichiAddressInyoMotoKbn) Then
                '納税地の住所法人マスタ
                optNozeichiAddressInyoMotoKbn1.Checked = True
                ' Zip and phone alternatives are formatted with UIUtil.SetZipText and SetTelText
                ' before being passed. Address lines are passed as stored.
                m_overWriteControler.Add(txtNozeichiYubin, info.NNozeichiYubin _
                            , UIUtil.SetZipText(komonsakiInfo.NZipCode), info.NNozeichiYubinKbn)
                m_overWriteControler.Add(txtNozeichiAddress1, info.NNozeichiAddress1 _
                            , komonsakiInfo.NAddress1, info.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, info.NNozeichiAddress2 _
                            , komonsakiInfo.NAddress2, info.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana1, info.NNozeichiAddressFurigana1 _
                            , komonsakiInfo.NAddressFurigana1, info.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana2, info.NNozeichiAddressFurigana2 _
                            , komonsakiInfo.NAddressFurigana2, info.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiTel, info.NNozeichiTel _
                            , UIUtil.SetTelText(komonsakiInfo.NTel1), info.NNozeichiTelKbn)

            ElseIf "0".Equals(info.NozeichiAddressInyoMotoKbn) Then

                '指導者の住所法人マスタ
                optNozeichiAddressInyoMotoKbn0.Checked = True
                ' Uses the same six controls and Kbn columns as the "1" branch. Only the
                ' alternative values switch to the Daihyosha fields, so both branches share the
                ' row's stored values.
                m_overWriteControler.Add(txtNozeichiYubin, info.NNozeichiYubin _
                            , UIUtil.SetZipText(komonsakiInfo.NDaihyoshaZipCode), info.NNozeichiYubinKbn)
                m_overWriteControler.Add(txtNozeichiAddress1, info.NNozeichiAddress1 _
                            , komonsakiInfo.NDaihyoshaAddress1, info.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, info.NNozeichiAddress2 _
                            , komonsakiInfo.NDaihyoshaAddress2, info.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana1, info.NNozeichiAddressFurigana1 _
                            , komonsakiInfo.NDaihyoshaAddressFurigana1, info.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiAddressFurigana2, info.NNozeichiAddressFurigana2 _
                            , komonsakiInfo.NDaihyoshaAddressFurigana2, info.NNozeichiAddressFuriganaKbn)
                m_overWriteControler.Add(txtNozeichiTel, info.NNozeichiTel _
                            , UIUtil.SetTelText(komonsakiInfo.NDaihyoshaTel), info.NNozeichiTelKbn)

            End If
            'A098 ADD START
            m_overWriteControler.Add(txtYagoFurigana, info.NYagoFurigana _
                            , komonsakiInfo.NYagoFurigana, info.NYagoFuriganaKbn)
            ' For an individual client, the trade name and its furigana alternatives come from the
            ' client's Yago fields.
            m_overWriteControler.Add(txtYago, info.NYago _
                            , komonsakiInfo.NYago, info.NYagoKbn)

        Else
            '納税地の住所法人マスタ
            m_overWriteControler.Add(txtNozeichiYubin, info.NNozeichiYubin _
                        , UIUtil.SetZipText(komonsakiInfo.NZipCode), info.NNozeichiYubinKbn)
            m_overWriteControler.Add(txtNozeichiAddress1, info.NNozeichiAddress1 _
                        , komonsakiInfo.NAddress1, info.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiAddress2, info.NNozeichiAddress2 _
                        , komonsakiInfo.NAddress2, info.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiAddressFurigana1, info.NNozeichiAddressFurigana1 _
                        , komonsakiInfo.NAddressFurigana1, info.NNozeichiAddressFuriganaKbn)
            m_overWriteControler.Add(txtNozeichiAddressFurigana2, info.NNozeichiAddressFurigana2 _
                        , komonsakiInfo.NAddressFurigana2, info.NNozeichiAddressFuriganaKbn)
            m_overWriteControler.Add(txtNozeichiTel, info.NNozeichiTel _
                        , UIUtil.SetTelText(komonsakiInfo.NTel1), info.NNozeichiTelKbn)

            ' Outside the individual-client branch, the address block is registered as in the "1"
            ' branch, but no option button is checked. The trade name alternatives are the client
            ' name and its furigana instead of the Yago fields.
            m_overWriteControler.Add(txtYagoFurigana, info.NYagoFurigana _
                   , komonsakiInfo.NKomonsakiNameFurigana, info.NYagoFuriganaKbn)
            m_overWriteControler.Add(txtYago, info.NYago _
                     , komonsakiInfo.NKomonsakiName, info.NYagoKbn)
        End If

        ' Representative name and furigana are registered for every client type, after the branch,
        ' from the client row.
        m_overWriteControler.Add(txtDaihyoshaFrigana, info.NDaihyoshaFurigana _
                    , komonsakiInfo.NDaihyoshaNameFurigana, info.NDaihyoshaFuriganaKbn)
        m_overWriteControler.Add(txtDaihyoshaName, info.NDaihyoshaName _
                    , komonsakiInfo.NDaihyoshaName, info.NDaihyoshaNameKbn)

        '法人番号
        If IsHojinKomonsaki() Then
            ' The corporate number is set only when IsHojinKomonsaki is true. Otherwise
            ' txtHojinNumber keeps whatever it already shows.
            txtHojinNumber.DBValue = komonsakiInfo.HojinNumber
        End If

        With info
            ' A period date is copied only when the row's column is not null and the control's
            ' year, month and day are all 0. A control showing year 0, month 4, day 1 is therefore
            ' not overwritten.
            If Not .IsFromKazeiKikanNull _
                AndAlso txtFromKazeiKikan.Year = 0 AndAlso txtFromKazeiKikan.Month = 0 AndAlso txtFromKazeiKikan.Day = 0 Then
                txtFromKazeiKikan.DBValue = .NFromKazeiKikan
            End If
            If Not .IsToKazeiKikanNull _
                AndAlso txtToKazeiKikan.Year = 0 AndAlso txtToKazeiKikan.Month = 0 AndAlso txtToKazeiKikan.Day = 0 Then
                txtToKazeiKikan.DBValue = .NToKazeiKikan
            End If
            ' The combo is selected from NShinkokushoKbn. The editor enabling at the end reads
            ' ShinkokushoKbn instead.
            ShzUICommon.SelectComboBoxItem(cboShinkokushoKbn, .NShinkokushoKbn)
            If Not .IsFromChukanShinkokuKikanNull _
                AndAlso txtFromChukanShinkokuKikan.Year = 0 AndAlso txtFromChukanShinkokuKikan.Month = 0 AndAlso txtFromChukanShinkokuKikan.Day = 0 Then
                txtFromChukanShinkokuKikan.DBValue = .NFromChukanShinkokuKikan
            End If
            If Not .IsToChukanShinkokuKikanNull _
                AndAlso txtToChukanShinkokuKikan.Year = 0 AndAlso txtToChukanShinkokuKikan.Month = 0 AndAlso txtToChukanShinkokuKikan.Day = 0 Then
                txtToChukanShinkokuKikan.DBValue = .NToChukanShinkokuKikan
            End If

            ' Amounts 1 to 6, 15 to 18 and 26 pass the row's own amount as both the stored and the
            ' alternative value, so both sides of the pair start equal.
            m_overWriteControler.Add(txtIppanKingaku1, .NIppanKingaku1 _
                , .NIppanKingaku1 _
                , .NIppanKingaku1Kbn) '画面常に編集可能, 採用元に手入力時の仮数値
            m_overWriteControler.Add(txtIppanKingaku2, .NIppanKingaku2 _
                , .NIppanKingaku2 _
                , .NIppanKingaku2Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            m_overWriteControler.Add(txtIppanKingaku3, .NIppanKingaku3 _
                , .NIppanKingaku3 _
                , .NIppanKingaku3Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            m_overWriteControler.Add(txtIppanKingaku4, .NIppanKingaku4 _
                , .NIppanKingaku4 _
                , .NIppanKingaku4Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            m_overWriteControler.Add(txtIppanKingaku5, .NIppanKingaku5 _
                , .NIppanKingaku5 _
                , .NIppanKingaku5Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            m_overWriteControler.Add(txtIppanKingaku6, .NIppanKingaku6 _
                , .NIppanKingaku6 _
                , .NIppanKingaku6Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            ' Amounts 7 to 14, 19 to 25 and the base-period taxable sales bypass the controller.
            ' They are written directly with ShzUICommon.SetValue.
            ShzUICommon.SetValue(txtIppanKingaku7, .NIppanKingaku7) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku8, .NIppanKingaku8) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku9, .NIppanKingaku9) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku10, .NIppanKingaku10) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku11, .NIppanKingaku11) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku12, .NIppanKingaku12) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku13, .NIppanKingaku13) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku14, .NIppanKingaku14) '自動計算できる項目：集計行・補正後の集計行

            m_overWriteControler.Add(txtIppanKingaku15, .NIppanKingaku15 _
                , .NIppanKingaku15 _
                , .NIppanKingaku15Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            m_overWriteControler.Add(txtIppanKingaku16, .NIppanKingaku16 _
                , .NIppanKingaku16 _
                , .NIppanKingaku16Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            m_overWriteControler.Add(txtIppanKingaku17, .NIppanKingaku17 _
                , .NIppanKingaku17 _
                , .NIppanKingaku17Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            m_overWriteControler.Add(txtIppanKingaku18, .NIppanKingaku18 _
                , .NIppanKingaku18 _
                , .NIppanKingaku18Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            ShzUICommon.SetValue(txtIppanKingaku19, .NIppanKingaku19) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku20, .NIppanKingaku20) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku21, .NIppanKingaku21) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku22, .NIppanKingaku22) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku23, .NIppanKingaku23) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku24, .NIppanKingaku24) '自動計算できる項目：集計行・補正後の集計行
            ShzUICommon.SetValue(txtIppanKingaku25, .NIppanKingaku25) '自動計算できる項目：集計行・補正後の集計行

            m_overWriteControler.Add(txtIppanKingaku26, .NIppanKingaku26 _
                , .NIppanKingaku26 _
                , .NIppanKingaku26Kbn) '画面常に編集可能, 採用元に手入力時の仮数値

            ' Each check box mirrors its own boolean column. Yuko and Muko are separate columns,
            ' so both boxes of a pair are checked when both columns are true.
            chkKappuKijunYuko.Checked = .KappuKijunYuko
            chkKappuKijunMuko.Checked = .KappuKijunMuko
            chkNobebaraiKijunYuko.Checked = .NobebaraiKijunYuko
            chkNobebaraiKijunMuko.Checked = .NobebaraiKijunMuko
            chkKojiShinkoKijunYuko.Checked = .KojiShinkoKijunYuko
            chkKojiShinkoKijunMuko.Checked = .KojiShinkoKijunMuko
            chkGenkinShugiYuko.Checked = .GenkinShugiYuko
            chkGenkinShugiMuko.Checked = .GenkinShugiMuko
            chkTokureiYuko.Checked = .TokureiYuko
            chkTokureiMuko.Checked = .TokureiMuko

            ' Values "1", "2" and "3" check the matching option. Any other value, including "8",
            ' leaves all three option buttons as they were.
            Select Case .KoujoZeigakuCalc
                Case "1"
                    optKoujoZeigakuCalc1.Checked = True
                Case "2"
                    optKoujoZeigakuCalc2.Checked = True
                Case "3"
                    optKoujoZeigakuCalc3.Checked = True
            End Select

            ' optNiwaritokureiKbn is checked only when KoujoZeigakuCalc is "8" and the client's
            ' FromJigyoNendo is on or before the date literal; otherwise it is cleared. For
            ' example, "8" with a later FromJigyoNendo clears it. "1" checks optKoujoZeigakuCalc1
            ' and also clears it.
            If .KoujoZeigakuCalc = "8" AndAlso _
                UserContext.Komonsaki.FromJigyoNendo <= #9/30/2026# Then
                optNiwaritokureiKbn.Checked = True
            Else
                optNiwaritokureiKbn.Checked = False
            End If

            ShzUICommon.SetValue(txtKijunkikanKazeiuriage, .NKijunkikanKazeiuriage) '自動計算できる項目：集計行・補正後の集計行

            ' Bank and deposit names are written as combo text. The bank and branch kinds are
            ' selected by value through ShzUICommon.SelectComboBoxItem.
            cboBankName.Text = .BankName
            ShzUICommon.SelectComboBoxItem(cboBankKbn, .NBankKbn)
            txtShitenName.Text = .ShitenName
            ShzUICommon.SelectComboBoxItem(cboShitenKbn, .NShitenKbn)
            cboYokinName.Text = .YokinName

            ' Account and postal savings numbers are copied as plain text, with no formatting.
            txtKozaBango.Text = .KozaBango
            txtYokinNo1.Text = .YokinNo1
            txtYokinNo2.Text = .YokinNo2
            txtYubinkyokuName.Text = .YubinkyokuName

            '基本項目
            m_overWriteControler.Add(txtJimushoName, shzBaseInfo.NZeirishiJimushoName _
                        , jimushoName, shzBaseInfo.ZeirishiJimushoNameKbn)
            ' The accountant office, name and phone take their stored values and Kbn columns from
            ' the shared base row, not this form's row. Their alternatives are jimushoName,
            ' zeirishiName and the client's accountant phone, formatted by SetTelText.
            m_overWriteControler.Add(txtZeirishiName, shzBaseInfo.NZeirishiName _
                        , zeirishiName, shzBaseInfo.ZeirishiNameKbn)
            m_overWriteControler.Add(txtZeirishiTel, shzBaseInfo.NZeirishiTel _
                        , UIUtil.SetTelText(komonsakiInfo.NKanyoZeirishiTel), shzBaseInfo.ZeirishiTelKbn)

            '30条・33条法人：選択情報
            m_overWriteControler.Add(txtZeirishiho30JoKbn _
                       , info.NZeirishiho30Jo, komonsakiInfo.NZeirishiho30Jo, info.NZeirishiho30JoKbn)
            ' Both selections pair this form's row with the client row's corresponding columns as
            ' alternatives.
            m_overWriteControler.Add(txtZeirishiho33Jo2Kbn, info.NZeirishiho33Jo2 _
                       , komonsakiInfo.NZeirishiho33Jo2, info.Zeirishiho33Jo2Kbn)

            txtRangaiLower1.Text = .RangaiLower1
            txtRangaiLower2.Text = .RangaiLower2


            '8%の欄
            If .ShinkokushoKbn.Equals("1") OrElse .ShinkokushoKbn.Equals("2") Then
                ' ShinkokushoKbn "1" or "2" disables editors 13, 14, 24 and 25. Any other value
                ' enables them, with the second flag true for 14 and 25 only.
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

            '6.3%の欄
            '　　　・当確定申告が確定申告（２・４）の場合：消費割額・自動計算項目・課税資産の譲渡等の対価の額,資産の譲渡等の対価の額,返還対価の金額
            If .ShinkokushoKbn.Equals("2") OrElse .ShinkokushoKbn.Equals("4") Then
                ' ShinkokushoKbn "2" or "4" disables editors 10, 12, 19, 21 and 23. Otherwise they
                ' are enabled, with the second flag true for 12, 19 and 23. Across both blocks,
                ' "2" disables all nine editors, "1" disables only the first group, "4" only the
                ' second group, and "3" enables all nine.
                SetNumericEditorEnable(txtIppanKingaku10, False, False)
                SetNumericEditorEnable(txtIppanKingaku12, False, False)
                SetNumericEditorEnable(txtIppanKingaku19, False, False)
                SetNumericEditorEnable(txtIppanKingaku21, False, False)
                SetNumericEditorEnable(txtIppanKingaku23, False, False)
            Else
                SetNumericEditorEnable(txtIppanKingaku10, True, False)
                SetNumericEditorEnable(txtIppanKingaku12, True, True)
                SetNumericEditorEnable(txtIppanKingaku19, True, True)
                SetNumericEditorEnable(txtIppanKingaku21, True, False)
                SetNumericEditorEnable(txtIppanKingaku23, True, True)
            End If

        End With

    End Sub

End Class
