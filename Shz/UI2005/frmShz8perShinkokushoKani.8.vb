' This partial form class copies the simplified-taxation return page's controls into its typed
' data row and validates the page's basic input. Set8PerShinkokushoKaniData reads each control's
' DBValue, Checked, Text or selected combo value into the matching column, along with the
' control's IsOverWrite state. Some of those overwrite states are written only when UseOverWrite1,
' UseOverWrite15, fuhyoYoshikiKbn or the first advisee-info row allow it. PageCheck returns True
' when it finds an error and False when the page passes. When the page passes, it shortens the
' bank name and writes it into the first row of CommonDS.Shz8perShinkokushoKani.
Option Strict Off
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region "8条の2_申告書(簡易課税)データセット処理"
    ''' <summary>
    ''' 8条の2_申告書(簡易課税)データセット処理
    ''' </summary>
    ''' <param name="shz8PerShinkokushoKaniRow">8条の2_申告書(簡易課税)DataRow</param>
    Private Sub Set8PerShinkokushoKaniData(ByVal shz8PerShinkokushoKaniRow As Data2005.Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow)
       ' Every assignment goes to the row passed in, and the method never saves the row. Text
       ' boxes supply DBValue, which PageCheck shows can be DBNull.Value for an empty field, so
       ' blank inputs reach the columns as DBNull rather than as zero or an empty string. The
       ' IsOverWrite state of each control is stored beside its value in the matching Kbn column.
       With shz8PerShinkokushoKaniRow
            'レイアウト変更S
            .NRangaiUpper1 = txtRangaiUpper1.DBValue                            ' 備考１
            .NRangaiUpper2 = txtRangaiUpper2.DBValue                            ' 備考２
            'レイアウト変更E
            .NZeimuShochoName = txtZeimuShochoName.DBValue                      ' 税務署長
            .ZeimuShochoNameKbn = txtZeimuShochoName.IsOverWrite                ' 税務署長（上書区分）

            '16.05 該当の場合確定申告とする
            If optNozeichiAddressInyoMotoKbn1.Checked = True Then
                .NozeichiAddressInyoMotoKbn = "1"
            Else
                .NozeichiAddressInyoMotoKbn = "0"
            End If

            .NNozeichiAddress1 = txtNozeichiAddress1.DBValue                    ' 納税地
            .NNozeichiAddress2 = txtNozeichiAddress2.DBValue                    ' 納税地
            .NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite               ' 納税地（上書区分）
            ' The phone number does not use DBValue like the other fields. An empty Value stores
            ' String.Empty, not DBNull. Any other Value stores the control's Text as displayed.
            If txtNozeichiTel.Value.Equals(String.Empty) Then
                .NozeichiTel = String.Empty
            Else
                .NozeichiTel = txtNozeichiTel.Text
            End If
            .NozeichiTelKbn = txtNozeichiTel.IsOverWrite                        ' 納税地電話番号（上書区分）
            .NYagoFurigana = txtYagoFurigana.DBValue                            ' 屋号フリガナ
            .YagoFuriganaKbn = txtYagoFurigana.IsOverWrite                      ' 屋号フリガナ（上書区分）
            .NYago = txtYago.DBValue                                            ' 屋号
            .YagoKbn = txtYago.IsOverWrite                                      ' 屋号（上書区分）
            .NDaihyoshaFurigana = txtDaihyoshaNameFrigana.DBValue               ' 代表者名(フリガナ)
            .DaihyoshaFuriganaKbn = txtDaihyoshaNameFrigana.IsOverWrite         ' 代表者名(フリガナ)（上書区分）
            .NDaihyoshaName = txtDaihyoshaName.DBValue                          ' 代表者名
            .DaihyoshaNameKbn = txtDaihyoshaName.IsOverWrite                    ' 代表者名（上書区分）
            .NKeiriTantoshaName = txtKeiriTantoshaName.DBValue                  ' 経理担当者名
            .KeiriTantoshaNameKbn = txtKeiriTantoshaName.IsOverWrite            ' 経理担当者名（上書区分）
            ' Only the first option of the send-form group is read. Its Checked state becomes the
            ' Boolean column, so any other option being selected stores False.
            .ShinkokushoSofuKbn = optShinkokushoSofuKbn1.Checked                ' 申告書送付の要否

            .NShokan = txtShokan.DBValue                                        ' 書面
            .NYohi = txtYohi.DBValue                                            ' 要否
            .NFromKazeiKikan = txtFromKazeiKikan.DBValue                        ' 課税期間（自）
            .NToKazeiKikan = txtToKazeiKikan.DBValue                            ' 課税期間（至）
            ' The selected combo value is passed through ShzNullReplace.NStr with False before it
            ' is stored, the same way the bank and branch kinds are handled below.
            .ShinkokushoKbn = Data2005.ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShinkokusho), False)            ' 種別

            .NFromChukanShinkokuKikan = txtFromChukanShinkokuKikan.DBValue      ' 自
            .NToChukanShinkokuKikan = txtToChukanShinkokuKikan.DBValue          ' 至

            .NKaniKingaku1 = txtKaniKingaku1.DBValue                            ' 控除不足還付税額③
            ' Add 2022.09.14 上書き区分
            If UseOverWrite1 Then
                .KaniKingaku1Kbn = txtKaniKingaku1.IsOverWrite                  ' 控除不足還付税額（上書き区分）
            End If
            ' 追加 2021.11.18 インボイス対応
            .NKaniKingaku6 = txtKaniKingaku6.DBValue                            ' 特定課税仕入れに係る支払対価の額(控除対象特定仕入れの税額の合計額)⑥
            ' The overwrite flag for amount 6 is stored only when fuhyoYoshikiKbn equals the
            ' string "1". The amount itself is always stored.
            If fuhyoYoshikiKbn.Equals("1") Then
                .KaniKingaku6Kbn = txtKaniKingaku6.IsOverWrite                      ' 特定課税仕入れに係る支払対価の額(控除対象特定仕入れの税額の合計額)（上書き区分）
            End If
            ' 追加 2021.11.18 インボイス対応
            .NKaniKingaku2 = txtKaniKingaku2.DBValue                            ' 差引税額(①－②)⑦
            .KaniKingaku2Kbn = txtKaniKingaku2.IsOverWrite                      ' 差引税額(①－②)（上書き区分）
            .NKaniKingaku3 = txtKaniKingaku3.DBValue                            ' 中間納付税額⑧
            .KaniKingaku3Kbn = txtKaniKingaku3.IsOverWrite                      ' 中間納付税額（上書き区分）
            .NKaniKingaku4 = txtKaniKingaku4.DBValue                            ' 納付税額(③－⑧)④
            .KaniKingaku4Kbn = txtKaniKingaku4.IsOverWrite                      ' 納付税額（上書き区分）
            .NKaniKingaku5 = txtKaniKingaku5.DBValue                            ' 差引中間納付税額(⑧－②)⑤
            .KaniKingaku5Kbn = txtKaniKingaku5.IsOverWrite                      ' 差引中間納付税額（上書き区分）
            '2.3追加,課税標準額追加
            .NKaniKingaku7 = txtKaniKingaku7.DBValue                            ' 売上（収入）金額等
            .NKaniKingaku8 = txtKaniKingaku8.DBValue                            ' 仕入れに係る対価の額の合計額
            .NKaniKingaku9 = txtKaniKingaku9.DBValue                            ' 課税標準額
            .NKaniKingaku10 = txtKaniKingaku10.DBValue                          ' 控除対象仕入税
            .NKaniKingaku11 = txtKaniKingaku11.DBValue                          ' 2白色
            .NKaniKingaku12 = txtKaniKingaku12.DBValue                          ' 返還等対価に係る税額
            .NKaniKingaku13 = txtKaniKingaku13.DBValue                          ' (地)貸倒れに係る税額
            .NKaniKingaku14 = txtKaniKingaku14.DBValue                          ' 控除対象仕入税

            ' Add 2022.09.14 上書き区分
            If UseOverWrite15 Then
                .KaniKingaku15Kbn = txtKaniKingaku15.IsOverWrite                  ' 控除不足還付税額（上書き区分）
            End If


            .NKaniKingaku15 = txtKaniKingaku15.DBValue
            .NKaniKingaku16 = txtKaniKingaku16.DBValue                          ' 納付税額
            .NKaniKingaku17 = txtKaniKingaku17.DBValue                          ' 還付税額
            ' Amounts 17 and 18 always store their overwrite state. Amounts 19 to 26 store only
            ' their values.
            .KaniKingaku17Kbn = txtKaniKingaku17.IsOverWrite
            .NKaniKingaku18 = txtKaniKingaku18.DBValue                          ' 中間納付還付税額
            .KaniKingaku18Kbn = txtKaniKingaku18.IsOverWrite
            .NKaniKingaku19 = txtKaniKingaku19.DBValue                          ' 既確定税額
            .NKaniKingaku20 = txtKaniKingaku20.DBValue                          ' 差引納付税額
            .NKaniKingaku21 = txtKaniKingaku21.DBValue                          ' 中間納付額
            .NKaniKingaku22 = txtKaniKingaku22.DBValue                          ' 既確定税額
            .NKaniKingaku23 = txtKaniKingaku23.DBValue                          ' 差引納付額
            .NKaniKingaku24 = txtKaniKingaku24.DBValue                          ' 課税売上割合
            .NKaniKingaku25 = txtKaniKingaku25.DBValue                          ' 仕入税額計算区分31表
            .NKaniKingaku26 = txtKaniKingaku26.DBValue                          ' 仕入税額計算区分32表

            ' Each Yuko/Muko pair comes from two separate check boxes and is stored as two
            ' Booleans. Nothing here stops both boxes of a pair from being checked, or both from
            ' being clear.
            .KappuKijunYuko = chkKappuKijunYuko.Checked                         ' 割賦基準有
            .KappuKijunMuko = chkKappuKijunMuko.Checked                         ' 割賦基準無
            .NobebaraiKijunYuko = chkNobebaraiKijunYuko.Checked                 ' 延払基準有
            .NobebaraiKijunMuko = chkNobebaraiKijunMuko.Checked                 ' 延払基準無
            .KojiShinkoKijunYuko = chkKojiShinkoKijunYuko.Checked               ' 工事進行基準有
            .KojiShinkoKijunMuko = chkKojiShinkoKijunMuko.Checked               ' 工事進行基準無
            '2017/04/27 H29消費改正 チェック項目追加 S
            .GenkinShugiYuko = chkGenkinShugiYuko.Checked
            .GenkinShugiMuko = chkGenkinShugiMuko.Checked
            '2017/04/27 H29消費改正 チェック項目追加 E
            .TokureiYuko = chkTokureiYuko.Checked                               ' 特例有
            .TokureiMuko = chkTokureiMuko.Checked                               ' 特例無
            .NKazeiUriage1Kingaku = txtKazeiUriage1Kingaku.DBValue              ' 課税売上額1
            .NKazeiUriage1Rate = txtKazeiUriage1Rate.DBValue                    ' 課税売上割合 =
            .KazeiUriage1RateKbn = txtKazeiUriage1Rate.IsOverWrite              ' 課税売上割合 =（上書き区分）
            .NKazeiUriage2Kingaku = txtKazeiUriage2Kingaku.DBValue              ' 4の事業 課税売上額1
            .NKazeiUriage2Rate = txtKazeiUriage2Rate.DBValue                    ' 4の事業 課税売上割合 =
            .KazeiUriage2RateKbn = txtKazeiUriage2Rate.IsOverWrite              ' 4の事業 課税売上割合 =（上書き区分）
            .NKazeiUriage3Kingaku = txtKazeiUriage3Kingaku.DBValue              ' 5の事業 課税売上額1
            .NKazeiUriage3Rate = txtKazeiUriage3Rate.DBValue                    ' 5の事業 課税売上割合 =
            .KazeiUriage3RateKbn = txtKazeiUriage3Rate.IsOverWrite              ' 5の事業 課税売上割合 =（上書き区分）
            .NKazeiUriage4Kingaku = txtKazeiUriage4Kingaku.DBValue              ' 4の事業2 課税売上額1
            .NKazeiUriage4Rate = txtKazeiUriage4Rate.DBValue                    ' 4の事業2 課税売上割合 =
            .KazeiUriage4RateKbn = txtKazeiUriage4Rate.IsOverWrite              ' 4の事業2 課税売上割合 =（上書き区分）
            .NKazeiUriage5Kingaku = txtKazeiUriage5Kingaku.DBValue              ' 5の事業2 課税売上額1
            .NKazeiUriage5Rate = txtKazeiUriage5Rate.DBValue                    ' 5の事業2 課税売上割合 =
            .KazeiUriage5RateKbn = txtKazeiUriage5Rate.IsOverWrite              ' 5の事業2 課税売上割合 =（上書き区分）
            .NKazeiUriagekei = txtKazeiUriagekei.DBValue                        ' 5の事業2
            .NKazeiUriagekeiKbn = txtKazeiUriagekei.IsOverWrite
            'H29追加
            If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then
                .KazeiUriage1KingakuKbn = txtKazeiUriage1Kingaku.IsOverWrite
                .KazeiUriage2KingakuKbn = txtKazeiUriage2Kingaku.IsOverWrite
                .KazeiUriage3KingakuKbn = txtKazeiUriage3Kingaku.IsOverWrite
                .KazeiUriage4KingakuKbn = txtKazeiUriage4Kingaku.IsOverWrite
                .KazeiUriage5KingakuKbn = txtKazeiUriage5Kingaku.IsOverWrite
            End If

            .TokureitekiyoYuko = chkTokureitekiyoYuko.Checked                   ' 特例の適用有
            .TokureitekiyoMuko = chkTokureitekiyoMuko.Checked                   ' 特例の適用無
            .NKazeiHyojun3PKingaku = txtKazeiHyojun3PKingaku.DBValue            ' 課税標準額3％適用分
            .KazeiHyojun3PKingakuKbn = txtKazeiHyojun3PKingaku.IsOverWrite      ' 課税標準額3％適用分（上書き区分）
            .NShohizei3PKingaku = txtShohizei3PKingaku.DBValue                  ' 消費税3％適用分
            .Shohizei3PKingakuKbn = txtShohizei3PKingaku.IsOverWrite            ' 消費税3％適用分（上書き区分）
            .NKazeiHyojun4PKingaku = txtKazeiHyojun4PKingaku.DBValue            ' 課税標準額4％適用分
            .KazeiHyojun4PKingakuKbn = txtKazeiHyojun4PKingaku.IsOverWrite      ' 課税標準額4％適用分（上書き区分）
            .NShohizei4PKingaku = txtShohizei4PKingaku.DBValue                  ' 消費税4％適用分
            .Shohizei4PKingakuKbn = txtShohizei4PKingaku.IsOverWrite            ' 消費税4％適用分（上書き区分）
            .NKazeiHyojun6_3PKingaku = txtKazeiHyojun63PKingaku.DBValue         ' 課税標準額6.3％適用分
            .KazeiHyojun6_3PKingakuKbn = txtKazeiHyojun63PKingaku.IsOverWrite   ' 課税標準額6.3％適用分（上書き区分）
            .NShohizei6_3PKingaku = txtShohizei63PKingaku.DBValue               ' 消費税6.3％適用分
            .Shohizei6_3PKingakuKbn = txtShohizei63PKingaku.IsOverWrite         ' 消費税6.3％適用分（上書き区分）
            .NChihoShohizei4PKingaku = txtChihoShohizei4PKingaku.DBValue        ' 地方消費税4％適用分
            .ChihoShohizei4PKingakuKbn = txtChihoShohizei4PKingaku.IsOverWrite  ' 地方消費税4％適用分（上書き区分）
            .NChihoShohizei6_3PKingaku = txtChihoShohizei63PKingaku.DBValue     ' 地方消費税6.3％適用分
            .ChihoShohizei6_3PKingakuKbn = txtChihoShohizei63PKingaku.IsOverWrite '地方消費税6.3％適用分（上書き区分）

            '振込先1
            .BankName = cboBankName.Text                                       ' 銀行・信金・協組
            ' The bank name is the combo's Text, which may be typed rather than chosen. The bank
            ' kind, however, is the selected item's value, converted by ShzNullReplace.NStr.
            .BankKbn = Data2005.ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboBankKbn), False)
            .NShitenName = txtShitenName.DBValue                               ' 支店名
            .ShitenKbn = Data2005.ShzNullReplace.NStr(ShzUICommon.GetSelectedComboValue(cboShitenKbn), False)
            .YokinName = cboYokinName.Text                                      ' 預金科目
            .NKozaBango = txtKozaBango.DBValue                                  ' 口座番号
            .NYokinNo1 = txtYokinNo1.DBValue                                    ' 預金者
            .NYokinNo2 = txtYokinNo2.DBValue                                    ' 預金者
            .NYubinkyokuName = txtYubinkyokuName.DBValue                        ' 郵便局

            .NRangaiLower1 = txtRangaiLower1.DBValue                            ' 備考３
            .NRangaiLower2 = txtRangaiLower2.DBValue                            ' 備考４

            ' Stamps the row with the ID of the user in the current UserContext.
            .LastUpdateUserID = UserContext.User.UserID                         ' 最終更新者ID

        End With
    End Sub
#End Region
#Region "還付税額計算"
    ''' <summary>
    ''' Clamps a negative input to zero and returns any other value unchanged. For example, -3.5
    ''' gives 0, and 12.5 gives 12.5.
    ''' </summary>
    Private Function CheckKazeiUriageRate(ByVal value As Decimal) As Decimal
        If value < 0 Then
            Return 0
        Else
            Return value
        End If
    End Function
#End Region

#Region "基本部入力チェック"
    ''' <summary>
    ''' The result is inverted from a pass flag: True means a check failed and False means the page
    ''' is acceptable. The checks stop at the first failure. Each failure shows a message, marks the
    ''' control with SetError and moves focus to it, so the user lands on that field.
    ''' </summary>
    Protected Overloads Overrides Function PageCheck() As Boolean
        '課税期間（自）の入力チェック
        If txtFromKazeiKikan.DBValue Is DBNull.Value Then

            ' The missing start, the missing end and an invalid range all use the same message
            ' key, ERROR_TOKAZEIKIKAN. Only the control that gets marked differs.
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            Call txtFromKazeiKikan.Focus()
            Return True
        End If

        '課税期間（至）の入力チェック
        If txtToKazeiKikan.DBValue Is DBNull.Value Then
            'エラーメッセージ処理
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtToKazeiKikan.SetError()
            Call txtToKazeiKikan.Focus()
            Return True
        Else
            'Add Start 2015/06/01
            If txtToKazeiKikan.Value <= txtFromKazeiKikan.Value OrElse txtFromKazeiKikan.Value.AddYears(1) <= txtToKazeiKikan.Value Then
                ' The range check compares the period's Value dates and rejects two cases: an end
                ' on or before the start, and an end on or after the start plus one year. For
                ' example, a period from the first of a month to the last day before the same date
                ' next year passes. Moving the end one day later makes it equal to the start's
                ' AddYears(1), so the page is rejected.
                UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
                txtToKazeiKikan.SetError()
                Call txtToKazeiKikan.Focus()
                Return True
            End If
            'Add End 2015/06/01
        End If

        '中間申告期間
        If txtFromChukanShinkokuKikan.DBValue Is DBNull.Value OrElse txtToChukanShinkokuKikan.DBValue Is DBNull.Value Then
        Else
            'Add Start 2015/06/01
            If txtToChukanShinkokuKikan.Value <= txtFromChukanShinkokuKikan.Value OrElse txtFromChukanShinkokuKikan.Value.AddYears(1) <= txtToChukanShinkokuKikan.Value Then
                ' The interim filing period is optional. It is checked only when both ends hold a
                ' value, and it is then held to the same one-year rule as the taxable period,
                ' under the message key ERROR_Chukankikan.
                UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtToChukanShinkokuKikan.SetError()
                Call txtToChukanShinkokuKikan.Focus()
                Return True
            End If
            'Add End 2015/06/01

        End If
        ' This runs only after every check has passed. The control's text is shortened with MidB
        ' to position 1, length 20. The same text is then written straight into the BankName
        ' column of the first row of T_Shz8perShinkokushoKani, so the control and that row agree.
        cboBankName.Text = Strings.MidB(cboBankName.Text, 1, 20)
        CommonDS.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0).BankName = cboBankName.Text


        ' False reports that no check failed, so the caller may continue.
        Return False
    End Function
#End Region


End Class
