' Wires the event handlers for one page of a general-form tax return screen. Choosing an address
' source radio button passes that source's address and phone values from the first advisory-client
' row into m_ShzOverWriteControler for the two address boxes and the phone box. The overwrite
' flags of the two address boxes are kept in step. Each Muko/Yuko checkbox pair allows at most one
' checked box. Checking optZengakuKojo saves the data and runs an error check, and on error it
' returns to the previously recorded deduction option, which m_optKojoCalcBefore holds.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

#Region "メンバー変数"
#End Region

    Private Sub optNozeichiAddressInyoMoto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles optNozeiAddress.CheckedChanged, optJigyoAddress.CheckedChanged
        Try
            Dim rdo As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            ' Only a user click counts: the sender must be the active control and newly checked,
            ' so programmatic changes and the radio being unchecked in the same switch are
            ' ignored.
            If rdo IsNot Me.ActiveControl OrElse rdo.Checked = False Then Exit Sub

            ' Row 0 is always used; an empty table throws here, and the Catch shows the error
            ' message.
            Dim row As Shz.Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            ' When HojinKojinKbn is False, the business Address and Tel1 columns are used
            ' whichever option is checked; the Daihyosha columns apply only when it is True and
            ' optNozeiAddress is checked.
            If HojinKojinKbn AndAlso optNozeiAddress.Checked = True Then
                m_ShzOverWriteControler.Add(txtNozeiti1, txtNozeiti1.DBValue, row("DaihyoshaAddress1"), txtNozeiti1.IsOverWrite)
                m_ShzOverWriteControler.Add(txtNozeiti2, txtNozeiti2.DBValue, row("DaihyoshaAddress2"), txtNozeiti2.IsOverWrite)
                ' The phone box passes its Text rather than DBValue, and the candidate is
                ' formatted through SetTelText before comparison.
                m_ShzOverWriteControler.Add(txtTelNo2, txtTelNo2.Text, UIUtil.SetTelText(row("DaihyoshaTel")), txtTelNo2.IsOverWrite)
            ElseIf (HojinKojinKbn = False OrElse (HojinKojinKbn AndAlso optJigyoAddress.Checked = True)) Then
                m_ShzOverWriteControler.Add(txtNozeiti1, txtNozeiti1.DBValue, row("Address1"), txtNozeiti1.IsOverWrite)
                m_ShzOverWriteControler.Add(txtNozeiti2, txtNozeiti2.DBValue, row("Address2"), txtNozeiti2.IsOverWrite)
                m_ShzOverWriteControler.Add(txtTelNo2, txtTelNo2.Text, UIUtil.SetTelText(row("Tel1")), txtTelNo2.IsOverWrite)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "上書き連動"

    Private Sub txtNozeiti1_OverWriteCheckedChanged() Handles txtNozeiti1.OverWriteCheckedChanged
        Try
            ' Flag changes raised while the form is still loading are ignored.
            If m_IsFinishedLoading = False Then Exit Sub
            ' When the flags already match, nothing happens, so once the partner has been toggled
            ' its own handler does nothing and the two handlers don't bounce.
            If txtNozeiti1.IsOverWrite <> txtNozeiti2.IsOverWrite Then
                ' ChangeOverWrite is called while the partner box is the active control, and then
                ' focus returns to the box that raised the event.
                Me.ActiveControl = txtNozeiti2
                m_ShzOverWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeiti1
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtNozeiti2_OverWriteCheckedChanged() Handles txtNozeiti2.OverWriteCheckedChanged
        Try
            If m_IsFinishedLoading = False Then Exit Sub
            If txtNozeiti1.IsOverWrite <> txtNozeiti2.IsOverWrite Then
                Me.ActiveControl = txtNozeiti1
                m_ShzOverWriteControler.ChangeOverWrite()
                Me.ActiveControl = txtNozeiti2
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region


    ''' <summary>
    ''' Checking one box clears its partner; unchecking leaves the partner alone, so both may be
    ''' unchecked but never both checked. Clearing the partner raises its handler, which does
    ''' nothing because its Checked is False.
    ''' </summary>
    Private Sub chkKappuKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunMuko.CheckedChanged
        If chkKappuKijunMuko.Checked = True Then
            chkKappuKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkKappuKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKappuKijunYuko.CheckedChanged
        If chkKappuKijunYuko.Checked = True Then
            chkKappuKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkNobebaraiKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged
        If chkNobebaraiKijunMuko.Checked = True Then
            chkNobebaraiKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkNobebaraiKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkNobebaraiKijunYuko.CheckedChanged
        If chkNobebaraiKijunYuko.Checked = True Then
            chkNobebaraiKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkKojisinkoKijunMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKojisinkoKijunMuko.CheckedChanged
        If chkKojisinkoKijunMuko.Checked = True Then
            chkKojisinkoKijunYuko.Checked = False
        End If
    End Sub

    Private Sub chkKojisinkoKijunYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkKojisinkoKijunYuko.CheckedChanged
        If chkKojisinkoKijunYuko.Checked = True Then
            chkKojisinkoKijunMuko.Checked = False
        End If
    End Sub

    Private Sub chkGenkinshugiKaikeiMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkGenkinshugiKaikeiMuko.CheckedChanged
        If chkGenkinshugiKaikeiMuko.Checked = True Then
            chkGenkinshugiKaikeiYuko.Checked = False
        End If
    End Sub

    Private Sub chkGenkinshugiKaikeiYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkGenkinshugiKaikeiYuko.CheckedChanged
        If chkGenkinshugiKaikeiYuko.Checked = True Then
            chkGenkinshugiKaikeiMuko.Checked = False
        End If
    End Sub


    Private Sub optZengakuKojo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optZengakuKojo.CheckedChanged, optIkkatsuHirei.CheckedChanged, optKobetsuTaio.CheckedChanged
        Try
            Dim rdo As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

            If rdo.Checked Then
                ' Only optZengakuKojo triggers saving and the error check; checking the other two
                ' options just records them for a later rollback.
                If Object.ReferenceEquals(rdo, optZengakuKojo) Then
                    ' Skipped before initialization and while the page is being selected, so
                    ' loading saved data does not trigger a calculation.
                    If m_IsInitialized AndAlso m_IsPageAfterSelecting = False Then
                        SetData()

                        '消費税の控除額計算処理で計算エラーがあった場合は、元のタイミングに戻す
                        If ShzUICommon.IsKojoCalcError(UserContext, m_CommonDS, Me.ParentForm) Then
                            '計算前にチェックされていた項目があれば、それをチェックする
                            If m_optKojoCalcBefore IsNot Nothing Then
                                ' Example: optIkkatsuHirei was recorded, the user checks
                                ' optZengakuKojo, and the check reports an error, so
                                ' optIkkatsuHirei is checked again. This re-enters the handler,
                                ' which records it again as m_optKojoCalcBefore.
                                m_optKojoCalcBefore.Checked = True
                                m_optKojoCalcBefore.Focus()
                            Else
                                '計算前にチェックされていた項目がなければ、
                                'チェック前の状態に戻す
                                rdo.Checked = False
                            End If
                        End If
                    End If
                Else
                    '他の項目がチェックされた場合は、計算前の状態をとっておく
                    m_optKojoCalcBefore = rdo
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same mutual exclusion as the other Muko/Yuko pairs.
    ''' </summary>
    Private Sub chkShohizeigakukeisanTokureiMuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkShohizeigakukeisanTokureiMuko.CheckedChanged
        If chkShohizeigakukeisanTokureiMuko.Checked = True Then
            chkShohizeigakukeisanTokureiYuko.Checked = False
        End If
    End Sub

    Private Sub chkShohizeigakukeisanTokureiYuko_CheckedChanged(sender As Object, e As EventArgs) Handles chkShohizeigakukeisanTokureiYuko.CheckedChanged
        If chkShohizeigakukeisanTokureiYuko.Checked = True Then
            chkShohizeigakukeisanTokureiMuko.Checked = False
        End If
    End Sub
End Class
