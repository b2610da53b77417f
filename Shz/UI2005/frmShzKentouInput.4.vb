' Validates the form's fiscal-period entries, which cover four rows: two years prior (suffix 1),
' prior year (2), current year (3) and next year (4), each with a period number and a from/to date
' pair. The current-year row is checked first, because the other rows are measured against its
' period number and dates. Each failure shows a message box and returns False at once, so only the
' first problem is reported. True comes back when every check passes, or when all period numbers
' and from dates are blank.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShzKentouInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    ''' <summary>
    ''' When this returns False the user has already seen the reason, so callers need not show
    ''' another message.
    ''' </summary>
    Private Function CheckInputData() As Boolean

        ' Defaulting the result to False lets each Exit Function below return failure without
        ' setting it again.
        CheckInputData = False

        Try
            '相互チェック -------------------------------------------------------
            'チェック処理-------------------------------------------------------
            For seq As Integer = 1 To 4
                ' CheckKisuInput runs for all four rows before the blank test below, so it applies
                ' even to an empty form.
                If CheckKisuInput(seq) = False Then
                    UIUtil.ShowErrorMessage("当年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return CheckInputData
                End If
            Next

            ' Only the period-number texts and from dates are tested here, so to dates filled in
            ' on their own do not block this early success.
            If txtKi1.Text = String.Empty AndAlso txtKi2.Text = String.Empty AndAlso txtKi3.Text = String.Empty AndAlso txtKi4.Text = String.Empty AndAlso _
            txtJi1.Value = Nothing AndAlso txtJi2.Value = Nothing AndAlso txtJi3.Value = Nothing AndAlso txtJi4.Value = Nothing Then
                CheckInputData = True
                Exit Function
            End If

            '当年期数
            If NullReplace.NInt(txtKi3.Value) <= 0 Then
                UIUtil.ShowErrorMessage("当年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Exit Function
            End If

            '当年事業年度(自）～(至）
            If txtJi3.Value <> Nothing AndAlso txtItaru3.Value <> Nothing Then
                ' A from date later than its to date is rejected, while equal dates pass.
                If txtJi3.Value > txtItaru3.Value Then
                    Call ShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Exit Function
                Else
                    ' The span must be shorter than a year. A to date on the same calendar day a
                    ' year after the from date, or any later day, fails, while the day before that
                    ' passes.
                    If txtJi3.Value.AddYears(1) <= txtItaru3.Value Then
                        UIUtil.ShowErrorMessage("当年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If
                End If
            ElseIf txtJi3.Value = Nothing Then
                Call ShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                Exit Function
            End If

            '前々年期数
            If Not IsNothing(txtKi1.Value) Then
                If NullReplace.NInt(txtKi1.Value) <= 0 Then
                    UIUtil.ShowErrorMessage("前々年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Function
                End If
                ' Period numbers must count back from the current year, so with a current period
                ' of 10 only 8 is accepted here.
                If NullReplace.NInt(txtKi1.Value) + 2 <> NullReplace.NInt(txtKi3.Value) Then
                    UIUtil.ShowErrorMessage("前々年期数には当年期数-2の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Function
                End If
            End If

            '前々年事業年度(自）～(至）
            If txtJi1.Value <> Nothing AndAlso txtItaru1.Value <> Nothing Then
                ' The two-years-prior span gets the same order and one-year checks, then must end
                ' no later than the prior-year and current-year from dates where those are set.
                ' Ending on the very day the next span starts is allowed.
                If txtJi1.Value > txtItaru1.Value Then
                    Call ShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Exit Function
                Else
                    '前期事業年度と前々年事業年度の期間整合
                    If txtJi1.Value.AddYears(1) <= txtItaru1.Value Then
                        UIUtil.ShowErrorMessage("前々年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If

                    '前期事業年度(自)以前
                    If txtJi2.Value <> Nothing AndAlso _
                            txtItaru1.Value > txtJi2.Value Then
                        UIUtil.ShowErrorMessage("前々年事業年度には前年事業年度(自)以前の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If
                    If txtJi3.Value <> Nothing AndAlso _
                            txtItaru1.Value > txtJi3.Value Then
                        UIUtil.ShowErrorMessage("前々年事業年度には当年事業年度(自)以前の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If
                End If
            End If

            '前年期数
            If Not IsNothing(txtKi2.Value) Then
                If NullReplace.NInt(txtKi2.Value) <= 0 Then
                    UIUtil.ShowErrorMessage("前年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Function
                End If
                ' With a current period of 10, the prior period must be 9.
                If NullReplace.NInt(txtKi2.Value) + 1 <> NullReplace.NInt(txtKi3.Value) Then
                    UIUtil.ShowErrorMessage("前年期数には当年期数-1の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Function
                End If
            End If

            '前年事業年度(自）～(至）
            If txtJi2.Value <> Nothing AndAlso txtItaru2.Value <> Nothing Then
                If txtJi2.Value > txtItaru2.Value Then
                    Call ShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Exit Function
                Else
                    If txtJi2.Value.AddYears(1) <= txtItaru2.Value Then
                        UIUtil.ShowErrorMessage("前年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If

                    '当期事業年度(自)以前
                    If txtJi3.Value <> Nothing AndAlso _
                            txtItaru2.Value > txtJi3.Value Then
                        UIUtil.ShowErrorMessage("前年事業年度には当年事業年度(自)以前の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If
                End If
            End If

            '翌年期数
            If Not IsNothing(txtKi4.Value) Then
                If NullReplace.NInt(txtKi4.Value) <= 0 Then
                    UIUtil.ShowErrorMessage("翌年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Function
                End If
                ' The next period must be one above the current, for example 11 after 10.
                If NullReplace.NInt(txtKi4.Value) - 1 <> NullReplace.NInt(txtKi3.Value) Then
                    UIUtil.ShowErrorMessage("翌年期数には当年期数+1の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Function
                End If
            End If

            '翌年事業年度(自）～(至）
            If txtJi4.Value <> Nothing AndAlso txtItaru4.Value <> Nothing Then
                If txtJi4.Value > txtItaru4.Value Then
                    Call ShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Exit Function
                Else
                    If txtJi4.Value.AddYears(1) <= txtItaru4.Value Then
                        UIUtil.ShowErrorMessage("翌年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If

                    '当期事業年度(至)以降
                    If txtItaru3.Value <> Nothing AndAlso _
                             txtJi4.Value < txtItaru3.Value Then
                        ' The next-year span may start on the same day the current span ends, but
                        ' not earlier.
                        UIUtil.ShowErrorMessage("翌年事業年度には当年事業年度(至)以降の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Exit Function
                    End If
                End If
            End If


            ' Reached only when no check above has exited.
            CheckInputData = True

        Catch ex As Exception
            ' Any exception raised during the checks goes to the caller instead of being shown as
            ' a validation message.
            Throw ex
        End Try

    End Function

End Class
