' Event handlers for this form fill the Nozeichi address fields from the first client record and
' keep the overwrite flags of paired address fields in step. Each handler checks Me.ActiveControl
' first and ignores changes on controls that do not have focus. The radio-button handler registers
' candidate values with the shared m_overWriteControler. The overwrite-flag handlers briefly move
' focus to the partner field, call m_overWriteControler.ChangeOverWrite, then give focus back.
' Every handler catches its own exceptions and shows a generic error message instead of letting
' them escape.
Option Strict On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Itc.Common.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzShinkokusho2005Data

Partial Public Class frmShzVR051ShinkokushoKani
    Inherits frmShz8PerTreePageBase


#Region "イベント処理"


    ''' <summary>
    ''' イベント[チェック状態変化後]処理
    ''' (内容)
    '''    代表者情報の元選択時の入力支援
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optNozeichiAddressInyoMoto_CheckedChanged _
     (ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     optNozeichiAddressInyoMotoKbn0.CheckedChanged, _
     optNozeichiAddressInyoMotoKbn1.CheckedChanged
        Try
            Dim objbtn As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            ' CheckedChanged fires for the button being cleared as well as the one being set, and
            ' can also fire while another control has focus. Only the focused button becoming
            ' checked goes on.
            If Me.ActiveControl IsNot objbtn OrElse objbtn.Checked = False Then
                Return
            End If
            ' Only row 0 of the client table is read; if the table is empty, the index throws and
            ' the Catch below reports it.
            With CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
                ' With m_HojinKojinKbn True and Kbn0 selected, the representative's zip, address,
                ' furigana and phone are offered. Each Add call passes the target control, its
                ' current value, the candidate value and its overwrite flag. The zip's current
                ' value comes from Text, while the other fields use DBValue.
                If m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn0.Checked Then
                    ' 法人で代表者の時
                    ' 納税地を代表者の住所で入力する
                    m_overWriteControler.Add( _
                        txtNozeichiYubin, txtNozeichiYubin.Text, _
                        Framework.UI.UIUtil.SetZipText(.NDaihyoshaZipCode), _
                        txtNozeichiYubin.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddress1, txtNozeichiAddress1.DBValue, _
                        .NDaihyoshaAddress1, txtNozeichiAddress1.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddress2, txtNozeichiAddress2.DBValue, _
                        .NDaihyoshaAddress2, txtNozeichiAddress2.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddressFurigana1, txtNozeichiAddressFurigana1.DBValue, _
                        .NDaihyoshaAddressFurigana1, txtNozeichiAddressFurigana1.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddressFurigana2, txtNozeichiAddressFurigana2.DBValue, _
                        .NDaihyoshaAddressFurigana2, txtNozeichiAddressFurigana2.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiTel, txtNozeichiTel.DBValue, _
                        Framework.UI.UIUtil.SetTelText(.DaihyoshaTel), txtNozeichiTel.IsOverWrite)
                ElseIf Not m_HojinKojinKbn OrElse (m_HojinKojinKbn AndAlso optNozeichiAddressInyoMotoKbn1.Checked) Then
                    ' 個人の時、または法人で本店所在地の時
                    ' 納税地を本店所在地（住所地）で入力する
                    m_overWriteControler.Add( _
                        txtNozeichiYubin, txtNozeichiYubin.Text, _
                        Framework.UI.UIUtil.SetZipText(.NZipCode), txtNozeichiYubin.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddress1, txtNozeichiAddress1.DBValue, _
                        .NAddress1, txtNozeichiAddress1.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddress2, txtNozeichiAddress2.DBValue, _
                        .NAddress2, txtNozeichiAddress2.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddressFurigana1, txtNozeichiAddressFurigana1.DBValue, _
                        .NAddressFurigana1, txtNozeichiAddressFurigana1.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiAddressFurigana2, txtNozeichiAddressFurigana2.DBValue, _
                        .NAddressFurigana2, txtNozeichiAddressFurigana2.IsOverWrite)
                    m_overWriteControler.Add( _
                        txtNozeichiTel, txtNozeichiTel.DBValue, _
                        Framework.UI.UIUtil.SetTelText(.Tel1), txtNozeichiTel.IsOverWrite)
                End If
            End With

        Catch ex As Exception
            ' The exception is swallowed after the message, so the event finishes normally and no
            ' field registered before the failure is rolled back.
            Framework.UI.UIUtil.ShowErrorMessage _
             ("画面の処理でエラーが発生しました。", _
             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' イベント[上書きフラグ変化後]処理 、txtNozeichiAddress1の処理
    ''' (内容)
    '''   txtNozeichiAddress1上書きフラグ連動処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNozeichiAddress1_OverWriteCheckedChanged _
            () Handles txtNozeichiAddress1.OverWriteCheckedChanged
        Try
            ' Runs only when the user changed this field's flag. If the partner's flag changes
            ' while the partner has focus, this handler returns immediately.
            If Me.ActiveControl IsNot txtNozeichiAddress1 Then
                Return
            End If
            ' Example: Address1 is switched on while Address2 is off, so the flags differ.
            ' ChangeOverWrite is called while Address2 is active. If that raises Address2's own
            ' handler, the flags now match and nothing more happens.
            If txtNozeichiAddress1.IsOverWrite <> txtNozeichiAddress2.IsOverWrite Then
                ' 上書き状態が異なっていた場合
                Me.ActiveControl = txtNozeichiAddress2
                m_overWriteControler.ChangeOverWrite()  ' 上書きONに
                ' Restores focus to the field the user was editing.
                Me.ActiveControl = txtNozeichiAddress1  ' アクティブに反映
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
             ("画面の処理でエラーが発生しました。", _
             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' イベント[上書きフラグ変化後]処理 、txtNozeichiAddress2の処理
    ''' (内容)
    '''   txtNozeichiAddress2上書きフラグ連動処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNozeichiAddress2_OverWriteCheckedChanged _
            () Handles txtNozeichiAddress2.OverWriteCheckedChanged
        Try
            ' Mirror of the Address1 handler, with the roles of the two fields swapped.
            If Me.ActiveControl IsNot txtNozeichiAddress2 Then Return
            If txtNozeichiAddress2.IsOverWrite <> txtNozeichiAddress1.IsOverWrite Then
                ' 上書き状態が異なっていた場合
                Me.ActiveControl = txtNozeichiAddress1
                m_overWriteControler.ChangeOverWrite()  ' 上書きONに
                ' Restores focus to Address2 after the partner was switched.
                Me.ActiveControl = txtNozeichiAddress2  ' アクティブに反映

            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
             ("画面の処理でエラーが発生しました。", _
             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' イベント[上書きフラグ変化後]処理 、txtNozeichiAddressFurigana１+２の処理
    ''' (内容)
    '''   txtNozeichiAddressFurigana１+２上書きフラグ連動処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NozeichiAddressFuriganaOverWriteCheckedChanged _
            () Handles txtNozeichiAddressFurigana1.OverWriteCheckedChanged, _
            txtNozeichiAddressFurigana2.OverWriteCheckedChanged
        Try
            ' me1 is the furigana field the user changed and me2 is its partner. One handler
            ' serves both fields, so the roles are chosen from whichever has focus.
            Dim me1 As JalnorexResultTextEditor  ' 項目１抽出
            Dim me2 As JalnorexResultTextEditor  ' 項目２抽出
            me1 = Nothing : me2 = Nothing
            If Me.ActiveControl Is txtNozeichiAddressFurigana1 Then
                me1 = txtNozeichiAddressFurigana1 : me2 = txtNozeichiAddressFurigana2
            ElseIf Me.ActiveControl Is txtNozeichiAddressFurigana2 Then
                me1 = txtNozeichiAddressFurigana2 : me2 = txtNozeichiAddressFurigana1
            Else
                ' A flag change on a furigana field that lacks focus is not propagated.
                Return  ' 対象項目以外の連動はなし

            End If

            ' 連動処理
            If txtNozeichiAddressFurigana1.IsOverWrite <> txtNozeichiAddressFurigana2.IsOverWrite Then
                ' 上書き状態が異なっていた場合
                Me.ActiveControl = me2
                m_overWriteControler.ChangeOverWrite()  ' 上書きONに
                ' Focus returns to the field the user was editing.
                Me.ActiveControl = me1  ' アクティブに反映

            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
             ("画面の処理でエラーが発生しました。", _
             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' イベント[チェック状態変化後]処理
    ''' (内容)
    '''   有効無効チェックボックスの相関チェック処理（有効にチェックしている時に無効を外せないようにする）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkKappuKijunYuko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKappuKijunYuko.CheckedChanged
        Try
            ' 有効にチェックを行った場合は無効のチェックを外す
            If chkKappuKijunYuko.Checked Then chkKappuKijunMuko.Checked = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
             ("画面の処理でエラーが発生しました。", _
             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

End Class
