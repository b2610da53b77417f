' Event handlers for this partial form class, in three groups. When the user checks
' optNozeiAddress or optJigyoAddress, address and telephone values from the first
' M_CmmKomonsakiInfo row are passed through shzOverWriteControler to txtNozeiti1, txtNozeiti2 and
' txtTelNo2. Once isFinishedLoading is set, a change to the overwrite flag of either txtNozeiti
' field is mirrored onto the other. Six pairs of check boxes are kept so that checking one box
' clears its partner. Exceptions in the radio and overwrite handlers are caught and shown with
' UIUtil.ShowErrorMessage instead of being propagated.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData

Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

#Region " 値渡し時の関連項目 "

    ''' <summary>
    ''' 納税地1、2 法人select個人select時の値渡し
    ''' </summary>
    Private Sub optNozeichiAddressInyoMoto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJigyoAddress.CheckedChanged, optNozeiAddress.CheckedChanged

        Try

            ' Both handled radios are cast to JalnorexRadioButton, so another sender type would
            ' throw and be caught below.
            Dim Radio As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

            ' CheckedChanged fires for the radio being cleared as well as the one being set.
            ' Requiring the sender to be the active, checked control means values are copied once
            ' per user click and not when code changes Checked.
            If Me.ActiveControl Is Radio AndAlso Radio.Checked = True Then

                ' Only row 0 is read. If the table is empty, the index throws and the error
                ' message is shown.
                Dim Daihyosha As M_CmmKomonsakiInfoRow = Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

                ' The Daihyosha columns are used only when HojinKojinKbn is True and
                ' optNozeiAddress is checked. Otherwise Address1/2 and Tel1 are used.
                If HojinKojinKbn = True _
                AndAlso Me.optNozeiAddress.Checked = True Then

                    ' The address fields pass DBValue as the current value.
                    shzOverWriteControler.Add(Me.txtNozeiti1, Me.txtNozeiti1.DBValue, Daihyosha("DaihyoshaAddress1"), Me.txtNozeiti1.IsOverWrite)
                    shzOverWriteControler.Add(Me.txtNozeiti2, Me.txtNozeiti2.DBValue, Daihyosha("DaihyoshaAddress2"), Me.txtNozeiti2.IsOverWrite)

                    ' txtTelNo2 passes its Text, and the stored telephone is formatted with
                    ' UIUtil.SetTelText first.
                    shzOverWriteControler.Add(Me.txtTelNo2, Me.txtTelNo2.Text, UIUtil.SetTelText(Daihyosha("DaihyoshaTel")), Me.txtTelNo2.IsOverWrite)

                ElseIf HojinKojinKbn = False OrElse (HojinKojinKbn = True AndAlso Me.optJigyoAddress.Checked = True) Then

                    shzOverWriteControler.Add(Me.txtNozeiti1, Me.txtNozeiti1.DBValue, Daihyosha("Address1"), Me.txtNozeiti1.IsOverWrite)
                    shzOverWriteControler.Add(Me.txtNozeiti2, Me.txtNozeiti2.DBValue, Daihyosha("Address2"), Me.txtNozeiti2.IsOverWrite)

                    shzOverWriteControler.Add(Me.txtTelNo2, Me.txtTelNo2.Text, UIUtil.SetTelText(Daihyosha("Tel1")), Me.txtTelNo2.IsOverWrite)

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 納税地1/2ダウンロード状況上書きボタン関連項目 "

    ''' <summary>
    ''' 納税地1ダウンロード状況上書き
    ''' </summary>
    Private Sub txtNozeiti1_OverWriteCheckedChanged() Handles txtNozeiti1.OverWriteCheckedChanged

        Try
            ' Flag changes made while the form is still loading are ignored, so loaded values are
            ' not pushed onto the partner field.
            If Me.isFinishedLoading = False Then
                Return
            End If

            ' Nothing happens when the two flags already match. If ChangeOverWrite brings them
            ' into line, the partner's handler then finds them equal and stops, so the two
            ' handlers do not call each other endlessly.
            If Me.txtNozeiti1.IsOverWrite <> Me.txtNozeiti2.IsOverWrite Then
                ' txtNozeiti2 is made active only for the duration of the ChangeOverWrite call,
                ' and focus then returns to the field that raised the event.
                Me.ActiveControl = txtNozeiti2
                Me.shzOverWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeiti1
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' 納税地2ダウンロード状況上書き
    ''' </summary>
    Private Sub txtNozeiti2_OverWriteCheckedChanged() Handles txtNozeiti2.OverWriteCheckedChanged

        Try
            If Me.isFinishedLoading = False Then
                Return
            End If

            ' This mirrors the txtNozeiti1 handler with the roles swapped.
            If Me.txtNozeiti1.IsOverWrite <> Me.txtNozeiti2.IsOverWrite Then
                Me.ActiveControl = txtNozeiti1
                Me.shzOverWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeiti2
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region " 相互排他拠点 "
    ''' <summary>
    ''' Checking a box clears its partner. Unchecking leaves the partner alone, so both boxes of a
    ''' pair can be off but never both on.
    ''' </summary>
    Private Sub chkKappuKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunMuko.CheckedChanged
        If Me.chkKappuKijunMuko.Checked = True Then
            ' Clearing the partner raises its handler, but that handler sees Checked = False and
            ' does nothing, so there is no loop.
            Me.chkKappuKijunYuko.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This is the reverse direction of the same pair.
    ''' </summary>
    Private Sub chkKappuKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunYuko.CheckedChanged
        If Me.chkKappuKijunYuko.Checked = True Then
            Me.chkKappuKijunMuko.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The same exclusion rule applies to this pair.
    ''' </summary>
    Private Sub chkNobebaraiKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged
        If Me.chkNobebaraiKijunMuko.Checked = True Then
            Me.chkNobebaraiKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkNobebaraiKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged
        If Me.chkNobebaraiKijunYuko.Checked = True Then
            Me.chkNobebaraiKijunMuko.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The same exclusion rule applies to this pair.
    ''' </summary>
    Private Sub chkKojisinkoKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKojisinkoKijunMuko.CheckedChanged
        If Me.chkKojisinkoKijunMuko.Checked = True Then
            Me.chkKojisinkoKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkKojisinkoKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKojisinkoKijunYuko.CheckedChanged
        If Me.chkKojisinkoKijunYuko.Checked = True Then
            Me.chkKojisinkoKijunMuko.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The same exclusion rule applies to this pair.
    ''' </summary>
    Private Sub chkGenkinshugiKaikeiMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkGenkinshugiKaikeiMuko.CheckedChanged
        If Me.chkGenkinshugiKaikeiMuko.Checked = True Then
            Me.chkGenkinshugiKaikeiYuko.Checked = False
        End If
    End Sub

    Private Sub chkGenkinshugiKaikeiYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkGenkinshugiKaikeiYuko.CheckedChanged
        If Me.chkGenkinshugiKaikeiYuko.Checked = True Then
            Me.chkGenkinshugiKaikeiMuko.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The same exclusion rule applies to this pair.
    ''' </summary>
    Private Sub chkShohizeigakukeisanTokureiMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkShohizeigakukeisanTokureiMuko.CheckedChanged
        If Me.chkShohizeigakukeisanTokureiMuko.Checked = True Then
            Me.chkShohizeigakukeisanTokureiYuko.Checked = False
        End If
    End Sub

    Private Sub chkShohizeigakukeisanTokureiYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkShohizeigakukeisanTokureiYuko.CheckedChanged
        If Me.chkShohizeigakukeisanTokureiYuko.Checked = True Then
            Me.chkShohizeigakukeisanTokureiMuko.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The same exclusion rule applies to this last of the six pairs.
    ''' </summary>
    Private Sub chkTokureikeisanMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkTokureikeisanMuko.CheckedChanged
        If Me.chkTokureikeisanMuko.Checked = True Then
            Me.chkTokureikeisanYuko.Checked = False
        End If
    End Sub

    Private Sub chkTokureikeisanYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkTokureikeisanYuko.CheckedChanged
        If Me.chkTokureikeisanYuko.Checked = True Then
            Me.chkTokureikeisanMuko.Checked = False
        End If
    End Sub
#End Region



End Class
