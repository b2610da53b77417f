' Event handlers on the filing form copy tax-place address and phone values from the first
' client-info row into override-aware text boxes, keep the override flags of the two address boxes
' equal, and make paired checkboxes mutually exclusive. Each copy goes through the shared
' m_overWriteControler, which receives the box's current value, the source value and the box's
' override flag. m_HojinKojinKbn decides which source columns are used. The handlers check
' Me.ActiveControl so that they act only on changes made on the focused control, and each handler
' reports any exception in a message box instead of letting it escape the event.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region " イベント処理 "

    ''' <summary>
    ''' 納税地_住所（引用元）を選択した際の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub optNozeichiAddressInyoMoto_CheckedChanged(sender As Object, e As EventArgs) Handles optNozeichiAddressInyoMotoKbn1.CheckedChanged, optNozeichiAddressInyoMotoKbn0.CheckedChanged

        Try
            Dim ひな型RadioButton As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            ' Both radio buttons share this handler, so one selection raises it twice, once for
            ' the button being cleared; only the focused button that is now checked continues, and
            ' changes made while focus is elsewhere are skipped.
            If Me.ActiveControl IsNot ひな型RadioButton OrElse Not ひな型RadioButton.Checked Then
                Return
            End If

            ' Only row 0 is read; an empty table makes this index throw, and the Catch below
            ' reports it.
            Dim komonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            ' AndAlso binds tighter than OrElse, so the ElseIf reads as Not m_HojinKojinKbn OrElse
            ' (m_HojinKojinKbn AndAlso Kbn1). For example, m_HojinKojinKbn True with Kbn0 takes
            ' the representative columns and DaihyoshaTel, while m_HojinKojinKbn False takes
            ' NAddress1, NAddress2 and Tel1 whichever button is set. The phone passes through
            ' SetTelText while the addresses pass unchanged, and the phone box supplies Text
            ' rather than DBValue.
            If m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn0.Checked Then
                '法人かつ[代表者]を選択している場合

                '住所1（名称）
                m_overWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, komonsakiInfo.NDaihyoshaAddress1, txtNozeichiAddress1.IsOverWrite)
                '住所2（名称）
                m_overWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, komonsakiInfo.NDaihyoshaAddress2, txtNozeichiAddress2.IsOverWrite)
                '電話番号（納税地）
                m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.Text, Framework.UI.UIUtil.SetTelText(komonsakiInfo.DaihyoshaTel), txtNozeichiTel.IsOverWrite)

            ElseIf Not m_HojinKojinKbn OrElse m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn1.Checked Then
                '個人又は、法人かつ[申告者]を選択している場合

                '住所1（名称）
                m_overWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, komonsakiInfo.NAddress1, txtNozeichiAddress1.IsOverWrite)
                '住所2（名称）
                m_overWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, komonsakiInfo.NAddress2, txtNozeichiAddress2.IsOverWrite)
                '電話番号（納税地）
                m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.Text, Framework.UI.UIUtil.SetTelText(komonsakiInfo.Tel1), txtNozeichiTel.IsOverWrite)

            End If

        Catch ex As Exception
            ' The error is shown with OK only and is not rethrown, so the event ends normally and
            ' any Add calls made before the failure are kept.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' 納税地_住所1_上書きのチェックを変更した際の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNozeichiAddress1_OverWriteCheckedChanged() Handles txtNozeichiAddress1.OverWriteCheckedChanged

        Try
            If Me.ActiveControl IsNot txtNozeichiAddress1 Then
                Return
            End If

            ' Address 1 and 2 share one override state; when they differ after the user's toggle,
            ' the sibling is brought in line.
            If txtNozeichiAddress1.IsOverWrite <> txtNozeichiAddress2.IsOverWrite Then
                '住所2の上書きとは異なるならば
                Me.ActiveControl = txtNozeichiAddress2
                ' ChangeOverWrite is called while txtNozeichiAddress2 is the active control, and
                ' then focus returns to the box the user toggled.
                m_overWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeichiAddress1
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' 納税地_住所2_上書きのチェックを変更した際の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNozeichiAddress2_OverWriteCheckedChanged() Handles txtNozeichiAddress2.OverWriteCheckedChanged

        Try
            If Me.ActiveControl IsNot txtNozeichiAddress2 Then
                Return
            End If

            ' Mirror of the address 1 handler with the roles swapped, so toggling either box ends
            ' with both flags equal.
            If txtNozeichiAddress2.IsOverWrite <> txtNozeichiAddress1.IsOverWrite Then
                '住所1の上書きとは異なるならば
                Me.ActiveControl = txtNozeichiAddress1
                m_overWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeichiAddress2
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' [納付期限の特例規定を適用する]_適用するをチェックした際の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub chkKappuKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunYuko.CheckedChanged

        Try
            ' Only checking clears the partner; unchecking leaves both clear, so both off is
            ' allowed but both on is not. Clearing the partner raises its handler, which does
            ' nothing when its box is unchecked, so the two handlers do not loop.
            If chkKappuKijunYuko.Checked Then
                '適用するがonでかつ納付期限なしがoffの場合
                chkKappuKijunMuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' [納付期限の特例規定を適用する]_適用する（納付期限なし）をチェックした際の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub chkKappuKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunMuko.CheckedChanged

        Try
            ' Same exclusivity from the other side: checking Muko clears Yuko.
            If chkKappuKijunMuko.Checked Then
                '適用するがoffで納付期限なしがonの場合
                chkKappuKijunYuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' [納期限延長申請書]_提出済のチェックをした際の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub chkNobebaraiKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged

        Try
            ' Checking 提出済 clears chkNobebaraiKijunMuko; unchecking this box changes nothing else.
            If chkNobebaraiKijunYuko.Checked Then
                '提出済がonでかつ未提出がoffの場合
                chkNobebaraiKijunMuko.Checked = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

End Class
