' Moves the form's entries into a T_Shz8perShinkokushoIppanRow and validates the page before it is
' accepted. Set8PerShinkokushoIppanData copies each control into the row it is given, pairing most
' values with a Kbn flag taken from the control's IsOverWrite. PageCheck validates the taxable and
' interim periods and delegates the deduction-method check to Is8PerKojoCalcError. It then trims
' the bank name and writes it straight into the first row of CommonDS, so that row must already
' exist when PageCheck runs.
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.GcConverter
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.Input

Partial Public Class frmShz8PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'PCOC上書きON/OFF

    Private Sub Set8PerShinkokushoIppanData(ByVal shz8PerShinkokushoIppanRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow)

        ' N-prefixed columns take DBValue, which can be DBNull (PageCheck tests for it), so a
        ' cleared control clears the column rather than storing a zero or empty value.
        With shz8PerShinkokushoIppanRow
            .NRangaiUpper1 = txtRangaiUpper1.DBValue
            .NRangaiUpper2 = txtRangaiUpper2.DBValue

            .NZeimuShochoName = txtZeimuShochoName.DBValue
            ' Each Kbn column records whether the user overwrote that control's value, taken from
            ' IsOverWrite. It is saved beside the value so the override state is kept with the
            ' row.
            .ZeimuShochoNameKbn = txtZeimuShochoName.IsOverWrite

            ' Only option 1 gives "1"; any other state, including no option checked, is stored as
            ' "0".
            If optNozeichiAddressInyoMotoKbn1.Checked Then
                .NozeichiAddressInyoMotoKbn = "1"
            Else
                .NozeichiAddressInyoMotoKbn = "0"
            End If

            .NNozeichiAddress1 = txtNozeichiAddress1.DBValue
            .NNozeichiAddress2 = txtNozeichiAddress2.DBValue
            ' Both address lines share one flag, read from the first line's control only.
            .NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite

            ' An empty Value always stores an empty string, whatever Text shows. Otherwise the
            ' control's Text is stored, not its DBValue.
            If txtNozeichiTel.Value.Equals(String.Empty) Then
                .NozeichiTel = String.Empty
            Else
                .NozeichiTel = txtNozeichiTel.Text
            End If

            .NozeichiTelKbn = txtNozeichiTel.IsOverWrite

            .NYagoFurigana = txtYagoFurigana.DBValue
            .YagoFuriganaKbn = txtYagoFurigana.IsOverWrite
            .NYago = txtYago.DBValue
            .YagoKbn = txtYago.IsOverWrite
            .NDaihyoshaFurigana = txtDaihyoshaNameFrigana.DBValue
            .DaihyoshaFuriganaKbn = txtDaihyoshaNameFrigana.IsOverWrite
            .NDaihyoshaName = txtDaihyoshaName.DBValue
            .DaihyoshaNameKbn = txtDaihyoshaName.IsOverWrite
            .NKeiriTantoshaName = txtKeiriTantoshaName.DBValue
            .KeiriTantoshaNameKbn = txtKeiriTantoshaName.IsOverWrite

            ' The send kind is stored as a Boolean: True only when option 1 is checked.
            .ShinkokushoSofuKbn = optShinkokushoSofuKbn1.Checked

            .NShokan = txtShokan.DBValue
            .NYohi = txtYohi.DBValue

            .NFromKazeiKikan = txtFromKazeiKikan.DBValue
            .NToKazeiKikan = txtToKazeiKikan.DBValue

            ' The combo's selected value goes through NStr with False before being stored as the
            ' declaration kind code.
            .ShinkokushoKbn = NStr(ShzUICommon.GetSelectedComboValue(cboShinkokusho), False)

            .NFromChukanShinkokuKikan = txtFromChukanShinkokuKikan.DBValue
            .NToChukanShinkokuKikan = txtToChukanShinkokuKikan.DBValue

            .NIppanKingaku1 = txtIppanKingaku1.DBValue
            ' When UseOverWrite is False the amount-1 flag is not assigned, so the row keeps
            ' whatever flag it already had.
            If UseOverWrite Then
                .IppanKingaku1Kbn = txtIppanKingaku1.IsOverWrite
            End If

            .NIppanKingaku5 = txtIppanKingaku5.DBValue
            .NIppanKingaku6 = txtIppanKingaku6.DBValue
            ' Overwrite flags for amounts 5 and 6 are written only when the format kind is "1".
            ' For other kinds the row keeps its earlier flags.
            If _formatKindCode.Equals("1") Then
                .IppanKingaku5Kbn = txtIppanKingaku5.IsOverWrite
                .IppanKingaku6Kbn = txtIppanKingaku6.IsOverWrite
            End If
            .NIppanKingaku2 = txtIppanKingaku2.DBValue
            .IppanKingaku2Kbn = txtIppanKingaku2.IsOverWrite
            .NIppanKingaku3 = txtIppanKingaku3.DBValue
            .IppanKingaku3Kbn = txtIppanKingaku3.IsOverWrite
            .NIppanKingaku4 = txtIppanKingaku4.DBValue
            .IppanKingaku4Kbn = txtIppanKingaku4.IsOverWrite
            .NIppanKingaku7 = txtIppanKingaku7.DBValue
            .NIppanKingaku8 = txtIppanKingaku8.DBValue
            .NIppanKingaku9 = txtIppanKingaku9.DBValue
            .NIppanKingaku10 = txtIppanKingaku10.DBValue
            .NIppanKingaku11 = txtIppanKingaku11.DBValue
            .NIppanKingaku12 = txtIppanKingaku12.DBValue
            .NIppanKingaku13 = txtIppanKingaku13.DBValue
            .NIppanKingaku14 = txtIppanKingaku14.DBValue

            .NIppanKingaku15 = txtIppanKingaku15.DBValue
            .IppanKingaku15Kbn = txtIppanKingaku15.IsOverWrite
            .NIppanKingaku16 = txtIppanKingaku16.DBValue
            .IppanKingaku16Kbn = txtIppanKingaku16.IsOverWrite
            .NIppanKingaku17 = txtIppanKingaku17.DBValue
            .IppanKingaku17Kbn = txtIppanKingaku17.IsOverWrite
            .NIppanKingaku18 = txtIppanKingaku18.DBValue
            .IppanKingaku18Kbn = txtIppanKingaku18.IsOverWrite

            .NIppanKingaku19 = txtIppanKingaku19.DBValue
            .NIppanKingaku20 = txtIppanKingaku20.DBValue
            .NIppanKingaku21 = txtIppanKingaku21.DBValue
            .NIppanKingaku22 = txtIppanKingaku22.DBValue
            .NIppanKingaku23 = txtIppanKingaku23.DBValue
            .NIppanKingaku24 = txtIppanKingaku24.DBValue
            .NIppanKingaku25 = txtIppanKingaku25.DBValue
            .NIppanKingaku26 = txtIppanKingaku26.DBValue

            ' Each valid/invalid pair is copied as two independent check states. Nothing here
            ' stops both boxes of a pair being checked or both unchecked.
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

            ' If none of the three options is checked, KoujoZeigakuCalc is left unchanged rather
            ' than cleared.
            If optKoujoZeigakuCalc1.Checked Then
                .KoujoZeigakuCalc = "1"
            ElseIf optKoujoZeigakuCalc2.Checked Then
                .KoujoZeigakuCalc = "2"
            ElseIf optKoujoZeigakuCalc3.Checked Then
                .KoujoZeigakuCalc = "3"
            End If

            .NKazeiHyojunBlankKbn = txtKazeiHyojunBlankKbn.DBValue

            .NKazeiHyojun3PKingaku = txtKazeiHyojun3PKingaku.DBValue
            .KazeiHyojun3PKingakuKbn = txtKazeiHyojun3PKingaku.IsOverWrite

            .NKazeiHyojun4PKingaku = txtKazeiHyojun4PKingaku.DBValue
            .KazeiHyojun4PKingakuKbn = txtKazeiHyojun4PKingaku.IsOverWrite

            .NKazeiHyojun6_3PKingaku = txtKazeiHyojun63PKingaku.DBValue
            .KazeiHyojun6_3PKingakuKbn = txtKazeiHyojun63PKingaku.IsOverWrite

            .NKazeiHyojunBlankKingaku = txtKazeiHyojunBlankKingaku.DBValue

            .NShohizei3PKingaku = txtShohizei3PKingaku.DBValue
            .Shohizei3PKingakuKbn = txtShohizei3PKingaku.IsOverWrite
            .NShohizei4PKingaku = txtShohizei4PKingaku.DBValue
            .Shohizei4PKingakuKbn = txtShohizei4PKingaku.IsOverWrite
            .NShohizei6_3PKingaku = txtShohizei63PKingaku.DBValue
            .Shohizei6_3PKingakuKbn = txtShohizei63PKingaku.IsOverWrite
            .NShohizeiBlankKingaku = txtShohizeiBlankKingaku.DBValue

            .NChihoShohizeiBlankKbn = txtChihoShohizeiBlankKbn.DBValue
            .NChihoShohizei4PKingaku = txtChihoShohizei4PKingaku.DBValue
            .ChihoShohizei4PKingakuKbn = txtChihoShohizei4PKingaku.IsOverWrite
            .NChihoShohizei6_3PKingaku = txtChihoShohizei6_3PKingaku.DBValue
            .ChihoShohizei6_3PKingakuKbn = txtChihoShohizei6_3PKingaku.IsOverWrite
            .NChihoShohizeiBlankKingaku = txtChihoShohizeiBlankKingaku.DBValue

            .NKijunkikanKazeiuriage = txtKijunkikanKazeiuriage.DBValue

            ' The bank and deposit names come from the combo's Text, so typed text is kept. The
            ' matching Kbn columns take the selected item's value instead.
            .BankName = cboBankName.Text
            .BankKbn = NStr(ShzUICommon.GetSelectedComboValue(cboBankKbn), False)
            .NShitenName = txtShitenName.DBValue
            .ShitenKbn = NStr(ShzUICommon.GetSelectedComboValue(cboShitenKbn), False)
            .YokinName = cboYokinName.Text
            .NKozaBango = txtKozaBango.DBValue
            .NYokinNo1 = txtYokinNo1.DBValue
            .NYokinNo2 = txtYokinNo2.DBValue
            .NYubinkyokuName = txtYubinkyokuName.DBValue

            .NRangaiLower1 = txtRangaiLower1.DBValue
            .NRangaiLower2 = txtRangaiLower2.DBValue

            ' Every save stamps the current user as the last updater.
            .LastUpdateUserID = UserContext.User.UserID

        End With
    End Sub

    ''' <summary>
    ''' Returns True when the page has an error and False when it passes. Checks run in order and
    ''' stop at the first failure, which shows a message, marks the control with SetError and moves
    ''' focus to it.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        '開始課税期間 
        If txtFromKazeiKikan.DBValue Is DBNull.Value Then
            ' A missing start date shows the same message key used for a bad end date.
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        End If

        '終了課税期間 
        If txtToKazeiKikan.DBValue Is DBNull.Value OrElse txtToKazeiKikan.Value <= txtFromKazeiKikan.Value OrElse txtFromKazeiKikan.Value.AddYears(1) <= txtToKazeiKikan.Value Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtToKazeiKikan.SetError()
            txtToKazeiKikan.Focus()
            Return True
        End If

        '開始中間申告期間
        If Not txtFromChukanShinkokuKikan.DBValue Is DBNull.Value AndAlso Not txtToChukanShinkokuKikan.DBValue Is DBNull.Value Then

            ' This uses the same rule as the taxable period: the end must be after the start and
            ' under one year later.
            If txtToChukanShinkokuKikan.Value <= txtFromChukanShinkokuKikan.Value OrElse txtFromChukanShinkokuKikan.Value.AddYears(1) <= txtToChukanShinkokuKikan.Value Then
                UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtToChukanShinkokuKikan.SetError()
                txtToChukanShinkokuKikan.Focus()
                Return True
            End If

        End If

        ' A deduction-calculation error found in CommonDS moves focus to the third calculation
        ' option and blocks the page.
        If Is8PerKojoCalcError(CommonDS) Then
            optKoujoZeigakuCalc3.Focus()
            Return True
        End If

        '金融機関名20バイトに制限や金融機関から抜いたものを表示と違うため
        cboBankName.Text = Framework.Library.Strings.MidB(cboBankName.Text, 1, 20)
        ' This writes into row 0 directly, so the table must hold at least one row or the index
        ' fails.
        CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).BankName = cboBankName.Text

        ' Reaching here means every check passed and the bank name has been trimmed.
        Return False
    End Function
End Class
