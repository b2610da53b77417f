' Handles UI events on this form. A radio pair picks which fields of the first client info row in
' CommonDS are registered with shzOverWriteControler as the source values for the tax-place
' address lines and phone. The overwrite flags of the two address lines are kept equal. Six
' Yuko/Muko checkbox pairs are made mutually exclusive. The bank, branch, deposit type and account
' number fields are filled from the selected bank row, and the interim period fields are enabled
' or cleared according to the selected return type. Every handler that can throw reports the error
' through UIUtil.ShowErrorMessage instead of letting it escape.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData

Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region "メンバー"

#End Region

#Region "イベント"
    Private Sub optNozeichiAddressInyoMoto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optNozeichiAddressInyoMotoKbn1.CheckedChanged, _
                optNozeichiAddressInyoMotoKbn0.CheckedChanged

        Try

            Dim rdoControl As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            ' Continues only when the sender is the control the user is on and it has just become
            ' checked. This skips the event raised by the partner button being unchecked and any
            ' change made from code, so the registration below runs once per user choice.
            If Me.ActiveControl IsNot rdoControl OrElse Not DirectCast(rdoControl, RadioButton).Checked Then
                Return
            End If

            Dim komonsakiRow As M_CmmKomonsakiInfoRow
            ' Only the first client row is used. If the table is empty this indexing throws, and
            ' the Catch reports the error.
            komonsakiRow = Me.CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            ' m_HojinKojinKbn True with Kbn0 selects the representative's address lines and
            ' DaihyoshaTel. Kbn1, or m_HojinKojinKbn False whatever the radio state, selects
            ' NAddress1/NAddress2 and Tel1.
            If Me.m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn0.Checked Then
                ' Each Add passes the control, its current value, the candidate value from the
                ' client row and the control's current overwrite flag. The address lines pass
                ' DBValue, while the phone passes its Text together with the row value formatted
                ' by UIUtil.SetTelText.
                shzOverWriteControler.Add(Me.txtNozeichiAddress1, Me.txtNozeichiAddress1.DBValue, _
                                        komonsakiRow.NDaihyoshaAddress1, Me.txtNozeichiAddress1.IsOverWrite)

                shzOverWriteControler.Add(Me.txtNozeichiAddress2, Me.txtNozeichiAddress2.DBValue, _
                                        komonsakiRow.NDaihyoshaAddress2, Me.txtNozeichiAddress2.IsOverWrite)

                '「納税地・事業所等の所在地」入力省略元：納税地・日中連絡先
                shzOverWriteControler.Add(Me.txtNozeichiTel, _
                                        Me.txtNozeichiTel.Text, _
                                        UIUtil.SetTelText(komonsakiRow.DaihyoshaTel), _
                                        Me.txtNozeichiTel.IsOverWrite)

            ElseIf (Not Me.m_HojinKojinKbn) OrElse (Me.m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn1.Checked) Then
                shzOverWriteControler.Add(Me.txtNozeichiAddress1, Me.txtNozeichiAddress1.DBValue, _
                                        komonsakiRow.NAddress1, Me.txtNozeichiAddress1.IsOverWrite)

                shzOverWriteControler.Add(Me.txtNozeichiAddress2, Me.txtNozeichiAddress2.DBValue, _
                                        komonsakiRow.NAddress2, Me.txtNozeichiAddress2.IsOverWrite)
                '「納税地・事業所等の所在地」入力省略元：納税地・日中連絡先
                shzOverWriteControler.Add(Me.txtNozeichiTel, _
                                        Me.txtNozeichiTel.Text, _
                                        UIUtil.SetTelText(komonsakiRow.Tel1), _
                                        Me.txtNozeichiTel.IsOverWrite)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtNozeichiAddress1_OverWriteCheckedChanged() _
        Handles txtNozeichiAddress1.OverWriteCheckedChanged
        Try

            If Me.ActiveControl IsNot Me.txtNozeichiAddress1 Then Return

            If Me.txtNozeichiAddress1.IsOverWrite <> Me.txtNozeichiAddress2.IsOverWrite Then
                Me.ActiveControl = Me.txtNozeichiAddress2
                shzOverWriteControler.ChangeOverWrite()

                Me.ActiveControl = Me.txtNozeichiAddress1
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtNozeichiAddress2_OverWriteCheckedChanged() _
        Handles txtNozeichiAddress2.OverWriteCheckedChanged
        Try

            If Me.ActiveControl IsNot Me.txtNozeichiAddress2 Then Return

            If Me.txtNozeichiAddress1.IsOverWrite <> Me.txtNozeichiAddress2.IsOverWrite Then
                Me.ActiveControl = Me.txtNozeichiAddress1
                shzOverWriteControler.ChangeOverWrite()

                Me.ActiveControl = Me.txtNozeichiAddress2
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checking either box of a pair clears its partner, so at most one of the two is ever checked,
    ''' though both may be unchecked. The clearing raises the partner's handler, which does nothing
    ''' because its box is now unchecked. The same rule holds for each of the six pairs below.
    ''' </summary>
    Private Sub chkKappuKijunYuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkKappuKijunYuko.CheckedChanged
        If chkKappuKijunYuko.Checked Then
            chkKappuKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkKappuKijunMuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkKappuKijunMuko.CheckedChanged
        If chkKappuKijunMuko.Checked Then
            chkKappuKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkNobebaraiKijunYuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkNobebaraiKijunYuko.CheckedChanged
        If chkNobebaraiKijunYuko.Checked Then
            chkNobebaraiKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkNobebaraiKijunMuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkNobebaraiKijunMuko.CheckedChanged
        If chkNobebaraiKijunMuko.Checked Then
            chkNobebaraiKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkKojiShinkoKijunYuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkKojiShinkoKijunYuko.CheckedChanged
        If chkKojiShinkoKijunYuko.Checked Then
            chkKojiShinkoKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkKojiShinkoKijunMuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkKojiShinkoKijunMuko.CheckedChanged
        If chkKojiShinkoKijunMuko.Checked Then
            chkKojiShinkoKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkGenkinShugiYuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkGenkinShugiYuko.CheckedChanged
        If chkGenkinShugiYuko.Checked Then
            chkGenkinShugiMuko.Checked = False
        End If
    End Sub

    Private Sub chkGenkinShugiMuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkGenkinShugiMuko.CheckedChanged
        If chkGenkinShugiMuko.Checked Then
            chkGenkinShugiYuko.Checked = False
        End If
    End Sub

    Private Sub chkTokureiYuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkTokureiYuko.CheckedChanged
        If chkTokureiYuko.Checked Then
            chkTokureiMuko.Checked = False
        End If
    End Sub

    Private Sub chkTokureiMuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkTokureiMuko.CheckedChanged
        If chkTokureiMuko.Checked Then
            chkTokureiYuko.Checked = False
        End If
    End Sub

    Private Sub chkTokureitekiyoYuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkTokureitekiyoYuko.CheckedChanged
        If chkTokureitekiyoYuko.Checked Then
            chkTokureitekiyoMuko.Checked = False
        End If
    End Sub

    Private Sub chkTokureitekiyoMuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkTokureitekiyoMuko.CheckedChanged
        If chkTokureitekiyoMuko.Checked Then
            chkTokureitekiyoYuko.Checked = False
        End If
    End Sub

    Private Sub cboBankName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cboBankName.SelectedIndexChanged

        ' Ignores selection changes raised while the form is still loading or when nothing is
        ' selected.
        If Not Me.isFinishedLoading Then Return
        If Me.cboBankName.SelectedItem Is Nothing Then Return

        Try
            Dim bankRows() As ShzKomonsakiBankData.M_CmmKomonsakiBankRow
            ' If no bank row has this BankID, a following line throws.
            ' The Catch shows that error and leaves the fields as they were.
            bankRows = DirectCast(Me.CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select(String.Format("BankID={0}", Me.cboBankName.SelectedItem.Value)), ShzKomonsakiBankData.M_CmmKomonsakiBankRow())

            Dim bankRow As ShzKomonsakiBankData.M_CmmKomonsakiBankRow
            ' Only the first matching row is used if several rows share the same BankID.
            bankRow = bankRows(0)

            txtShitenName.Text = bankRow.ShitenName

            ' A trailing "預金" (two characters) is cut off before display, so "普通預金" becomes "普通".
            ' Any other value is shown unchanged.
            If bankRow.YokinShubetsu.EndsWith("預金") Then
                Me.cboYokinName.Text = bankRow.YokinShubetsu.Substring(0, bankRow.YokinShubetsu.Length - 2)
            Else
                Me.cboYokinName.Text = bankRow.YokinShubetsu
            End If

            Me.txtKozaBango.Text = bankRow.KozaCode
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' Return type values "1" and "3" disable the interim period fields and clear them. Values "2"
    ''' and "4" enable those fields and turn off the overwrite flag of txtKaniKingaku17. Any other
    ''' value changes nothing. A missing selection throws, and the Catch reports the error.
    ''' </summary>
    Private Sub cboShinkokusho_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cboShinkokusho.SelectedIndexChanged
        Try
            If Me.cboShinkokusho.SelectedItem.Value.Equals("1") OrElse Me.cboShinkokusho.SelectedItem.Value.Equals("3") Then
                Me.txtFromChukanShinkokuKikan.Enabled = False
                Me.txtToChukanShinkokuKikan.Enabled = False

                ' The values are set to DBNull so the disabled fields do not keep a previously
                ' entered period.
                Me.txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                Me.txtToChukanShinkokuKikan.DBValue = DBNull.Value
            ElseIf Me.cboShinkokusho.SelectedItem.Value.Equals("2") OrElse Me.cboShinkokusho.SelectedItem.Value.Equals("4") Then
                Me.txtFromChukanShinkokuKikan.Enabled = True
                Me.txtToChukanShinkokuKikan.Enabled = True

                Me.txtKaniKingaku17.IsOverWrite = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
