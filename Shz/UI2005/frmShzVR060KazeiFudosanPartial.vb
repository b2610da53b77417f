' Moves one row of the ShzVR060KazeiFudosan table between the internal data set and the numeric
' and text editors on three panels. Initialize gathers those editors into two arrays, hooks focus
' handlers to the text editors and fills them through ShowData. SetData later writes the same
' editors back to that row, so both arrays must be built first. Text editors show their full text
' only while focused. PageBeforeSelect and PageClose move focus to btnAffirmation before handing
' over to the base page.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR060KazeiFudosanData

Partial Public Class frmShzVR060KazeiFudosan
    Inherits frmShz8PerTreePageBase

#Region "フィールド"

#Region "集合フィールド"

#End Region

#End Region

#Region "プロパティ"

#End Region

#Region "イベントハンドラー・デリゲード"

    ''' <summary>
    ''' Clears both editor arrays when the form is disposed, so ShowData or SetData run after this
    ''' would pass Nothing to the copy helpers.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed

        m_numericEditors = Nothing
        m_textEditors = Nothing

    End Sub

    '不動産取得税　名称を入力し安い入力幅内でも、全て表示
    Private Sub txtFudosanKazeiName_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A sender that is not a JalnorexTextEditor fails the cast and ends up in the message
        ' below instead of stopping the focus change.
        Try
            '全文表示
            CType(sender, JalnorexTextEditor).IsEqualizeText = False

        Catch ex As Exception
            ' A failure here only shows a message and does not undo the focus change.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '不動産取得税　名称を入力し安い入力幅内でも、全て表示
    Private Sub txtFudosanKazeiName_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reverses the Enter handler, so auto-adjusted text comes back as soon as focus leaves the
        ' editor.
        Try
            '自動調整
            CType(sender, JalnorexTextEditor).IsEqualizeText = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "プロシージャー"

    ''' <summary>1ページに１回だけ呼ばれる</summary>
    ''' <remarks>初期表示内部データセットと画面項目をコントロールにバインドします</remarks>
    Protected Overrides Sub Initialize()

        ' Only direct children of pnlMain, pnlInput1 and pnlInput2 are collected, in that order.
        ' An editor placed inside a nested container on those panels is neither shown nor saved.
        Me.m_numericEditors = Me.pnlMain.Controls.OfType(Of JalnorexNumericEditor).Concat(Me.pnlInput1.Controls.OfType(Of JalnorexNumericEditor)).Concat(Me.pnlInput2.Controls.OfType(Of JalnorexNumericEditor)).ToArray
        Me.m_textEditors = Me.pnlMain.Controls.OfType(Of JalnorexTextEditor).Concat(Me.pnlInput1.Controls.OfType(Of JalnorexTextEditor)).Concat(Me.pnlInput2.Controls.OfType(Of JalnorexTextEditor)).ToArray

        '不動産取得税　名称を入力し安い入力幅内でも、全て表示
        For Each txtFudosanKazeiName As JalnorexTextEditor In Me.m_textEditors
            ' Despite the loop variable's name, every text editor in the array gets both handlers,
            ' not a single name field.
            AddHandler txtFudosanKazeiName.Enter, AddressOf txtFudosanKazeiName_Enter
            AddHandler txtFudosanKazeiName.Leave, AddressOf txtFudosanKazeiName_Leave
        Next

        ' Fills the editors right after the arrays exist, because ShowData depends on them.
        Call ShowData()

    End Sub

    ''' <summary>
    ''' 画面項目をセット
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()

        ' Only the first row is read, so an empty table makes Item(0) throw.
        Dim data As T_ShzVR060KazeiFudosanRow = CommonDS.ShzVR060KazeiFudosan.T_ShzVR060KazeiFudosan.Item(0)

        '内部データセットのデータを画面項目にセット
        Call ShowDataToJalnorexNumericEditor(data, Me.m_numericEditors)
        ' The loop after this forces auto-adjust back on for every text editor, including one that
        ' currently has focus.
        Call ShowDataToJalnorexTextEditor(data, Me.m_textEditors)

        '名称の自動調整設定
        For Each txtFudosanKazeiName As JalnorexTextEditor In Me.m_textEditors
            '自動調整
            txtFudosanKazeiName.IsEqualizeText = True
        Next

    End Sub

    ''' <summary>
    ''' 内部データセットにセット
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        ' Writes into the same row 0 that ShowData read, completing the round trip.
        Dim data As T_ShzVR060KazeiFudosanRow = CommonDS.ShzVR060KazeiFudosan.T_ShzVR060KazeiFudosan.Item(0)

        '画面項目を内部データセットにセット
        Call SetDataFromJalnorexNumericEditor(data, Me.m_numericEditors)
        Call SetDataFromJalnorexTextEditor(data, Me.m_textEditors)

    End Sub

    ''' <summary>編集チェック</summary>
    ''' <returns>チェックの結果</returns>
    ''' <remarks>
    ''' TrueならPageBeforeSelectを実行します。
    ''' </remarks>
    Protected Overrides Function PageCheck() As Boolean

        '検証結果
        Return Not MyBase.Validate

    End Function

    ''' <summary>編集チェック</summary>
    ''' <returns>チェックの結果</returns>
    ''' <remarks>
    ''' TrueならPageAfterSelectを実行します。
    ''' </remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        '初期表示中ではなく
        If Not Me.m_IsPageAfterSelecting Then
            '登録・確定・選択中のボタンにショートカット選択する
            Me.btnAffirmation.Focus()

        End If

        'ページの初期処理
        Return MyBase.PageBeforeSelect()

    End Function

    ''' <summary>
    ''' ボタンをセレクトしたときに行う処理
    ''' 初期表示中:pnlMainのスクロール位置を初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        'ページの終了
        MyBase.PageAfterSelect()

        'pnlMainのスクロール位置を初期化する
        pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)

    End Sub

    ''' <summary>ページを閉じる前に行う処理</summary>
    ''' <returns>閉じれるならTrue</returns>
    ''' <remarks>
    ''' ブール値をTrueに設定して戻ると、ページが閉じられます。
    ''' </remarks>
    Friend Overrides Function PageClose() As Boolean

        '登録・確定・選択中のボタンにショートカット選択する
        Me.btnAffirmation.Focus()

        ' Focus was moved to the button first, so a focused editor raises Leave and returns to
        ' auto-adjusted display before the base close runs.
        Return MyBase.PageClose()

    End Function

#End Region

End Class
