' Event handlers and a validation routine for a consumption tax return page. Most handlers react
' to changes in radio buttons, combo boxes and check boxes by enabling, disabling or filling
' related controls. Several then call SetData, ExecAutoCalc and ShowData in that order, but only
' when CommonDS exists and m_IsPageAfterSelecting is False, so page switching does not trigger a
' recalculation. PageCheck returns True as soon as one check fails and False only after every
' check passes. On success it also writes the truncated bank name into the dataset.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005


Partial Public Class frmShz10PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region "Class Fields"

#End Region '#Region "Class Fields"

#Region "Controls"

#End Region

#Region "已定義事件處理程序"

    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being set, so only the
    ''' newly checked button is handled. Selecting option 1 or 2 records it as the fallback.
    ''' Selecting option 3 pushes the screen into the dataset and, if the deduction calculation then
    ''' reports an error, restores the fallback.
    ''' </summary>
    Private Sub optKoujoZeigakuCalc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKoujoZeigakuCalc1.CheckedChanged, optKoujoZeigakuCalc2.CheckedChanged, optKoujoZeigakuCalc3.CheckedChanged
        Try
            Dim rdoKoujoZeigakuCalc As Framework.UI.JalnorexRadioButton = DirectCast(sender, Framework.UI.JalnorexRadioButton)

            'チェック⇔非チェックは、1つのタイミングのみ捉える
            If rdoKoujoZeigakuCalc.Checked = True Then

                ' The option 3 test only runs after initialization and outside page switching, so
                ' loading or restoring the page does not bounce the selection back.
                If rdoKoujoZeigakuCalc Is optKoujoZeigakuCalc3 Then

                    ' 控除税額計算3を選択した場合、ページ間の処理は排除する
                    If m_IsInitialized = True AndAlso _
                        m_IsPageAfterSelecting = False Then

                        SetData()
                        'この段階で計算できない場合は、直前に選択していた控除税額計算に戻す
                        If HasKojoCalcError(CommonDS) = True Then
                            ' Re-checking the previous button fires this handler again for that
                            ' button, and it records itself as the fallback once more.
                            m_beforeSelectedKoujoZeigakuCalc.Checked = True
                            m_beforeSelectedKoujoZeigakuCalc.Focus()

                            Return

                        End If
                    End If

                Else
                    m_beforeSelectedKoujoZeigakuCalc = rdoKoujoZeigakuCalc

                End If

            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                                            "画面の処理でエラーが発生しました。", _
                                            ex, _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Error, _
                                            False _
                                            )

        End Try

    End Sub

    ''' <summary>
    ''' Fills branch, deposit type and account number from the first bank row whose BankID matches
    ''' the selected item. Nothing happens before loading finishes or while no item is selected.
    ''' </summary>
    Private Sub cboBankName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBankName.SelectedIndexChanged
        Try
            If Not m_isFinishedLoading Then Return
            If cboBankName.SelectedItem Is Nothing Then Return
            Dim Datarow() As ShzKomonsakiBankData.M_CmmKomonsakiBankRow
            Datarow = DirectCast(CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select(String.Format("BankID={0}", cboBankName.SelectedItem.Value)), ShzKomonsakiBankData.M_CmmKomonsakiBankRow())
            ' An empty match makes this index raise an exception, which the Catch below reports as
            ' a screen error.
            With Datarow(0)
                txtShitenName.Text = .ShitenName
                ' Strips the two-character suffix so the text fits the combo's short form. For
                ' example, a four-character type ending in 預金 gives Substring(0, 4 - 2), which
                ' keeps the first two characters.
                If .YokinShubetsu.EndsWith("預金") Then
                    cboYokinName.Text = .YokinShubetsu.Substring(0, .YokinShubetsu.Length - 2)
                Else
                    cboYokinName.Text = .YokinShubetsu
                End If
                txtKozaBango.Text = .KozaCode

            End With
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                                         "画面の処理でエラーが発生しました。", _
                                         ex, _
                                         MessageBoxButtons.OK, _
                                         MessageBoxIcon.Error, _
                                         False _
                                         )

        End Try

    End Sub

    ''' <summary>
    ''' Codes "1" and "3" disable the interim period fields and clear them to DBNull, so PageCheck
    ''' skips their checks. Codes "2" and "4" enable the fields and keep any existing values. Any
    ''' other code leaves both fields as they were.
    ''' </summary>
    Private Sub cboShinkokusho_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShinkokushoKbn.SelectedIndexChanged
        Try
            If cboShinkokushoKbn.SelectedItem.Value.Equals("1") OrElse cboShinkokushoKbn.SelectedItem.Value.Equals("3") Then
                txtFromChukanShinkokuKikan.Enabled = False
                txtToChukanShinkokuKikan.Enabled = False
                txtFromChukanShinkokuKikan.DBValue = DBNull.Value
                txtToChukanShinkokuKikan.DBValue = DBNull.Value

            ElseIf cboShinkokushoKbn.SelectedItem.Value.Equals("2") OrElse cboShinkokushoKbn.SelectedItem.Value.Equals("4") Then
                txtFromChukanShinkokuKikan.Enabled = True
                txtToChukanShinkokuKikan.Enabled = True

            End If


        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                    "画面の処理でエラーが発生しました。", _
                    ex, _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, _
                    False _
                    )

        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the corporate/individual number display against the new start of the taxable
    ''' period once that field has passed validation.
    ''' </summary>
    Private Sub txtFromKazeiKikan_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromKazeiKikan.Validated
        Try
            ShzUICommon.HojinKojinNumberDisply(Me.UserContext, Me.txtHojinNumber, Me.lblKojinNumberStatus, Me.lblHojinKojinNumberFuyou, _
                                                   Me.CommonDS.ShzKomonsakiInfoData, Me.txtFromKazeiKikan.Value)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                                            "画面の処理でエラーが発生しました。", _
                                            ex, _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Error, _
                                            False _
                                            )

        End Try

    End Sub

    ''' <summary>
    ''' Form option 0 enables the serial number label, hides the notice paper panel and locks both
    ''' account transfer options, whatever the client type.
    ''' </summary>
    Private Sub optShinkokushoYoshiki2Kbn0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optShinkokushoYoshiki2Kbn0.CheckedChanged

        If Me.optShinkokushoYoshiki2Kbn0.Checked Then
            ' 一連番号
            UIUtil.SetEnable(Me.lblIchirenCode1, True, UIUtil.TextState.Normal)

            ' 通知等用紙区分（パネル非表示）
            Me.pnlTsuchiKiboKbn.Visible = False

            ' 口座振替を継続する
            Me.chkFurikaeKeizokuKbn.Enabled = False

            Me.AccountChangeCheck.Enabled = False
            UIUtil.SetEnable(Me.AccountChangeLabel, False, UIUtil.TextState.Normal)

            ' 出力様式で選択しているのが「原本のみ」ならば、
            ' 納付書様式区分のラジオボタンを調整する
            Me.SetShuturyokuYoshiki()

            ' Guards against the event firing before the dataset has been assigned.
            If CommonDS IsNot Nothing Then
                '全てのページ間で共通 & ページ間の処理は排除する
                If m_IsPageAfterSelecting = False Then

                    ' Copies the screen into CommonDS, recalculates, then redisplays. If ShowData
                    ' ran first, edits not yet copied would be overwritten.
                    SetData()
                    ExecAutoCalc()
                    ShowData()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Form option 1 shows the notice paper panel, and the client type decides which controls are
    ''' usable.
    ''' </summary>
    Private Sub optShinkokushoYoshiki2Kbn1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optShinkokushoYoshiki2Kbn1.CheckedChanged

        If Me.optShinkokushoYoshiki2Kbn1.Checked Then
            '通知等用紙区分（パネル表示）
            Me.pnlTsuchiKiboKbn.Visible = True

            ' Corporate clients keep both transfer options locked and the serial number label
            ' enabled. Other clients get the reverse.
            If Me.IsHojinKomonsaki() Then
                Me.chkFurikaeKeizokuKbn.Enabled = False

                UIUtil.SetEnable(lblIchirenCode1, True, UIUtil.TextState.Normal)

                Me.AccountChangeCheck.Enabled = False
                UIUtil.SetEnable(AccountChangeLabel, False, UIUtil.TextState.Normal)

            Else
                Me.chkFurikaeKeizokuKbn.Enabled = True

                UIUtil.SetEnable(lblIchirenCode1, False, UIUtil.TextState.Normal)

                Me.AccountChangeCheck.Enabled = True
                UIUtil.SetEnable(AccountChangeLabel, True, UIUtil.TextState.Normal)

            End If

            ' 出力様式で選択しているのが「原本のみ」ならば、
            ' 納付書様式区分のラジオボタンを調整する
            Me.SetShuturyokuYoshiki()

            If CommonDS IsNot Nothing Then
                '全てのページ間で共通 & ページ間の処理は排除する
                If m_IsPageAfterSelecting = False Then

                    SetData()
                    ExecAutoCalc()
                    ShowData()

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Any of the three check boxes triggers the same guarded save, recalculate and redisplay
    ''' sequence as the form options.
    ''' </summary>
    Private Sub chkBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkFurikaeKeizokuKbn.CheckedChanged, chkTsuchiKiboKbn.CheckedChanged, AccountChangeCheck.CheckedChanged '#5935
        If CommonDS IsNot Nothing Then
            '全てのページ間で共通 & ページ間の処理は排除する
            If m_IsPageAfterSelecting = False Then

                SetData()
                ExecAutoCalc()
                ShowData()

            End If

        End If
    End Sub
#End Region



    ''' <summary>
    ''' ページチェック
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        '課税期間チェック
        If txtFromKazeiKikan.DBValue Is DBNull.Value Then
            ' Each failing check below shows a message, marks the control as in error, moves focus
            ' to it and returns True.
            Framework.UI.UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        End If


        ' The start date must also pass IsJigyoNendoDate, not just be present.
        If IsJigyoNendoDate(txtFromKazeiKikan.Value) = False Then
            Framework.UI.UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtFromKazeiKikan.SetError()
            txtFromKazeiKikan.Focus()
            Return True
        End If

        ' The Then branch is empty, so every condition must hold to go on. The end date must be
        ' present, not before the start, strictly less than one year after it, and accepted by
        ' IsJigyoNendoDate. For example, a period ending the day before the start's anniversary
        ' passes, but one ending on the anniversary fails, because AddYears(1) is then not
        ' greater.
        If txtToKazeiKikan.DBValue IsNot DBNull.Value AndAlso txtToKazeiKikan.Value >= txtFromKazeiKikan.Value AndAlso txtFromKazeiKikan.Value.AddYears(1) > txtToKazeiKikan.Value AndAlso IsJigyoNendoDate(txtToKazeiKikan.Value) Then

        Else
            Framework.UI.UIUtil.ShowMessage(Me.UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
            txtToKazeiKikan.SetError()
            txtToKazeiKikan.Focus()
            Return True
        End If

        '中間申告開始月・終了月が課税期間内かのチェック
        If txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value Then
            ' Each interim bound is only checked when filled, so a cleared interim period skips
            ' these checks.
            If IsInRange(txtFromChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) = False Then
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtFromChukanShinkokuKikan.SetError()
                txtFromChukanShinkokuKikan.Focus()
                Return True
            End If
        End If

        If txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value Then
            If IsInRange(txtToChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) = False Then
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtToChukanShinkokuKikan.SetError()
                txtToChukanShinkokuKikan.Focus()
                Return True
            End If
        End If

        ' When both interim bounds are filled, they follow the same ordering and under-one-year
        ' rule as the taxable period.
        If txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value Then
            If txtToChukanShinkokuKikan.Value >= txtFromChukanShinkokuKikan.Value AndAlso txtFromChukanShinkokuKikan.Value.AddYears(1) > txtToChukanShinkokuKikan.Value Then
            Else
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
                txtToChukanShinkokuKikan.SetError()
                txtToChukanShinkokuKikan.Focus()
                Return True
            End If
        End If

        ' No message is shown here; the check only fails and moves focus to deduction option 3.
        If HasKojoCalcError(CommonDS) = True Then
            optKoujoZeigakuCalc3.Focus()


            Return True

        End If

        '銀行名は20バイトまでに切り詰める
        cboBankName.Text = Framework.Library.Strings.MidB(Me.cboBankName.Text, 1, 20)
        ' Runs only after every check has passed, so validating also writes the bank name, cut to
        ' 20 bytes, into the first return row.
        CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).BankName = cboBankName.Text

        ' False tells the caller that the page is valid.
        Return False

    End Function
End Class
