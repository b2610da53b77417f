' Fills the return form's controls from the first row of three tables held in CommonDS: the client
' master row, the shared base row, and the return row. Fields that can differ from master data are
' registered with m_overWriteControler, passing the row's saved value, a master-derived
' alternative and a per-field Kbn flag. Other fields are assigned directly or through SetValue and
' SelectComboBoxItem. Which master columns feed the address, phone and name controls depends on
' IsKojinKomonsaki and on NozeichiAddressInyoMotoKbn. At the end, the row's ShinkokushoKbn decides
' which amount editors are enabled.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    Friend Overrides Sub ShowData()

        ' Each row is taken at index 0, so every one of the three tables must hold at least one
        ' row; otherwise the typed table indexer throws before any control is filled.
        Dim itemMaster As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        Dim itemBase As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)
        Dim itemShin As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)

        chkNewCoronaKigenEnchoKbn.Checked = itemShin.CoronaKbn

        ' 申告書(2) 様式選択
        If "1".Equals(itemShin.ShinkokushoYoshiki2Kbn) Then
            ' A value other than "1" or "0" changes neither radio button, so they keep whatever
            ' state they already had.
            optShinkokushoYoshiki2Kbn1.Checked = True
        ElseIf "0".Equals(itemShin.ShinkokushoYoshiki2Kbn) Then
            optShinkokushoYoshiki2Kbn0.Checked = True
        End If

        ' Every Add call passes the control, the return row's saved value, the master-derived
        ' value and that field's Kbn flag, and leaves it to m_overWriteControler to decide which
        ' value to show.
        m_overWriteControler.Add(txtZeimuShochoName, itemShin.NZeimuShochoName, itemMaster.NTeishutsusakiZeimushoName, itemShin.NZeimuShochoNameKbn)

        ' 欄外様式等行数 上段
        txtRangaiUpper1.Text = itemShin.RangaiUpper1
        txtRangaiUpper2.Text = itemShin.RangaiUpper2


        If IsKojinKomonsaki() Then
            ' For "1" the address comes from the master's own address and Tel1, and for "0" it
            ' comes from the representative's address and phone. Any other value selects neither
            ' option and registers no address or phone controls at all.
            If "1".Equals(itemShin.NozeichiAddressInyoMotoKbn) Then
                optNozeichiAddressInyoMotoKbn1.Checked = True
                ' Both address lines share NNozeichiAddressKbn, so one flag governs the pair.
                m_overWriteControler.Add(txtNozeichiAddress1, itemShin.NNozeichiAddress1, itemMaster.NAddress1, itemShin.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, itemShin.NNozeichiAddress2, itemMaster.NAddress2, itemShin.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiTel, itemShin.NNozeichiTel, UIUtil.SetTelText(itemMaster.Tel1), itemShin.NNozeichiTelKbn)
            ElseIf "0".Equals(itemShin.NozeichiAddressInyoMotoKbn) Then
                optNozeichiAddressInyoMotoKbn0.Checked = True
                m_overWriteControler.Add(txtNozeichiAddress1, itemShin.NNozeichiAddress1, itemMaster.NDaihyoshaAddress1, itemShin.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiAddress2, itemShin.NNozeichiAddress2, itemMaster.NDaihyoshaAddress2, itemShin.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiTel, itemShin.NNozeichiTel, UIUtil.SetTelText(itemMaster.NDaihyoshaTel), itemShin.NNozeichiTelKbn)
            End If

            m_overWriteControler.Add(txtYagoFurigana, itemShin.NYagoFurigana, itemMaster.NYagoFurigana, itemShin.NYagoFuriganaKbn)

            m_overWriteControler.Add(txtYago, itemShin.NYago, itemMaster.NYago, itemShin.NYagoKbn)

        Else

            ' For a client that is not kojin, the address and phone always come from the master's
            ' NAddress1/2 and NTel1. The client name and its furigana fill the yago controls.
            m_overWriteControler.Add(txtNozeichiAddress1, itemShin.NNozeichiAddress1, itemMaster.NAddress1, itemShin.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiAddress2, itemShin.NNozeichiAddress2, itemMaster.NAddress2, itemShin.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiTel, itemShin.NNozeichiTel, UIUtil.SetTelText(itemMaster.NTel1), itemShin.NNozeichiTelKbn)
            m_overWriteControler.Add(txtYagoFurigana, itemShin.NYagoFurigana, itemMaster.NKomonsakiNameFurigana, itemShin.NYagoFuriganaKbn)
            m_overWriteControler.Add(txtYago, itemShin.NYago, itemMaster.NKomonsakiName, itemShin.NYagoKbn)

        End If

        m_overWriteControler.Add(txtDaihyoshaFrigana, itemShin.NDaihyoshaFurigana, itemMaster.NDaihyoshaNameFurigana, itemShin.NDaihyoshaFuriganaKbn)
        m_overWriteControler.Add(txtDaihyoshaName, itemShin.NDaihyoshaName, itemMaster.NDaihyoshaName, itemShin.NDaihyoshaNameKbn)


        ' This check is separate from IsKojinKomonsaki. When it is false, txtHojinNumber is not
        ' assigned here and keeps its current content.
        If IsHojinKomonsaki() Then
            '法人
            txtHojinNumber.DBValue = itemMaster.HojinNumber
        End If

        txtShokan.DBValue = itemShin.NShokan

        '予備
        txtYohi.DBValue = itemShin.Yohi.Trim

        '整理番号
        txtSeiriCode.DBValue = itemMaster.NSeiriCode

        With itemShin
            '課税期間(自)
            If Not .IsFromKazeiKikanNull Then
                ' The stored start date is copied only while the control is still blank (year,
                ' month and day all zero), so a date already in the control is not overwritten. A
                ' null column leaves the control untouched.
                If txtFromKazeiKikan.Year = 0 AndAlso _
                   txtFromKazeiKikan.Month = 0 AndAlso _
                   txtFromKazeiKikan.Day = 0 Then
                    txtFromKazeiKikan.DBValue = .NFromKazeiKikan
                End If
            End If

            '課税期間(至)
            If Not .IsToKazeiKikanNull Then
                If txtToKazeiKikan.Year = 0 AndAlso _
                   txtToKazeiKikan.Month = 0 AndAlso _
                   txtToKazeiKikan.Day = 0 Then
                    txtToKazeiKikan.DBValue = .NToKazeiKikan
                End If
            End If

            '申告区分
            SelectComboBoxItem(cboShinkokushoKbn, .NShinkokushoKbn)

            '中間申告対象期間(自)
            If Not .IsFromChukanShinkokuKikanNull Then
                ' The interim period dates follow the same blank-only rule as the taxable period
                ' dates.
                If txtFromChukanShinkokuKikan.Year = 0 AndAlso _
                   txtFromChukanShinkokuKikan.Month = 0 AndAlso _
                   txtFromChukanShinkokuKikan.Day = 0 Then
                    txtFromChukanShinkokuKikan.DBValue = .NFromChukanShinkokuKikan
                End If
            End If

            '中間申告対象期間(至)
            If Not .IsToChukanShinkokuKikanNull Then
                If txtToChukanShinkokuKikan.Year = 0 AndAlso _
                   txtToChukanShinkokuKikan.Month = 0 AndAlso _
                   txtToChukanShinkokuKikan.Day = 0 Then
                    txtToChukanShinkokuKikan.DBValue = .NToChukanShinkokuKikan
                End If
            End If

            ' For these amounts the saved value is passed in both value slots, so the Kbn flag is
            ' the only extra per-field input. Amounts 7 to 14 and 19 to 25 go through SetValue
            ' with no flag.
            m_overWriteControler.Add(txtIppanKingaku1, .NIppanKingaku1, .NIppanKingaku1, .NIppanKingaku1Kbn)
            m_overWriteControler.Add(txtIppanKingaku2, .NIppanKingaku2, .NIppanKingaku2, .NIppanKingaku2Kbn)
            m_overWriteControler.Add(txtIppanKingaku3, .NIppanKingaku3, .NIppanKingaku3, .NIppanKingaku3Kbn)
            m_overWriteControler.Add(txtIppanKingaku4, .NIppanKingaku4, .NIppanKingaku4, .NIppanKingaku4Kbn)
            m_overWriteControler.Add(txtIppanKingaku5, .NIppanKingaku5, .NIppanKingaku5, .NIppanKingaku5Kbn)
            m_overWriteControler.Add(txtIppanKingaku6, .NIppanKingaku6, .NIppanKingaku6, .NIppanKingaku6Kbn)
            SetValue(txtIppanKingaku7, .NIppanKingaku7)
            SetValue(txtIppanKingaku8, .NIppanKingaku8)
            SetValue(txtIppanKingaku9, .NIppanKingaku9)
            SetValue(txtIppanKingaku10, .NIppanKingaku10)
            SetValue(txtIppanKingaku11, .NIppanKingaku11)
            SetValue(txtIppanKingaku12, .NIppanKingaku12)
            SetValue(txtIppanKingaku13, .NIppanKingaku13)
            SetValue(txtIppanKingaku14, .NIppanKingaku14)
            m_overWriteControler.Add(txtIppanKingaku15, .NIppanKingaku15, .NIppanKingaku15, .NIppanKingaku15Kbn)
        End With

        With itemShin
            m_overWriteControler.Add(txtIppanKingaku16, .NIppanKingaku16, .NIppanKingaku16, .NIppanKingaku16Kbn)
            m_overWriteControler.Add(txtIppanKingaku17, .NIppanKingaku17, .NIppanKingaku17, .NIppanKingaku17Kbn)
            m_overWriteControler.Add(txtIppanKingaku18, .NIppanKingaku18, .NIppanKingaku18, .NIppanKingaku18Kbn)
            SetValue(txtIppanKingaku19, .NIppanKingaku19)
            SetValue(txtIppanKingaku20, .NIppanKingaku20)
            SetValue(txtIppanKingaku21, .NIppanKingaku21)
            SetValue(txtIppanKingaku22, .NIppanKingaku22)
            SetValue(txtIppanKingaku23, .NIppanKingaku23)
            SetValue(txtIppanKingaku24, .NIppanKingaku24)
            SetValue(txtIppanKingaku25, .NIppanKingaku25)
            m_overWriteControler.Add(txtIppanKingaku26, .NIppanKingaku26, .NIppanKingaku26, .NIppanKingaku26Kbn)
        End With


        With itemShin
            ' Each Yuko/Muko pair is copied independently from its two columns, so the row can
            ' leave both boxes checked or both unchecked.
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


            '控除税額の計算
            Select Case .KoujoZeigakuCalc
                ' A KoujoZeigakuCalc value outside "1" to "3" leaves all three options as they
                ' were.
                Case "1" : optKoujoZeigakuCalc1.Checked = True
                Case "2" : optKoujoZeigakuCalc2.Checked = True
                Case "3" : optKoujoZeigakuCalc3.Checked = True
            End Select

            '基準期間の課税売上高
            SetValue(txtKijunkikanKazeiuriage, .NKijunkikanKazeiuriage)
        End With

        '還付金の受取場所
        cboBankName.Text = itemShin.BankName
        ' The bank and deposit names are written as free text. The bank and branch kinds are
        ' matched through SelectComboBoxItem using the N-prefixed columns.
        SelectComboBoxItem(cboBankKbn, itemShin.NBankKbn)
        txtShitenName.Text = itemShin.ShitenName
        SelectComboBoxItem(cboShitenKbn, itemShin.NShitenKbn)
        cboYokinName.Text = itemShin.YokinName
        txtKozaBango.Text = itemShin.KozaBango
        txtYokinNo1.Text = itemShin.YokinNo1
        txtYokinNo2.Text = itemShin.YokinNo2
        txtYubinkyokuName.Text = itemShin.YubinkyokuName

        '税理士等署名
        m_overWriteControler.Add(txtJimushoName, itemBase.NZeirishiJimushoName, jimushoName, itemBase.ZeirishiJimushoNameKbn)

        m_overWriteControler.Add(txtZeirishiName, itemBase.NZeirishiName, zeirishiName, itemBase.ZeirishiNameKbn)

        ' The signing fields take their flags from the base row rather than the return row. The
        ' phone alternative is the master's NKanyoZeirishiTel formatted by UIUtil.SetTelText.
        m_overWriteControler.Add(txtZeirishiTel, itemBase.NZeirishiTel, UIUtil.SetTelText(itemMaster.NKanyoZeirishiTel), itemBase.ZeirishiTelKbn)

        '税理士法第３０条の書面提出
        m_overWriteControler.Add(txtZeirishiho30JoKbn, itemShin.NZeirishiho30Jo, itemMaster.NZeirishiho30Jo, itemShin.NZeirishiho30JoKbn)
        '税理士法第３３条の２の書面提出
        m_overWriteControler.Add(txtZeirishiho33Jo2Kbn, itemShin.NZeirishiho33Jo2, itemMaster.NZeirishiho33Jo2, itemShin.Zeirishiho33Jo2Kbn)

        txtRangaiLower1.Text = itemShin.RangaiLower1
        txtRangaiLower2.Text = itemShin.RangaiLower2

        ' Enablement reads ShinkokushoKbn, not the NShinkokushoKbn used for the combo above. For
        ' "1" or "2", amounts 13, 14, 24 and 25 are disabled. Otherwise they are enabled, with the
        ' third argument True only for 14 and 25.
        If itemShin.ShinkokushoKbn.Equals("1") OrElse itemShin.ShinkokushoKbn.Equals("2") Then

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

        ' This rule is independent of the previous one: "2" or "4" disables amounts 10, 12, 19, 21
        ' and 23. Tracing the cases, "2" meets both conditions and disables all nine editors. "1"
        ' disables only the first group, "4" disables only this group, and "3" enables all nine.
        If itemShin.ShinkokushoKbn.Equals("2") OrElse itemShin.ShinkokushoKbn.Equals("4") Then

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
    End Sub


End Class
