' Fills the consumption-tax return form from the data set held in m_CommonDS. ShowData takes the
' first row of five tables, or a new unattached row when a table is empty. It copies their values
' into the form's text boxes, date pickers, combo boxes, check boxes and option buttons. Fields
' that have an alternate source go through m_ShzOverWriteControler.Add, and HojinKojinKbn, taken
' from the client info row, picks which alternate sources apply. Last, eleven amount boxes are
' re-enabled and then some are cleared and disabled, depending on the return kind, so that step
' must stay after the loading.
#Region "Imports"

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.ReportEngine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Infragistics.Win

#End Region

Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

#Region "Win API"
#End Region

#Region "Enum"

#End Region

#Region "Class Variable"
#End Region

#Region "メソッド"

    ''' <summary>
    ''' Loads the steps in a fixed order. The rows are fetched first, then HojinKojinKbn is set,
    ''' then the controls are filled, then the boxes are enabled or disabled. The enabling step
    ''' clears boxes that were filled earlier in this method, so moving it up would let the loaded
    ''' values for those boxes show.
    ''' </summary>
    Friend Overrides Sub ShowData()
        Try
            ' When the table has no rows, the typed NewT_…Row call gives a detached row that holds
            ' only column defaults. It is never added to the table here, so only showing the form
            ' does not add a row to the data set.
            Dim shzShinkokushoIppanR As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
            If m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan.Count() = 0 Then
                shzShinkokushoIppanR = m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
            Else
                ' Only index 0 is read. Any further rows in the table are ignored by this screen.
                shzShinkokushoIppanR = m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan(0)
            End If

            ' Fetched the same way as the return row. This row is not read anywhere below, so it
            ' only mirrors the pattern of the others.
            Dim shzFhyo2IppanR As ShzFhyo2IppanData.T_ShzFhyo2IppanRow
            If m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan.Count() = 0 Then
                shzFhyo2IppanR = m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan.NewT_ShzFhyo2IppanRow
            Else
                shzFhyo2IppanR = m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan(0)
            End If

            ' The client info row supplies the alternate values passed to
            ' m_ShzOverWriteControler.Add below: office name, representative, addresses, trade
            ' name and phone.
            Dim shzKomonsakiInfoR As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
            If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count() = 0 Then
                shzKomonsakiInfoR = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            Else
                shzKomonsakiInfoR = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            End If

            ' Stored on the form before the With block because the corporate and individual
            ' branches below depend on it.
            HojinKojinKbn = shzKomonsakiInfoR.HojinKojinKbn

            ' Supplies the alternate value for the accounting contact name passed to Add at the
            ' first block of the With.
            Dim shzKomonsakiKeiriTantoshaR As ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow
            If m_CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count() = 0 Then
                shzKomonsakiKeiriTantoshaR = m_CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
            Else
                shzKomonsakiKeiriTantoshaR = m_CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0)
            End If

            ' Fetched with the same empty-table rule, but this row is not read again in this
            ' method.
            Dim shzKazeiUriageR As ShzKazeiUriageData.T_ShzKazeiUriageRow
            If m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.Count = 0 Then
                shzKazeiUriageR = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
            Else
                shzKazeiUriageR = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage(0)
            End If


            ' The With block makes the bang (!) column reads and the Is…Null tests refer to the
            ' return row. Column reads from other rows name their row in full.
            With shzShinkokushoIppanR

                ' Each Add call passes four things: the control, the return row's stored value, an
                ' alternate value from another row, and a flag column of the return row. When the
                ' source table was empty, the alternate comes from a new row's defaults.
                m_ShzOverWriteControler.Add(txtZeimusyotyoName, !ZeimuShochoName, shzKomonsakiInfoR!TeishutsusakiZeimushoName, !ZeimuShochoNameKbn)
                m_ShzOverWriteControler.Add(txtDaihyoSimeiFrigana, !DaihyoshaFurigana, shzKomonsakiInfoR!DaihyoshaNameFurigana, !DaihyoshaFuriganaKbn)
                m_ShzOverWriteControler.Add(txtDaihyoSimei, !DaihyoshaName, shzKomonsakiInfoR!DaihyoshaName, !DaihyoshaNameKbn)
                ' The contact name's alternate comes from the accounting contact row rather than
                ' the client info row.
                m_ShzOverWriteControler.Add(txtKeiriTantoSimei, !KeiriTantoshaName, shzKomonsakiKeiriTantoshaR!KeiriTantoshaName, !KeiriTantoshaNameKbn)

                ''↓↓↓2014/04/11 ADD BEGIN
                ''
                If .IsFromKazeiKikanNull = True Then
                    ' The period start is written only when all four parts (era, year, month, day)
                    ' are empty, so a date already in the control is kept. When the stored date is
                    ' null and the parts are empty, era, year and day are cleared, but month is
                    ' not. Example: if the stored date is set and only the era holds a value,
                    ' nothing is written.
                    If CType(txtJi1.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtJi1.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtJi1.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtJi1.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then
                        CType(txtJi1.cmbEra, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtJi1.cmbYear, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtJi1.cmbDay, GrapeCity.Win.Input.Combo).Clear()


                    End If
                ElseIf CType(txtJi1.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                       AndAlso CType(txtJi1.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                       AndAlso CType(txtJi1.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                       AndAlso CType(txtJi1.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then


                    ' Reached only when the stored start date is not null and all four parts of
                    ' the control are empty.
                    txtJi1.DBValue = .FromKazeiKikan
                End If

                ' The period end uses the same four-part emptiness test as the start date, applied
                ' to txtItaru1.
                If .IsToKazeiKikanNull = True Then
                    If CType(txtItaru1.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtItaru1.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtItaru1.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtItaru1.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then
                        CType(txtItaru1.cmbEra, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtItaru1.cmbYear, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtItaru1.cmbDay, GrapeCity.Win.Input.Combo).Clear()

                    End If
                ElseIf CType(txtItaru1.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtItaru1.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtItaru1.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtItaru1.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then
                    ' Reached only when the stored end date is not null and all four parts of the
                    ' control are empty.
                    txtItaru1.DBValue = .ToKazeiKikan
                End If

                ' Selects the return-kind item from the stored ShinkokushoKbn. The same column
                ' later decides which amount boxes are disabled.
                ShzUICommon.SelectComboBoxItem(cboSinkoku, !ShinkokushoKbn)
                '中間申告期間
                If .IsFromChukanShinkokuKikanNull = True Then
                    ' The interim-return period start follows the same rule as txtJi1: write when
                    ' all parts are empty, clear three parts when the stored value is null.
                    If CType(txtJi2.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtJi2.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtJi2.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtJi2.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then
                        CType(txtJi2.cmbEra, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtJi2.cmbYear, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtJi2.cmbDay, GrapeCity.Win.Input.Combo).Clear()

                    End If
                ElseIf CType(txtJi2.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtJi2.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtJi2.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtJi2.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then
                    txtJi2.DBValue = .FromChukanShinkokuKikan
                End If

                ' The interim-return period end repeats the rule on txtItaru2, leaving its month
                ' part uncleared in the null case.
                If .IsToChukanShinkokuKikanNull = True Then
                    If CType(txtItaru2.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtItaru2.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtItaru2.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                    AndAlso CType(txtItaru2.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then
                        CType(txtItaru2.cmbEra, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtItaru2.cmbYear, GrapeCity.Win.Input.Combo).Clear()
                        CType(txtItaru2.cmbDay, GrapeCity.Win.Input.Combo).Clear()

                    End If
                ElseIf CType(txtItaru2.cmbEra, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtItaru2.cmbYear, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtItaru2.cmbMonth, GrapeCity.Win.Input.Combo).Value = "" _
                AndAlso CType(txtItaru2.cmbDay, GrapeCity.Win.Input.Combo).Value = "" Then
                    txtItaru2.DBValue = .ToChukanShinkokuKikan
                End If
                ' ShzNullReplace.NStr turns a null column into a string. Yohi is also trimmed,
                ' while Shokan is copied as it is.
                txtShokan.Text = ShzNullReplace.NStr(!Shokan)
                txtYohi.Text = ShzNullReplace.NStr(!Yohi).Trim



                ' The reference code always comes from the client info row and is not stored on
                ' the return row here.
                txtSeiriCode.Text = ShzNullReplace.NStr(shzKomonsakiInfoR!SeiriCode)

                ''法人個人業区分が法人の場合 ※顧問先情報を反映
                If HojinKojinKbn Then
                    ' The stored amount is passed as both the stored value and the alternate, so
                    ' the only difference Add can see here is the flag column.
                    m_ShzOverWriteControler.Add(txtKazeihyojungaku, !IppanKingaku1, !IppanKingaku1, !IppanKingaku1Kbn)

                    ' "0" takes the representative's address and checks optNozeiAddress. "1" takes
                    ' the business address and checks optJigyoAddress. Any other value adds
                    ' neither address box and changes neither option button.
                    If .NozeichiAddressInyoMotoKbn.Equals("0") Then '納税地入力区分
                        optNozeiAddress.Checked = True
                        m_ShzOverWriteControler.Add(txtNozeiti1, !NoZeichiAddress1, shzKomonsakiInfoR!DaihyoshaAddress1, !NoZeichiAddresskbn)
                        m_ShzOverWriteControler.Add(txtNozeiti2, !NoZeichiAddress2, shzKomonsakiInfoR!DaihyoshaAddress2, !NoZeichiAddresskbn)
                    ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") Then
                        optJigyoAddress.Checked = True
                        m_ShzOverWriteControler.Add(txtNozeiti1, !NoZeichiAddress1, shzKomonsakiInfoR!Address1, !NoZeichiAddresskbn)
                        m_ShzOverWriteControler.Add(txtNozeiti2, !NoZeichiAddress2, shzKomonsakiInfoR!Address2, !NoZeichiAddresskbn)
                    End If
                    ' Trade name and its reading always come from the client's Yago columns in the
                    ' corporate case, whatever the address flag is.
                    m_ShzOverWriteControler.Add(txtMeishoFrigana, !YagoFurigana, shzKomonsakiInfoR!YagoFurigana, !YagoFuriganaKbn)
                    m_ShzOverWriteControler.Add(txtMeisho, !Yago, shzKomonsakiInfoR!Yago, !YagoKbn)

                    ' The same flag chooses the phone alternate: "0" uses DaihyoshaTel and "1"
                    ' uses Tel1, both formatted by UIUtil.SetTelText. Any other value adds no
                    ' phone entry.
                    If shzShinkokushoIppanR.NozeichiAddressInyoMotoKbn.Equals("0") Then '納税地入力区分
                        m_ShzOverWriteControler.Add(txtTelNo2, !NozeichiTel, UIUtil.SetTelText(shzKomonsakiInfoR!DaihyoshaTel), !NozeichiTelKbn)
                    ElseIf shzShinkokushoIppanR.NozeichiAddressInyoMotoKbn.Equals("1") Then
                        m_ShzOverWriteControler.Add(txtTelNo2, !NozeichiTel, UIUtil.SetTelText(shzKomonsakiInfoR!Tel1), !NozeichiTelKbn)
                    End If

                    ' Two option buttons are set as an opposite pair, so exactly one ends up
                    ' checked.
                    If .ShinkokushoSofuKbn = True Then
                        optSofuYo.Checked = True
                        optSofuFuyo.Checked = False
                    Else
                        optSofuYo.Checked = False
                        optSofuFuyo.Checked = True
                    End If

                Else '法人個人業区分が個人の場合

                    ' For individuals the tax-base box is set to display state and filled
                    ' directly. A null amount clears it, so an earlier value is not left showing.
                    UIUtil.SetResultTextState(txtKazeihyojungaku, UIUtil.TextState.Display)
                    If .IsIppanKingaku1Null = True Then
                        txtKazeihyojungaku.Clear()
                    Else
                        ShzUICommon.SetValue(txtKazeihyojungaku, !IppanKingaku1)
                    End If

                    ' Individuals always take Address1 and Address2 as alternates. The address
                    ' flag and option buttons are not consulted or set here.
                    m_ShzOverWriteControler.Add(txtNozeiti1, !NoZeichiAddress1, shzKomonsakiInfoR!Address1, !NoZeichiAddresskbn)
                    m_ShzOverWriteControler.Add(txtNozeiti2, !NoZeichiAddress2, shzKomonsakiInfoR!Address2, !NoZeichiAddresskbn)

                    ' The name alternates use the client's own name columns instead of the
                    ' trade-name columns used for corporations.
                    m_ShzOverWriteControler.Add(txtMeishoFrigana, !YagoFurigana, shzKomonsakiInfoR!KomonsakiNameFurigana, !YagoFuriganaKbn)
                    m_ShzOverWriteControler.Add(txtMeisho, !Yago, shzKomonsakiInfoR!KomonsakiName, !YagoKbn)
                    ' The phone alternate is always Tel1, formatted as in the corporate branch.
                    m_ShzOverWriteControler.Add(txtTelNo2, !NozeichiTel, UIUtil.SetTelText(shzKomonsakiInfoR!Tel1), !NozeichiTelKbn)

                    ' Same opposite pairing of the send option buttons as in the corporate branch.
                    If .ShinkokushoSofuKbn = True Then
                        optSofuYo.Checked = True
                        optSofuFuyo.Checked = False
                    Else
                        optSofuYo.Checked = False
                        optSofuFuyo.Checked = True
                    End If

                End If

                '''''消費税額
                m_ShzOverWriteControler.Add(txtSyohizeigaku, !IppanKingaku2, !IppanKingaku2, !IppanKingaku2Kbn)

                '''''控除過大調整税額
                m_ShzOverWriteControler.Add(txtKojokadaityoseizeigaku, !IppanKingaku3, !IppanKingaku3, !IppanKingaku3Kbn)

                '''''控除対象仕入税額
                m_ShzOverWriteControler.Add(txtKojotaishoSirezeigaku, !IppanKingaku4, !IppanKingaku4, !IppanKingaku4Kbn)

                '''''返還等対価
                If .IsIppanKingaku5Null = True Then
                    ' Each optional amount below follows one pattern: a null column clears the box
                    ' and any other value goes through ShzUICommon.SetValue. This way the box
                    ' never keeps whatever it showed before.
                    txtHenkanTaika.Clear()
                Else
                    ShzUICommon.SetValue(txtHenkanTaika, !IppanKingaku5)
                End If

                ' Same null-or-set pattern for IppanKingaku6.
                If .IsIppanKingaku6Null = True Then
                    txtKasidaore.Clear()
                Else
                    ShzUICommon.SetValue(txtKasidaore, !IppanKingaku6)
                End If

                ''中間納付税額－－１項目追加
                If .IsIppanKingaku10Null = True Then
                    ' Same null-or-set pattern for IppanKingaku10, the interim tax paid.
                    txtTyukannofuzeigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtTyukannofuzeigaku, !IppanKingaku10)
                End If

                '''''既確定税額
                If .IsIppanKingaku13Null = True Then
                    txtKikakuteizeigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtKikakuteizeigaku, !IppanKingaku13)
                End If

                '''''中間納付譲渡割額
                If .IsIppanKingaku21Null = True Then
                    txtTyukannofuJotoWarigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtTyukannofuJotoWarigaku, !IppanKingaku21)
                End If
                ''''''既確定譲渡割額
                If .IsIppanKingaku24Null = True Then
                    txtKikakuteiJotoWarigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtKikakuteiJotoWarigaku, !IppanKingaku24)
                End If

                '''欄内表示
                'txtPersentFree1
                If .IsKazeiHyojun4PKingakuNull = True Then
                    ' The three rate breakdowns of the tax base fill their own boxes. The
                    ' free-rate amount pairs with the label text set into txtPersentFree1 further
                    ' down.
                    txt4Persent1.Clear()
                Else
                    ShzUICommon.SetValue(txt4Persent1, !KazeiHyojun4PKingaku)
                End If
                If .IsKazeiHyojun3PKingakuNull = True Then
                    txt3Persent1.Clear()
                Else
                    ShzUICommon.SetValue(txt3Persent1, !KazeiHyojun3PKingaku)
                End If
                If .IsKazeiHyojunBlankKingakuNull = True Then
                    txtPersentFreeKingaku1.Clear()
                Else
                    ShzUICommon.SetValue(txtPersentFreeKingaku1, !KazeiHyojunBlankKingaku)
                End If


                'txtPersentFree2
                If .IsShohizei4PKingakuNull = True Then
                    ' The same three-way breakdown for the tax amount. The free-rate label goes
                    ' into txtPersentFree2.
                    txt4Persent2.Clear()
                Else
                    ShzUICommon.SetValue(txt4Persent2, !Shohizei4PKingaku)
                End If
                If .IsShohizei3PKingakuNull = True Then
                    txt3Persent2.Clear()
                Else
                    ShzUICommon.SetValue(txt3Persent2, !Shohizei3PKingaku)
                End If

                If .IsShohizeiBlankKingakuNull = True Then
                    txtPersentFreeKingaku2.Clear()
                Else
                    ShzUICommon.SetValue(txtPersentFreeKingaku2, !ShohizeiBlankKingaku)
                End If

                '基準期間の課税売上高　追加
                If .IsKijunkikanKazeiuriageNull = True Then
                    ' Same null-or-set pattern for the base-period taxable sales.
                    txtKijunKikanKaeiUriagedaka.Clear()
                Else
                    ShzUICommon.SetValue(txtKijunKikanKaeiUriagedaka, !KijunkikanKazeiuriage)
                End If

                '口座番号
                If .IsKozaBangoNull = True Then
                    ' The account number is text rather than an amount, so it is copied as a
                    ' string instead of going through SetValue.
                    txtKozaNo.Clear()
                Else
                    txtKozaNo.Text = ShzNullReplace.NStr(!KozaBango)
                End If

                '控除税額小計
                ShzUICommon.SetValue(txtKojozeigakuShokei, !IppanKingaku7)
                '控除不足還付税額
                ShzUICommon.SetValue(txtKojofusokukanpuzeigaku1, !IppanKingaku8)
                '差引税額
                ShzUICommon.SetValue(txtSasihikizeigaku1, !IppanKingaku9)

                '納付税額
                ShzUICommon.SetValue(txtNofuzeigaku, !IppanKingaku11)

                '中間納付還付税額
                ShzUICommon.SetValue(txtTyukannofukanpuzeigaku, !IppanKingaku12)
                '差引納付税額
                ShzUICommon.SetValue(txtSasihikinofuzeigaku, !IppanKingaku14)

                ' The two asset-transfer amounts go through the overwrite controller with their
                ' own value as the alternate, as IppanKingaku1 through 4 do.
                m_ShzOverWriteControler.Add(txtKazeiSisanJoto, !IppanKingaku15, !IppanKingaku15, !IppanKingaku15Kbn)
                m_ShzOverWriteControler.Add(txtSisanJoto, !IppanKingaku16, !IppanKingaku16, !IppanKingaku16Kbn)

                '控除不足還付譲渡割額
                ShzUICommon.SetValue(txtKojofusokukanpuzeigaku2, !IppanKingaku17)
                '差引譲渡割額
                ShzUICommon.SetValue(txtSasihikizeigaku2, !IppanKingaku18)
                '地方消費税の還付額
                ShzUICommon.SetValue(txtKanpugaku, !IppanKingaku19)
                '地方消費税の納税額
                ShzUICommon.SetValue(txtNozeigaku, !IppanKingaku20)

                '納付譲渡割額
                ShzUICommon.SetValue(txtNofuJotoWarigaku, !IppanKingaku22)
                '中間納付還付譲渡割額
                ShzUICommon.SetValue(txtTyukannofuKanpuJotoWarigaku, !IppanKingaku23)
                '差引納付譲渡割額 
                ShzUICommon.SetValue(txtSasihikinofuJotoWarigaku, !IppanKingaku25)
                '消費税及び地方消費税の合計額
                ShzUICommon.SetValue(txtSyohizeiGokei, !IppanKingaku26)

                ' Each Yuko and Muko pair is read independently with NBool. Nothing keeps the pair
                ' exclusive, so the boxes show exactly what is stored, including both checked or
                ' neither checked.
                chkKappuKijunYuko.Checked = ShzNullReplace.NBool(!KappuKijunYuko)
                chkKappuKijunMuko.Checked = ShzNullReplace.NBool(!KappuKijunMuko)

                chkNobebaraiKijunYuko.Checked = ShzNullReplace.NBool(!NobebaraiKijunYuko)
                chkNobebaraiKijunMuko.Checked = ShzNullReplace.NBool(!NobebaraiKijunMuko)

                chkKojisinkoKijunYuko.Checked = ShzNullReplace.NBool(!KojiShinkoKijunYuko)
                chkKojisinkoKijunMuko.Checked = ShzNullReplace.NBool(!KojiShinkoKijunMuko)

                chkGenkinshugiKaikeiYuko.Checked = ShzNullReplace.NBool(!GenkinShugiYuko)
                chkGenkinshugiKaikeiMuko.Checked = ShzNullReplace.NBool(!GenkinShugiMuko)
                chkShohizeigakukeisanTokureiYuko.Checked = ShzNullReplace.NBool(!TokureiYuko)
                chkShohizeigakukeisanTokureiMuko.Checked = ShzNullReplace.NBool(!TokureiMuko)

                '↓↓↓2014/06/16 ADD　BEGIN
                ''
                Dim KojoZeigakuCalc As String = ShzNullReplace.NStr(!KoujoZeigakuCalc)
                ' "1", "2" and "3" check one of the three deduction-method buttons. Any other
                ' value, including the empty string NStr yields for null, unchecks all three.
                Select Case KojoZeigakuCalc
                    Case "1" : optKobetsuTaio.Checked = True
                    Case "2" : optIkkatsuHirei.Checked = True
                    Case "3" : optZengakuKojo.Checked = True
                    Case Else
                        optKobetsuTaio.Checked = False
                        optIkkatsuHirei.Checked = False
                        optZengakuKojo.Checked = False
                End Select
                '↑↑↑2014/06/16 ADD　END

                txtPersentFree1.Text = ShzNullReplace.NStr(!KazeiHyojunBlankName)
                ' The labels for the free-rate rows pair with the amounts placed in
                ' txtPersentFreeKingaku1 and txtPersentFreeKingaku2 above.
                txtPersentFree2.Text = ShzNullReplace.NStr(!ShohizeiBlankName)


                ' The bank and branch names are plain text. Their kind combos are selected from
                ' the BankKbn and ShitenKbn codes.
                txtKinyu1.Text = ShzNullReplace.NStr(!BankName)
                ShzUICommon.SelectComboBoxItem(cboKinyu1, !BankKbn)
                txtKinyu2.Text = ShzNullReplace.NStr(!ShitenName)
                ShzUICommon.SelectComboBoxItem(cboKinyu2, !ShitenKbn)

                ' The deposit type is written as combo text rather than selected by code, unlike
                ' the bank and branch combos.
                cboYokin.Text = ShzNullReplace.NStr(!YokinName)
                txtYubinkyoku.Text = ShzNullReplace.NStr(!YubinkyokuName)

                ' The postal savings symbol and number are two separate text fields.
                txtTyokinKigoNo1.Text = ShzNullReplace.NStr(!YokinNo1)
                txtTyokinKigoNo2.Text = ShzNullReplace.NStr(!YokinNo2)

                ' The four margin text lines are copied as strings with no trimming.
                txtRangaiUpper1.Text = ShzNullReplace.NStr(!RangaiUpper1)
                txtRangaiUpper2.Text = ShzNullReplace.NStr(!RangaiUpper2)
                txtRangaiLower1.Text = ShzNullReplace.NStr(!RangaiLower1)
                txtRangaiLower2.Text = ShzNullReplace.NStr(!RangaiLower2)
                ''↑↑↑2014/04/11 ADD END

            End With

            ' All eleven boxes that the Select below may disable are enabled first. This undoes a
            ' disabling left by an earlier call when the return kind has changed.
            txtKikakuteizeigaku.Enabled = True '既確定税額
            txtSasihikinofuzeigaku.Enabled = True '【消１５】差引税額
            txtKikakuteiJotoWarigaku.Enabled = True
            txtSasihikinofuJotoWarigaku.Enabled = True '【消２２】差引譲渡割額


            txtKojofusokukanpuzeigaku1.Enabled = True '【消１３】控除不足還付税額
            txtTyukannofuzeigaku.Enabled = True '中間納付税額
            txtTyukannofukanpuzeigaku.Enabled = True '中間納付還付税額
            txtKojofusokukanpuzeigaku2.Enabled = True '【消２０】控除不足還付譲渡割額
            txtKanpugaku.Enabled = True '【消２１】地方消費税の還付額

            txtTyukannofuJotoWarigaku.Enabled = True
            txtTyukannofuKanpuJotoWarigaku.Enabled = True

            ' "1" clears and disables the four already-determined and net-payable boxes. "2" does
            ' those four plus the seven refund and interim boxes, which is all eleven. "4" does
            ' only the seven. Any other value, such as "3" or empty, leaves all eleven enabled and
            ' filled.
            Select Case ShzNullReplace.NStr(shzShinkokushoIppanR!ShinkokushoKbn)
                Case "1"
                    txtKikakuteizeigaku.Clear()
                    txtKikakuteizeigaku.Enabled = False '既確定税額
                    txtSasihikinofuzeigaku.Clear()
                    txtSasihikinofuzeigaku.Enabled = False '【消１５】差引税額
                    txtKikakuteiJotoWarigaku.Clear()
                    txtKikakuteiJotoWarigaku.Enabled = False
                    txtSasihikinofuJotoWarigaku.Clear()
                    txtSasihikinofuJotoWarigaku.Enabled = False '【消２２】差引譲渡割額


                ' Disables every box that the reset above enabled.
                Case "2"
                    txtKikakuteizeigaku.Clear()
                    txtKikakuteizeigaku.Enabled = False '既確定税額
                    txtSasihikinofuzeigaku.Clear()
                    txtSasihikinofuzeigaku.Enabled = False '【消１５】差引税額
                    txtKikakuteiJotoWarigaku.Clear()
                    txtKikakuteiJotoWarigaku.Enabled = False
                    txtSasihikinofuJotoWarigaku.Clear()
                    txtSasihikinofuJotoWarigaku.Enabled = False '【消２２】差引譲渡割額

                    txtKojofusokukanpuzeigaku1.Clear()
                    txtKojofusokukanpuzeigaku1.Enabled = False '【消１３】控除不足還付税額
                    txtTyukannofuzeigaku.Clear()
                    txtTyukannofuzeigaku.Enabled = False '中間納付税額
                    txtTyukannofukanpuzeigaku.Clear()
                    txtTyukannofukanpuzeigaku.Enabled = False '中間納付還付税額
                    txtKojofusokukanpuzeigaku2.Clear()
                    txtKojofusokukanpuzeigaku2.Enabled = False  '【消２０】控除不足還付譲渡割額
                    txtKanpugaku.Clear()
                    txtKanpugaku.Enabled = False        '【消２１】地方消費税の還付額


                    txtTyukannofuJotoWarigaku.Clear()
                    txtTyukannofuJotoWarigaku.Enabled = False
                    txtTyukannofuKanpuJotoWarigaku.Clear()
                    txtTyukannofuKanpuJotoWarigaku.Enabled = False

                ' Keeps the already-determined and net-payable boxes and disables the refund and
                ' interim ones.
                Case "4"
                    '消費税分　控除不足還付
                    txtKojofusokukanpuzeigaku1.Clear()
                    txtKojofusokukanpuzeigaku1.Enabled = False '【消１３】控除不足還付税額
                    txtTyukannofuzeigaku.Clear()
                    txtTyukannofuzeigaku.Enabled = False '中間納付税額
                    txtTyukannofukanpuzeigaku.Clear()
                    txtTyukannofukanpuzeigaku.Enabled = False '中間納付還付税額
                    txtKojofusokukanpuzeigaku2.Clear()
                    txtKojofusokukanpuzeigaku2.Enabled = False  '【消２０】控除不足還付譲渡割額
                    txtKanpugaku.Clear()
                    txtKanpugaku.Enabled = False        '【消２１】地方消費税の還付額


                    txtTyukannofuJotoWarigaku.Clear()
                    txtTyukannofuJotoWarigaku.Enabled = False
                    txtTyukannofuKanpuJotoWarigaku.Clear()
                    txtTyukannofuKanpuJotoWarigaku.Enabled = False

            End Select

        Catch ex As Exception
            ' Any exception is rethrown to the caller. No state is restored, so controls already
            ' filled before the failure keep their values.
            Throw ex

        End Try
    End Sub

#End Region

End Class
