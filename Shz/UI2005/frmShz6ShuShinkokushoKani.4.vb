' Partial form class for the simplified consumption-tax return page, holding its control event
' handlers and page validation. Paired Yuko/Muko checkboxes are kept mutually exclusive: checking
' one clears its partner, but both may be left unchecked. Choosing a bank fills the branch,
' deposit type and account number from the bank master rows in CommonDS. The return-type combo
' enables or clears the interim-period inputs, which changes what PageCheck validates. PageCheck
' validates the periods, then writes the shortened bank name into the first return row; every
' handler catches its own exceptions and shows one generic error message.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiBankData

Partial Public Class frmShz6ShuShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'チェックフラグ

    Private Sub chkNobebaraiKijunMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged
        Try
            ' Only a check clears the partner; an uncheck leaves the partner as it is, so neither
            ' option is forced on.
            If chkNobebaraiKijunMuko.Checked = True Then
                chkNobebaraiKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub chkKojiShinkoKijunYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKojiShinkoKijunYuko.CheckedChanged
        Try
            ' Clearing the partner raises its CheckedChanged, but that handler does nothing
            ' because its Checked is now False, so the two handlers do not loop.
            If chkKojiShinkoKijunYuko.Checked = True Then
                chkKojiShinkoKijunMuko.Checked = False
            End If
        Catch ex As Exception
            ' The exception is swallowed after the message, so the form stays usable and the
            ' checkbox keeps whatever state it reached.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub chkKojiShinkoKijunMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKojiShinkoKijunMuko.CheckedChanged
        Try
            If chkKojiShinkoKijunMuko.Checked = True Then
                chkKojiShinkoKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub chkGenkinShugiYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenkinShugiYuko.CheckedChanged
        Try
            If chkGenkinShugiYuko.Checked = True Then
                chkGenkinShugiMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub chkGenkinShugiMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenkinShugiMuko.CheckedChanged
        Try
            If chkGenkinShugiMuko.Checked = True Then
                chkGenkinShugiYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub chkTokureiYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureiYuko.CheckedChanged
        Try
            If chkTokureiYuko.Checked = True Then
                chkTokureiMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub chkTokureiMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureiMuko.CheckedChanged
        Try
            If chkTokureiMuko.Checked = True Then
                chkTokureiYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub chkTokureitekiyoYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureitekiyoYuko.CheckedChanged
        Try
            If chkTokureitekiyoYuko.Checked = True Then
                chkTokureitekiyoMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub chkTokureitekiyoMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureitekiyoMuko.CheckedChanged
        Try
            If chkTokureitekiyoMuko.Checked = True Then
                chkTokureitekiyoYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金融機関名が変更されたときの処理
    ''' </summary>
    Private Sub cboBankName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBankName.SelectedIndexChanged
        Try
            ' Selection changes before m_isFinishedLoading is set are ignored, so the detail
            ' fields are not filled from the bank master during that time.
            If Not m_isFinishedLoading Then Exit Sub
            If cboBankName.SelectedItem Is Nothing Then Exit Sub

            ' BankID is put into the filter without quotes, so it is compared as a number.
            Dim carrys As M_CmmKomonsakiBankRow() = _
                DirectCast(CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select( _
                    String.Format("BankID={0}", cboBankName.SelectedItem.Value)), M_CmmKomonsakiBankRow())

            ' Only the first matching row is used; with no match the branch, deposit type and
            ' account fields keep their current values.
            If 0 < carrys.Length Then
                ' 明細行の初期化
                txtShitenName.Text = carrys(0).ShitenName

                ' A trailing "預金" is stripped so the text fits the combo's short form, e.g. "普通預金"
                ' becomes "普通"; a value without that suffix is copied unchanged.
                If carrys(0).YokinShubetsu.EndsWith("預金") Then
                    cboYokinName.Text = carrys(0).YokinShubetsu.Substring(0, carrys(0).YokinShubetsu.Length - "預金".Length)
                Else
                    cboYokinName.Text = carrys(0).YokinShubetsu
                End If

                txtKozaBango.Text = carrys(0).KozaCode
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    '''　申告所選択になっている消費税の中間申告区分や中間申告期間等を制御する
    ''' </summary>
    Private Sub cboShinkokusho_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboShinkokusho.SelectedIndexChanged
        Try
            ' Values are compared as strings, so the selected item's Value must be the String "1"
            ' to "4"; any other value changes nothing. If no item is selected, the resulting
            ' exception is caught by the handler below.
            If "1".Equals(cboShinkokusho.SelectedItem.Value) OrElse "3".Equals(cboShinkokusho.SelectedItem.Value) Then
                '中間申告区分が1か3の場合
                txtFromChukanShinkokuKikan.Enabled = False
                ' Clearing both interim dates to DBNull makes PageCheck skip the interim-period
                ' range check.
                txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                txtToChukanShinkokuKikan.Enabled = False
                txtToChukanShinkokuKikan.DBValue = DBNull.Value
            ElseIf "2".Equals(cboShinkokusho.SelectedItem.Value) OrElse "4".Equals(cboShinkokusho.SelectedItem.Value) Then
                '中間申告区分が2か4の場合
                txtFromChukanShinkokuKikan.Enabled = True
                txtToChukanShinkokuKikan.Enabled = True
                ' The IsOverWrite flag on txtKaniKingaku17 is reset only when the interim period
                ' becomes editable; the "1"/"3" branch leaves it untouched.
                txtKaniKingaku17.IsOverWrite = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページのチェック
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        '課税期間 が未入力の場合、
        If txtFromKazeiKikan.DBValue Is DBNull.Value Then
            ' PageCheck returns True when an error is found and False when the page passes; each
            ' check shows its message, marks and focuses the offending field, and stops at the
            ' first failure.
            UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        End If
        '課税期間の範囲が１年以下ではない場合、
        If txtToKazeiKikan.DBValue Is DBNull.Value OrElse txtToKazeiKikan.Value <= txtFromKazeiKikan.Value OrElse txtFromKazeiKikan.Value.AddYears(1) <= txtToKazeiKikan.Value Then
            UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtToKazeiKikan.SetError()
            txtToKazeiKikan.Focus()
            Return True
        End If
        '中間申告期間が入力されている（【課税期間】－「-」－【課税期間】）場合には
        If (txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value) AndAlso (txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value) Then
            '中間申告期間に「-」が含まれているが、中間申告期間の範囲（年月±１ヵ月）の範囲ではない場合
            If txtToChukanShinkokuKikan.Value <= txtFromChukanShinkokuKikan.Value OrElse txtFromChukanShinkokuKikan.Value.AddYears(1) <= txtToChukanShinkokuKikan.Value Then
                ' The same rule is applied to the interim period, but only when both dates are
                ' filled; if only one is entered, no interim check is made.
                UIUtil.ShowMessage(Me.UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtToChukanShinkokuKikan.SetError()
                txtToChukanShinkokuKikan.Focus()
                Return True
            End If
        End If

        '*金融機関名称が全角２０文字を超えた場合、２０文字にカットする*
        'BANKNM_Add
        cboBankName.Text = MidB(cboBankName.Text, 1, 20)
        ' This assumes the return table already holds a row at index 0; the value is only written
        ' after every check has passed.
        CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).BankName = cboBankName.Text

        '正常データを返す
        Return False

    End Function
End Class
