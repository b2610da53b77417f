' A tax-form page in a tree of pages that checks entries before moving on and resets its scroll
' position when shown. Its main work is to switch rows 13 to 17 of the amount text boxes (columns
' A to D) between editable and cleared-and-disabled. Which rows are open depends on three things:
' the result of Is8Per5OkuOver, the KazeiUriageRate of the first Fhyo2_2 row, and the
' ShirekojoAnbunKbn flag of the first client-info row. PageCheck defers to PageCheckFuhyo2Fuhyo22
' and turns any exception into an error message rather than letting it escape.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Common.UI

Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

#Region "Declare"
    '/=======================================================================
    '/ Declare
    '/=======================================================================

#End Region


#Region "初期化"

    ''' <summary>
    ''' Drops the form's reference to shzOverWriteControler when the form is disposed, so that
    ''' object is no longer reachable through this form.
    ''' </summary>
    Private Sub frmShz8PerFuhyo22_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.shzOverWriteControler = Nothing
    End Sub
#End Region


#Region "ページの行き来"

    ''' <summary>
    ''' 前へ進む場合のチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean

        Try
            ' Validate runs validation on the focused control, so a value still being edited is
            ' committed before the page check reads the screen.
            Me.Validate()

            ' The move is allowed only when PageCheckFuhyo2Fuhyo22 returns True. The scroll reset
            ' and focus below run only in that case.
            If Me.PageCheckFuhyo2Fuhyo22() = True Then
                '次のページに移動

                Me.pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)
                ' Puts the cursor on the first amount box (row 1, column A), so the page starts at
                ' the top when it is shown again.
                Me.txtFhyo22Kingaku1A.Focus()
                Return True
            End If

            ' Returning False keeps the user on the current page.
            Return False
        Catch ex As Exception
            ' After the message is shown, the function ends without a Return, so Visual Basic
            ' returns the default False and navigation is blocked.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Each time the page is selected, the panel is scrolled back to its top-left corner,
        ' because a scroll offset left from an earlier visit would otherwise remain.
        Me.pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub


#End Region


#Region "共通設定"
    ''' <summary>
    ''' Applies exactly one of three layouts to rows 13 to 17, tested in order. Layout 1: the flag
    ''' is False and the rate is at least 95. Layout 2: otherwise, ShirekojoAnbunKbn is False.
    ''' Layout 3: every remaining case. For example, a flag of False with a rate of 95 picks layout
    ''' 1, while a rate of 94.9 falls through to the ShirekojoAnbunKbn test.
    ''' </summary>
    Private Sub SetEnabledControl()

        Dim checkLogic As New ShzCommonLogicGW
        Dim checkFlg As Boolean
        Dim Per8Uriage2 As Decimal = 0
        ' The flag is computed from the base, return, Fhyo2 and Fhyo22 datasets together, so those
        ' datasets must already be loaded when this runs.
        checkFlg = checkLogic.Is8Per5OkuOver(UserContext, Me.ShzBase, Me.Shz8perShinkokushoIppan, Me.Shz8perFhyo2Ippan, Me.Shz8perFhyo22Ippan)

        ' Reads row 0 of T_Shz8perFhyo2_2Ippan, so the table needs at least one row; with none,
        ' the index access throws.
        Per8Uriage2 = Me.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0).KazeiUriageRate

        ' The comparison is inclusive, so a rate of exactly 95 makes row 13 editable.
        If checkFlg = False AndAlso Per8Uriage2 >= 95 Then
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13A, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13B, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13C, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13D, True, UIUtil.TextState.All)
            ' Each box is cleared before it is disabled, so values typed under a different layout
            ' do not stay hidden in a locked box.
            Me.txtFhyo22Kingaku14A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku14B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku14C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku14D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14D, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku15A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku15B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku15C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku15D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15D, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku16A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku16B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku16C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku16D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16D, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku17A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku17B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku17C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku17D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17D, False, UIUtil.TextState.None)

        ElseIf Me.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
            ' Reached when layout 1 does not apply and the first client-info row has
            ' ShirekojoAnbunKbn set to False. Rows 13 to 16 are emptied and locked here.
            Me.txtFhyo22Kingaku13A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku13B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku13C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku13D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13D, False, UIUtil.TextState.None)

            Me.txtFhyo22Kingaku14A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku14B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku14C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku14D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14D, False, UIUtil.TextState.None)

            Me.txtFhyo22Kingaku15A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku15B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku15C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku15D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15D, False, UIUtil.TextState.None)

            Me.txtFhyo22Kingaku16A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku16B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku16C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku16D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16D, False, UIUtil.TextState.None)

            ' In this layout, row 17 is the only row left open for input in every column.
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17A, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17B, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17C, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17D, True, UIUtil.TextState.All)
        Else

            ' The remaining case is layout 1 not applying with ShirekojoAnbunKbn True. Rows 13 and
            ' 17 are cleared and locked, and rows 14 to 16 are opened.
            Me.txtFhyo22Kingaku13A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku13B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku13C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku13D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku13D, False, UIUtil.TextState.None)

            ' In rows 14 and 15, columns A to C are enabled with TextState.None while column D
            ' gets TextState.All. Row 16 gets All in every column, so the state differs by column
            ' as well as by row.
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14A, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14B, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14C, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku14D, True, UIUtil.TextState.All)

            UIUtil.SetEnable(Me.txtFhyo22Kingaku15A, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15B, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15C, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15D, True, UIUtil.TextState.All)

            UIUtil.SetEnable(Me.txtFhyo22Kingaku16A, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16B, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16C, True, UIUtil.TextState.All)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16D, True, UIUtil.TextState.All)

            ' Row 17 is emptied here, the reverse of layout 2 where it is the only open row, so
            ' switching between these layouts leaves no stale row 17 amounts.
            Me.txtFhyo22Kingaku17A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17A, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku17B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17B, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku17C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17C, False, UIUtil.TextState.None)
            Me.txtFhyo22Kingaku17D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17D, False, UIUtil.TextState.None)
        End If

    End Sub
#End Region

End Class
