' Copies everything entered on this return page into a typed data row so the caller can save it,
' and adds a check for the page to pass before it is accepted. The copy method fills the row in
' place and returns the same row. Most values pass straight from one control to one column. Each
' overwritable field also stores its control's IsOverWrite flag in a matching Kbn column, and
' empty inputs become nulls where the code sets them so. The page check depends on the shared
' m_CommonDS and user context rather than on this row.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    ''' <summary>
    ''' Fills the given row from the page's controls and returns that same row object, so the caller
    ''' can pass in a new or existing row and use the result directly. Columns the page does not
    ''' touch keep their previous values.
    ''' </summary>
    Private Function SetshinkokushoIppanData(ByVal shzShinkokushoIppanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow) As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow

        Try
            With shzShinkokushoIppanRow
                ' Whichever option is selected, the If below sets the final value of the send
                ' flag.
                .ShinkokushoSofuKbn = True
                If optSofuYo.Checked = True Then
                    .ShinkokushoSofuKbn = True
                Else
                    .ShinkokushoSofuKbn = False
                End If

                .ZeimuShochoName = txtZeimusyotyoName.Text
                ' Each Kbn column paired with a text field records whether the user overwrote the
                ' value in that control, so the entered text and its overwrite state are saved
                ' together.
                .ZeimuShochoNameKbn = txtZeimusyotyoName.IsOverWrite

                '納税地の記載は「住民票に記載されている所を記載」を選択していた場合
                If optNozeiAddress.Checked Then
                    .NozeichiAddressInyoMotoKbn = "0"
                Else
                    .NozeichiAddressInyoMotoKbn = "1"
                End If

                .NozeichiAddress1 = CType(txtNozeiti1.Text, String)
                .NozeichiAddressKbn = txtNozeiti1.IsOverWrite

                .NozeichiAddress2 = CType(txtNozeiti2.Text, String)

                .YagoFurigana = txtMeishoFrigana.Text
                .YagoFuriganaKbn = txtMeishoFrigana.IsOverWrite

                .Yago = txtMeisho.Text
                .YagoKbn = txtMeisho.IsOverWrite

                .DaihyoshaFurigana = txtDaihyoSimeiFrigana.Text
                .DaihyoshaFuriganaKbn = txtDaihyoSimeiFrigana.IsOverWrite

                .DaihyoshaName = txtDaihyoSimei.Text
                .DaihyoshaNameKbn = txtDaihyoSimei.IsOverWrite

                .KeiriTantoshaName = txtKeiriTantoSimei.Text
                .KeiriTantoshaNameKbn = txtKeiriTantoSimei.IsOverWrite

                ' An empty Value gives an empty string. Otherwise the control's Text, not its
                ' Value, is stored.
                If txtTelNo2.Value.Equals(String.Empty) Then
                    .NozeichiTel = String.Empty
                Else
                    .NozeichiTel = txtTelNo2.Text

                End If
                .NozeichiTelKbn = txtTelNo2.IsOverWrite

                ' The period dates are set through Item by column name so that an empty date
                ' control can store DBNull instead of a typed value.
                If txtJi1.Value = Nothing Then
                    .Item("FromKazeiKikan") = DBNull.Value
                Else
                    .Item("FromKazeiKikan") = txtJi1.Value
                End If


                If txtItaru1.Value = Nothing Then
                    .Item("ToKazeiKikan") = DBNull.Value
                Else
                    .Item("TokazeiKikan") = txtItaru1.Value
                End If

                ' The return type is taken from the combo's selected value through NStr, not from
                ' the displayed text.
                .ShinkokushoKbn = NStr(ShzUICommon.GetSelectedComboValue(cboSinkoku), False)

                If txtJi2.Value = Nothing Then
                    .Item("FromChukanShinkokuKikan") = DBNull.Value
                Else
                    .Item("FromChukanshinkokuKikan") = txtJi2.Value
                End If

                If txtItaru2.Value = Nothing Then
                    .Item("ToChukanShinkokuKikan") = DBNull.Value
                Else
                    .Item("ToChukanShinkokuKikan") = txtItaru2.Value
                End If

                .Shokan = txtShokan.Text

                .Yohi = txtYohi.Text

                '課税標準額
                If HojinKojinKbn = True Then
                    .IppanKingaku1 = NDec(txtKazeihyojungaku.Value, False)
                    .IppanKingaku1Kbn = txtKazeihyojungaku.IsOverWrite
                Else
                    If IsNothing(txtKazeihyojungaku.Value) Then
                        .SetIppanKingaku1Null()
                    Else
                        .IppanKingaku1 = CDec(txtKazeihyojungaku.Value)
                    End If
                    .IppanKingaku1Kbn = txtKazeihyojungaku.IsOverWrite

                End If

                ' These amounts go through NDec even when their control is empty, while the
                ' amounts from the returned-consideration field onward are set null when empty.
                .IppanKingaku2 = NDec(txtSyohizeigaku.Value, False)
                .IppanKingaku2Kbn = txtSyohizeigaku.IsOverWrite

                .IppanKingaku3 = NDec(txtKojokadaityoseizeigaku.Value, False)
                .IppanKingaku3Kbn = txtKojokadaityoseizeigaku.IsOverWrite

                .IppanKingaku4 = NDec(txtKojotaishoSirezeigaku.Value, False)
                .IppanKingaku4Kbn = txtKojotaishoSirezeigaku.IsOverWrite

                '返還対価
                If IsNothing(txtHenkanTaika.Value) Then
                    .SetIppanKingaku5Null()
                Else
                    .IppanKingaku5 = CDec(txtHenkanTaika.Value)
                End If

                '貸倒額
                If IsNothing(txtKasidaore.Value) Then
                    .SetIppanKingaku6Null()
                Else
                    .IppanKingaku6 = CDec(txtKasidaore.Value)
                End If

                If IsNothing(txtTyukannofuzeigaku.Value) Then
                    .SetIppanKingaku10Null()
                Else
                    .IppanKingaku10 = CDec(txtTyukannofuzeigaku.Value)
                End If

                If IsNothing(txtKikakuteizeigaku.Value) Then
                    .SetIppanKingaku13Null()
                Else
                    .IppanKingaku13 = CDec(txtKikakuteizeigaku.Value)
                End If

                If IsNothing(txtTyukannofuJotoWarigaku.Value) Then
                    .SetIppanKingaku21Null()
                Else
                    .IppanKingaku21 = CDec(txtTyukannofuJotoWarigaku.Value)
                End If

                If IsNothing(txtKikakuteiJotoWarigaku.Value) Then
                    .SetIppanKingaku24Null()
                Else
                    .IppanKingaku24 = CDec(txtKikakuteiJotoWarigaku.Value)
                End If

                ' The 4%, 3% and free-rate breakdowns of the taxable base and of the tax are
                ' stored separately. Each one is nullable in the same way as the amounts above.
                If IsNothing(txt4Persent1.Value) Then
                    .SetKazeiHyojun4PKingakuNull()
                Else
                    .KazeiHyojun4PKingaku = CDec(txt4Persent1.Value)
                End If

                If IsNothing(txt3Persent1.Value) Then
                    .SetKazeiHyojun3PKingakuNull()
                Else
                    .KazeiHyojun3PKingaku = CDec(txt3Persent1.Value)
                End If

                If IsNothing(txtPersentFreeKingaku1.Value) Then
                    .SetKazeiHyojunBlankKingakuNull()
                Else
                    .KazeiHyojunBlankKingaku = CDec(txtPersentFreeKingaku1.Value)
                End If

                If IsNothing(txt4Persent2.Value) Then
                    .SetShohizei4PKingakuNull()
                Else
                    .Shohizei4PKingaku = CDec(txt4Persent2.Value)
                End If

                If IsNothing(txt3Persent2.Value) Then
                    .SetShohizei3PKingakuNull()
                Else
                    .Shohizei3PKingaku = CDec(txt3Persent2.Value)
                End If


                If IsNothing(txtPersentFreeKingaku2.Value) Then
                    .SetShohizeiBlankKingakuNull()
                Else
                    .ShohizeiBlankKingaku = CDec(txtPersentFreeKingaku2.Value)
                End If

                If IsNothing(txtKijunKikanKaeiUriagedaka.Value) Then
                    .SetKijunkikanKazeiuriageNull()
                Else
                    .KijunkikanKazeiuriage = CDec(txtKijunKikanKaeiUriagedaka.Value)
                End If

                '未入力の場合はクリア
                If txtKozaNo.TextLength = 0 Then
                    .SetKozaBangoNull()
                Else
                    .KozaBango = txtKozaNo.Text
                End If

                ' These totals and differences are always written, through NDec, without a null
                ' check. Only 15 and 16 also record an overwrite flag.
                .IppanKingaku7 = NDec(txtKojozeigakuShokei.Value, False)
                .IppanKingaku8 = NDec(txtKojofusokukanpuzeigaku1.Value, False)
                .IppanKingaku9 = NDec(txtSasihikizeigaku1.Value, False)
                .IppanKingaku11 = NDec(txtNofuzeigaku.Value, False)
                .IppanKingaku12 = NDec(txtTyukannofukanpuzeigaku.Value, False)
                .IppanKingaku14 = NDec(txtSasihikinofuzeigaku.Value, False)
                .IppanKingaku15 = NDec(txtKazeiSisanJoto.Value, False)
                .IppanKingaku15Kbn = txtKazeiSisanJoto.IsOverWrite
                .IppanKingaku16 = NDec(txtSisanJoto.Value, False)
                .IppanKingaku16Kbn = txtSisanJoto.IsOverWrite
                .IppanKingaku17 = NDec(txtKojofusokukanpuzeigaku2.Value, False)
                .IppanKingaku18 = NDec(txtSasihikizeigaku2.Value, False)
                .IppanKingaku19 = NDec(txtKanpugaku.Value, False)
                .IppanKingaku20 = NDec(txtNozeigaku.Value, False)
                .IppanKingaku22 = NDec(txtNofuJotoWarigaku.Value, False)
                .IppanKingaku23 = NDec(txtTyukannofuKanpuJotoWarigaku.Value, False)
                .IppanKingaku25 = NDec(txtSasihikinofuJotoWarigaku.Value, False)
                .IppanKingaku26 = NDec(txtSyohizeiGokei.Value, False)

                ' Each method has separate valid and invalid check boxes, and both states are
                ' stored as they are, so both or neither can be saved as True.
                .KappuKijunYuko = chkKappuKijunYuko.Checked
                .KappuKijunMuko = chkKappuKijunMuko.Checked

                .NobebaraiKijunYuko = chkNobebaraiKijunYuko.Checked
                .NobebaraiKijunMuko = chkNobebaraiKijunMuko.Checked

                .KojiShinkoKijunYuko = chkKojisinkoKijunYuko.Checked
                .KojiShinkoKijunMuko = chkKojisinkoKijunMuko.Checked

                .GenkinShugiYuko = chkGenkinshugiKaikeiYuko.Checked
                .GenkinShugiMuko = chkGenkinshugiKaikeiMuko.Checked

                .TokureiYuko = chkShohizeigakukeisanTokureiYuko.Checked
                .TokureiMuko = chkShohizeigakukeisanTokureiMuko.Checked
                '経過措置の控除税額の計算
                If optKobetsuTaio.Checked Then
                    .KoujoZeigakuCalc = "1"
                ElseIf optIkkatsuHirei.Checked Then
                    .KoujoZeigakuCalc = "2"
                ElseIf optZengakuKojo.Checked Then
                    .KoujoZeigakuCalc = "3"
                End If

                ' The free-rate labels are stored beside the amounts that were saved above under
                ' KazeiHyojunBlankKingaku and ShohizeiBlankKingaku.
                .KazeiHyojunBlankName = txtPersentFree1.Text
                .ShohizeiBlankName = txtPersentFree2.Text

                .BankName = txtKinyu1.Text
                ' Bank and branch each save both the typed name and the selected combo value as
                ' separate columns.
                .BankKbn = NStr(ShzUICommon.GetSelectedComboValue(cboKinyu1), False)

                .ShitenName = txtKinyu2.Text
                .ShitenKbn = NStr(ShzUICommon.GetSelectedComboValue(cboKinyu2), False)

                ' The deposit type is stored from the combo's visible text, unlike the bank and
                ' branch combos, which store their selected value.
                .YokinName = cboYokin.Text
                .YubinkyokuName = txtYubinkyoku.Text
                .YokinNo1 = txtTyokinKigoNo1.Text
                .YokinNo2 = txtTyokinKigoNo2.Text

                .RangaiUpper1 = txtRangaiUpper1.Text
                .RangaiUpper2 = txtRangaiUpper2.Text
                .RangaiLower1 = txtRangaiLower1.Text
                .RangaiLower2 = txtRangaiLower2.Text

                ' Marks the row with the user who is signed in for this page, taken from
                ' m_UserContext.
                .LastUpdateUserID = m_UserContext.User.UserID

            End With

            Return shzShinkokushoIppanRow

        Catch ex As Exception

            ' Any failure while filling the row is passed on to the caller. The row may then be
            ' only partly filled.
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Runs the shared deduction-calculation check against the common data set and returns True
    ''' when it reports an error, so the caller can keep the user on this page.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        If ShzUICommon.IsKojoCalcError(UserContext, m_CommonDS, Me.ParentForm) Then

            ' Moves focus to the full-deduction option, the one that sets KoujoZeigakuCalc to "3",
            ' so the user lands on the deduction-method choice.
            optZengakuKojo.Focus()

            Return True

        End If

        ' No deduction-calculation error was found, so False lets the page pass this check.
        Return False

    End Function

End Class
