' Event handlers for this form: they fill the tax-location address and phone from the client
' record, keep the two address editors' overwrite flags in step, treat each Yuko/Muko check-editor
' pair as one choice, and guard the deduction calculation method options. The address option
' handler registers candidate values with the shared m_overWriteControler, and the overwrite-flag
' handler calls ChangeOverWrite on that same controller. The calculation method handler stores the
' last option other than 3 in m_beforeSelectedKoujoZeigakuCalc, so a switch to option 3 that fails
' the error check can be rolled back. Each handler catches its own exceptions and reports them
' with an error message.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005.CommonConst

Partial Public Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    '------------------------------------------------------
    '内部メソッド
    '------------------------------------------------------

    ''' <summary>
    ''' 納税地住所引用元区分のラジオボタンチェックイベント
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント引数</param>
    Private Sub optNozeichiAddressInyoMotoKbn_CheckedChanged( _
    ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles optNozeichiAddressInyoMotoKbn0.CheckedChanged, _
            optNozeichiAddressInyoMotoKbn1.CheckedChanged
        Try
            Dim rdo As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' Runs only when IsKojinKomonsaki returns True; otherwise the address and phone fields
            ' are left untouched.
            If (Not IsKojinKomonsaki()) Then
                Return
            End If

            ' Reacts only when the changed radio button has focus, so Checked changes made from
            ' code while focus is elsewhere do not overwrite the fields.
            If (Me.ActiveControl Is rdo = False) Then
                Return
            End If

            ' One click raises CheckedChanged for both buttons: the one being cleared and the one
            ' being set. Only the newly checked button goes on.
            If (rdo.Checked = False) Then
                Return
            End If

            ' Reads the first row of the client table; an empty table makes Item(0) throw, which
            ' ends in the error message below.
            Dim rowKomonsaki As M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)

            Dim address1 As Object = String.Empty
            Dim address2 As Object = String.Empty
            Dim tel As String = String.Empty
            ' Option 1 takes the client's own address lines and Tel1; option 0 takes the
            ' representative's address lines and phone. If neither is checked, all three values
            ' stay empty strings.
            If (optNozeichiAddressInyoMotoKbn1.Checked) Then
                'NULL対策
                address1 = rowKomonsaki.NAddress1
                address2 = rowKomonsaki.NAddress2
                tel = rowKomonsaki.Tel1
            ElseIf (optNozeichiAddressInyoMotoKbn0.Checked) Then
                'NULL対策
                address1 = rowKomonsaki.NDaihyoshaAddress1
                address2 = rowKomonsaki.NDaihyoshaAddress2
                tel = rowKomonsaki.DaihyoshaTel
            End If

            '１の上書き対応
            m_overWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, address1, txtNozeichiAddress1.IsOverWrite)

            '２の上書き対応
            m_overWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, address2, txtNozeichiAddress2.IsOverWrite)

            '電話番号の上書き対応
            m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.DBValue, UIUtil.SetTelText(tel), txtNozeichiTel.IsOverWrite)

        Catch ex As Exception
            ' The exception is shown and swallowed, so the event does not propagate the failure.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 納税地住所１・２上書きチェックイベント
    ''' </summary>
    Private Sub NozeichiAddressOverWriteCheckedChanged() _
        Handles txtNozeichiAddress1.OverWriteCheckedChanged, _
                txtNozeichiAddress2.OverWriteCheckedChanged
        Try
            Dim focusControl As JalnorexResultTextEditor = Nothing
            Dim nextControl As JalnorexResultTextEditor = Nothing

            ' Finds which address editor raised the change by which one has focus; if focus is on
            ' neither, the flag was changed elsewhere and nothing is done.
            If (Me.ActiveControl Is txtNozeichiAddress1) Then
                focusControl = txtNozeichiAddress1
                nextControl = txtNozeichiAddress2
            ElseIf (Me.ActiveControl Is txtNozeichiAddress2) Then
                focusControl = txtNozeichiAddress2
                nextControl = txtNozeichiAddress1
            Else
                Return
            End If

            ' Acts only when the two flags differ. For example, if address 1 is now True and
            ' address 2 is still False, address 2 is made active before ChangeOverWrite is called,
            ' and focus then returns to address 1.
            If (Me.txtNozeichiAddress1.IsOverWrite _
                    <> Me.txtNozeichiAddress2.IsOverWrite) Then

                Me.ActiveControl = nextControl
                m_overWriteControler.ChangeOverWrite()

                Me.ActiveControl = focusControl
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 割賦基準の適用のチェックボックスチェックイベント
    ''' </summary>
    Private Sub KappuKijunTekiyoCheckBoxCheckedChanged( _
            ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkKappuKijunYuko.CheckedChanged, _
                    chkKappuKijunMuko.CheckedChanged
        Try
            ' Passes the Yuko/Muko pair and the editor that changed to the shared helper; the four
            ' handlers below do the same for their own pairs.
            CheckEditorCheckedChangeAsRadioButton( _
                New JalnorexCheckEditor() {chkKappuKijunYuko, chkKappuKijunMuko}, sender)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 延払基準の適用のチェックボックスチェックイベント
    ''' </summary>
    Private Sub NobebaraiKijunTekiyoCheckBoxCheckedChanged( _
            ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkNobebaraiKijunYuko.CheckedChanged, _
                    chkNobebaraiKijunMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton( _
                New JalnorexCheckEditor() {chkNobebaraiKijunYuko, chkNobebaraiKijunMuko}, sender)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 工事進行基準の適用のチェックボックスチェックイベント
    ''' </summary>
    Private Sub KojiShinkoKijunTekiyoCheckedChanged( _
            ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkKojiShinkoKijunYuko.CheckedChanged, _
                    chkKojiShinkoKijunMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton( _
                New JalnorexCheckEditor() {chkKojiShinkoKijunYuko, chkKojiShinkoKijunMuko}, sender)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 現金主義会計の適用のチェックボックスチェックイベント
    ''' </summary>
    Private Sub GenkinShugiTekiyoCheckedChanged( _
            ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkGenkinShugiYuko.CheckedChanged, _
                    chkGenkinShugiMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton( _
                New JalnorexCheckEditor() {chkGenkinShugiYuko, chkGenkinShugiMuko}, sender)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 特例の適用のチェックボックスチェックイベント
    ''' </summary>
    Private Sub TokureiTekiyoCheckedChanged( _
            ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkTokureiYuko.CheckedChanged, _
                    chkTokureiMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton( _
                New JalnorexCheckEditor() {chkTokureiYuko, chkTokureiMuko}, sender)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 控除税額の計算方法ラジオボタンのチェックイベント
    ''' </summary>
    Private Sub optKoujoZeigakuCalc_CheckedChanged( _
            ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles optKoujoZeigakuCalc3.CheckedChanged, _
                    optKoujoZeigakuCalc2.CheckedChanged, _
                    optKoujoZeigakuCalc1.CheckedChanged
        Try
            ' Both the cleared and the newly checked button raise this event; only the checked one
            ' is processed.
            Dim rdo As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            'チェックされていない時は処理しない
            If (rdo.Checked = False) Then Return

            ' Choosing option 1 or 2 only records that button, so a later failed switch to option
            ' 3 knows where to return.
            If (Not rdo Is optKoujoZeigakuCalc3) Then
                '3以外が選択された時はこちらに来る
                '次回のために3に遷移する前のコントロールを覚えておく
                m_beforeSelectedKoujoZeigakuCalc = rdo
            Else

                '計算方法を修正する場合は初期表示後かつ画面遷移後selectの前しかありえない
                If (m_IsInitialized = True AndAlso m_IsPageAfterSelecting = False) Then

                    ' SetData runs first, then HasKojoCalcError examines CommonDS.
                    Call SetData()

                    If (HasKojoCalcError(CommonDS)) Then
                        ' Re-checking the previous option raises this handler again for that
                        ' button, which simply records it again; focus is then moved to it.
                        m_beforeSelectedKoujoZeigakuCalc.Checked = True
                        Me.m_beforeSelectedKoujoZeigakuCalc.Focus()
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
