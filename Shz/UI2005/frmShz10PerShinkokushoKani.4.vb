' Loads one consumption-tax simplified-return record into this form page. ShowData reads row 0 of
' three tables: the client information table, the base tax table and this form's own table. It
' copies their values into the page's controls. Many fields go through m_overWriteControler.Add,
' which receives the control, the record's value, a second value and the record's Kbn column for
' that field. Other fields are written directly or through ShzUICommon.SetValue. After the values
' are loaded, the code enables, disables or clears certain boxes, depending on the form type, the
' return division and whether the client is a corporation.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports GrapeCity.Win.Input

Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region "NamedControls"

    ''' <summary>
    ''' Fills the page from the shared CommonDS data set, one block of controls at a time. The
    ''' form-type block comes first and SetShuturyokuYoshiki runs right after it. The blocks that
    ''' enable or clear boxes come last, after every amount has been loaded, so the boxes they clear
    ''' are not filled again later in this method.
    ''' </summary>
    Friend Overrides Sub ShowData()

        ' Every table is read at index 0, so each of the three tables must hold at least one row
        ' before this method runs. Indexing an empty table throws.
        Dim HojinData As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        HojinData = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

        Dim Row As ShzBaseData.T_ShzBaseRow
        Row = CommonDS.ShzBaseData.T_ShzBase(0)

        Dim rowKani As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        rowKani = CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)

        ' Only form type "5" shows the second form-type panel and its divider line. The stored
        ' second-type value "1" or "0" picks the option button. Any other value leaves both
        ' buttons as they were.
        If Row.ShinkokushoYoshikiKbn = "5" Then

            pnlShinkokushoYoshiki2Kbn.Visible = True
            JalnorexLine57.Visible = True
            If rowKani.ShinkokushoYoshiki2Kbn = "1" Then
                optShinkokushoYoshiki2Kbn1.Checked = True
            ElseIf rowKani.ShinkokushoYoshiki2Kbn = "0" Then
                optShinkokushoYoshiki2Kbn0.Checked = True
            End If
        Else
            ' For every other form type, the panel and line are hidden. The transfer-continuation
            ' check box is disabled, and both option buttons are cleared so that no second type
            ' stays selected.
            pnlShinkokushoYoshiki2Kbn.Visible = False
            JalnorexLine57.Visible = False
            chkFurikaeKeizokuKbn.Enabled = False
            optShinkokushoYoshiki2Kbn0.Checked = False
            optShinkokushoYoshiki2Kbn1.Checked = False
        End If

        ' Runs after the option buttons have been set or cleared for the current form type.
        Me.SetShuturyokuYoshiki()

        chkNewCoronaKigenEnchoKbn.Checked = rowKani.CoronaKbn
        txtRangaiUpper1.Text = rowKani.RangaiUpper1
        txtRangaiUpper2.Text = rowKani.RangaiUpper2

        ' For the tax-office head name, the second value comes from the client's submission
        ' tax-office name rather than from this record.
        m_overWriteControler.Add(txtZeimuShochoName, rowKani.NZeimuShochoName, HojinData.NTeishutsusakiZeimushoName, rowKani.NZeimuShochoNameKbn)

        ' When m_HojinKojinKbn is true, the tax-payment address block depends on
        ' NozeichiAddressInyoMotoKbn. With "0", the representative's address and phone are passed
        ' as the second values. With "1", the client's own address and first phone number are
        ' passed. With any other value, the address and phone controls are not registered at all.
        If m_HojinKojinKbn Then

            ' 納税地
            If rowKani.NozeichiAddressInyoMotoKbn.Equals("0") Then
                optNozeichiAddressInyoMotoKbn0.Checked = True
                m_overWriteControler.Add(Me.txtNozeichiAddress1, rowKani.NNozeichiAddress1,
                                         HojinData.NDaihyoshaAddress1, rowKani.NNozeichiAddressKbn)
                m_overWriteControler.Add(Me.txtNozeichiAddress2, rowKani.NNozeichiAddress2,
                                         HojinData.NDaihyoshaAddress2, rowKani.NNozeichiAddressKbn)
                ' Phone numbers pass through UIUtil.SetTelText before they are handed over, here
                ' and in each later phone registration.
                m_overWriteControler.Add(Me.txtNozeichiTel, rowKani.NNozeichiTel,
                                         UIUtil.SetTelText(HojinData.NDaihyoshaTel), rowKani.NNozeichiTelKbn)
            ElseIf rowKani.NozeichiAddressInyoMotoKbn.Equals("1") Then
                optNozeichiAddressInyoMotoKbn1.Checked = True
                m_overWriteControler.Add(Me.txtNozeichiAddress1, rowKani.NNozeichiAddress1,
                                         HojinData.NAddress1, rowKani.NNozeichiAddressKbn)
                m_overWriteControler.Add(Me.txtNozeichiAddress2, rowKani.NNozeichiAddress2,
                                         HojinData.NAddress2, rowKani.NNozeichiAddressKbn)
                m_overWriteControler.Add(Me.txtNozeichiTel, rowKani.NNozeichiTel,
                                         UIUtil.SetTelText(HojinData.NTel1), rowKani.NNozeichiTelKbn)
            End If

            ' 屋号
            m_overWriteControler.Add(Me.txtYagoFurigana, rowKani.NYagoFurigana,
                                     HojinData.NYagoFurigana, rowKani.NYagoFuriganaKbn)
            ' In this branch, the trade-name fields take the client's trade-name columns as their
            ' second values.
            m_overWriteControler.Add(Me.txtYago, rowKani.NYago,
                                     HojinData.NYago, rowKani.NYagoKbn)
        Else
            ' 納税地
            m_overWriteControler.Add(Me.txtNozeichiAddress1, rowKani.NNozeichiAddress1,
                                     HojinData.NAddress1, rowKani.NNozeichiAddressKbn)
            ' When m_HojinKojinKbn is false, the address always comes from the client's address
            ' columns, with no choice of source.
            m_overWriteControler.Add(Me.txtNozeichiAddress2, rowKani.NNozeichiAddress2,
                                     HojinData.NAddress2, rowKani.NNozeichiAddressKbn)
            m_overWriteControler.Add(Me.txtNozeichiTel, rowKani.NNozeichiTel,
                                     UIUtil.SetTelText(HojinData.NTel1), rowKani.NNozeichiTelKbn)

            ' 団体名（カナ）
            ' 団体名（漢字）
            m_overWriteControler.Add(Me.txtYagoFurigana, rowKani.NYagoFurigana,
                                     HojinData.NKomonsakiNameFurigana, rowKani.NYagoFuriganaKbn)
            ' In this branch, the same trade-name boxes are given the client's name and name
            ' reading instead of the trade-name columns.
            m_overWriteControler.Add(Me.txtYago, rowKani.NYago,
                                     HojinData.NKomonsakiName, rowKani.NYagoKbn)

            ' 法人番号
            txtHojinNumber.DBValue = HojinData.NHojinNumber

        End If

        ' 代表者（カナ）
        m_overWriteControler.Add(Me.txtDaihyoshaFrigana, rowKani.NDaihyoshaFurigana,
                                 HojinData.NDaihyoshaNameFurigana, rowKani.NDaihyoshaFuriganaKbn)

        ' 代表者（漢字）
        m_overWriteControler.Add(Me.txtDaihyoshaName, rowKani.NDaihyoshaName,
                                 HojinData.NDaihyoshaName, rowKani.NDaihyoshaNameKbn)

        ' These values are written straight to the controls and are not registered with
        ' m_overWriteControler.
        txtShokan.DBValue = rowKani.NShokan
        ' Yohi is trimmed of leading and trailing spaces before it is displayed.
        txtYohi.DBValue = rowKani.Yohi.Trim()
        txtSeiriCode.DBValue = HojinData.NSeiriCode

        ' A taxable-period date is loaded only when the record's column is not null and the
        ' control still shows year, month and day all zero. A date already present in the control
        ' is therefore kept when this method runs again.
        If Not rowKani.IsFromKazeiKikanNull() AndAlso txtFromKazeiKikan.Year = 0 AndAlso
                txtFromKazeiKikan.Month = 0 AndAlso txtFromKazeiKikan.Day = 0 Then
            txtFromKazeiKikan.DBValue = rowKani.NFromKazeiKikan
        End If
        If Not rowKani.IsToKazeiKikanNull() AndAlso txtToKazeiKikan.Year = 0 AndAlso
                txtToKazeiKikan.Month = 0 AndAlso txtToKazeiKikan.Day = 0 Then
            txtToKazeiKikan.DBValue = rowKani.NToKazeiKikan
        End If

        ' The return-division combo box is selected from the record's value here. The stored
        ' column read later also decides which amount boxes are cleared and disabled.
        ShzUICommon.SelectComboBoxItem(cboShinkokushoKbn, rowKani.NShinkokushoKbn)

        ' The interim-period dates follow the same rule: a non-null column is loaded only into a
        ' control that still shows all zeros.
        If Not rowKani.IsFromChukanShinkokuKikanNull() AndAlso txtFromChukanShinkokuKikan.Year = 0 AndAlso
                txtFromChukanShinkokuKikan.Month = 0 AndAlso txtFromChukanShinkokuKikan.Day = 0 Then
            txtFromChukanShinkokuKikan.DBValue = rowKani.NFromChukanShinkokuKikan
        End If
        If Not rowKani.IsToChukanShinkokuKikanNull() AndAlso txtToChukanShinkokuKikan.Year = 0 AndAlso
                txtToChukanShinkokuKikan.Month = 0 AndAlso txtToChukanShinkokuKikan.Day = 0 Then
            txtToChukanShinkokuKikan.DBValue = rowKani.NToChukanShinkokuKikan
        End If

        ' For amounts 1 to 6, the record's own column is passed as both the value and the second
        ' value. There is no separate source value for these amounts.
        m_overWriteControler.Add(Me.txtKaniKingaku1, rowKani.NKaniKingaku1,
                                 rowKani.NKaniKingaku1, rowKani.NKaniKingaku1Kbn)
        m_overWriteControler.Add(Me.txtKaniKingaku2, rowKani.NKaniKingaku2,
                                 rowKani.NKaniKingaku2, rowKani.NKaniKingaku2Kbn)
        m_overWriteControler.Add(Me.txtKaniKingaku3, rowKani.NKaniKingaku3,
                                 rowKani.NKaniKingaku3, rowKani.NKaniKingaku3Kbn)
        m_overWriteControler.Add(Me.txtKaniKingaku4, rowKani.NKaniKingaku4,
                                rowKani.NKaniKingaku4, rowKani.NKaniKingaku4Kbn)
        m_overWriteControler.Add(Me.txtKaniKingaku5, rowKani.NKaniKingaku5,
                             rowKani.NKaniKingaku5, rowKani.NKaniKingaku5Kbn)
        m_overWriteControler.Add(Me.txtKaniKingaku6, rowKani.NKaniKingaku6,
                         rowKani.NKaniKingaku6, rowKani.NKaniKingaku6Kbn)

        ' Amounts 7 to 14 are only displayed through ShzUICommon.SetValue, without a Kbn column.
        ShzUICommon.SetValue(txtKaniKingaku7, rowKani.NKaniKingaku7)
        ShzUICommon.SetValue(txtKaniKingaku8, rowKani.NKaniKingaku8)
        ShzUICommon.SetValue(txtKaniKingaku9, rowKani.NKaniKingaku9)
        ShzUICommon.SetValue(txtKaniKingaku10, rowKani.NKaniKingaku10)
        ShzUICommon.SetValue(txtKaniKingaku11, rowKani.NKaniKingaku11)
        ShzUICommon.SetValue(txtKaniKingaku12, rowKani.NKaniKingaku12)
        ShzUICommon.SetValue(txtKaniKingaku13, rowKani.NKaniKingaku13)
        ShzUICommon.SetValue(txtKaniKingaku14, rowKani.NKaniKingaku14)

        ' The m_isUseOverWrite setting decides whether amount 15 is registered together with its
        ' Kbn column or is only displayed.
        If m_isUseOverWrite Then
            m_overWriteControler.Add(Me.txtKaniKingaku15, rowKani.NKaniKingaku15,
            rowKani.NKaniKingaku15, rowKani.NKaniKingaku15Kbn)
        Else
            ShzUICommon.SetValue(txtKaniKingaku15, rowKani.NKaniKingaku15)
        End If

        ShzUICommon.SetValue(txtKaniKingaku16, rowKani.NKaniKingaku16)

        ' Amounts 17, 18 and 26 are registered in the same way as amounts 1 to 6. Amounts 16 and
        ' 19 to 25 are only displayed.
        m_overWriteControler.Add(Me.txtKaniKingaku17, rowKani.NKaniKingaku17,
        rowKani.NKaniKingaku17, rowKani.NKaniKingaku17Kbn)
        m_overWriteControler.Add(Me.txtKaniKingaku18, rowKani.NKaniKingaku18,
                rowKani.NKaniKingaku18, rowKani.NKaniKingaku18Kbn)

        ShzUICommon.SetValue(txtKaniKingaku19, rowKani.NKaniKingaku19)
        ShzUICommon.SetValue(txtKaniKingaku20, rowKani.NKaniKingaku20)
        ShzUICommon.SetValue(txtKaniKingaku21, rowKani.NKaniKingaku21)
        ShzUICommon.SetValue(txtKaniKingaku22, rowKani.NKaniKingaku22)
        ShzUICommon.SetValue(txtKaniKingaku23, rowKani.NKaniKingaku23)
        ShzUICommon.SetValue(txtKaniKingaku24, rowKani.NKaniKingaku24)
        ShzUICommon.SetValue(txtKaniKingaku25, rowKani.NKaniKingaku25)
        m_overWriteControler.Add(Me.txtKaniKingaku26, rowKani.NKaniKingaku26,
        rowKani.NKaniKingaku26, rowKani.NKaniKingaku26Kbn)

        ' Each method, such as installment, deferred payment, construction progress, cash basis
        ' and special treatment, has separate "valid" and "invalid" check boxes. Each box is set
        ' from its own column, so both boxes, or neither, may end up checked.
        chkKappuKijunYuko.Checked = rowKani.KappuKijunYuko
        chkKappuKijunMuko.Checked = rowKani.KappuKijunMuko

        chkNobebaraiKijunYuko.Checked = rowKani.NobebaraiKijunYuko
        chkNobebaraiKijunMuko.Checked = rowKani.NobebaraiKijunMuko

        chkKojiShinkoKijunYuko.Checked = rowKani.KojiShinkoKijunYuko
        chkKojiShinkoKijunMuko.Checked = rowKani.KojiShinkoKijunMuko

        chkGenkinShugiYuko.Checked = rowKani.GenkinShugiYuko
        chkGenkinShugiMuko.Checked = rowKani.GenkinShugiMuko

        chkTokureiYuko.Checked = rowKani.TokureiYuko
        chkTokureiMuko.Checked = rowKani.TokureiMuko

        ' When the client's JigyobunruiKbn is true, the six taxable-sales amounts are registered
        ' with their Kbn columns. The same column is passed as both values, as for the other
        ' amounts.
        If HojinData.JigyobunruiKbn Then

            m_overWriteControler.Add(txtKazeiUriage1Kingaku, rowKani.NKazeiUriage1Kingaku,
                                     rowKani.NKazeiUriage1Kingaku, rowKani.NKazeiUriage1KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage2Kingaku, rowKani.NKazeiUriage2Kingaku,
                                     rowKani.NKazeiUriage2Kingaku, rowKani.NKazeiUriage2KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage3Kingaku, rowKani.NKazeiUriage3Kingaku,
                                     rowKani.NKazeiUriage3Kingaku, rowKani.NKazeiUriage3KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage4Kingaku, rowKani.NKazeiUriage4Kingaku,
                                     rowKani.NKazeiUriage4Kingaku, rowKani.NKazeiUriage4KingakuKbn)

            m_overWriteControler.Add(txtKazeiUriage5Kingaku, rowKani.NKazeiUriage5Kingaku,
                                     rowKani.NKazeiUriage5Kingaku, rowKani.NKazeiUriage5KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage6Kingaku, rowKani.NKazeiUriage6Kingaku,
                                     rowKani.NKazeiUriage6Kingaku, rowKani.NKazeiUriage6KingakuKbn)
        Else

            ' When JigyobunruiKbn is false, the six amounts are only displayed, and SetFormat2 is
            ' called with True on each of them.
            ShzUICommon.SetValue(txtKazeiUriage1Kingaku, rowKani.NKazeiUriage1Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage2Kingaku, rowKani.NKazeiUriage2Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage3Kingaku, rowKani.NKazeiUriage3Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage4Kingaku, rowKani.NKazeiUriage4Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage5Kingaku, rowKani.NKazeiUriage5Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage6Kingaku, rowKani.NKazeiUriage6Kingaku)

            SetFormat2(txtKazeiUriage1Kingaku, True)
            SetFormat2(txtKazeiUriage2Kingaku, True)
            SetFormat2(txtKazeiUriage3Kingaku, True)
            SetFormat2(txtKazeiUriage4Kingaku, True)
            SetFormat2(txtKazeiUriage5Kingaku, True)
            SetFormat2(txtKazeiUriage6Kingaku, True)

        End If

        ' For each of the six sales rates, ReplaceLessThanZeroRate is applied to the stored rate.
        ' The result is passed as both the value and the second value, while the Kbn column comes
        ' from the record.
        m_overWriteControler.Add(Me.txtKazeiUriage1Rate, ReplaceLessThanZeroRate(rowKani.KazeiUriage1Rate),
                                 ReplaceLessThanZeroRate(rowKani.KazeiUriage1Rate), rowKani.NKazeiUriage1RateKbn)
        m_overWriteControler.Add(Me.txtKazeiUriage2Rate, ReplaceLessThanZeroRate(rowKani.KazeiUriage2Rate),
                                 ReplaceLessThanZeroRate(rowKani.KazeiUriage2Rate), rowKani.NKazeiUriage2RateKbn)
        m_overWriteControler.Add(Me.txtKazeiUriage3Rate, ReplaceLessThanZeroRate(rowKani.KazeiUriage3Rate),
                                 ReplaceLessThanZeroRate(rowKani.KazeiUriage3Rate), rowKani.NKazeiUriage3RateKbn)
        m_overWriteControler.Add(Me.txtKazeiUriage4Rate, ReplaceLessThanZeroRate(rowKani.KazeiUriage4Rate),
                                 ReplaceLessThanZeroRate(rowKani.KazeiUriage4Rate), rowKani.NKazeiUriage4RateKbn)
        m_overWriteControler.Add(Me.txtKazeiUriage5Rate, ReplaceLessThanZeroRate(rowKani.KazeiUriage5Rate),
                                 ReplaceLessThanZeroRate(rowKani.KazeiUriage5Rate), rowKani.NKazeiUriage5RateKbn)
        m_overWriteControler.Add(Me.txtKazeiUriage6Rate, ReplaceLessThanZeroRate(rowKani.KazeiUriage6Rate),
                                 ReplaceLessThanZeroRate(rowKani.KazeiUriage6Rate), rowKani.NKazeiUriage6RateKbn)

        ' The special-application check boxes show the stored values and are then disabled, so the
        ' user cannot change them on this page.
        chkTokureitekiyoYuko.Checked = rowKani.TokureitekiyoYuko
        chkTokureitekiyoYuko.Enabled = False

        chkTokureitekiyoMuko.Checked = rowKani.TokureitekiyoMuko
        chkTokureitekiyoMuko.Enabled = False

        ' The bank and account fields are copied as plain text. The bank and branch division combo
        ' boxes are selected through ShzUICommon.SelectComboBoxItem.
        cboBankName.Text = rowKani.BankName
        ShzUICommon.SelectComboBoxItem(cboBankKbn, rowKani.NBankKbn)
        txtShitenName.Text = rowKani.ShitenName
        ShzUICommon.SelectComboBoxItem(cboShitenKbn, rowKani.NShitenKbn)
        cboYokinName.Text = rowKani.YokinName
        txtKozaBango.Text = rowKani.KozaBango
        txtYokinNo1.Text = rowKani.YokinNo1
        txtYokinNo2.Text = rowKani.YokinNo2
        txtYubinkyokuName.Text = rowKani.YubinkyokuName

        '関与税理士
        m_overWriteControler.Add(txtJimushoName, Row.NZeirishiJimushoName,
                                 jimushoName, Row.ZeirishiJimushoNameKbn)
        m_overWriteControler.Add(txtZeirishiName, Row.NZeirishiName,
                         zeirishiName, Row.ZeirishiNameKbn)
        m_overWriteControler.Add(txtZeirishiTel, Row.NZeirishiTel,
                                 UIUtil.SetTelText(HojinData.NKanyoZeirishiTel), Row.ZeirishiTelKbn)
        ' The tax accountant law article fields return to the form record for their values and
        ' flags. The client row supplies the second values.
        m_overWriteControler.Add(Me.txtZeirishiho30JoKbn, rowKani.NZeirishiho30Jo,
                        HojinData.NZeirishiho30Jo, rowKani.NZeirishiho30JoKbn)
        m_overWriteControler.Add(Me.txtZeirishiho33Jo2Kbn, rowKani.NZeirishiho33Jo2,
                        HojinData.NZeirishiho33Jo2, rowKani.Zeirishiho33Jo2Kbn)

        txtRangaiLower1.Text = rowKani.RangaiLower1
        txtRangaiLower2.Text = rowKani.RangaiLower2

        ' Return division "1" or "2" clears amounts 13, 14, 24 and 25 and disables them. Any other
        ' value leaves them enabled with their loaded values.
        Dim EnableGridData As Boolean = True

        If ("1".Equals(rowKani.ShinkokushoKbn) OrElse
            "2".Equals(rowKani.ShinkokushoKbn)) Then
            EnableGridData = False
            txtKaniKingaku13.Clear()
            txtKaniKingaku14.Clear()
            txtKaniKingaku24.Clear()
            txtKaniKingaku25.Clear()
        Else
            EnableGridData = True
        End If

        ' Amounts 14 and 25 are set with TextState.Total, and amounts 13 and 24 with
        ' TextState.Normal.
        UIUtil.SetEnable(txtKaniKingaku13, EnableGridData, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku14, EnableGridData, UIUtil.TextState.Total)
        UIUtil.SetEnable(txtKaniKingaku24, EnableGridData, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku25, EnableGridData, UIUtil.TextState.Total)

        ' Return division "2" or "4" clears and disables amounts 10, 12, 19, 21 and 23. For
        ' example, "2" disables both groups, nine boxes in all. "1" disables only the first group,
        ' "4" only the second, and "3" neither.
        Dim EnableGridData2 As Boolean = True
        If ("2".Equals(rowKani.ShinkokushoKbn) OrElse
            "4".Equals(rowKani.ShinkokushoKbn)) Then
            EnableGridData2 = False
        Else
            EnableGridData2 = True
        End If

        If (EnableGridData2 = False) Then
            txtKaniKingaku10.Clear()
            txtKaniKingaku12.Clear()
            txtKaniKingaku19.Clear()
            txtKaniKingaku21.Clear()
            txtKaniKingaku23.Clear()
        End If

        ' The Total or Normal state for each box is passed as a fixed value, whether the box is
        ' enabled or disabled.
        UIUtil.SetEnable(txtKaniKingaku10, EnableGridData2, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku12, EnableGridData2, UIUtil.TextState.Total)
        UIUtil.SetEnable(txtKaniKingaku19, EnableGridData2, UIUtil.TextState.Total)
        UIUtil.SetEnable(txtKaniKingaku21, EnableGridData2, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtKaniKingaku23, EnableGridData2, UIUtil.TextState.Total)

        ' Only for form type "5" with second type "1", exactly one of the two labels is enabled.
        ' The account-consent label is enabled when IsHojinKomonsaki is false, and the linked-code
        ' label when it is true. In every other case, neither label is changed here.
        If Row.ShinkokushoYoshikiKbn = "5" AndAlso
                rowKani.ShinkokushoYoshiki2Kbn = "1" Then
            UIUtil.SetEnable(lblKozaDoiKbn, Not Me.IsHojinKomonsaki(),
                             UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblIchirenCode1, Me.IsHojinKomonsaki(),
                             UIUtil.TextState.Normal)
        End If

    End Sub

#End Region

End Class
