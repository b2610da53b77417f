' Handles validation and page display for a consumption tax schedule form page. Two read-only
' properties return data tables from the shared CommonDS. When the page is checked, pending edits
' are committed first, then the schedule check runs. Only if that check passes does the view
' scroll to the top and focus the first amount box. Selecting the page does the same scroll and
' focus reset, after the base selection logic runs.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework
Partial Public Class frmShzVR051Fuhyo21
    Inherits frmShz8PerTreePageBase

#Region " ローカル変数 "

    ''' <summary>
    ''' Reads the table from CommonDS on every access rather than keeping its own copy.
    ''' </summary>
    Private ReadOnly Property ShzVR051Fhyo21Ippan() As ShzVR051Fhyo2_1IppanData
        Get
            Return Me.CommonDS.ShzVR051Fhyo2_1Ippan
        End Get
    End Property

    Private ReadOnly Property ShzVR051ShinkokushoIppan() As ShzVR051ShinkokushoIppanData
        Get
            Return Me.CommonDS.ShzVR051ShinkokushoIppan
        End Get
    End Property

#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' MyDisposedイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' フィールドの解放
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_syudoResultNumericEditors = Nothing
        m_disabledNumericEditors = Nothing
    End Sub


    ''' <summary>
    ''' ページ固有のチェック処理<br/>
    ''' オーバライドして使用する
    ''' </summary>
    ''' <returns>チェックOK/NG</returns>
    Protected Overrides Function PageCheck() As Boolean

        ' Any exception from validation or the check is shown in an error dialog and counts as a
        ' failed check.
        Try

            ' UltraGridの入力されているセルがある場合、コードの入力をしていた場合値を設定した後で入力チェックを行う
            Me.Validate()

            ' 確定申告書付表２－１のチェックを行う
            If PageCheckVR051Fhyo2() Then

                ' 最初の項目までスクロールする
                Me.pnlMain.AutoScrollPosition = New Point(0, 0)

                '最初の項目へフォーカスを移動する
                Me.txtFhyo2_1Kingaku1D.Focus()
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the base page-selection handling before resetting the scroll position and focus, so the
    ''' reset happens each time the page is shown.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        ' 最初の項目までスクロールする
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)

        '最初の項目へフォーカスを移動する
        Me.txtFhyo2_1Kingaku1D.Select()
    End Sub

#End Region


End Class
