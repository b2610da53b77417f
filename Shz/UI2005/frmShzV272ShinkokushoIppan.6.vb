' SetData copies what the user entered on this form into the first row of the V272 general return
' table and the first row of the base data table held in CommonDS. Most amounts and names are
' stored through each control's DBValue, and many of them also store the control's IsOverWrite
' state in a matching Kbn field. HasKojoCalcError runs ShzUICommon.CheckV272KazeiUriage over four
' data sets from the result data it is given, shows a message for result "1" or "2", and reports
' whether it did. SetFocusZengakuKojo moves focus to the third deduction-calculation option.
Partial Public Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region "インスタンス変数"

#End Region

#Region "セットデータ"

    ''' <summary>
    ''' セットデータ
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        ' Both tables must already hold a row at index 0, because the values are written straight
        ' into those existing rows and no row is added here.
        Dim ds As Jalnorex.Ixvorio.Shz.Data2005.ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
        Dim dsBase As Jalnorex.Ixvorio.Shz.Data2005.ShzBaseData.T_ShzBaseRow

        ds = CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)
        dsBase = CommonDS.ShzBaseData.T_ShzBase(0)

        With ds
            ''法第26条
            .NRangaiUpper1 = Me.txtRangaiUpper1.DBValue
            .NRangaiUpper2 = Me.txtRangaiUpper2.DBValue

            .NZeimuShochoName = Me.txtZeimuShochoName.DBValue
            ' Each Kbn field set from IsOverWrite sits next to the value taken from the same
            ' control, so a value and its flag are always written together.
            .ZeimuShochoNameKbn = Me.txtZeimuShochoName.IsOverWrite

            ''納税地の異動
            .NozeichiAddressInyoMotoKbn = If(Me.optNozeichiAddressInyoMotoKbn1.Checked, "1", "0")
            .NNozeichiAddress1 = Me.txtNozeichiAddress1.DBValue
            .NNozeichiAddress2 = Me.txtNozeichiAddress2.DBValue
            .NozeichiAddressKbn = Me.txtNozeichiAddress1.IsOverWrite

            .NNozeichiTel = Me.txtNozeichiTel.DBValue
            .NozeichiTelKbn = Me.txtNozeichiTel.IsOverWrite

            .NYagoFurigana = Me.txtYagoFurigana.DBValue
            .YagoFuriganaKbn = Me.txtYagoFurigana.IsOverWrite
            .NYago = Me.txtYago.DBValue
            .YagoKbn = Me.txtYago.IsOverWrite
            .NDaihyoshaFurigana = Me.txtDaihyoshaNameFrigana.DBValue
            .DaihyoshaFuriganaKbn = Me.txtDaihyoshaNameFrigana.IsOverWrite
            .NDaihyoshaName = Me.txtDaihyoshaName.DBValue
            .DaihyoshaNameKbn = Me.txtDaihyoshaName.IsOverWrite

            .NShokan = Me.txtShokan.DBValue
            .NYohi = Me.txtYohi.DBValue

            .NFromKazeiKikan = Me.txtFromKazeiKikan.DBValue
            .NToKazeiKikan = Me.txtToKazeiKikan.DBValue
            ' The selected combo value goes through ShzNullReplace.NStr before it is stored.
            ' ShitenKbn and BankKbn below are filled the same way.
            .ShinkokushoKbn = Shz.Data2005.ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShinkokusho), False)
            .NFromChukanShinkokuKikan = Me.txtFromChukanShinkokuKikan.DBValue
            .NToChukanShinkokuKikan = Me.txtToChukanShinkokuKikan.DBValue

            .NIppanKingaku1 = Me.txtIppanKingaku1.DBValue
            ' The overwrite flag for amounts 1, 5 and 6 is written only when the editor is not in
            ' m_shudoResultNumericEditors. For listed editors, the flag already in the row is
            ' kept.
            If Not (Me.m_shudoResultNumericEditors.Contains(Me.txtIppanKingaku1)) Then
                .IppanKingaku1Kbn = Me.txtIppanKingaku1.IsOverWrite
            End If
            ' Amounts 2 to 4 and 15 to 18 always write their flag, unlike amounts 1, 5 and 6
            ' above.
            .NIppanKingaku2 = Me.txtIppanKingaku2.DBValue
            .IppanKingaku2Kbn = Me.txtIppanKingaku2.IsOverWrite
            .NIppanKingaku3 = Me.txtIppanKingaku3.DBValue
            .IppanKingaku3Kbn = Me.txtIppanKingaku3.IsOverWrite
            .NIppanKingaku4 = Me.txtIppanKingaku4.DBValue
            .IppanKingaku4Kbn = Me.txtIppanKingaku4.IsOverWrite
            .NIppanKingaku5 = Me.txtIppanKingaku5.DBValue
            If Not (Me.m_shudoResultNumericEditors.Contains(Me.txtIppanKingaku5)) Then
                .IppanKingaku5Kbn = Me.txtIppanKingaku5.IsOverWrite
            End If
            .NIppanKingaku6 = Me.txtIppanKingaku6.DBValue
            If Not (Me.m_shudoResultNumericEditors.Contains(Me.txtIppanKingaku6)) Then
                .IppanKingaku6Kbn = Me.txtIppanKingaku6.IsOverWrite
            End If
            ' Amounts 7 to 14 and 19 to 26 store only a value, with no overwrite flag.
            .NIppanKingaku7 = Me.txtIppanKingaku7.DBValue
            .NIppanKingaku8 = Me.txtIppanKingaku8.DBValue
            .NIppanKingaku9 = Me.txtIppanKingaku9.DBValue
            .NIppanKingaku10 = Me.txtIppanKingaku10.DBValue
            .NIppanKingaku11 = Me.txtIppanKingaku11.DBValue
            .NIppanKingaku12 = Me.txtIppanKingaku12.DBValue
            .NIppanKingaku13 = Me.txtIppanKingaku13.DBValue
            .NIppanKingaku14 = Me.txtIppanKingaku14.DBValue

            .NIppanKingaku15 = Me.txtIppanKingaku15.DBValue
            .IppanKingaku15Kbn = Me.txtIppanKingaku15.IsOverWrite
            .NIppanKingaku16 = Me.txtIppanKingaku16.DBValue
            .IppanKingaku16Kbn = Me.txtIppanKingaku16.IsOverWrite
            .NIppanKingaku17 = Me.txtIppanKingaku17.DBValue
            .IppanKingaku17Kbn = Me.txtIppanKingaku17.IsOverWrite
            .NIppanKingaku18 = Me.txtIppanKingaku18.DBValue
            .IppanKingaku18Kbn = Me.txtIppanKingaku18.IsOverWrite

            .NIppanKingaku19 = Me.txtIppanKingaku19.DBValue
            .NIppanKingaku20 = Me.txtIppanKingaku20.DBValue
            .NIppanKingaku21 = Me.txtIppanKingaku21.DBValue
            .NIppanKingaku22 = Me.txtIppanKingaku22.DBValue
            .NIppanKingaku23 = Me.txtIppanKingaku23.DBValue
            .NIppanKingaku24 = Me.txtIppanKingaku24.DBValue
            .NIppanKingaku25 = Me.txtIppanKingaku25.DBValue
            .NIppanKingaku26 = Me.txtIppanKingaku26.DBValue

            ' Each valid/invalid pair is stored as two separate booleans. Nothing here stops both
            ' boxes of a pair from being stored as checked.
            .KappuKijunYuko = Me.chkKappuKijunYuko.Checked
            .KappuKijunMuko = Me.chkKappuKijunMuko.Checked

            .NobebaraiKijunYuko = Me.chkNobebaraiKijunYuko.Checked
            .NobebaraiKijunMuko = Me.chkNobebaraiKijunMuko.Checked

            .KojiShinkoKijunYuko = Me.chkKojiShinkoKijunYuko.Checked
            .KojiShinkoKijunMuko = Me.chkKojiShinkoKijunMuko.Checked

            .GenkinShugiYuko = Me.chkGenkinShugiYuko.Checked
            .GenkinShugiMuko = Me.chkGenkinShugiMuko.Checked

            .TokureiYuko = Me.chkTokureiYuko.Checked
            .TokureiMuko = Me.chkTokureiMuko.Checked

            ' The first checked option sets "1", "2" or "3". If no option is checked,
            ' KoujoZeigakuCalc keeps whatever value the row already had.
            If optKoujoZeigakuCalc1.Checked Then
                .KoujoZeigakuCalc = "1"
            ElseIf optKoujoZeigakuCalc2.Checked Then
                .KoujoZeigakuCalc = "2"
            ElseIf optKoujoZeigakuCalc3.Checked Then
                .KoujoZeigakuCalc = "3"
            End If

            .NKijunkikanKazeiuriage = Me.txtKijunkikanKazeiuriage.DBValue

            ''課税標準
            ''3%分
            .NKazeiHyojun3PKingaku = Me.txtKazeiHyojun3PKingaku.DBValue
            .KazeiHyojun3PKingakuKbn = Me.txtKazeiHyojun3PKingaku.IsOverWrite
            ''4%分
            .NKazeiHyojun4PKingaku = Me.txtKazeiHyojun4PKingaku.DBValue
            .KazeiHyojun4PKingakuKbn = Me.txtKazeiHyojun4PKingaku.IsOverWrite
            ''6.3%分
            .NKazeiHyojun6_3PKingaku = Me.txtKazeiHyojun63PKingaku.DBValue
            .KazeiHyojun6_3PKingakuKbn = Me.txtKazeiHyojun63PKingaku.IsOverWrite
            ''空欄
            .NKazeiHyojunBlankKingaku = Me.txtKazeiHyojunBlankKingaku.DBValue

            ''消費税
            ''3%分
            .NShohizei3PKingaku = Me.txtShohizei3PKingaku.DBValue
            .Shohizei3PKingakuKbn = Me.txtShohizei3PKingaku.IsOverWrite
            ''4%分
            .NShohizei4PKingaku = Me.txtShohizei4PKingaku.DBValue
            .Shohizei4PKingakuKbn = Me.txtShohizei4PKingaku.IsOverWrite
            ''6.3%分
            .NShohizei6_3PKingaku = Me.txtShohizei63PKingaku.DBValue
            .Shohizei6_3PKingakuKbn = Me.txtShohizei63PKingaku.IsOverWrite
            .NKazeiHyojunBlankKbn = Me.txtKazeiHyojunBlankKbn.DBValue
            .NShohizeiBlankKingaku = Me.txtShohizeiBlankKingaku.DBValue


            ''地方消費税
            .NChihoShohizeiBlankKbn = Me.txtChihoShohizeiBlankKbn.DBValue
            ''4%分
            .NChihoShohizei4PKingaku = Me.txtChihoShohizei4PKingaku.DBValue
            .ChihoShohizei4PKingakuKbn = Me.txtChihoShohizei4PKingaku.IsOverWrite
            ''6.3%分
            .NChihoShohizei6_3PKingaku = Me.txtChihoShohizei6_3PKingaku.DBValue
            .ChihoShohizei6_3PKingakuKbn = Me.txtChihoShohizei6_3PKingaku.IsOverWrite
            .NChihoShohizeiBlankKingaku = Me.txtChihoShohizeiBlankKingaku.DBValue

            ' BankName and YokinName take the combo's Text, so typed text is saved as it stands.
            ' BankKbn and ShitenKbn take the selected item's value instead.
            .BankName = Me.cboBankName.Text
            .BankKbn = Shz.Data2005.ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboBankKbn), False)
            .NShitenName = Me.txtShitenName.DBValue
            .ShitenKbn = Shz.Data2005.ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShitenKbn), False)
            .YokinName = Me.cboYokinName.Text
            .NKozaBango = Me.txtKozaBango.DBValue

            .NYokinNo1 = Me.txtYokinNo1.DBValue
            .NYokinNo2 = Me.txtYokinNo2.DBValue
            .NYubinkyokuName = Me.txtYubinkyokuName.DBValue

            ' The tax accountant's office, name and telephone go into the base row, not the return
            ' row, even though they are written inside the With block for ds.
            dsBase.NZeirishiJimushoNameKbn = Me.txtJimushoName.IsOverWrite
            dsBase.NZeirishiJimushoName = Me.txtJimushoName.DBValue
            dsBase.NZeirishiNameKbn = Me.txtZeirishiName.IsOverWrite
            dsBase.NZeirishiName = Me.txtZeirishiName.DBValue
            dsBase.NZeirishiTelKbn = Me.txtZeirishiTel.IsOverWrite
            dsBase.NZeirishiTel = Me.txtZeirishiTel.DBValue

            ''法第26条
            .NRangaiLower1 = Me.txtRangaiLower1.DBValue
            .NRangaiLower2 = Me.txtRangaiLower2.DBValue

            ' The row is stamped with the current user's ID each time SetData runs.
            .LastUpdateUserID = UserContext.User.UserID
        End With

        Return

    End Sub


    ''' <summary>
    ''' Moves focus to the third deduction-calculation option, the one that SetData stores as
    ''' KoujoZeigakuCalc "3".
    ''' </summary>
    Friend Sub SetFocusZengakuKojo()
        optKoujoZeigakuCalc3.Focus()
    End Sub

    ''' <summary>
    ''' Returns True only when the check returns "1" or "2" and a message has been shown. It reads
    ''' the data set passed as commonDs, not the form's CommonDS property.
    ''' </summary>
    Protected Function HasKojoCalcError(ByVal commonDs As Shz.Data2005.ShzCommonResultData) As Boolean

        Dim result As Boolean = False

        Dim strCheck As String
        Dim strErr As String

        strErr = String.Empty

        ' The check is given the base data, the general return data and the Fhyo2 and Fhyo22 data
        ' sets together with UserContext.
        strCheck = ShzUICommon.CheckV272KazeiUriage(UserContext, commonDs.ShzBaseData, commonDs.ShzV272ShinkokushoIppan, commonDs.ShzV272Fhyo2Ippan, commonDs.ShzV272Fhyo22Ippan)
        ' Result "1" maps to the message key Shz_Err_5OkuOver and "2" to Shz_Err_95PerUnder. Any
        ' other result, including an empty one, leaves strErr empty, so the function returns
        ' False.
        Select Case strCheck
            Case "1"
                strErr = "Shz_Err_5OkuOver"
            Case "2"
                strErr = "Shz_Err_95PerUnder"
        End Select

        If Not String.IsNullOrEmpty(strErr) Then
            ' The message is looked up by key and shown with six empty arguments. Only after it is
            ' shown is the result set to True.
            Framework.UI.UIUtil.ShowMessage(UserContext, strErr, "", "", "", "", "", "")
            result = True
        End If

        Return result

    End Function
#End Region


End Class
