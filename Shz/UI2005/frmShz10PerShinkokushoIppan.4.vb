' Handles events on a consumption-tax return form. Two option buttons choose whether the
' tax-payment-place address and phone fields are filled from the client's own address or from the
' representative's address. The new values are passed through the shared overwrite controller
' rather than written straight into the fields. The two address fields keep a matching overwrite
' state. Paired valid/invalid check boxes behave as radio buttons through one shared helper, and
' each handler shows any exception as an error message instead of letting it escape.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region "イベント"
    ''' <summary>
    ''' Both option buttons raise this event on every change, including the one being unchecked. The
    ''' guards below let only the newly checked button, and only while it has focus, continue.
    ''' Changes that are not user clicks, or the partner's uncheck event, therefore do nothing.
    ''' </summary>
    Private Sub optNozeichiAddressInyoMotoKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNozeichiAddressInyoMotoKbn0.CheckedChanged, optNozeichiAddressInyoMotoKbn1.CheckedChanged
        Try
            'ラジオボタン単体のチェックイベント

            Dim rdoControl As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            '個人顧問先かどうかをチェック
            If Not IsKojinKomonsaki() Then Exit Sub

            'アクティブコントロールと異なる場合処理を行わない
            If Me.ActiveControl IsNot rdoControl Then Exit Sub

            '自身がチェックされていない場合、処理を行わない
            If Not rdoControl.Checked Then Exit Sub

            '顧問先情報の取得
            Dim drKomonsaki As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            'チェックがあるコントロールにより項目挿入
            Dim value1 As Object = String.Empty
            Dim value2 As Object = String.Empty
            Dim value3 As String = String.Empty
            If optNozeichiAddressInyoMotoKbn1.Checked Then
                '住所
                value1 = drKomonsaki.NAddress1
                value2 = drKomonsaki.NAddress2
                value3 = drKomonsaki.Tel1

            ElseIf optNozeichiAddressInyoMotoKbn0.Checked Then
                '代表者住所
                value1 = drKomonsaki.NDaihyoshaAddress1
                value2 = drKomonsaki.NDaihyoshaAddress2
                value3 = drKomonsaki.DaihyoshaTel
            End If

            '上書き処理（値が変わっていれば上書き）
            m_overWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, value1, txtNozeichiAddress1.IsOverWrite)
            m_overWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, value2, txtNozeichiAddress2.IsOverWrite)
            m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.DBValue, UIUtil.SetTelText(value3), txtNozeichiTel.IsOverWrite)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the overwrite toggle of either address field changes. Address 1 and address 2 must
    ''' always share the same overwrite state.
    ''' </summary>
    Private Sub NozeichiAddressOverWriteCheckedChanged() Handles txtNozeichiAddress2.OverWriteCheckedChanged, txtNozeichiAddress1.OverWriteCheckedChanged
        Try
            '住所１と住所２はセットになっているので上書き保留状態が異なるコントロールの場合、

            'アクティブコントロールと対向コントロール設定
            Dim activeControl As JalnorexResultTextEditor = Nothing
            Dim bindControl As JalnorexResultTextEditor = Nothing
            ' Only the field that has focus is treated as the one the user toggled; the other
            ' becomes the partner to bring into line.
            If Me.ActiveControl Is txtNozeichiAddress1 Then
                activeControl = txtNozeichiAddress1
                bindControl = txtNozeichiAddress2
            ElseIf Me.ActiveControl Is txtNozeichiAddress2 Then
                activeControl = txtNozeichiAddress2
                bindControl = txtNozeichiAddress1
            Else
                '想定外のオブジェクトは処理を行わない
                Exit Sub
            End If

            ' ChangeOverWrite takes no target, so the partner is made the active control for the
            ' call and focus is then restored. If that call raises this event again, the flags
            ' already match and nothing further happens.
            If Not txtNozeichiAddress1.IsOverWrite = txtNozeichiAddress2.IsOverWrite Then
                Me.ActiveControl = bindControl
                m_overWriteControler.ChangeOverWrite()
                Me.ActiveControl = activeControl
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Makes the paired valid/invalid boxes mutually exclusive. The sender is passed so the helper
    ''' knows which box changed.
    ''' </summary>
    Private Sub KappuKijunTekiyoCheckBoxCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKappuKijunYuko.CheckedChanged, chkKappuKijunMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton(New JalnorexCheckEditor() {chkKappuKijunYuko, chkKappuKijunMuko}, sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same exclusive-pair rule to the deferred-payment standard boxes.
    ''' </summary>
    Private Sub NobebaraiKijunTekiyoCheckBoxCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged, chkNobebaraiKijunMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton(New JalnorexCheckEditor() {chkNobebaraiKijunYuko, chkNobebaraiKijunMuko}, sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same exclusive-pair rule to the construction-progress standard boxes.
    ''' </summary>
    Private Sub KojiShinkoKijunTekiyoCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKojiShinkoKijunYuko.CheckedChanged, chkKojiShinkoKijunMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton(New JalnorexCheckEditor() {chkKojiShinkoKijunYuko, chkKojiShinkoKijunMuko}, sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same exclusive-pair rule to the cash-basis boxes.
    ''' </summary>
    Private Sub GenkinShugiTekiyoCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenkinShugiYuko.CheckedChanged, chkGenkinShugiMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton(New JalnorexCheckEditor() {chkGenkinShugiYuko, chkGenkinShugiMuko}, sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same exclusive-pair rule to the special-provision boxes.
    ''' </summary>
    Private Sub TokureiTekiyoCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTokureiYuko.CheckedChanged, chkTokureiMuko.CheckedChanged
        Try
            CheckEditorCheckedChangeAsRadioButton(New JalnorexCheckEditor() {chkTokureiYuko, chkTokureiMuko}, sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub


#End Region

End Class
