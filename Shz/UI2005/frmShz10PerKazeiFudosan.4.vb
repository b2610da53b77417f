' Shows one page of a tree-paged form: it binds the numeric and text editors placed directly in
' pnlMain to the first row of CommonDS.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan. Initialize
' builds both editor arrays, hooks Enter/Leave on the text editors and then calls ShowData, so the
' arrays must exist before any load or save. ShowData copies the row into the editors and SetData
' copies the editors back into the same row. Before the page changes or closes, focus moves to
' btnAffirmation so that the active editor raises Leave first.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerKazeiFudosanData
Imports Jalnorex.Ixvorio.Shz.Data2005


Partial Public Class frmShz10PerKazeiFudosan


    Inherits frmShz8PerTreePageBase

    '==========================================================================================
    '  コントロールの配列定義
    '------------------------------------------------------------------------------------------

#Region "土地課税に関する事項入力 inputFudousanInputekazeiBetsud_eeditor"


    ''' <summary>
    ''' Each text editor has IsEqualizeText off only while it holds focus. The cast holds because
    ''' Initialize wires these handlers only to JalnorexTextEditor controls.
    ''' </summary>
    Private Sub txtFudosanKazeiName_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            CType(sender, JalnorexTextEditor).IsEqualizeText = False
        Catch ex As Exception
            ' Errors are shown to the user here instead of escaping the event handler.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub txtFudosanKazeiName_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Turning the flag back on matches the state ShowData gives every editor, so only the
            ' focused editor is ever unequalized.
            CType(sender, JalnorexTextEditor).IsEqualizeText = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()

        '配列作成
        m_numericEditors = (From pnlControl As Control In Me.pnlMain.Controls _
                                                     Where TypeOf pnlControl Is JalnorexNumericEditor).Cast(Of JalnorexNumericEditor)().ToList().ToArray()
        ' Controls lists only the panel's immediate children, so an editor nested inside another
        ' container within pnlMain is in neither array and is never shown or saved.
        m_textEditors = (From pnlControl As Control In Me.pnlMain.Controls _
                                               Where TypeOf pnlControl Is JalnorexTextEditor).Cast(Of JalnorexTextEditor)().ToList().ToArray()

        ' The arrays are filled and the handlers attached before ShowData runs, because ShowData
        ' loops over m_textEditors.
        For Each textEditor As JalnorexTextEditor In m_textEditors
            AddHandler textEditor.Enter, AddressOf Me.txtFudosanKazeiName_Enter
            AddHandler textEditor.Leave, AddressOf Me.txtFudosanKazeiName_Leave
        Next

        '画面データ表示 
        ShowData()
    End Sub

    ''' <summary>
    ''' データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()

        '表示オブジェクトのデータ
        Dim kazeiFudosanRow As T_Shz10PerKazeiFudosanRow = CommonDS.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan(0)

        '数値入力枠への表示処理
        ShowDataToJalnorexNumericEditor(kazeiFudosanRow, Me.m_numericEditors)

        'テキスト入力枠への表示処理
        ShowDataToJalnorexTextEditor(kazeiFudosanRow, Me.m_textEditors)

        ' Every text editor starts in the equalized state after loading, whatever state it had
        ' before the reload.
        For Each textEditor As JalnorexTextEditor In Me.m_textEditors
            textEditor.IsEqualizeText = True
        Next

    End Sub

    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        ' Row 0 is the same row ShowData displays, so the table must hold at least one row or the
        ' index fails.
        Dim kazeiFudosanRow As T_Shz10PerKazeiFudosanRow = CommonDS.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan(0)

        '数値入力枠の値を取得
        Me.SetDataFromJalnorexNumericEditor(kazeiFudosanRow, m_numericEditors)

        'テキスト入力枠の値を取得
        Me.SetDataFromJalnorexTextEditor(kazeiFudosanRow, m_textEditors)

    End Sub


    ''' <summary>
    ''' 画面チェック
    ''' </summary>
    ''' <returns>【真】不正データあり [偽]データOK</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean

        'JalnorexValidatingUtilによるチェック
        Return Not MyBase.Validate()


    End Function

    ''' <summary>
    ''' ページ移動直前
    ''' </summary>
    ''' <returns>[真]正常終了 [偽]エラーあり</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        'カーソルを確定から移す
        If Not Me.m_IsPageAfterSelecting Then

            ' Moving focus away makes the active editor raise Leave before the base navigation
            ' runs; this is skipped while m_IsPageAfterSelecting is set.
            Me.btnAffirmation.Focus()

        End If

        Return MyBase.PageBeforeSelect
    End Function

    ''' <summary>
    ''' ページ遷移後
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' The base handling runs first, and then the panel scrolls to its top-left corner so that
        ' every visit starts at the top.
        MyBase.PageAfterSelect()

        '画面トップに表示
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' 画面クローズ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides Function PageClose() As Boolean

        ' Unlike PageBeforeSelect, this focus move has no condition.
        Me.btnAffirmation.Focus() '2023.03.02 令和対応（EnterイベントでのサポートTEXT初期化のためフォーカスを移す）

        Return MyBase.PageClose()
    End Function


End Class
