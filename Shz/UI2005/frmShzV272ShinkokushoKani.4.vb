' Holds the event handlers and page validation for the simplified-method return page, working on
' controls and on the shared CommonDS data set. Pairs of Yuko and Muko check boxes are kept so
' that at most one of each pair is checked, and the bank selection fills the branch, deposit-type
' and account-number fields from the stored bank rows. The return-type choice decides whether the
' interim period fields can be edited. PageCheck validates the taxation and interim periods in a
' fixed order and stops at the first failure. Only when every check passes does it write the bank
' name into the first return row.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzV272ShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region " txtNozeichiAddress2.OverWriteCheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.txtNozeichiAddress2_OverWriteCheckedChanged) "

    ''' <summary>
    ''' Keeps the overwrite state of the two address boxes in step when the user toggles it on
    ''' txtNozeichiAddress2. txtNozeichiAddress1 is made the active control only while
    ''' m_overWriteControler.ChangeOverWrite runs, then focus returns to address2. The ActiveControl
    ''' test limits this to changes made while address2 has focus.
    ''' </summary>
    Private Sub txtNozeichiAddress2_OverWriteCheckedChanged() Handles txtNozeichiAddress2.OverWriteCheckedChanged
        Try
            '上書状況をaddress2に合わせる
            If ActiveControl Is txtNozeichiAddress2 Then
                ' Acts only when the two states differ, so once they match a second toggle event
                ' does nothing more.
                If txtNozeichiAddress2.IsOverWrite <> txtNozeichiAddress1.IsOverWrite Then
                    ActiveControl = txtNozeichiAddress1
                    m_overWriteControler.ChangeOverWrite()
                    ActiveControl = txtNozeichiAddress2
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " chkKappuKijunYuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkKappuKijunYuko_CheckedChanged),chkKappuKijunMuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkKappuKijunMuko_CheckedChanged),chkNobebaraiKijunYuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkNobebaraiKijunYuko_CheckedChanged),chkNobebaraiKijunMuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkNobebaraiKijunMuko_CheckedChanged),chkKojiShinkoKijunYuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkKojiShinkoKijunYuko_CheckedChanged),chkKojiShinkoKijunMuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkKojiShinkoKijunMuko_CheckedChanged),chkGenkinShugiYuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkGenkinShugiYuko_CheckedChanged),chkGenkinShugiMuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkGenkinShugiMuko_CheckedChanged),chkTokureiYuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkTokureiYuko_CheckedChanged),chkTokureiMuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkTokureiMuko_CheckedChanged),chkTokureitekiyoYuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkTokureitekiyoYuko_CheckedChanged),chkTokureitekiyoMuko.CheckedChanged(Shz.UI2005.frmShzV272ShinkokushoKani.chkTokureitekiyoMuko_CheckedChanged)"

    ''' <summary>
    ''' Checking one box of a pair clears its partner, while unchecking changes nothing, so both may
    ''' be clear but never both checked. Clearing the partner raises its own handler, which sees
    ''' Checked False and stops, so the two handlers cannot loop.
    ''' </summary>
    Private Sub chkKappuKijunYuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkKappuKijunYuko.CheckedChanged
        Try
            If chkKappuKijunYuko.Checked Then
                chkKappuKijunMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the handler above: checking Muko clears Yuko.
    ''' </summary>
    Private Sub chkKappuKijunMuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkKappuKijunMuko.CheckedChanged
        Try
            If chkKappuKijunMuko.Checked Then
                chkKappuKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same one-of-two rule for the Nobebarai pair.
    ''' </summary>
    Private Sub chkNobebaraiKijunYuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged
        Try
            If chkNobebaraiKijunYuko.Checked Then
                chkNobebaraiKijunMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub chkNobebaraiKijunMuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged
        Try
            If chkNobebaraiKijunMuko.Checked Then
                chkNobebaraiKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same one-of-two rule for the KojiShinko pair.
    ''' </summary>
    Private Sub chkKojiShinkoKijunYuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkKojiShinkoKijunYuko.CheckedChanged
        Try
            If chkKojiShinkoKijunYuko.Checked Then
                chkKojiShinkoKijunMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub chkKojiShinkoKijunMuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkKojiShinkoKijunMuko.CheckedChanged
        Try
            If chkKojiShinkoKijunMuko.Checked Then
                chkKojiShinkoKijunYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same one-of-two rule for the GenkinShugi pair.
    ''' </summary>
    Private Sub chkGenkinShugiYuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkGenkinShugiYuko.CheckedChanged
        Try
            If chkGenkinShugiYuko.Checked Then
                chkGenkinShugiMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub chkGenkinShugiMuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkGenkinShugiMuko.CheckedChanged
        Try
            If chkGenkinShugiMuko.Checked Then
                chkGenkinShugiYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same one-of-two rule for the Tokurei pair.
    ''' </summary>
    Private Sub chkTokureiYuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTokureiYuko.CheckedChanged
        Try
            If chkTokureiYuko.Checked Then
                chkTokureiMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub chkTokureiMuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTokureiMuko.CheckedChanged
        Try
            If chkTokureiMuko.Checked Then
                chkTokureiYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same one-of-two rule for the Tokureitekiyo pair.
    ''' </summary>
    Private Sub chkTokureitekiyoYuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTokureitekiyoYuko.CheckedChanged
        Try
            If chkTokureitekiyoYuko.Checked Then
                chkTokureitekiyoMuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub chkTokureitekiyoMuko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTokureitekiyoMuko.CheckedChanged
        Try
            If chkTokureitekiyoMuko.Checked Then
                chkTokureitekiyoYuko.Checked = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " cboBankName.SelectedIndexChanged(Shz.UI2005.frmShzV272ShinkokushoKani.cboBankName_SelectedIndexChanged) "

    ''' <summary>
    ''' Copies the chosen bank's branch, deposit type and account number from CommonDS into the
    ''' entry fields.
    ''' </summary>
    Private Sub cboBankName_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboBankName.SelectedIndexChanged
        Try
            ' Selection changes raised before m_isFinishedLoading is set are ignored, so filling
            ' the combo while loading does not overwrite values already read into the fields.
            If Not m_isFinishedLoading Then
                Exit Sub
            End If
            If cboBankName.SelectedItem Is Nothing Then Exit Sub

            Dim bankRows As ShzKomonsakiBankData.M_CmmKomonsakiBankRow()
            ' The filter is built as "BankID=" followed by the selected value with no quotes. For
            ' example, a value of 12 gives "BankID=12".
            bankRows = CType(CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select( _
                String.Format("BankID={0}", cboBankName.SelectedItem.Value)), ShzKomonsakiBankData.M_CmmKomonsakiBankRow())

            ' With no matching row the fields keep their current text. With several matches only
            ' the first row is used.
            If 0 < bankRows.Length Then
                Me.txtShitenName.Text = bankRows(0).ShitenName

                ' A trailing 預金 is cut off before the text goes into cboYokinName, so 普通預金 becomes
                ' 普通. A value without that ending is copied unchanged.
                If bankRows(0).YokinShubetsu.EndsWith("預金") Then
                    Me.cboYokinName.Text = bankRows(0).YokinShubetsu.Substring(0, bankRows(0).YokinShubetsu.Length - "預金".Length)
                Else
                    Me.cboYokinName.Text = bankRows(0).YokinShubetsu
                End If

                Me.txtKozaBango.Text = bankRows(0).KozaCode
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " cboShinkokusho.SelectedIndexChanged(Shz.UI2005.frmShzV272ShinkokushoKani.cboShinkokusho_SelectedIndexChanged) "

    ''' <summary>
    ''' Return types "1" and "3" disable the interim period fields and clear them to DBNull. Types
    ''' "2" and "4" enable those fields and switch off overwrite on txtKaniKingaku17. Any other
    ''' value leaves everything as it was.
    ''' </summary>
    Private Sub cboShinkokusho_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboShinkokusho.SelectedIndexChanged
        Try
            '当初申告を選択された場合、自動改訂の項目ーできるのとできないの
            If Me.cboShinkokusho.SelectedItem.Value.Equals("1") OrElse Me.cboShinkokusho.SelectedItem.Value.Equals("3") Then
                txtFromChukanShinkokuKikan.Enabled = False
                txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                txtToChukanShinkokuKikan.Enabled = False
                txtToChukanShinkokuKikan.DBValue = DBNull.Value
            ElseIf Me.cboShinkokusho.SelectedItem.Value.Equals("2") OrElse Me.cboShinkokusho.SelectedItem.Value.Equals("4") Then
                txtFromChukanShinkokuKikan.Enabled = True
                txtToChukanShinkokuKikan.Enabled = True

                txtKaniKingaku17.IsOverWrite = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " txtFromKazeiKikan.Validated(Shz.UI2005.frmShzV272ShinkokushoKani.txtFromKazeiKikan_Validated) "

    ''' <summary>
    ''' After the period start passes validation, the corporate or individual number display and its
    ''' status labels are refreshed, using that start date and the client info in CommonDS.
    ''' </summary>
    Private Sub txtFromKazeiKikan_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtFromKazeiKikan.Validated
        Try
            ShzUICommon.HojinKojinNumberDisply(Me.UserContext, Me.txtHojinNumber, Me.lblKojinNumberStatus, Me.lblHojinKojinNumberFuyou, CommonDS.ShzKomonsakiInfoData, Me.txtFromKazeiKikan.Value)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Returns True when a check fails, after showing the message, marking the field in error and
    ''' focusing it. Returns False when every check passes. The order is period From, period To,
    ''' interim From, interim To, then the interim From–To relation, and the first failure ends the
    ''' check.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        '課税期間（From）のチェック
        If Me.txtFromKazeiKikan.DBValue Is DBNull.Value Then
            UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN")
            Me.txtFromKazeiKikan.SetError()
            Me.txtFromKazeiKikan.Focus()

            Return True
        ElseIf Not IsJigyoNendoDate(Me.txtFromKazeiKikan.Value) Then
            UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN")
            Me.txtFromKazeiKikan.SetError()
            Me.txtFromKazeiKikan.Focus()

            Return True
        ElseIf Me.txtToKazeiKikan.DBValue Is DBNull.Value _
        OrElse Me.txtToKazeiKikan.Value <= Me.txtFromKazeiKikan.Value _
        OrElse Me.txtFromKazeiKikan.Value.AddYears(1) <= Me.txtToKazeiKikan.Value _
        OrElse Not IsJigyoNendoDate(Me.txtToKazeiKikan.Value) Then
            ' The period To fails when it is empty, not later than From, not earlier than From
            ' plus one year, or rejected by IsJigyoNendoDate. A To exactly one year after From
            ' therefore fails, while the day before passes.
            UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN")
            Me.txtToKazeiKikan.SetError()
            Me.txtToKazeiKikan.Focus()
            Return True
        End If

        '中間申告期間（From）のチェック
        If Not Me.txtFromChukanShinkokuKikan.DBValue Is DBNull.Value Then
            ' An empty interim From is skipped. Otherwise IsInRange must place it within the
            ' taxation period checked above, which is why that period is validated first.
            If Not IsInRange(Me.txtFromChukanShinkokuKikan.Value, Me.txtFromKazeiKikan.Value, Me.txtToKazeiKikan.Value) Then
                UIUtil.ShowMessage(Me.UserContext, "ERROR_Chukankikan")
                Me.txtFromChukanShinkokuKikan.SetError()
                Me.txtFromChukanShinkokuKikan.Focus()

                Return True
            End If
        End If

        '中間申告期間（To）
        If Not Me.txtToChukanShinkokuKikan.DBValue Is DBNull.Value Then
            ' Same range test for the interim To, again skipped when empty.
            If Not IsInRange(Me.txtToChukanShinkokuKikan.Value, Me.txtFromKazeiKikan.Value, Me.txtToKazeiKikan.Value) Then
                UIUtil.ShowMessage(Me.UserContext, "ERROR_Chukankikan")
                Me.txtToChukanShinkokuKikan.SetError()
                Me.txtToChukanShinkokuKikan.Focus()

                Return True
            End If
        End If

        '中間申告期間の相関関係のチェック
        If Not Me.txtFromChukanShinkokuKikan.DBValue Is DBNull.Value AndAlso Not Me.txtToChukanShinkokuKikan.DBValue Is DBNull.Value Then
            ' When both interim dates are present, To must be later than From and earlier than
            ' From plus one year. The error is marked on the To field.
            If Me.txtToChukanShinkokuKikan.Value <= Me.txtFromChukanShinkokuKikan.Value _
            OrElse Me.txtFromChukanShinkokuKikan.Value.AddYears(1) <= Me.txtToChukanShinkokuKikan.Value Then
                UIUtil.ShowMessage(Me.UserContext, "ERROR_Chukankikan")
                Me.txtToChukanShinkokuKikan.SetError()
                Me.txtToChukanShinkokuKikan.Focus()

                Return True
            End If
        End If

        ' Reached only after all checks pass, so nothing is stored when validation fails. The bank
        ' name is cut with MidB from position 1 for length 20 and written back to the combo, so
        ' the control and the first T_Shz6ShuShinkokushoKani row hold the same text.
        Me.cboBankName.Text = MidB(Me.cboBankName.Text, 1, 20)
        CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).BankName = Me.cboBankName.Text

        Return False
    End Function

End Class
