' Handles the controls of one settings page and checks its input before it is saved. Paired
' checkboxes behave as either-or switches. Choosing a bank copies that bank's branch, deposit type
' and account number from the bank table in CommonDS into the screen. The category combo turns the
' interim-period date boxes on or off. Three checkboxes push screen values into CommonDS,
' recalculate, then redisplay. PageCheck runs its date checks in a fixed order and, only when all
' pass, trims the bank name and stores it in the first row of the page's table.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiBankData

Partial Public Class frmShzVR051ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    ''' <summary>「無効」がチェックされたとき「有効」のチェックを解除する</summary>
    Private Sub chkKappuKijunMuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkKappuKijunMuko.CheckedChanged

        ' When one box of a pair becomes checked, its partner is cleared. Unchecking never touches
        ' the partner, so both boxes may be empty but never both checked. Clearing the partner
        ' raises the partner's own handler, which does nothing because that box is now unchecked,
        ' so the two handlers cannot loop.
        Try
            If chkKappuKijunMuko.Checked Then
                chkKappuKijunYuko.Checked = False
            End If

        Catch ex As Exception
            ' The error is shown and not rethrown, so the checkbox event still completes and the
            ' form stays usable.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「有効」がチェックされたとき「無効」のチェックを解除する</summary>
    Private Sub chkNobebaraiKijunYuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged

        ' Same either-or rule for this pair; each pair has one handler per box so either box can
        ' win.
        Try
            If chkNobebaraiKijunYuko.Checked Then
                chkNobebaraiKijunMuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「無効」がチェックされたとき「有効」のチェックを解除する</summary>
    Private Sub chkNobebaraiKijunMuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged

        Try
            If chkNobebaraiKijunMuko.Checked Then
                chkNobebaraiKijunYuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「有効」がチェックされたとき「無効」のチェックを解除する</summary>
    Private Sub chkKojiShinkoKijunYuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkKojiShinkoKijunYuko.CheckedChanged

        Try
            If chkKojiShinkoKijunYuko.Checked Then
                chkKojiShinkoKijunMuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「無効」がチェックされたとき「有効」のチェックを解除する</summary>
    Private Sub chkKojiShinkoKijunMuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkKojiShinkoKijunMuko.CheckedChanged

        Try
            If chkKojiShinkoKijunMuko.Checked Then
                chkKojiShinkoKijunYuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「有効」がチェックされたとき「無効」のチェックを解除する</summary>
    Private Sub chkGenkinShugiYuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkGenkinShugiYuko.CheckedChanged

        ' Same either-or rule for this pair.
        Try
            If chkGenkinShugiYuko.Checked Then
                chkGenkinShugiMuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「無効」がチェックされたとき「有効」のチェックを解除する</summary>
    Private Sub chkGenkinShugiMuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkGenkinShugiMuko.CheckedChanged

        Try
            If chkGenkinShugiMuko.Checked Then
                chkGenkinShugiYuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「有効」がチェックされたとき「無効」のチェックを解除する</summary>
    Private Sub chkTokureiYuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkTokureiYuko.CheckedChanged

        ' Same either-or rule for this pair.
        Try
            If chkTokureiYuko.Checked Then
                chkTokureiMuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「無効」がチェックされたとき「有効」のチェックを解除する</summary>
    Private Sub chkTokureiMuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkTokureiMuko.CheckedChanged

        Try
            If chkTokureiMuko.Checked Then
                chkTokureiYuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「有効」がチェックされたとき「無効」のチェックを解除する</summary>
    Private Sub chkTokureitekiyoYuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkTokureitekiyoYuko.CheckedChanged

        ' Same either-or rule for this pair.
        Try
            If chkTokureitekiyoYuko.Checked Then
                chkTokureitekiyoMuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>「無効」がチェックされたとき「有効」のチェックを解除する</summary>
    Private Sub chkTokureitekiyoMuko_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkTokureitekiyoMuko.CheckedChanged

        Try
            If chkTokureitekiyoMuko.Checked Then
                chkTokureitekiyoYuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>選択された銀行の支店名・預金種別・口座番号を表示する</summary>
    Private Sub cboBankName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBankName.SelectedIndexChanged

        Try
            ' Until m_isFinishedLoading is set, selection changes are ignored, so filling the
            ' combo does not overwrite the branch, deposit type and account fields.
            If m_isFinishedLoading = False Then Return
            If cboBankName.SelectedItem Is Nothing Then Return

            ' The selected item's value is placed into the filter unquoted, so a value of 12 gives
            ' "BankID=12". If several rows match, only the first is used. If none match, the three
            ' fields keep their previous contents.
            Dim rows As M_CmmKomonsakiBankRow() = CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select(String.Format("BankID={0}", cboBankName.SelectedItem.Value))

            If rows.Length > 0 Then
                txtShitenName.Text = rows(0).ShitenName

                Dim YokinShubetsu As String
                ' A trailing 預金 is dropped so the text matches the shorter combo entries, e.g.
                ' 普通預金 becomes 普通.
                If rows(0).YokinShubetsu.EndsWith("預金") Then
                    YokinShubetsu = rows(0).YokinShubetsu.Substring(0, rows(0).YokinShubetsu.Length - "預金".Length)
                Else
                    YokinShubetsu = rows(0).YokinShubetsu
                End If

                cboYokinName.SelectedIndex = cboYokinName.FindStringExact(YokinShubetsu.Trim().Replace("　", ""), -1, CType(0, GrapeCity.Win.Input.TargetMember))
                If cboYokinName.SelectedIndex = -1 Then
                    ' Any deposit type with no matching entry falls back to その他 rather than
                    ' leaving the combo blank.
                    cboYokinName.DBValue = "その他"
                End If

                txtKozaBango.Text = rows(0).KozaCode

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>選択されている「中間申告を行う申告」によって、項目の使用可否を設定する。</summary>
    Private Sub cboShinkokusho_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboShinkokushoKbn.SelectedIndexChanged

        Try
            ' Values 1 and 3 disable both interim dates and clear them, so no stale dates remain.
            ' Values 2 and 4 enable them but keep whatever was entered. Any other value changes
            ' nothing. A null SelectedItem throws and is reported by the catch below.
            If "1".Equals(cboShinkokushoKbn.SelectedItem.Value) OrElse "3".Equals(cboShinkokushoKbn.SelectedItem.Value) Then
                txtFromChukanShinkokuKikan.Enabled = False
                txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                txtToChukanShinkokuKikan.Enabled = False
                txtToChukanShinkokuKikan.DBValue = DBNull.Value
            ElseIf "2".Equals(cboShinkokushoKbn.SelectedItem.Value) OrElse "4".Equals(cboShinkokushoKbn.SelectedItem.Value) Then
                txtFromChukanShinkokuKikan.Enabled = True
                txtToChukanShinkokuKikan.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>課税期間の開始日に応じて法人・個人番号の表示を設定する</summary>
    Private Sub txtFromKazeiKikan_Validated(sender As Object, e As System.EventArgs) Handles txtFromKazeiKikan.Validated

        Try
            ' Runs on Validated, so the start date has already been committed. That date and the
            ' client info in CommonDS decide what the number box and the two labels show.
            ShzUICommon.HojinKojinNumberDisply(UserContext, txtHojinNumber, lblKojinNumberStatus, lblHojinKojinNumberFuyou, CommonDS.ShzKomonsakiInfoData, Me.txtFromKazeiKikan.Value)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>チェックボックスの値が変わった時のイベント</summary>
    Private Sub chkBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
             Handles chkTsuchiKiboKbn.CheckedChanged _
                   , chkKozaDoiKbn.CheckedChanged _
                   , chkNiwaritokureiKbn.CheckedChanged
        ' Skipped while CommonDS is not set or while m_IsPageAfterSelecting is on. The order
        ' matters: ExecAutoCalc works from the DataSet, so screen values must be written first,
        ' and ShowData must come last to show the results. There is no Try here, so exceptions
        ' reach the caller.
        If Not CommonDS Is Nothing AndAlso Not m_IsPageAfterSelecting Then

            '画面の入力内容をDataSetへ反映
            SetData()

            'チェックボックスと連動する項目を再計算する 
            ExecAutoCalc()

            '画面を更新する 
            ShowData()


        End If
    End Sub

    ''' <summary>ページの入力内容のチェックを行う。</summary>
    ''' <returns>エラーがあり、フォーカスを移したコントロールがある場合、Trueを返す。</returns>
    Protected Overrides Function PageCheck() As Boolean

        ' Checks run top to bottom and stop at the first failure. Each failure shows a message,
        ' marks the control, moves focus to it and returns True. The start date must be present
        ' and accepted by IsJigyoNendoDate.
        If txtFromKazeiKikan.DBValue Is DBNull.Value Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        ElseIf IsJigyoNendoDate(txtFromKazeiKikan.Value) = False Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        ElseIf txtToKazeiKikan.DBValue Is DBNull.Value OrElse _
               (txtToKazeiKikan.Value < txtFromKazeiKikan.Value OrElse _
               txtFromKazeiKikan.Value.AddYears(1) <= txtToKazeiKikan.Value OrElse _
              IsJigyoNendoDate(txtToKazeiKikan.Value) = False) Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtToKazeiKikan.SetError()
            txtToKazeiKikan.Focus()
            Return True
        ElseIf txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso Not IsInRange(txtFromChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
            txtFromChukanShinkokuKikan.SetError()
            txtFromChukanShinkokuKikan.Focus()
            Return True
        ElseIf txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso Not IsInRange(txtToChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
            txtToChukanShinkokuKikan.SetError()
            txtToChukanShinkokuKikan.Focus()
            Return True
        ElseIf txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso _
              (txtToChukanShinkokuKikan.Value < txtFromChukanShinkokuKikan.Value OrElse _
               txtFromChukanShinkokuKikan.Value.AddYears(1) <= txtToChukanShinkokuKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
            txtToChukanShinkokuKikan.SetError()
            txtToChukanShinkokuKikan.Focus()
            Return True
        End If

        ' Reached only after every check passes. The bank name is cut with MidB from position 1
        ' for 20 and written back to the combo, so the screen shows exactly what is stored.
        cboBankName.Text = MidB(cboBankName.Text, 1, 20)
        ' Writes to row 0 of the page's table, so that table must already hold a row when
        ' PageCheck runs.
        CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0).BankName = cboBankName.Text

        ' False tells the caller no error was found and focus was not moved.
        Return False

    End Function

End Class
