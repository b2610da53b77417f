' Handles events on a form page and validates that page's dates. Choosing a bank fills the branch,
' deposit type and account number fields from the matching bank row in CommonDS. Choosing a return
' type enables or clears the interim period fields. Validating the taxable period start refreshes
' the corporate number display for that date. PageCheck stops at the first failing check, and each
' failure shows a message, marks the field and focuses it. Only when all checks pass does it
' shorten the bank name and store it in the first row of T_ShzV272ShinkokushoIppan.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region "フィールド"

#End Region

#Region "イベント"

    Private Sub cboBankName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBankName.SelectedIndexChanged
        Try
            ' Changes raised before loading finishes are ignored, so filling the combo does not
            ' overwrite the branch and account fields.
            If Not m_isFinishedLoading Then Return
            If cboBankName.SelectedItem Is Nothing Then Return
            ' Select returns an array. If no bank row matches, the lines below throw and the
            ' Catch shows the error instead.
            Dim companyBankRow() As Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiBankData.M_CmmKomonsakiBankRow = CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select(String.Format("BankID={0}", cboBankName.SelectedItem.Value))
            Dim companyBankRecord As Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiBankData.M_CmmKomonsakiBankRow = companyBankRow(0)
            '支店
            txtShitenName.Text = companyBankRecord.ShitenName
            '預金の種類
            If companyBankRecord.YokinShubetsu.EndsWith("預金") Then
                ' A trailing two-character 預金 is dropped before display, so 普通預金 shows as 普通;
                ' other values are shown as they are.
                cboYokinName.Text = companyBankRecord.YokinShubetsu.Substring(0, companyBankRecord.YokinShubetsu.Length - 2)
            Else
                cboYokinName.Text = companyBankRecord.YokinShubetsu
            End If
            '口座番号
            txtKozaBango.Text = companyBankRecord.KozaCode
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub '====================================================================

    Private Sub cboShinkokusho_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShinkokusho.SelectedIndexChanged
        Try
            ' Values "1" and "3" disable and clear the interim fields, and "2" and "4" enable
            ' them. Any other value leaves them as they were. A Nothing SelectedItem throws here
            ' and is reported by the Catch.
            If cboShinkokusho.SelectedItem.Value.Equals("1") OrElse cboShinkokusho.SelectedItem.Value.Equals("3") Then    '法人計算、単体法人計算の場合
                txtFromChukanShinkokuKikan.Enabled = False
                txtToChukanShinkokuKikan.Enabled = False
                ' Clearing to DBNull makes PageCheck skip its interim period checks.
                txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                txtToChukanShinkokuKikan.DBValue = DBNull.Value
            ElseIf cboShinkokusho.SelectedItem.Value.Equals("2") OrElse cboShinkokusho.SelectedItem.Value.Equals("4") Then    '中間申告、単体中間申告の場合
                txtFromChukanShinkokuKikan.Enabled = True
                txtToChukanShinkokuKikan.Enabled = True
                ' Only the interim types reset IsOverWrite on this amount field; the other types
                ' leave it untouched.
                txtIppanKingaku17.IsOverWrite = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub '====================================================================

    ''' <summary>
    ''' 課税期間（自）の値検証イベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト
    ''' </param>
    ''' <param name="e">イベントデータを格納している<see cref="System.EventArgs">EventArgs</see>
    ''' </param>
    ''' <remarks>
    ''' 法人番号の表示制御を行います。
    ''' </remarks>
    Private Sub txtFromKazeiKikan_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromKazeiKikan.Validated
        Try
            ' The start date is passed along, so the corporate number display follows the period
            ' currently entered.
            ShzUICommon.HojinKojinNumberDisply(UserContext, _
                                               txtHojinNumber, _
                                               lblKojinNumberStatus, _
                                               lblHojinKojinNumberFuyou, _
                                               CommonDS.ShzKomonsakiInfoData, _
                                               txtFromKazeiKikan.Value)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' ページチェック
    ''' </summary>
    ''' <returns>ページチェック結果(データ異常があるかどうか)</returns>
    Protected Overrides Function PageCheck() As Boolean
        ' An empty start and a start rejected by IsJigyoNendoDate both show the same message key.
        If txtFromKazeiKikan.DBValue Is DBNull.Value Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        ElseIf Not IsJigyoNendoDate(txtFromKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        End If

        ' The end must be later than the start and earlier than one year after it. An end exactly
        ' one year after the start fails, while one day earlier passes if IsJigyoNendoDate accepts
        ' it.
        If txtToKazeiKikan.DBValue Is DBNull.Value OrElse _
            txtToKazeiKikan.Value <= txtFromKazeiKikan.Value OrElse _
            txtFromKazeiKikan.Value.AddYears(1) <= txtToKazeiKikan.Value OrElse _
            Not IsJigyoNendoDate(txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtToKazeiKikan.SetError()
            txtToKazeiKikan.Focus()
            Return True
        End If

        ' Each interim date is checked only when set, and IsInRange tests it against the taxable
        ' period.
        If txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso _
           Not IsInRange(txtFromChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
            txtFromChukanShinkokuKikan.SetError()
            txtFromChukanShinkokuKikan.Focus()
            Return True
        End If

        If txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso _
             Not IsInRange(txtToChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
            txtToChukanShinkokuKikan.SetError()
            txtToChukanShinkokuKikan.Focus()
            Return True
        End If

        ' When both interim dates are set, they follow the same one-year rule as the taxable
        ' period, and the error is placed on the end field.
        If txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value Then
            If txtToChukanShinkokuKikan.Value <= txtFromChukanShinkokuKikan.Value OrElse _
               txtFromChukanShinkokuKikan.Value.AddYears(1) <= txtToChukanShinkokuKikan.Value Then
                UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtToChukanShinkokuKikan.SetError()
                txtToChukanShinkokuKikan.Focus()
                Return True
            End If
        End If

        ' No message is shown here; only the focus moves to optKoujoZeigakuCalc3.
        If HasKojoCalcError(CommonDS) Then
            optKoujoZeigakuCalc3.Focus()
            Return True
        End If

        ' MidB cuts the bank name from position 1 for a length of 20. This runs only after every
        ' check passes, so a failed check leaves the stored name unchanged.
        cboBankName.Text = MidB(cboBankName.Text, 1, 20)


        ' The write goes to row index 0, so the table must already hold a row.
        CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).BankName = cboBankName.Text
        Return False
    End Function

End Class
