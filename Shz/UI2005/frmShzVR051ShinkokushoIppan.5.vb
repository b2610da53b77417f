' Copies the values on this tax return entry form into the first row of the form's own table and
' the first row of the shared base table, and adds page focus handling and a sales check. In
' SetData each entry box's DBValue goes to the matching N column, and where the form tracks it,
' the box's IsOverWrite flag goes to the paired Kbn column. HasKojoCalcError passes the base data,
' this form's data and two attached tables to ShzUICommon.CheckVR051KazeiUriage. It turns the
' returned code into a message and tells the caller whether a message was shown.
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' コントロール内のデータをＤＢクラスにセットする
    ''' </summary>
    Friend Overrides Sub SetData()
        ' Every assignment inside the With targets row 0, so the table must already hold a row
        ' when this runs.
        With CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)
            Dim rowShzBase As ShzBaseData.T_ShzBaseRow
            ' The tax accountant fields further down are written to this base row, not to the
            ' form's own row.
            rowShzBase = CommonDS.ShzBaseData.T_ShzBase(0)

            .NRangaiUpper1 = txtRangaiUpper1.DBValue
            .NRangaiUpper2 = txtRangaiUpper2.DBValue

            .NZeimuShochoName = txtZeimuShochoName.DBValue
            .ZeimuShochoNameKbn = txtZeimuShochoName.IsOverWrite

            '納税地が住所・居（所）所在地であること
            .NozeichiAddressInyoMotoKbn = If(optNozeichiAddressInyoMotoKbn1.Checked, "1", "0")

            ' A null box stays DBNull. Otherwise the control's Text, as shown on screen, is stored
            ' instead of its DBValue.
            If txtNozeichiYubin.DBValue Is DBNull.Value Then
                .NNozeichiYubin = DBNull.Value
            Else
                .NNozeichiYubin = txtNozeichiYubin.Text
            End If
            .NozeichiYubinKbn = txtNozeichiYubin.IsOverWrite

            .NNozeichiAddress1 = txtNozeichiAddress1.DBValue '納税地所在地その１
            .NNozeichiAddress2 = txtNozeichiAddress2.DBValue '納税地所在地その２
            ' A single overwrite flag covers both address lines and is taken from the first line's
            ' box only. The furigana pair below works the same way.
            .NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite

            .NNozeichiAddressFurigana1 = txtNozeichiAddressFurigana1.DBValue '納税地所在地フリガナその１
            .NNozeichiAddressFurigana2 = txtNozeichiAddressFurigana2.DBValue '納税地所在地フリガナその２
            .NozeichiAddressFuriganaKbn = txtNozeichiAddressFurigana1.IsOverWrite

            .NNozeichiTel = txtNozeichiTel.DBValue
            .NozeichiTelKbn = txtNozeichiTel.IsOverWrite

            .NYagoFurigana = txtYagoFurigana.DBValue
            .YagoFuriganaKbn = txtYagoFurigana.IsOverWrite
            .NYago = txtYago.DBValue '屋号またの名称
            .YagoKbn = txtYago.IsOverWrite

            .NDaihyoshaFurigana = txtDaihyoshaFrigana.DBValue
            .DaihyoshaFuriganaKbn = txtDaihyoshaFrigana.IsOverWrite
            .NDaihyoshaName = txtDaihyoshaName.DBValue
            .DaihyoshaNameKbn = txtDaihyoshaName.IsOverWrite

            .NFromKazeiKikan = txtFromKazeiKikan.DBValue '2）中間申告書の対象 課税期間
            .NToKazeiKikan = txtToKazeiKikan.DBValue
            '④法人税及び消費税の確定中間申告の別 別紙1_11
            .ShinkokushoKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShinkokushoKbn), False)
            .NFromChukanShinkokuKikan = txtFromChukanShinkokuKikan.DBValue ' 　申告対象期間
            .NToChukanShinkokuKikan = txtToChukanShinkokuKikan.DBValue ' 　申告対象期間

            ' Only amounts 1 to 6, 15 to 18 and 26 carry an overwrite flag. The other amounts
            ' store just their value.
            .NIppanKingaku1 = txtIppanKingaku1.DBValue
            .IppanKingaku1Kbn = txtIppanKingaku1.IsOverWrite
            .NIppanKingaku2 = txtIppanKingaku2.DBValue
            .IppanKingaku2Kbn = txtIppanKingaku2.IsOverWrite
            .NIppanKingaku3 = txtIppanKingaku3.DBValue
            .IppanKingaku3Kbn = txtIppanKingaku3.IsOverWrite
            .NIppanKingaku4 = txtIppanKingaku4.DBValue
            .IppanKingaku4Kbn = txtIppanKingaku4.IsOverWrite
            .NIppanKingaku5 = txtIppanKingaku5.DBValue
            .IppanKingaku5Kbn = txtIppanKingaku5.IsOverWrite
            .NIppanKingaku6 = txtIppanKingaku6.DBValue
            .IppanKingaku6Kbn = txtIppanKingaku6.IsOverWrite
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
            .IppanKingaku26Kbn = txtIppanKingaku26.IsOverWrite

            ' Each Yuko/Muko checkbox is copied on its own, so nothing here stops both boxes of a
            ' pair being stored as True.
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

            '控除税額計算
            If optKoujoZeigakuCalc1.Checked = True Then
                ' The options are tested in order 1, 2, 3, then the two-tenths option, and the
                ' first checked one gives the code "1", "2", "3" or "8". If none is checked,
                ' KoujoZeigakuCalc keeps the value the row already had.
                .KoujoZeigakuCalc = "1"
            ElseIf optKoujoZeigakuCalc2.Checked = True Then
                .KoujoZeigakuCalc = "2"
            ElseIf optKoujoZeigakuCalc3.Checked = True Then
                .KoujoZeigakuCalc = "3"
            ElseIf optNiwaritokureiKbn.Checked = True Then
                .KoujoZeigakuCalc = "8"
            End If

            ' This Boolean is set from the same option that yields code "8", so it is True exactly
            ' when that option is checked.
            .NiwaritokureiKbn = optNiwaritokureiKbn.Checked

            .NKijunkikanKazeiuriage = txtKijunkikanKazeiuriage.DBValue

            ' The bank name and deposit type come from the combo Text, so typed free text is
            ' stored as is. The Kbn fields take the selected item value through NStr instead.
            .BankName = cboBankName.Text '１）預貯金の種類1_29
            .BankKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboBankKbn), False)
            .NShitenName = txtShitenName.DBValue '２）本店・支店の別2_4
            .ShitenKbn = ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShitenKbn), False)
            .YokinName = cboYokinName.Text '３）預金2_14
            .NKozaBango = txtKozaBango.DBValue '４）口座番号2_29
            .NYokinNo1 = txtYokinNo1.DBValue
            .NYokinNo2 = txtYokinNo2.DBValue
            .NYubinkyokuName = txtYubinkyokuName.DBValue
            '税理士
            rowShzBase.NZeirishiJimushoNameKbn = txtJimushoName.IsOverWrite
            ' These tax accountant columns live in the shared base row, so a change here is
            ' visible to every form that reads that row.
            rowShzBase.NZeirishiJimushoName = txtJimushoName.DBValue
            rowShzBase.NZeirishiNameKbn = txtZeirishiName.IsOverWrite
            rowShzBase.NZeirishiName = txtZeirishiName.DBValue
            rowShzBase.NZeirishiTelKbn = txtZeirishiTel.IsOverWrite
            rowShzBase.NZeirishiTel = txtZeirishiTel.DBValue()

            '税理士法第２条第１項に規定する税理士又は税理士法人が署名押印
            .NZeirishiho30Jo = ShzNullReplace.NBool(ShzUICommon.GetSelectedComboValue(txtZeirishiho30JoKbn))
            ' The controls named txt here are read as combos, and their selected value is
            ' converted to a Boolean by NBool.
            .Zeirishiho30JoKbn = txtZeirishiho30JoKbn.IsOverWrite
            .NZeirishiho33Jo2 = ShzNullReplace.NBool(ShzUICommon.GetSelectedComboValue(txtZeirishiho33Jo2Kbn))
            .Zeirishiho33Jo2Kbn = txtZeirishiho33Jo2Kbn.IsOverWrite

            .NRangaiLower1 = txtRangaiLower1.DBValue
            .NRangaiLower2 = txtRangaiLower2.DBValue

            ' This flag is always stored as False, whatever the screen shows.
            .FurikaeKeizokuKbn = False

            .KozaDoiKbn = chkKozaDoiKbn.Checked
            .TsuchiKiboKbn = chkTsuchiKiboKbn.Checked

            ' Only the form's row is stamped with the current user. The base row edited above gets
            ' no updater here.
            .LastUpdateUserID = UserContext.User.UserID '更新者

        End With
    End Sub

    Protected Overrides Sub PageAfterSelect()
        ' The base page logic runs first, then focus moves to the first upper margin box so the
        ' page opens at its top.
        MyBase.PageAfterSelect()
        txtRangaiUpper1.Select()    'NB765 22.02.23 屋号振仮名の項目未入力でスクロールした問題の対応
    End Sub

    Friend Sub SetFocusZengakuKojo()
        ' Gives callers a way to send the user to the option that produces KoujoZeigakuCalc "3".
        optKoujoZeigakuCalc3.Focus() 'NB867
    End Sub

    Protected Function HasKojoCalcError(ByVal commonDs As ShzCommonResultData) As Boolean
        Dim result As Boolean = False
        Dim messageId As String = String.Empty
        ' The check returns a string code instead of a Boolean, and only the codes handled below
        ' lead to a message.
        Dim kazeiuriageResult As String = ShzUICommon.CheckVR051KazeiUriage(UserContext, commonDs.ShzBaseData, commonDs.ShzVR051ShinkokushoIppan, commonDs.ShzVR051Fhyo2_1Ippan, commonDs.ShzVR051Fhyo2_3Ippan)

        ' For example, "1" selects Shz_Err_5OkuOver and "2" selects Shz_Err_95PerUnder. Any other
        ' result, including an empty one, leaves messageId empty.
        Select Case kazeiuriageResult
            Case "1"
                messageId = "Shz_Err_5OkuOver"
            Case "2"
                messageId = "Shz_Err_95PerUnder"
        End Select

        ' The six empty strings are passed as the message's extra arguments, so the stored message
        ' text is shown unchanged.
        If Not String.IsNullOrEmpty(messageId) Then
            Framework.UI.UIUtil.ShowMessage(UserContext, messageId, "", "", "", "", "", "")
            result = True
        End If

        ' True means a message was shown, which lets the caller stop the calculation. False means
        ' the check raised nothing.
        Return result
    End Function


End Class
