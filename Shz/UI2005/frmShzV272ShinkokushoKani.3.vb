' Handles two user actions on this form: picking the address source radio button, and toggling
' overwrite on the first tax-place address line. The radio handler reads the first row of
' M_CmmKomonsakiInfo. It passes each address line and the phone field to m_overWriteControler with
' its DB value, a new candidate value and its current overwrite flag.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzV272ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    '20091203 法令対応 Start
    '追加コンポーネント
    '20091203 法令対応 End

    Friend WithEvents lblKakuninShiyorui3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeichiTel1 As Framework.UI.JalnorexLabel


    '#########################################
    '住所引用
    '組織(０)、個人(１)の場合、納税者の住所と法人の住所のどちらかを引用できる
    '#########################################
    '住所引用元ラジオボタンのチェック変更
    Private Sub optNozeichiAddressInyoMoto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNozeichiAddressInyoMotoKbn1.CheckedChanged, optNozeichiAddressInyoMotoKbn0.CheckedChanged
        Try
            'フォーカスの有る場合のみ変更
            Dim rad As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            ' Both radios raise CheckedChanged. Only the focused, newly checked radio gets
            ' through, so changes set by code and the radio being unchecked do nothing.
            If Me.ActiveControl Is rad AndAlso rad.Checked = True Then

                With CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)
                    ' When m_HojinKojinKbn is True and Kbn0 is checked, the NDaihyosha address
                    ' lines and DaihyoshaTel are used. In every other case NAddress1, NAddress2
                    ' and Tel1 are used.
                    If Me.m_HojinKojinKbn = True AndAlso optNozeichiAddressInyoMotoKbn0.Checked = True Then
                        m_overWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, .NDaihyoshaAddress1, txtNozeichiAddress1.IsOverWrite)
                        m_overWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, .NDaihyoshaAddress2, txtNozeichiAddress2.IsOverWrite)
                        m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.DBValue, UIUtil.SetTelText(.DaihyoshaTel), txtNozeichiTel.IsOverWrite)
                    ElseIf Me.m_HojinKojinKbn = False OrElse (Me.m_HojinKojinKbn = True AndAlso optNozeichiAddressInyoMotoKbn1.Checked = True) Then
                        m_overWriteControler.Add(txtNozeichiAddress1, txtNozeichiAddress1.DBValue, .NAddress1, txtNozeichiAddress1.IsOverWrite)
                        m_overWriteControler.Add(txtNozeichiAddress2, txtNozeichiAddress2.DBValue, .NAddress2, txtNozeichiAddress2.IsOverWrite)
                        m_overWriteControler.Add(txtNozeichiTel, txtNozeichiTel.DBValue, UIUtil.SetTelText(.Tel1), txtNozeichiTel.IsOverWrite)
                    End If
                End With
            End If

        Catch ex As Exception
            ' Errors are shown in a message box instead of leaving the event handler.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtNozeichiAddress1_OverWriteCheckedChanged() Handles txtNozeichiAddress1.OverWriteCheckedChanged
        Try
            'フォーカスの有る場合のみ変更
            Dim o As JalnorexTextEditor = txtNozeichiAddress1
            ' Changes that do not come from the user on this field are ignored.
            If Not Me.ActiveControl Is o Then
                Return
            End If

            ' Acts only when the two address lines hold different overwrite flags.
            If txtNozeichiAddress1.IsOverWrite <> txtNozeichiAddress2.IsOverWrite Then
                ' ChangeOverWrite is called while txtNozeichiAddress2 is the active control, and
                ' focus is put back on txtNozeichiAddress1 afterwards.
                Me.ActiveControl = txtNozeichiAddress2
                m_overWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeichiAddress1
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
End Class
