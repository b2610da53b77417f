' Holds the setup, input check and page-selection handling for one page of a tax form tree.
' Initialize fills two editor arrays declared outside this file. PageCheck validates the
' special-rule application period and returns True when it finds an error, after showing a message
' and marking and focusing the date editor at fault. PageAfterSelect resets the page each time it
' is shown.
Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShz10PerT05x02x
    Inherits frmShz8PerTreePageBase

#Region "初期化処理"

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        DefineForm()
    End Sub

    ''' <summary>
    ''' フォーム上のコントロールの定義
    ''' </summary>
    Private Sub DefineForm()
        ' Six result editors go in m_resultNumericEditors, and eighteen entry editors go in
        ' m_numericEditors.
        m_resultNumericEditors = New Framework.UI.JalnorexResultNumericEditor() _
            {txtKazeiUriageRate6_1, txtKazeiUriageRate6_2, _
             txtKingaku8_1, txtKingaku8_2, txtKingaku9_1, txtKingaku9_2}

        m_numericEditors = New Framework.UI.JalnorexNumericEditor() _
            {txtKingaku1_1, txtKingaku1_2, _
             txtKingaku2_1, txtKingaku2_2, txtKingaku3_1, txtKingaku3_2, txtKingaku4_1, txtKingaku4_2, _
             txtKingaku5_1, txtKingaku5_2, txtKingaku7_1, txtKingaku7_2, txtKingaku8, txtKingaku9, _
             txtKingaku10, txtKingaku11, txtKingaku12, txtKingaku13}

    End Sub

#End Region

#Region "チェック"

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns>チェックの結果エラーがある場合True、エラー無し時False</returns>
    Protected Overrides Function PageCheck() As Boolean
        Try
            '特例適用期間
            Dim errorFrom As String = String.Empty
            ' Validate runs first so that the date editors hold their committed values when they
            ' are checked.
            Me.Validate()
            ' Checking stops at the first date editor that fails its own check. That editor is
            ' marked and selected.
            For Each etxt As JalnorexDateTimeEditor2 In New JalnorexDateTimeEditor2() {txtFromTaishoKikan, txtToTaishoKikan}
                If etxt.ErrorCheck = False Then
                    UIUtil.ShowMessage(UserContext, "Shz_Err_Date")
                    etxt.SetError()
                    etxt.Select()
                    Return True
                End If
            Next
            ' The helper compares the special-rule period with the taxable period. Codes "1" and
            ' "2" point at the From and To dates, and "3" and "4" have their own messages. Any
            ' other code passes, and the function returns False.
            errorFrom = ShzUICommon.CheckTokureiTaishoKikan( _
                                TokureiMode.Tokurei2014_2_2, _
                                txtFromKazeiKikan.DBValue, txtToKazeiKikan.DBValue, txtFromTaishoKikan.DBValue, txtToTaishoKikan.DBValue)
            Select Case errorFrom
                Case "1", "2"
                    UIUtil.ShowMessage(UserContext, "Shz_Err_Date")
                    If "1".Equals(errorFrom) Then
                        ' Each error branch scrolls the panel to the top, reserves the error mark,
                        ' and focuses the era combo of the editor at fault.
                        Me.pnlBase.AutoScrollPosition = New Point(0, 0)
                        Me.ReserveSetError(txtFromTaishoKikan)
                        txtFromTaishoKikan.cmbEra.Focus()
                    Else
                        Me.pnlBase.AutoScrollPosition = New Point(0, 0)
                        Me.ReserveSetError(txtToTaishoKikan)
                        txtToTaishoKikan.cmbEra.Focus()
                    End If
                    Return True
                Case "3"
                    UIUtil.ShowMessage(UserContext, "Shz_Err_JiOver")
                    Me.pnlBase.AutoScrollPosition = New Point(0, 0)
                    Me.ReserveSetError(txtToTaishoKikan)
                    txtToTaishoKikan.cmbEra.Focus()
                    Return True
                Case "4"
                    UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan2")
                    Me.pnlBase.AutoScrollPosition = New Point(0, 0)
                    Me.ReserveSetError(txtFromTaishoKikan)
                    txtFromTaishoKikan.cmbEra.Focus()
                    Return True
            End Select

            Return False
        Catch ex As Exception
            ' No value is returned after a caught exception, so the function yields False.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

#End Region

#Region "画面遷移処理"

    ''' <summary>
    ''' ページ選択後の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        '画面のスクロール位置を先頭にする
        Me.pnlBase.AutoScrollPosition = New Point(0, 0)

        'コントロールのReadOnly設定
        ShzUICommon.SetDateTimeEditer2ReadOnly(txtFromKazeiKikan)
        ' The taxable period dates are set read-only on every selection of the page.
        ShzUICommon.SetDateTimeEditer2ReadOnly(txtToKazeiKikan)

        ' Focus then starts on the first name field.
        txtJigyoName1.Select()
    End Sub

#End Region

#Region "画面フィールド定義"

#End Region
End Class
