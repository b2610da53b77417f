' Copies what the user entered on this form into a typed ShzShinkokushoKaniData row so the row can
' be saved. The single function takes a row from the caller, overwrites its fields one control at
' a time inside a With block, and returns that same row. Many values are written together with a
' matching Kbn flag taken from the control's IsOverWrite property. Empty inputs become database
' nulls through the row's Set...Null methods or DBNull, or are converted through ShzNullReplace
' helpers, depending on the field. The form-level HojinKojinKbn value decides how two of the
' amounts are stored, and the current user's ID is stamped on the row last.
Imports System.Data.SqlClient
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzShinkokushoKani : Inherits frmShzTreePageBase
#Region "取得したデータをデータテーブルへセット"
    ''' <summary>
    ''' The row passed in is changed in place and the same instance is returned. Nothing here adds
    ''' it to a table or writes it to the database, so the caller must do that. Any exception raised
    ''' by a control or a row setter is passed on to the caller.
    ''' </summary>
    Private Function SetShinkokushoKaniData(ByVal shzShinkokushoKaniRow As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow) _
                        As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
        Try
            With shzShinkokushoKaniRow
                .ShinkokushoSofuKbn = True
                ' The final send flag is True only when optSofuYo is checked. Any other option
                ' state stores False.
                If optSofuYo.Checked = True Then
                    .ShinkokushoSofuKbn = True
                Else
                    .ShinkokushoSofuKbn = False
                End If
                .ZeimuShochoName = txtZeimusyotyoName.Text
                ' Each Kbn field stores the paired control's IsOverWrite state next to its value,
                ' so the flag and the value are always taken from the same control.
                .ZeimuShochoNameKbn = txtZeimusyotyoName.IsOverWrite

                ' The source code is stored as the string "0" when optNozeiAddress is checked and
                ' "1" in every other case.
                If optNozeiAddress.Checked = True Then
                    .NozeichiAddressInyoMotoKbn = "0"
                Else
                    .NozeichiAddressInyoMotoKbn = "1"
                End If
                .NozeichiAddress1 = txtNozeiti1.Text
                .NozeichiAddressKbn = txtNozeiti1.IsOverWrite
                .NozeichiAddress2 = txtNozeiti2.Text
                ' This assignment replaces the flag set two lines above. The address flag ends up
                ' True when either address line was overwritten, so a change to only the second
                ' line still marks the address.
                .NozeichiAddressKbn = txtNozeiti1.IsOverWrite OrElse txtNozeiti2.IsOverWrite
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

                ' The test uses the control's Value, not its Text. When Value is empty, an empty
                ' string is stored instead of whatever the Text property holds.
                If txtTelNo2.Value.Equals(String.Empty) = True Then
                    .NozeichiTel = String.Empty
                Else
                    .NozeichiTel = txtTelNo2.Text
                End If
                .NozeichiTelKbn = txtTelNo2.IsOverWrite
                ' A date control holding DateTime.MinValue counts as blank. The ! syntax writes
                ' through the row's column indexer, which accepts DBNull.Value. A typed DateTime
                ' property would not accept it.
                If txtJi1.Value = DateTime.MinValue Then
                    !FromKazeiKikan = DBNull.Value
                Else
                    !FromKazeiKikan = txtJi1.Value
                End If
                If txtItaru1.Value = DateTime.MinValue Then
                    !ToKazeiKikan = DBNull.Value
                Else
                    !TokazeiKikan = txtItaru1.Value
                End If
                ' The selected combo value is converted to a string by ShzNullReplace.NStr before
                ' it is stored as the return type code.
                .ShinkokushoKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboSinkoku), False)
                If txtJi2.Value = DateTime.MinValue Then
                    !FromChukanShinkokuKikan = DBNull.Value
                Else
                    !FromChukanshinkokuKikan = txtJi2.Value
                End If
                If txtItaru2.Value = DateTime.MinValue Then
                    !ToChukanShinkokuKikan = DBNull.Value
                Else
                    !ToChukanShinkokuKikan = txtItaru2.Value
                End If
                .Shokan = txtShokan.Text
                .Yohi = txtYohi.Text
                '保存時　法人と個人設定
                If HojinKojinKbn Then
                    ' When HojinKojinKbn is True, the amount goes through NDec and its overwrite
                    ' flag is saved. Otherwise a blank value becomes a null column, and
                    ' KaniKingaku1Kbn is not written at all, so it keeps whatever value the row
                    ' already had.
                    .KaniKingaku1 = ShzNullReplace.NDec(txtKazeihyojungaku.Value, False)
                    .KaniKingaku1Kbn = txtKazeihyojungaku.IsOverWrite
                Else
                    If IsNothing(txtKazeihyojungaku.Value) Then
                        .SetKaniKingaku1Null()
                    Else
                        .KaniKingaku1 = txtKazeihyojungaku.Value
                    End If
                End If
                ' Amounts 2 to 5 always go through NDec with their overwrite flags, so these
                ' columns are never set to null here.
                .KaniKingaku2 = ShzNullReplace.NDec(txtShohizeigaku.Value, False)
                .KaniKingaku2Kbn = txtShohizeigaku.IsOverWrite
                .KaniKingaku3 = ShzNullReplace.NDec(txtKojokadaityoseizeigaku.Value, False)
                .KaniKingaku3Kbn = txtKojokadaityoseizeigaku.IsOverWrite
                .KaniKingaku4 = ShzNullReplace.NDec(txtKojotaishoSirezeigaku.Value, False)
                .KaniKingaku4Kbn = txtKojotaishoSirezeigaku.IsOverWrite
                .KaniKingaku5 = ShzNullReplace.NDec(txtHenkanTaika.Value, False)
                .KaniKingaku5Kbn = txtHenkanTaika.IsOverWrite
                ' From here on, each nullable amount follows the same pattern. If the control's
                ' Value is Nothing, the typed Set...Null method is called, so a blank input stays
                ' separate from a zero in the database.
                If IsNothing(txtKasidaore.Value) Then
                    .SetKaniKingaku6Null()
                Else
                    .KaniKingaku6 = txtKasidaore.Value
                End If
                '7,8,9,11,12,14,17,18,19,20,22,23,25,26はテキストボックスの値が1つになったため入力へ
                If IsNothing(txtTyukannozeigaku.Value) Then
                    .SetKaniKingaku10Null()
                Else
                    .KaniKingaku10 = txtTyukannozeigaku.Value
                End If
                If IsNothing(txtKikakuteizeigaku.Value) Then
                    .SetKaniKingaku13Null()
                Else
                    .KaniKingaku13 = txtKikakuteizeigaku.Value
                End If
                If IsNothing(txtKijunkikanUriagedaka.Value) Then
                    .SetKaniKingaku16Null()
                Else
                    .KaniKingaku16 = txtKijunkikanUriagedaka.Value
                End If
                If IsNothing(txtTyukannofuJotoWarigaku.Value) Then
                    .SetKaniKingaku21Null()
                Else
                    .KaniKingaku21 = txtTyukannofuJotoWarigaku.Value
                End If
                If IsNothing(txtKikakuteiJotoWarigaku.Value) Then
                    .SetKaniKingaku24Null()
                Else
                    .KaniKingaku24 = txtKikakuteiJotoWarigaku.Value
                End If
                ' The five sales-category amounts use the same pattern, one control per category.
                If IsNothing(txt1shuUriage.Value) Then
                    .SetKazeiUriage1KingakuNull()
                Else
                    .KazeiUriage1Kingaku = txt1shuUriage.Value
                End If
                If IsNothing(txt2shuUriage.Value) Then
                    .SetKazeiUriage2KingakuNull()
                Else
                    .KazeiUriage2Kingaku = txt2shuUriage.Value
                End If
                If IsNothing(txt3shuUriage.Value) Then
                    .SetKazeiUriage3KingakuNull()
                Else
                    .KazeiUriage3Kingaku = txt3shuUriage.Value
                End If
                If IsNothing(txt4shuUriage.Value) Then
                    .SetKazeiUriage4KingakuNull()
                Else
                    .KazeiUriage4Kingaku = txt4shuUriage.Value
                End If
                If IsNothing(txt5shuUriage.Value) Then
                    .SetKazeiUriage5KingakuNull()
                Else
                    .KazeiUriage5Kingaku = txt5shuUriage.Value
                End If
                ' The taxable base and the tax amount are each split into a 4 percent column, a 3
                ' percent column and a column with a user-named rate. Blanks stay null.
                If IsNothing(txt4Persent1.Value) Then
                    .SetKazeiHyojun4PKingakuNull()
                Else
                    .KazeiHyojun4PKingaku = txt4Persent1.Value
                End If
                If IsNothing(txt3Persent1.Value) Then
                    .SetKazeiHyojun3PKingakuNull()
                Else
                    .KazeiHyojun3PKingaku = txt3Persent1.Value
                End If
                If IsNothing(txtPersentFreeKingaku1.Value) Then
                    .SetKazeiHyojunBlankKingakuNull()
                Else
                    .KazeiHyojunBlankKingaku = txtPersentFreeKingaku1.Value
                End If
                If IsNothing(txt4Persent2.Value) Then
                    .SetShohizei4PKingakuNull()
                Else
                    .Shohizei4PKingaku = txt4Persent2.Value
                End If
                If IsNothing(txt3Persent2.Value) Then
                    .SetShohizei3PKingakuNull()
                Else
                    .Shohizei3PKingaku = txt3Persent2.Value
                End If
                If IsNothing(txtPersentFreeKingaku2.Value) Then
                    .SetShohizeiBlankKingakuNull()
                Else
                    .ShohizeiBlankKingaku = txtPersentFreeKingaku2.Value
                End If
                ' The account number is checked by TextLength, not Value. Zero characters stores
                ' null, and any other text is stored as typed.
                If txtKozaNo.TextLength = 0 Then
                    .SetKozaBangoNull()
                Else
                    .KozaBango = txtKozaNo.Text
                End If
                ' These amounts are stored through NDec without overwrite flags, unlike the
                ' editable amounts above, which matches the numbered list in the preceding
                ' comment.
                .KaniKingaku7 = ShzNullReplace.NDec(txtKojozeigakuShokei.Value, False)
                .KaniKingaku8 = ShzNullReplace.NDec(txtKojofusokukanpuzeigaku1.Value, False)
                .KaniKingaku9 = ShzNullReplace.NDec(txtSasihikizeigaku1.Value, False)
                .KaniKingaku11 = ShzNullReplace.NDec(txtNofuzeigaku.Value, False)
                .KaniKingaku12 = ShzNullReplace.NDec(txtTyukannofukanpuzeigaku.Value, False)
                .KaniKingaku14 = ShzNullReplace.NDec(txtSasihikinofuzeigaku.Value, False)

                ' This uses the same HojinKojinKbn split as KaniKingaku1. If the flag is False and
                ' the value is blank, the column becomes null and KaniKingaku15Kbn is left
                ' untouched.
                If HojinKojinKbn Then
                    .KaniKingaku15 = ShzNullReplace.NDec(txtKazeikikanUriagedaka.Value, False)
                    .KaniKingaku15Kbn = txtKazeikikanUriagedaka.IsOverWrite
                Else
                    If IsNothing(txtKazeikikanUriagedaka.Value) Then
                        .SetKaniKingaku15Null()
                    Else
                        .KaniKingaku15 = txtKazeikikanUriagedaka.Value
                    End If
                End If

                ' The remaining listed amounts, 17 to 26, are stored through NDec with no Kbn
                ' flags.
                .KaniKingaku17 = ShzNullReplace.NDec(txtKojofusokukanpuzeigaku2.Value, False)
                .KaniKingaku18 = ShzNullReplace.NDec(txtSasihikizeigaku2.Value, False)
                .KaniKingaku19 = ShzNullReplace.NDec(txtKanpugaku.Value, False)
                .KaniKingaku20 = ShzNullReplace.NDec(txtNozeigaku.Value, False)
                .KaniKingaku22 = ShzNullReplace.NDec(txtNofuJotoWarigaku.Value, False)
                .KaniKingaku23 = ShzNullReplace.NDec(txtTyukannofuKanpuJotoWarigaku.Value, False)
                .KaniKingaku25 = ShzNullReplace.NDec(txtSasihikinofuJotoWarigaku.Value, False)
                .KaniKingaku26 = ShzNullReplace.NDec(txtShohizeiGokei.Value, False)
                ' Each Yuko/Muko pair comes from two separate checkboxes. Nothing here keeps them
                ' exclusive, so the row can receive both True or both False.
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

                ' Each category rate and the sales total are stored through NDec together with
                ' their overwrite flags.
                .KazeiUriage1Rate = ShzNullReplace.NDec(txt1shuWariai.Value, False)
                .KazeiUriage1RateKbn = txt1shuWariai.IsOverWrite
                .KazeiUriage2Rate = ShzNullReplace.NDec(txt2shuWariai.Value, False)
                .KazeiUriage2RateKbn = txt2shuWariai.IsOverWrite
                .KazeiUriage3Rate = ShzNullReplace.NDec(txt3shuWariai.Value, False)
                .KazeiUriage3RateKbn = txt3shuWariai.IsOverWrite
                .KazeiUriage4Rate = ShzNullReplace.NDec(txt4shuWariai.Value, False)
                .KazeiUriage4RateKbn = txt4shuWariai.IsOverWrite
                .KazeiUriage5Rate = ShzNullReplace.NDec(txt5shuWariai.Value, False)
                .KazeiUriage5RateKbn = txt5shuWariai.IsOverWrite
                .KazeiUriagekei = ShzNullReplace.NDec(txtKazeiUriageTotal.Value, False)
                .KazeiUriagekeiKbn = txtKazeiUriageTotal.IsOverWrite

                .TokureitekiyoYuko = chkTokureikeisanYuko.Checked
                .TokureitekiyoMuko = chkTokureikeisanMuko.Checked
                ' These are the user-entered labels for the blank-rate columns filled in above.
                .KazeiHyojunBlankName = txtPersentFree1.Text
                .ShohizeiBlankName = txtPersentFree2.Text
                .BankName = txtKinyu1.Text
                ' Bank and branch each store the typed name text and, separately, the code of the
                ' selected combo item. The two are not checked against each other.
                .BankKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboKinyu1), False)
                .ShitenName = txtKinyu2.Text
                .ShitenKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboKinyu2), False)

                '曖昧検索で使うテーブルへの登録
                .YokinName = cboYokin.Text
                ' The postal and savings fields are copied as raw text with no blank-to-null
                ' handling, so an empty box stores an empty string.
                .YubinkyokuName = txtYubinkyoku.Text
                .YokinNo1 = txtTyokinKigoNo1.Text
                .YokinNo2 = txtTyokinKigoNo2.Text
                .RangaiUpper1 = txtRangaiUpper1.Text
                .RangaiUpper2 = txtRangaiUpper2.Text
                .RangaiLower1 = txtRangaiLower1.Text
                .RangaiLower2 = txtRangaiLower2.Text
                ' The user ID comes from m_UserContext, so the form's user context must be set
                ' before this function runs.
                .LastUpdateUserID = m_UserContext.User.UserID
            End With
            ' The caller gets back the same object it passed in, now filled from the form.
            Return shzShinkokushoKaniRow
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

End Class
