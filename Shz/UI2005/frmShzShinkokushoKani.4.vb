' Fills the form's controls from the first row of three tables in m_CommonDS: the form's own
' table, the client info table and the accounting contact table. When a table is empty, a blank
' new row is used instead. Text and amount fields that can take a fallback value are handed to
' shzOverWriteControler together with that fallback and a Kbn column, while other amounts are set
' directly or cleared when null. The class-level HojinKojinKbn flag, read from client info, picks
' which master columns feed the name, address and phone fields, and whether two amount fields
' become read-only. After loading, ShinkokushoKbn from the form row decides which of eleven amount
' fields are cleared and disabled.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

#Region "データ表示"

    ''' <summary>
    ''' ヘッダ項目の表示を行う
    ''' </summary>
    Friend Overrides Sub ShowData()
        ' Exceptions are caught only to be thrown again from the Catch block, so callers of
        ' ShowData still receive them.
        Try

            '帳票、又は単票のデータを表示する

            '単票用データ
            Dim row As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow

            ' With no saved form row, a row from NewT_ShzShinkokushoKaniRow supplies the schema so
            ' every read below still has a row to work on; that row is not added to the table
            ' here.
            If m_CommonDS.ShzShinkokushoKaniData.T_ShzShinkokushoKani.Count = 0 Then

                row = m_CommonDS.ShzShinkokushoKaniData.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
            Else
                '単票データを取得
                row = m_CommonDS.ShzShinkokushoKaniData.T_ShzShinkokushoKani(0)
            End If

            ' Client info follows the same pattern, taking the first row if there is one and
            ' otherwise a new row; its columns supply fallback names, addresses, phone numbers and
            ' SeiriCode.
            Dim rowKomonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
            If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count = 0 Then
                rowKomonsakiInfo = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
            Else
                rowKomonsakiInfo = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            End If

            ' HojinKojinKbn is stored at class level and tested twice below. When it is true, the
            ' address, trade name and phone fallbacks follow NozeichiAddressInyoMotoKbn, and
            ' KaniKingaku1 and KaniKingaku15 go through shzOverWriteControler; when it is false,
            ' those two amounts are shown read-only.
            HojinKojinKbn = rowKomonsakiInfo.HojinKojinKbn

            ' The accounting contact row is taken the same way and is used only for the fallback
            ' of txtKeiriTantoSimei.
            Dim rowKomonsakiKeiriTantosha As ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow
            If m_CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
                rowKomonsakiKeiriTantosha = m_CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
            Else
                rowKomonsakiKeiriTantosha = m_CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0)
            End If

            ' Each shzOverWriteControler.Add call passes, in order, the control, the value stored
            ' in the form row, a fallback value (from a master row, or the same column again for
            ' amounts) and the form row's Kbn column for that field.
            With row
                'オーバーライト制御追加 Name付きパターン
                shzOverWriteControler.Add(txtZeimusyotyoName, !ZeimuShochoName, rowKomonsakiInfo!TeishutsusakiZeimushoName, !ZeimuShochoNameKbn)
                'オーバーライト制御追加 Name付きパターン
                shzOverWriteControler.Add(txtDaihyoSimeiFrigana, !DaihyoshaFurigana, rowKomonsakiInfo!DaihyoshaNameFurigana, !DaihyoshaFuriganaKbn)
                'オーバーライト制御追加 Name付きパターン
                shzOverWriteControler.Add(txtDaihyoSimei, !DaihyoshaName, rowKomonsakiInfo!DaihyoshaName, !DaihyoshaNameKbn)
                ' Unlike the three calls above, this fallback comes from the accounting contact
                ' row, not from client info.
                shzOverWriteControler.Add(txtKeiriTantoSimei, !KeiriTantoshaName, rowKomonsakiKeiriTantosha!KeiriTantoshaName, !KeiriTantoshaNameKbn)
                'コンボボックスの選択【適用期間FROM】(初期なし)

                If .IsFromKazeiKikanNull() Then
                    ' A date control is filled only while all four of its combos (era, year,
                    ' month, day) are empty, so a date already on screen is not replaced when
                    ' ShowData runs again. When the column is null and the combos are empty, the
                    ' era, year and day combos are cleared.
                    If txtJi1.cmbEra.Value = "" AndAlso
                            txtJi1.cmbYear.Value = "" AndAlso
                            txtJi1.cmbMonth.Value = "" AndAlso
                            txtJi1.cmbDay.Value = "" Then
                        'クリア
                        txtJi1.cmbEra.Clear()
                        txtJi1.cmbYear.Clear()
                        txtJi1.cmbDay.Clear()
                    End If
                Else
                    If txtJi1.cmbEra.Value = "" AndAlso
                        txtJi1.cmbYear.Value = "" AndAlso
                        txtJi1.cmbMonth.Value = "" AndAlso
                        txtJi1.cmbDay.Value = "" Then

                        '日付コントロールに書式を考慮してセット
                        txtJi1.DBValue = .FromKazeiKikan

                    End If
                End If


                'コンボボックスの選択【適用期間TO】(初期なし)
                If .IsToKazeiKikanNull() Then
                    ' Same fill-only-when-empty rule, here for txtItaru1 with ToKazeiKikan.
                    If txtItaru1.cmbEra.Value = "" AndAlso
                        txtItaru1.cmbYear.Value = "" AndAlso
                        txtItaru1.cmbMonth.Value = "" AndAlso
                        txtItaru1.cmbDay.Value = "" Then
                        'クリア
                        txtItaru1.cmbEra.Clear()
                        txtItaru1.cmbYear.Clear()
                        txtItaru1.cmbDay.Clear()
                    End If
                Else
                    If txtItaru1.cmbEra.Value = "" AndAlso
                        txtItaru1.cmbYear.Value = "" AndAlso
                        txtItaru1.cmbMonth.Value = "" AndAlso
                        txtItaru1.cmbDay.Value = "" Then

                        '日付コントロールに書式を考慮してセット
                        txtItaru1.DBValue = .ToKazeiKikan

                    End If
                End If

                '申告区分
                ShzUICommon.SelectComboBoxItem(cboSinkoku, !ShinkokushoKbn)

                'コンボボックスの選択 【中間申告期間FROM】 (初期なし)
                If .IsFromChukanShinkokuKikanNull() Then
                    ' Same rule for txtJi2 with FromChukanShinkokuKikan.
                    If txtJi2.cmbEra.Value = "" AndAlso
                            txtJi2.cmbYear.Value = "" AndAlso
                            txtJi2.cmbMonth.Value = "" AndAlso
                            txtJi2.cmbDay.Value = "" Then
                        'クリア
                        txtJi2.cmbEra.Clear()
                        txtJi2.cmbYear.Clear()
                        txtJi2.cmbDay.Clear()
                    End If
                Else
                    If txtJi2.cmbEra.Value = "" AndAlso
                        txtJi2.cmbYear.Value = "" AndAlso
                        txtJi2.cmbMonth.Value = "" AndAlso
                        txtJi2.cmbDay.Value = "" Then

                        '日付コントロールに書式を考慮してセット
                        txtJi2.DBValue = .FromChukanShinkokuKikan

                    End If
                End If

                'コンボボックスの選択 【中間申告期間TO】 (初期なし)
                If .IsToChukanShinkokuKikanNull() Then
                    ' Same rule for txtItaru2 with ToChukanShinkokuKikan.
                    If txtItaru2.cmbEra.Value = "" AndAlso
                                txtItaru2.cmbYear.Value = "" AndAlso
                                txtItaru2.cmbMonth.Value = "" AndAlso
                                txtItaru2.cmbDay.Value = "" Then
                        'クリア
                        txtItaru2.cmbEra.Clear()
                        txtItaru2.cmbYear.Clear()
                        txtItaru2.cmbDay.Clear()
                    End If
                Else
                    If txtItaru2.cmbEra.Value = "" AndAlso
                        txtItaru2.cmbYear.Value = "" AndAlso
                        txtItaru2.cmbMonth.Value = "" AndAlso
                        txtItaru2.cmbDay.Value = "" Then

                        '日付コントロールに書式を考慮してセット
                        txtItaru2.DBValue = .ToChukanShinkokuKikan

                    End If
                End If
                ' Shokan and Yohi are copied straight into their text boxes rather than registered
                ' with the overwrite controller.
                txtShokan.Text = ShzNullReplace.NStr(!Shokan, False)

                ' Only Yohi is trimmed after conversion; Shokan keeps any surrounding spaces.
                txtYohi.Text = ShzNullReplace.NStr(!Yohi, False).Trim()

                '整理コード
                txtSeiriCode.Text = ShzNullReplace.NStr(rowKomonsakiInfo!SeiriCode, False)

                ' When HojinKojinKbn is true, txtKazeihyojungaku is registered with the
                ' controller, using KaniKingaku1 as both the stored and the fallback value; the
                ' Else branch instead sets it read-only and fills it directly.
                If HojinKojinKbn Then
                    '課税標準額と総収入金額
                    shzOverWriteControler.Add(txtKazeihyojungaku,
                                              !KaniKingaku1, !KaniKingaku1, !KaniKingaku1Kbn)

                    ' NozeichiAddressInyoMotoKbn picks the fallback address. "0" checks
                    ' optNozeiAddress and uses DaihyoshaAddress1/2, and "1" checks optJigyoAddress
                    ' and uses Address1/2. Any other value, for example an empty string, checks
                    ' neither radio button and registers neither address line.
                    If .NozeichiAddressInyoMotoKbn.Equals("0") Then

                        'ラジオボタンのデータ反映
                        optNozeiAddress.Checked = True

                        '納税地住所オーバーライト制御追加
                        shzOverWriteControler.Add(txtNozeiti1,
                                                  !NoZeichiAddress1, rowKomonsakiInfo!DaihyoshaAddress1, !NoZeichiAddresskbn)
                        '納税地住所オーバーライト制御追加
                        shzOverWriteControler.Add(txtNozeiti2,
                                                  !NoZeichiAddress2, rowKomonsakiInfo!DaihyoshaAddress2, !NoZeichiAddresskbn)
                    ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then

                        'ラジオボタンのデータ反映
                        optJigyoAddress.Checked = True

                        '納税地住所オーバーライト制御追加
                        shzOverWriteControler.Add(txtNozeiti1,
                                                  !NoZeichiAddress1, rowKomonsakiInfo!Address1, !NoZeichiAddresskbn)
                        '納税地住所オーバーライト制御追加
                        shzOverWriteControler.Add(txtNozeiti2,
                                                  !NoZeichiAddress2, rowKomonsakiInfo!Address2, !NoZeichiAddresskbn)
                    End If


                    '屋号等
                    'フリガナ Name付きパターン
                    shzOverWriteControler.Add(txtMeishoFrigana,
                                              !YagoFurigana, rowKomonsakiInfo!YagoFurigana, !YagoFuriganaKbn)

                    ' In this branch the trade name and its reading fall back to the client's Yago
                    ' columns; the Else branch uses the KomonsakiName columns instead.
                    shzOverWriteControler.Add(txtMeisho,
                                         !Yago, rowKomonsakiInfo!Yago, !YagoKbn)

                    '電話番号オーバーライト制御追加
                    If .NozeichiAddressInyoMotoKbn.Equals("0") Then
                        ' The phone fallback follows the same "0"/"1" choice as the address and is
                        ' formatted by UIUtil.SetTelText: "0" takes DaihyoshaTel and "1" takes
                        ' Tel1. Any other value registers no phone field.
                        shzOverWriteControler.Add(txtTelNo2, !NozeichiTel, UIUtil.SetTelText(rowKomonsakiInfo!DaihyoshaTel), !NozeichiTelKbn)
                    ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then

                        shzOverWriteControler.Add(txtTelNo2, !NozeichiTel, UIUtil.SetTelText(rowKomonsakiInfo!Tel1), !NozeichiTelKbn)
                    End If

                    ' Both radio buttons are set explicitly, so exactly one of the pair is checked
                    ' after this runs; a true ShinkokushoSofuKbn selects optSofuYo.
                    If .ShinkokushoSofuKbn Then
                        optSofuYo.Checked = True
                        optSofuFuyo.Checked = False
                    Else
                        optSofuYo.Checked = False
                        optSofuFuyo.Checked = True
                    End If

                Else

                    ' The box is made read-only before it is filled. A null KaniKingaku1 clears it
                    ' instead of calling SetValue.
                    UIUtil.SetResultTextState(Me.txtKazeihyojungaku, UIUtil.TextState.[Readonly])
                    If .IsKaniKingaku1Null() Then
                        txtKazeihyojungaku.Clear()
                    Else
                        ShzUICommon.SetValue(txtKazeihyojungaku, !KaniKingaku1)
                    End If

                    '納税地
                    shzOverWriteControler.Add(txtNozeiti1, !NoZeichiAddress1, rowKomonsakiInfo!Address1, !NoZeichiAddresskbn)
                    ' In this branch both address lines always fall back to Address1/2, and no
                    ' address radio button is touched, whatever NozeichiAddressInyoMotoKbn holds.
                    shzOverWriteControler.Add(txtNozeiti2, !NoZeichiAddress2, rowKomonsakiInfo!Address2, !NoZeichiAddresskbn)

                    '屋号
                    'フリガナ Name付きパターン
                    shzOverWriteControler.Add(txtMeishoFrigana, !YagoFurigana, rowKomonsakiInfo!KomonsakiNameFurigana, !YagoFuriganaKbn)
                    ' Here the trade name and its reading fall back to the client name columns,
                    ' not to Yago.
                    shzOverWriteControler.Add(txtMeisho, !Yago, rowKomonsakiInfo!KomonsakiName, !YagoKbn)

                    ' The phone fallback is always Tel1 in this branch.
                    shzOverWriteControler.Add(txtTelNo2, !NozeichiTel, UIUtil.SetTelText(rowKomonsakiInfo!Tel1), !NozeichiTelKbn)

                    If .ShinkokushoSofuKbn Then
                        optSofuYo.Checked = True
                        optSofuFuyo.Checked = False
                    Else
                        optSofuYo.Checked = False
                        optSofuFuyo.Checked = True
                    End If

                End If

                ' These four amounts are registered with the controller in both branches, each
                ' with its own column as the fallback value.
                shzOverWriteControler.Add(txtShohizeigaku, !KaniKingaku2, !KaniKingaku2, !KaniKingaku2Kbn)

                shzOverWriteControler.Add(txtKojokadaityoseizeigaku, !KaniKingaku3, !KaniKingaku3, !KaniKingaku3Kbn)

                shzOverWriteControler.Add(txtKojotaishoSirezeigaku, !KaniKingaku4, !KaniKingaku4, !KaniKingaku4Kbn)

                shzOverWriteControler.Add(txtHenkanTaika, !KaniKingaku5, !KaniKingaku5, !KaniKingaku5Kbn)

                ' From here, each nullable amount clears its box when the column is null and
                ' otherwise goes through ShzUICommon.SetValue, so a redisplay with a null column
                ' does not leave an earlier value showing.
                If .IsKaniKingaku6Null Then
                    txtKasidaore.Clear()
                Else
                    ShzUICommon.SetValue(txtKasidaore, !KaniKingaku6)
                End If

                '中間納付額()
                If .IsKaniKingaku10Null() Then
                    txtTyukannozeigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtTyukannozeigaku, !KaniKingaku10)
                End If

                If .IsKaniKingaku13Null() Then
                    txtKikakuteizeigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtKikakuteizeigaku, !KaniKingaku13)
                End If


                If .IsKaniKingaku16Null() Then
                    txtKijunkikanUriagedaka.Clear()
                Else
                    ShzUICommon.SetValue(txtKijunkikanUriagedaka, !KaniKingaku16)
                End If

                '中間納付譲渡割額
                If .IsKaniKingaku21Null() Then
                    txtTyukannofuJotoWarigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtTyukannofuJotoWarigaku, !KaniKingaku21)
                End If


                If .IsKaniKingaku24Null() Then
                    txtKikakuteiJotoWarigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtKikakuteiJotoWarigaku, !KaniKingaku24)
                End If


                ' The five KazeiUriage amounts fill txt1shuUriage to txt5shuUriage under the same
                ' null rule; their rates are registered with the controller further down.
                If .IsKazeiUriage1KingakuNull Then
                    txt1shuUriage.Clear()
                Else
                    ShzUICommon.SetValue(txt1shuUriage, !KazeiUriage1Kingaku)
                End If

                If .IsKazeiUriage2KingakuNull Then
                    txt2shuUriage.Clear()
                Else
                    ShzUICommon.SetValue(txt2shuUriage, !KazeiUriage2Kingaku)
                End If

                If .IsKazeiUriage3KingakuNull Then
                    txt3shuUriage.Clear()
                Else
                    ShzUICommon.SetValue(txt3shuUriage, !KazeiUriage3Kingaku)
                End If

                If .IsKazeiUriage4KingakuNull Then
                    txt4shuUriage.Clear()
                Else
                    ShzUICommon.SetValue(txt4shuUriage, !KazeiUriage4Kingaku)
                End If


                If .IsKazeiUriage5KingakuNull Then
                    txt5shuUriage.Clear()
                Else
                    ShzUICommon.SetValue(txt5shuUriage, !KazeiUriage5Kingaku)
                End If
                '-------------------------------------------------------------------------------------
                If .IsKazeiHyojun4PKingakuNull Then
                    txt4Persent1.Clear()
                Else
                    ShzUICommon.SetValue(txt4Persent1, !KazeiHyojun4PKingaku)
                End If

                If .IsKazeiHyojun3PKingakuNull Then
                    txt3Persent1.Clear()
                Else
                    ShzUICommon.SetValue(txt3Persent1, !KazeiHyojun3PKingaku)
                End If

                If .IsKazeiHyojunBlankKingakuNull Then
                    txtPersentFreeKingaku1.Clear()
                Else
                    ShzUICommon.SetValue(txtPersentFreeKingaku1, !KazeiHyojunBlankKingaku)
                End If

                If .IsShohizei4PKingakuNull Then
                    txt4Persent2.Clear()
                Else
                    ShzUICommon.SetValue(txt4Persent2, !Shohizei4PKingaku)
                End If

                If .IsShohizei3PKingakuNull Then
                    txt3Persent2.Clear()
                Else
                    ShzUICommon.SetValue(txt3Persent2, !Shohizei3PKingaku)
                End If

                If .IsShohizeiBlankKingakuNull Then
                    txtPersentFreeKingaku2.Clear()
                Else
                    ShzUICommon.SetValue(txtPersentFreeKingaku2, !ShohizeiBlankKingaku)
                End If
                '-------------------------------------------------------------------------------------


                '振込口座
                If .IsKozaBangoNull Then
                    ' KozaBango is written to the box as text through NStr rather than through
                    ' SetValue.
                    txtKozaNo.Clear()
                Else
                    txtKozaNo.Text = ShzNullReplace.NStr(!KozaBango, False)
                End If

                ' From here the amounts are passed to SetValue without a null test and are not
                ' registered with the overwrite controller.
                ShzUICommon.SetValue(txtKojozeigakuShokei, !KaniKingaku7)
                '控除不足還付税額        
                ShzUICommon.SetValue(txtKojofusokukanpuzeigaku1, !KaniKingaku8)
                '差引税額        
                ShzUICommon.SetValue(txtSasihikizeigaku1, !KaniKingaku9)
                '納税額
                ShzUICommon.SetValue(txtNofuzeigaku, !KaniKingaku11)
                ShzUICommon.SetValue(txtTyukannofukanpuzeigaku, !KaniKingaku12)

                '差引納付税額       
                ShzUICommon.SetValue(txtSasihikinofuzeigaku, !KaniKingaku14)

                ' KaniKingaku15 is split the same way as KaniKingaku1: it is overwrite-controlled
                ' when HojinKojinKbn is true, and otherwise read-only and filled or cleared
                ' directly.
                If HojinKojinKbn Then
                    shzOverWriteControler.Add(txtKazeikikanUriagedaka,
                                              !KaniKingaku15, !KaniKingaku15, !KaniKingaku15Kbn)
                Else
                    'データ消失対策 2015.07.13
                    UIUtil.SetResultTextState(Me.txtKazeikikanUriagedaka, UIUtil.TextState.[Readonly])
                    If .IsKaniKingaku15Null() Then
                        txtKazeikikanUriagedaka.Clear()
                    Else
                        ShzUICommon.SetValue(txtKazeikikanUriagedaka, !KaniKingaku15)
                    End If
                End If


                ShzUICommon.SetValue(txtKojofusokukanpuzeigaku2, !KaniKingaku17)
                '差引税額
                ShzUICommon.SetValue(txtSasihikizeigaku2, !KaniKingaku18)
                ShzUICommon.SetValue(txtKanpugaku, !KaniKingaku19)
                ShzUICommon.SetValue(txtNozeigaku, !KaniKingaku20)
                ShzUICommon.SetValue(txtNofuJotoWarigaku, !KaniKingaku22)
                ShzUICommon.SetValue(txtTyukannofuKanpuJotoWarigaku, !KaniKingaku23)
                '差引譲渡割額
                ShzUICommon.SetValue(txtSasihikinofuJotoWarigaku, !KaniKingaku25)
                ShzUICommon.SetValue(txtShohizeiGokei, !KaniKingaku26)


                '項目追加 2016.02.17
                chkKappuKijunYuko.Checked = ShzNullReplace.NBool(!KappuKijunYuko)
                ' Each check box of a Yuko/Muko pair is set from its own column through
                ' ShzNullReplace.NBool. Nothing here keeps a pair exclusive, so the stored data
                ' decides whether one, both or neither end up checked.
                chkKappuKijunMuko.Checked = ShzNullReplace.NBool(!KappuKijunMuko)

                chkNobebaraiKijunYuko.Checked = ShzNullReplace.NBool(!NobebaraiKijunYuko)
                chkNobebaraiKijunMuko.Checked = ShzNullReplace.NBool(!NobebaraiKijunMuko)
                chkKojisinkoKijunYuko.Checked = ShzNullReplace.NBool(!KojiShinkoKijunYuko)
                chkKojisinkoKijunMuko.Checked = ShzNullReplace.NBool(!KojiShinkoKijunMuko)
                chkGenkinshugiKaikeiYuko.Checked = ShzNullReplace.NBool(!GenkinShugiYuko)
                chkGenkinshugiKaikeiMuko.Checked = ShzNullReplace.NBool(!GenkinShugiMuko)
                chkShohizeigakukeisanTokureiYuko.Checked = ShzNullReplace.NBool(!TokureiYuko)
                chkShohizeigakukeisanTokureiMuko.Checked = ShzNullReplace.NBool(!TokureiMuko)


                ' The rates for the five KazeiUriage categories, and their total, are registered
                ' with the controller using each column as its own fallback.
                shzOverWriteControler.Add(txt1shuWariai, !KazeiUriage1Rate, !KazeiUriage1Rate, !KazeiUriage1RateKbn)
                shzOverWriteControler.Add(txt2shuWariai, !KazeiUriage2Rate, !KazeiUriage2Rate, !KazeiUriage2RateKbn)
                shzOverWriteControler.Add(txt3shuWariai, !KazeiUriage3Rate, !KazeiUriage3Rate, !KazeiUriage3RateKbn)
                shzOverWriteControler.Add(txt4shuWariai, !KazeiUriage4Rate, !KazeiUriage4Rate, !KazeiUriage4RateKbn)
                shzOverWriteControler.Add(txt5shuWariai, !KazeiUriage5Rate, !KazeiUriage5Rate, !KazeiUriage5RateKbn)

                shzOverWriteControler.Add(txtKazeiUriageTotal, !KazeiUriagekei, !KazeiUriagekei, !KazeiUriagekeiKbn)
                ' This pair is set independently from its two columns, like the pairs above.
                chkTokureikeisanYuko.Checked = ShzNullReplace.NBool(!TokureitekiyoYuko)
                chkTokureikeisanMuko.Checked = ShzNullReplace.NBool(!TokureitekiyoMuko)


                '補正税率による計算の時の税率をオーバーライトをかけない
                txtPersentFree1.Text = ShzNullReplace.NStr(!KazeiHyojunBlankName, False)
                txtPersentFree2.Text = ShzNullReplace.NStr(!ShohizeiBlankName, False)
                '振込先について
                '金融機関名
                txtKinyu1.Text = ShzNullReplace.NStr(!BankName, False)
                ' Each bank and branch name has its combo selected from the matching Kbn column,
                ' alongside the free-text box.
                ShzUICommon.SelectComboBoxItem(cboKinyu1, !BankKbn)
                '支店名
                txtKinyu2.Text = ShzNullReplace.NStr(!ShitenName, False)
                ShzUICommon.SelectComboBoxItem(cboKinyu2, !ShitenKbn)

                ' cboYokin is set through its Text from YokinName, unlike cboKinyu1/2, which are
                ' selected by item.
                cboYokin.Text = ShzNullReplace.NStr(!YokinName, False)
                '郵便局名
                txtYubinkyoku.Text = ShzNullReplace.NStr(!YubinkyokuName, False)

                '記号番号１
                txtTyokinKigoNo1.Text = ShzNullReplace.NStr(!YokinNo1, False)

                '記号番号２
                txtTyokinKigoNo2.Text = ShzNullReplace.NStr(!YokinNo2, False)

                '2007/12/30 追加

                '上枠
                txtRangaiUpper1.Text = ShzNullReplace.NStr(!RangaiUpper1, False)
                txtRangaiUpper2.Text = ShzNullReplace.NStr(!RangaiUpper2, False)

                '下枠
                txtRangaiLower1.Text = ShzNullReplace.NStr(!RangaiLower1, False)
                txtRangaiLower2.Text = ShzNullReplace.NStr(!RangaiLower2, False)

            End With

            'ヘッダでは各コントロールに対して制御処理を行う


            txtKikakuteizeigaku.Enabled = True
            ' All eleven amount fields that the ShinkokushoKbn cases may disable are re-enabled
            ' first, so a kind chosen on a later display does not inherit fields disabled by an
            ' earlier one.
            txtSasihikinofuzeigaku.Enabled = True
            txtKikakuteiJotoWarigaku.Enabled = True
            txtSasihikinofuJotoWarigaku.Enabled = True
            txtKojofusokukanpuzeigaku1.Enabled = True
            txtTyukannozeigaku.Enabled = True
            txtTyukannofukanpuzeigaku.Enabled = True
            txtKojofusokukanpuzeigaku2.Enabled = True
            txtKanpugaku.Enabled = True
            txtTyukannofuJotoWarigaku.Enabled = True
            txtTyukannofuKanpuJotoWarigaku.Enabled = True

            ' The switch reads ShinkokushoKbn from the row, not from cboSinkoku, so it follows the
            ' stored value even if the combo found no matching item.
            Dim stValue As String = ShzNullReplace.NStr(row!ShinkokushoKbn, False)

            Select Case stValue

                ' Kind "1" clears and disables the four Kikakutei and Sasihikinofu fields, for
                ' both the tax and the JotoWarigaku amounts, discarding the values loaded above;
                ' the other seven stay enabled.
                Case "1"
                    txtKikakuteizeigaku.Clear()
                    txtKikakuteizeigaku.Enabled = False

                    txtSasihikinofuzeigaku.Clear()
                    txtSasihikinofuzeigaku.Enabled = False


                    txtKikakuteiJotoWarigaku.Clear()
                    txtKikakuteiJotoWarigaku.Enabled = False

                    txtSasihikinofuJotoWarigaku.Clear()
                    txtSasihikinofuJotoWarigaku.Enabled = False


                ' Kind "2" clears and disables all eleven fields, which is the union of cases "1"
                ' and "4". A kind with no Case, such as "3" or an empty value, leaves all eleven
                ' enabled with their loaded values.
                Case "2"
                    txtKikakuteizeigaku.Clear()
                    txtKikakuteizeigaku.Enabled = False

                    txtSasihikinofuzeigaku.Clear()
                    txtSasihikinofuzeigaku.Enabled = False

                    txtKikakuteiJotoWarigaku.Clear()
                    txtKikakuteiJotoWarigaku.Enabled = False

                    txtSasihikinofuJotoWarigaku.Clear()
                    txtSasihikinofuJotoWarigaku.Enabled = False


                    txtKojofusokukanpuzeigaku1.Clear()
                    txtKojofusokukanpuzeigaku1.Enabled = False

                    txtTyukannozeigaku.Clear()
                    txtTyukannozeigaku.Enabled = False

                    txtTyukannofukanpuzeigaku.Clear()
                    txtTyukannofukanpuzeigaku.Enabled = False

                    txtKojofusokukanpuzeigaku2.Clear()
                    txtKojofusokukanpuzeigaku2.Enabled = False

                    txtKanpugaku.Clear()
                    txtKanpugaku.Enabled = False

                    txtTyukannofuJotoWarigaku.Clear()
                    txtTyukannofuJotoWarigaku.Enabled = False

                    txtTyukannofuKanpuJotoWarigaku.Clear()
                    txtTyukannofuKanpuJotoWarigaku.Enabled = False


                ' Kind "4" clears and disables the other seven fields: both Kojofusokukanpu
                ' fields, the four Tyukan tax and JotoWarigaku fields, and txtKanpugaku.
                Case "4"

                    txtKojofusokukanpuzeigaku1.Clear()
                    txtKojofusokukanpuzeigaku1.Enabled = False

                    txtTyukannozeigaku.Clear()
                    txtTyukannozeigaku.Enabled = False

                    txtTyukannofukanpuzeigaku.Clear()
                    txtTyukannofukanpuzeigaku.Enabled = False

                    txtKojofusokukanpuzeigaku2.Clear()
                    txtKojofusokukanpuzeigaku2.Enabled = False

                    txtKanpugaku.Clear()
                    txtKanpugaku.Enabled = False

                    txtTyukannofuJotoWarigaku.Clear()
                    txtTyukannofuJotoWarigaku.Enabled = False

                    txtTyukannofuKanpuJotoWarigaku.Clear()
                    txtTyukannofuKanpuJotoWarigaku.Enabled = False


            End Select


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
