' Handles the form's control events and validates the page before it is left. Radio buttons choose
' which address and phone values from the first row of CommonDS.ShzKomonsakiInfoData are offered
' to m_overWriteControler. Paired checkboxes are kept so that at most one of each pair is checked.
' Picking a bank fills the branch, deposit type and account fields, and the return-type combo
' enables or clears the interim period dates. The style radio buttons and three checkboxes rerun
' SetData, ExecAutoCalc and ShowData, and PageCheck checks the dates before it stores the trimmed
' bank name into T_Shz6ShuShinkokushoKani.
Option Strict Off
Option Explicit On

Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'ロード終了済フラグ

    Private Sub optNozeichiAddressInyoMoto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNozeichiAddressInyoMotoKbn0.CheckedChanged, optNozeichiAddressInyoMotoKbn1.CheckedChanged
        ' Any failure, including an empty M_CmmKomonsakiInfo table at index 0, ends in the error
        ' message box rather than escaping the handler.
        Try

            Dim rdoDataSource As Framework.UI.JalnorexRadioButton

            rdoDataSource = CType(sender, Framework.UI.JalnorexRadioButton)

            ' Changes made from code, when the button is not the active control, are ignored, so
            ' only a user's click offers new values.
            If Not Me.ActiveControl Is rdoDataSource Then
                Exit Sub
            End If

            ' Switching buttons raises CheckedChanged on both of them, so the one being cleared
            ' stops here and the work is done once.
            If Not rdoDataSource.Checked Then
                Exit Sub
            End If

            Dim NozeichiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            ' The first branch takes the representative's addresses and DaihyoshaTel only when
            ' m_HojinKojinKbn is true and Kbn0 is checked. Every other case takes NAddress1/2 and
            ' Tel1. For example, with m_HojinKojinKbn false and Kbn0 checked, Not m_HojinKojinKbn
            ' is true, so the second branch runs.
            If m_HojinKojinKbn _
                        AndAlso optNozeichiAddressInyoMotoKbn0.Checked Then

                ' Each Add passes the editor, its current DBValue, the candidate value from the
                ' row and the editor's own overwrite flag.
                m_overWriteControler.Add(txtNozeichiAddress1, DirectCast(txtNozeichiAddress1, Framework.UI.JalnorexTextEditor).DBValue, NozeichiInfo.NDaihyoshaAddress1, txtNozeichiAddress1.IsOverWrite)
                m_overWriteControler.Add(txtNozeichiAddress2, DirectCast(txtNozeichiAddress2, Framework.UI.JalnorexTextEditor).DBValue, NozeichiInfo.NDaihyoshaAddress2, txtNozeichiAddress2.IsOverWrite)
                ' The phone number goes through UIUtil.SetTelText before it is offered, while the
                ' address values are passed as stored.
                m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.DBValue, UIUtil.SetTelText(NozeichiInfo.DaihyoshaTel), txtNozeichiTel.IsOverWrite)

            ElseIf Not m_HojinKojinKbn _
                OrElse (m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn1.Checked) Then

                m_overWriteControler.Add(txtNozeichiAddress1, DirectCast(txtNozeichiAddress1, Framework.UI.JalnorexTextEditor).DBValue, NozeichiInfo.NAddress1, txtNozeichiAddress1.IsOverWrite)
                m_overWriteControler.Add(txtNozeichiAddress2, DirectCast(txtNozeichiAddress2, Framework.UI.JalnorexTextEditor).DBValue, NozeichiInfo.NAddress2, txtNozeichiAddress2.IsOverWrite)
                m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.DBValue, UIUtil.SetTelText(NozeichiInfo.Tel1), txtNozeichiTel.IsOverWrite)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the overwrite flags of the two address editors in step when the user toggles the first
    ''' one.
    ''' </summary>
    Private Sub txtNozeichiAddress1_OverWriteCheckedChanged() Handles txtNozeichiAddress1.OverWriteCheckedChanged
        Try
            If Not Me.ActiveControl Is txtNozeichiAddress1 Then
                Exit Sub
            End If
            ' ChangeOverWrite is called while txtNozeichiAddress2 is the active control, and then
            ' focus goes back. Once both flags match, the inequality test here and in the twin
            ' handler stops any further toggling.
            If txtNozeichiAddress1.IsOverWrite <> txtNozeichiAddress2.IsOverWrite Then
                Me.ActiveControl = txtNozeichiAddress2
                m_overWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeichiAddress1
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the handler above, for a toggle made on the second address editor.
    ''' </summary>
    Private Sub txtNozeichiAddress2_OverWriteCheckedChanged() Handles txtNozeichiAddress2.OverWriteCheckedChanged
        Try
            If Not Me.ActiveControl Is txtNozeichiAddress2 Then
                Exit Sub
            End If
            If txtNozeichiAddress2.IsOverWrite <> txtNozeichiAddress1.IsOverWrite Then
                Me.ActiveControl = txtNozeichiAddress1
                m_overWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeichiAddress2
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checking one box of a Yuko/Muko pair clears its partner, and unchecking does nothing. Both
    ''' may be left unchecked, but never both checked. Clearing the partner raises its handler,
    ''' which exits because that box is now unchecked. The pairs below follow the same rule.
    ''' </summary>
    Private Sub chkKappuKijunYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKappuKijunYuko.CheckedChanged
        Try
            If chkKappuKijunYuko.Checked Then
                chkKappuKijunMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkKappuKijunMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKappuKijunMuko.CheckedChanged
        Try
            If chkKappuKijunMuko.Checked Then
                chkKappuKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkNobebaraiKijunYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged
        Try
            If chkNobebaraiKijunYuko.Checked Then
                chkNobebaraiKijunMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkNobebaraiKijunMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged
        Try
            If chkNobebaraiKijunMuko.Checked Then
                chkNobebaraiKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkKojiShinkoKijunYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKojiShinkoKijunYuko.CheckedChanged
        Try
            If chkKojiShinkoKijunYuko.Checked Then
                chkKojiShinkoKijunMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkKojiShinkoKijunMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKojiShinkoKijunMuko.CheckedChanged
        Try
            If chkKojiShinkoKijunMuko.Checked Then
                chkKojiShinkoKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkGenkinShugiYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenkinShugiYuko.CheckedChanged
        Try
            If chkGenkinShugiYuko.Checked Then
                chkGenkinShugiMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkGenkinShugiMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenkinShugiMuko.CheckedChanged
        Try
            If chkGenkinShugiMuko.Checked Then
                chkGenkinShugiYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive pairing for the Tokurei boxes.
    ''' </summary>
    Private Sub chkTokureiYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureiYuko.CheckedChanged
        Try
            If chkTokureiYuko.Checked Then
                chkTokureiMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkTokureiMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureiMuko.CheckedChanged
        Try
            If chkTokureiMuko.Checked Then
                chkTokureiYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive pairing for the Tokureitekiyo boxes.
    ''' </summary>
    Private Sub chkTokureitekiyoYuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureitekiyoYuko.CheckedChanged
        Try
            If chkTokureitekiyoYuko.Checked Then
                chkTokureitekiyoMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkTokureitekiyoMuko_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureitekiyoMuko.CheckedChanged
        Try
            If chkTokureitekiyoMuko.Checked Then
                chkTokureitekiyoYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cboBankName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBankName.SelectedIndexChanged
        '画面初期化中は処理を強制的に抜ける
        Try
            ' Exiting while m_isFinishedLoading is false keeps selections made while the combo is
            ' being filled from overwriting saved field values.
            If Not m_isFinishedLoading Then Exit Sub
            If cboBankName.SelectedItem Is Nothing Then Exit Sub

            ' The selected Value is inserted into the filter text unquoted. Only the first
            ' matching row is used, and when nothing matches the branch, deposit and account
            ' fields keep their old contents.
            Dim drs As ShzKomonsakiBankData.M_CmmKomonsakiBankRow() = CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select(String.Format("BankID={0}", cboBankName.SelectedItem.Value))
            If 0 < drs.Length() Then
                txtShitenName.Text = drs(0).ShitenName

                ' 銀行種別の末尾に総称「預金」が付加されているため削除して設定
                If drs(0).YokinShubetsu.EndsWith("預金") Then
                    ' For example, a 4-character type ending in the 2-character suffix keeps only
                    ' its first 2 characters.
                    cboYokinName.Text = drs(0).YokinShubetsu.Substring(0, drs(0).YokinShubetsu.Length - "預金".Length)
                Else
                    cboYokinName.Text = drs(0).YokinShubetsu
                End If

                txtKozaBango.Text = drs(0).KozaCode
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cboShinkokusho_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboShinkokushoKbn.SelectedIndexChanged
        Try
            ' String.Equals(Object) is true only when Value is a String, so a numeric Value
            ' matches neither branch. Values other than "1" to "4" leave both date fields as they
            ' are, and a null SelectedItem throws into the catch below.
            If "1".Equals(cboShinkokushoKbn.SelectedItem.Value) OrElse "3".Equals(cboShinkokushoKbn.SelectedItem.Value) Then
                txtFromChukanShinkokuKikan.Enabled = False
                ' Clearing the dates, and not only disabling them, matters because PageCheck skips
                ' the interim range checks for DBNull, so hidden stale dates cannot fail
                ' validation.
                txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                txtToChukanShinkokuKikan.Enabled = False
                txtToChukanShinkokuKikan.DBValue = DBNull.Value
            ElseIf "2".Equals(cboShinkokushoKbn.SelectedItem.Value) OrElse "4".Equals(cboShinkokushoKbn.SelectedItem.Value) Then
                txtFromChukanShinkokuKikan.Enabled = True
                ' Enabling keeps whatever dates the fields already hold.
                txtToChukanShinkokuKikan.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub txtFromKazeiKikan_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtFromKazeiKikan.Validated
        Try
            ' The number display is refreshed from the new start of the tax period only after the
            ' field has passed validation.
            ShzUICommon.HojinKojinNumberDisply(UserContext, txtHojinNumber, lblKojinNumberStatus, lblHojinKojinNumberFuyou, CommonDS.ShzKomonsakiInfoData, txtFromKazeiKikan.Value)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optShinkokushoYoshiki2Kbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optShinkokushoYoshiki2Kbn0.CheckedChanged

        ' Only the newly checked button acts. This style hides the panel and disables both of its
        ' checkboxes whatever the client type.
        If optShinkokushoYoshiki2Kbn0.Checked Then
            UIUtil.SetEnable(lblIchirenCode1, True, UIUtil.TextState.Normal)
            pnlTsuchiKiboKbn.Visible = False
            chkFurikaeKeizokuKbn.Enabled = False
            chkKozaDoiKbn.Enabled = False
            UIUtil.SetEnable(lblKozaDoiKbn, False, UIUtil.TextState.Normal)
            ' SetShuturyokuYoshiki runs before the refresh, so the refresh sees the style just
            ' chosen.
            SetShuturyokuYoshiki()
            ' The refresh is skipped while CommonDS is Nothing or m_IsPageAfterSelecting is set.
            ' Otherwise SetData, ExecAutoCalc and ShowData run in the same order as in the other
            ' two refresh handlers.
            If Not Me.CommonDS Is Nothing AndAlso Not m_IsPageAfterSelecting Then
                SetData()
                ExecAutoCalc()
                ShowData()
            End If
        End If

    End Sub


    Private Sub optShinkokushoYoshiki2Kbn1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optShinkokushoYoshiki2Kbn1.CheckedChanged
        If optShinkokushoYoshiki2Kbn1.Checked Then
            pnlTsuchiKiboKbn.Visible = True
            ' For an IsHojinKomonsaki client the panel is shown but its two checkboxes stay
            ' disabled, matching the other style. For other clients they are enabled and
            ' lblIchirenCode1 is disabled instead.
            If IsHojinKomonsaki() Then
                chkFurikaeKeizokuKbn.Enabled = False
                UIUtil.SetEnable(lblIchirenCode1, True, UIUtil.TextState.Normal)
                chkKozaDoiKbn.Enabled = False
                UIUtil.SetEnable(lblKozaDoiKbn, False, UIUtil.TextState.Normal)
            Else
                chkFurikaeKeizokuKbn.Enabled = True
                UIUtil.SetEnable(lblIchirenCode1, False, UIUtil.TextState.Normal)
                chkKozaDoiKbn.Enabled = True
                UIUtil.SetEnable(lblKozaDoiKbn, True, UIUtil.TextState.Normal)
            End If
            SetShuturyokuYoshiki()
            If Not Me.CommonDS Is Nothing AndAlso Not m_IsPageAfterSelecting Then
                SetData()
                ExecAutoCalc()
                ShowData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any change to the three panel checkboxes reruns the same guarded refresh as the style
    ''' buttons.
    ''' </summary>
    Private Sub chkBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTsuchiKiboKbn.CheckedChanged, chkFurikaeKeizokuKbn.CheckedChanged, chkKozaDoiKbn.CheckedChanged
        If Not Me.CommonDS Is Nothing AndAlso Not m_IsPageAfterSelecting Then
            SetData()
            ExecAutoCalc()
            ShowData()
        End If
    End Sub

    ''' <summary>
    ''' True means a check failed: a message has been shown and focus moved to the bad field. Checks
    ''' stop at the first failure. False means the page passed, and only then is the bank name
    ''' stored.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        If txtFromKazeiKikan.DBValue Is DBNull.Value Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        End If
        ' A present start date must also satisfy IsJigyoNendoDate, and it reports the same message
        ' as an empty one.
        If Not IsJigyoNendoDate(txtFromKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        End If

        ' OrElse tests DBNull first, so Value is never compared while the end date is empty. The
        ' end date must not fall before the start and must fall less than one year after it. For
        ' example, with start D, an end of D plus one year fails, and one day earlier passes if
        ' IsJigyoNendoDate accepts it.
        If Me.txtToKazeiKikan.DBValue Is DBNull.Value OrElse _
            Me.txtToKazeiKikan.Value < Me.txtFromKazeiKikan.Value OrElse _
            Me.txtFromKazeiKikan.Value.AddYears(1) <= Me.txtToKazeiKikan.Value OrElse Not IsJigyoNendoDate(Me.txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtToKazeiKikan.SetError()
            txtToKazeiKikan.Focus()
            Return True
        End If

        ' A blank interim start is allowed, but a filled one must pass IsInRange against the tax
        ' period just validated.
        If Not Me.txtFromChukanShinkokuKikan.DBValue Is DBNull.Value AndAlso _
                       Not Me.IsInRange(Me.txtFromChukanShinkokuKikan.Value, Me.txtFromKazeiKikan.Value, Me.txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
            txtFromChukanShinkokuKikan.SetError()
            txtFromChukanShinkokuKikan.Focus()
            Return True
        End If

        ' The same range rule applies independently to the interim end date.
        If Not Me.txtToChukanShinkokuKikan.DBValue Is DBNull.Value AndAlso _
                       Not Me.IsInRange(Me.txtToChukanShinkokuKikan.Value, Me.txtFromKazeiKikan.Value, Me.txtToKazeiKikan.Value) Then
            UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
            txtToChukanShinkokuKikan.SetError()
            txtToChukanShinkokuKikan.Focus()
            Return True
        End If

        ' Only when both interim dates are filled are they checked against each other, under the
        ' same rule as the tax period: the end is not before the start and comes less than one
        ' year after it.
        If Not Me.txtFromChukanShinkokuKikan.DBValue Is DBNull.Value AndAlso Not Me.txtToChukanShinkokuKikan.DBValue Is DBNull.Value Then
            If (Me.txtToChukanShinkokuKikan.Value < Me.txtFromChukanShinkokuKikan.Value) OrElse _
                               (Me.txtFromChukanShinkokuKikan.Value.AddYears(1) <= Me.txtToChukanShinkokuKikan.Value) Then
                UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtToChukanShinkokuKikan.SetError()
                txtToChukanShinkokuKikan.Focus()
                Return True
            End If
        End If

        ' Strings.MidB cuts the name from position 1 with length 20. The cut text is written back
        ' to the combo, so the screen shows exactly what goes into the first row's BankName.
        cboBankName.Text = Framework.Library.Strings.MidB(cboBankName.Text, 1, 20)
        CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).BankName = cboBankName.Text
        Return False
    End Function

End Class
