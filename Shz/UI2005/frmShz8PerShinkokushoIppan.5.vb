' Event handlers for this form page keep paired controls consistent and fill fields from client
' master data. The address-source radio buttons pass address and phone values to
' shzOverWriteControler. The two address boxes keep their overwrite flags equal by briefly making
' the partner box active. Paired checkboxes never stay checked together. The deduction-calculation
' radio group remembers its last choice so it can be restored when a check fails. The bank and
' return-type combos fill or enable dependent fields, and errors are shown in a message box
' instead of propagating.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Infragistics.Win.Layout

Partial Public Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region "イベント処理"
    ''' <summary>
    ''' Shared by both radio buttons. It acts only when the sender is the active control and has
    ''' just become checked. Changes made by code while the control is not focused, and the event
    ''' raised by the button being unchecked, are ignored.
    ''' </summary>
    Private Sub optNozeichiAddressInyoMotoKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optNozeichiAddressInyoMotoKbn0.CheckedChanged, optNozeichiAddressInyoMotoKbn1.CheckedChanged

        Try
            Dim rdo As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If Me.ActiveControl IsNot rdo OrElse Not rdo.Checked Then
                Exit Sub
            End If

            ' The first client-info row is used; if the table is empty, indexing throws and the
            ' error message is shown.
            Dim row = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            ' The representative's address and phone are used only when m_HojinKojinKbn is True
            ' and option 0 is checked. When the flag is False, the main address and Tel1 are used
            ' no matter which option is checked.
            If m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn0.Checked Then
                ' Each Add call passes the control, its current value, the candidate value and the
                ' control's current overwrite flag. Address boxes pass DBValue, while the phone
                ' box passes Text and a value formatted by SetTelText.
                shzOverWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, row.NDaihyoshaAddress1, Me.txtNozeichiAddress1.IsOverWrite)
                shzOverWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, row.NDaihyoshaAddress2, Me.txtNozeichiAddress2.IsOverWrite)
                shzOverWriteControler.Add(txtNozeichiTel, txtNozeichiTel.Text, UIUtil.SetTelText(row.DaihyoshaTel), Me.txtNozeichiTel.IsOverWrite)
            ElseIf Not m_HojinKojinKbn OrElse (m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn1.Checked) Then
                shzOverWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, row.NAddress1, Me.txtNozeichiAddress1.IsOverWrite)
                shzOverWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, row.NAddress2, Me.txtNozeichiAddress2.IsOverWrite)
                shzOverWriteControler.Add(txtNozeichiTel, txtNozeichiTel.Text, UIUtil.SetTelText(row.Tel1), Me.txtNozeichiTel.IsOverWrite)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps both address boxes at the same overwrite setting. The early exit on equal flags stops
    ''' the partner's own handler from toggling back when it fires. The active-control check ignores
    ''' changes the user did not make.
    ''' </summary>
    Private Sub txtNozeichiAddress1_OverWriteCheckedChanged() Handles txtNozeichiAddress1.OverWriteCheckedChanged
        Try
            If Me.ActiveControl IsNot Me.txtNozeichiAddress1 Then
                Exit Sub
            End If
            If Me.txtNozeichiAddress1.IsOverWrite = Me.txtNozeichiAddress2.IsOverWrite Then
                Exit Sub
            End If
            ' The partner box is made active only for the ChangeOverWrite call, and then the
            ' clicked box becomes active again.
            Me.ActiveControl = Me.txtNozeichiAddress2
            Me.shzOverWriteControler.ChangeOverWrite()
            Me.ActiveControl = Me.txtNozeichiAddress1
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the Address1 handler, with the roles of the two boxes swapped.
    ''' </summary>
    Private Sub txtNozeichiAddress2_OverWriteCheckedChanged() Handles txtNozeichiAddress2.OverWriteCheckedChanged
        Try
            If Me.ActiveControl IsNot Me.txtNozeichiAddress2 Then
                Exit Sub
            End If
            If Me.txtNozeichiAddress1.IsOverWrite = Me.txtNozeichiAddress2.IsOverWrite Then
                Exit Sub
            End If
            Me.ActiveControl = Me.txtNozeichiAddress1
            Me.shzOverWriteControler.ChangeOverWrite()
            Me.ActiveControl = Me.txtNozeichiAddress2
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' Each Yuko/Muko pair works as an optional either-or choice. Checking one clears its partner,
    ''' and unchecking does nothing, so both may be empty but never both checked. Clearing the
    ''' partner raises its handler, which stops because the partner is unchecked.
    ''' </summary>
    Private Sub chkKappuKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunYuko.CheckedChanged
        If chkKappuKijunYuko.Checked Then
            chkKappuKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkKappuKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunMuko.CheckedChanged
        If chkKappuKijunMuko.Checked Then
            chkKappuKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkNobebaraiKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged
        If chkNobebaraiKijunYuko.Checked Then
            chkNobebaraiKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkNobebaraiKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged
        If chkNobebaraiKijunMuko.Checked Then
            chkNobebaraiKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkKojiShinkoKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKojiShinkoKijunYuko.CheckedChanged
        If chkKojiShinkoKijunYuko.Checked Then
            chkKojiShinkoKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkKojiShinkoKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKojiShinkoKijunMuko.CheckedChanged
        If chkKojiShinkoKijunMuko.Checked Then
            chkKojiShinkoKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkGenkinShugiYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkGenkinShugiYuko.CheckedChanged
        If chkGenkinShugiYuko.Checked Then
            chkGenkinShugiMuko.Checked = False
        End If
    End Sub

    Private Sub chkGenkinShugiMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkGenkinShugiMuko.CheckedChanged
        If chkGenkinShugiMuko.Checked Then
            chkGenkinShugiYuko.Checked = False
        End If
    End Sub

    Private Sub chkTokureiYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkTokureiYuko.CheckedChanged
        If chkTokureiYuko.Checked Then
            chkTokureiMuko.Checked = False
        End If
    End Sub

    Private Sub chkTokureiMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkTokureiMuko.CheckedChanged
        If chkTokureiMuko.Checked Then
            chkTokureiYuko.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Options 1 and 2 are only remembered as the previous choice. Selecting option 3 runs a check
    ''' on the data and may revert to the remembered option.
    ''' </summary>
    Private Sub optKoujoZeigakuCalc_CheckedChanged(sender As Object, e As EventArgs) Handles optKoujoZeigakuCalc3.CheckedChanged, optKoujoZeigakuCalc2.CheckedChanged, optKoujoZeigakuCalc1.CheckedChanged

        Try
            Dim rbtSender = CType(sender, JalnorexRadioButton)
            If rbtSender.Checked Then
                If rbtSender Is optKoujoZeigakuCalc3 Then
                    If m_IsInitialized AndAlso Not m_IsPageAfterSelecting Then
                        ' 初期化時、別ページから遷移してきた場合は以下の処理をしない
                        ' モード判断部分での処理はControlkey　を範囲に入れている為、
                        ' 一度データを反映した後でないとModeが正しいものにならない
                        Me.SetData()
                        ' SetData first moves the screen values into CommonDS so the check sees
                        ' the current input. On failure, checking the previous option raises this
                        ' handler again, and that call records the same option once more.
                        If Me.Is8PerKojoCalcError(Me.CommonDS) Then
                            optKoujoZeigakuCalcBefore.Checked = True
                            optKoujoZeigakuCalcBefore.Focus()
                        End If
                    End If
                Else
                    ' Only options 1 and 2 reach here, so the remembered choice is never option 3.
                    optKoujoZeigakuCalcBefore = rbtSender
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub cboBankName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBankName.SelectedIndexChanged
        ' Skipped while the form is loading and when no bank is selected.
        If Not isFinishedLoading Then
            Exit Sub
        End If
        If Me.cboBankName.SelectedItem Is Nothing Then Exit Sub
        Try
            ' BankID is put into the filter without quotes, so it must be a numeric value. If no
            ' row matches, an exception is raised and reported.
            Dim row = CType(CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select(String.Format("BankID={0}", Me.cboBankName.SelectedItem.Value)), ShzKomonsakiBankData.M_CmmKomonsakiBankRow())(0)
            ' Branch name, deposit type and account code come from the matched bank row.
            Me.txtShitenName.Text = row.ShitenName
            ' A trailing "預金" is stripped so the text fits the combo's shorter entries. For
            ' example, "普通預金" has length 4, and Substring(0, 2) gives "普通".
            If row.YokinShubetsu.EndsWith("預金") Then
                Me.cboYokinName.Text = row.YokinShubetsu.Substring(0, row.YokinShubetsu.Length - 2)
            Else
                Me.cboYokinName.Text = row.YokinShubetsu
            End If
            Me.txtKozaBango.Text = row.KozaCode
            row = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "画面操作時の処理"

    ''' <summary>
    ''' Values "1" and "3" disable and clear the interim period dates. Values "2" and "4" enable
    ''' them and turn off overwrite for amount 17. Any other value leaves every field unchanged. If
    ''' nothing is selected, SelectedItem is Nothing, the access throws, and the error is shown.
    ''' </summary>
    Private Sub cboShinkokusho_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShinkokusho.SelectedIndexChanged
        Try
            If Me.cboShinkokusho.SelectedItem.Value.Equals("1") OrElse Me.cboShinkokusho.SelectedItem.Value.Equals("3") Then
                Me.txtFromChukanShinkokuKikan.Enabled = False
                Me.txtToChukanShinkokuKikan.Enabled = False
                Me.txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                Me.txtToChukanShinkokuKikan.DBValue = DBNull.Value
            ElseIf Me.cboShinkokusho.SelectedItem.Value.Equals("2") OrElse Me.cboShinkokusho.SelectedItem.Value.Equals("4") Then
                Me.txtFromChukanShinkokuKikan.Enabled = True
                Me.txtToChukanShinkokuKikan.Enabled = True
                Me.txtIppanKingaku17.IsOverWrite = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
