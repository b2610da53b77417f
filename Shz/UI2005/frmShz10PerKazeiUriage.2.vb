' Binds one settings page to the first row of the Shz10PerKazeiUriage table. Initialize sorts the
' bound editors into result, numeric and text arrays. ShowData then copies the row into those
' editors, and SetData copies the editors back into the row, in the same order. Initialize must
' run before either of them, because the editor arrays are empty until it fills them. PageCheck
' reports whether the base validation failed, and the Disposed handler clears the shared fields.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerKazeiUriageData
Imports Jalnorex.Ixvorio.Shz.UI2005.Util

Partial Public Class frmShz10PerKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '上書き制御クラス

    ''' ==================================================
    ''' <summary>
    '''     ページの入力チェック処理を行います。
    ''' </summary>
    ''' <returns>チェック結果(True:エラー有り、False:エラー無し)</returns>
    ''' ==================================================
    Protected Overrides Function PageCheck() As Boolean

        '入力チェックでエラーがある場合はTrueを返却
        Return (Not MyBase.Validate())

    End Function

    ''' ==================================================
    ''' <summary>
    '''     ページの最新化処理を行います。
    ''' </summary>
    ''' ==================================================
    Protected Overrides Sub PageAfterSelect()

        '自動スクロールの位置を設定
        Me.pnlBase.AutoScrollPosition = New Point(0, 0)

        ' The panel scrolls back to the top before the base refresh runs, so a page that is
        ' selected again opens at its first field.
        MyBase.PageAfterSelect()

    End Sub

    ''' ==================================================
    ''' <summary>
    '''     対象データ行を取得します。
    ''' </summary>
    ''' <returns>対象データ行</returns>
    ''' ==================================================
    Private Function GetTargetData() As DataRow

        '10%適用控除前課税売上高(経過措置対象資産の譲渡等に係る課税売上高を除いた課税売上高)データ
        Dim target As T_Shz10PerKazeiUriageRow = _
                    CommonDS.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage.Item(0)

        ' Item(0) always takes the first row, so the table must already hold at least one row or
        ' this call throws.
        Return target

    End Function

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' All editor lookups use the table of the target row, so only editors bound to this table
        ' are collected.
        Dim table As DataTable = GetTargetData().Table
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        ' GetSyudoResultEditors picks a subset of the bound result editors, and that subset is
        ' moved to the plain numeric path.
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        ' Removes the picked editors from the result array, so none of them is shown or collected
        ' twice.
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        ' Appends the picked result editors after the plain numeric editors, cast to the numeric
        ' type so that ShowData and SetData treat them alike.
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        m_textEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)(table)
    End Sub

    ''' ==================================================
    ''' <summary>
    '''     データを表示します。
    ''' </summary>
    ''' ==================================================
    Friend Overrides Sub ShowData()

        ' Only the result editors receive the overwrite controller.
        Dim target As DataRow = Me.GetTargetData()

        '結果金額端数入力対応エディタへのデータ表示
        Me.ShowDataToJalnorexResultNumericEditor(target, _
                                              Me.m_resultNumericEditors, _
                                              Me.m_overWriteControler)

        '数値エディタへのデータ表示
        Me.ShowDataToJalnorexNumericEditor(target, Me.m_numericEditors)

        'テキストエディタへのデータ表示
        Me.ShowDataToJalnorexTextEditor(target, Me.m_textEditors)

    End Sub

    ''' ==================================================
    ''' <summary>
    '''     データを収集します。
    ''' </summary>
    ''' ==================================================
    Friend Overrides Sub SetData()

        ' Reads the editors back in the same order that ShowData wrote them.
        Dim target As DataRow = Me.GetTargetData()

        '結果金額端数入力対応エディタからのデータ収集
        Me.SetDataFromJalnorexResultNumericEditor(target, Me.m_resultNumericEditors)

        '数値エディタからのデータ収集
        Me.SetDataFromJalnorexNumericEditor(target, Me.m_numericEditors)

        'テキストエディタからのデータ収集
        Me.SetDataFromJalnorexTextEditor(target, Me.m_textEditors)

    End Sub

#Region " Dispose "

    ''' ==================================================
    ''' <summary>
    '''     リソースの解放イベントです。
    ''' </summary>
    ''' ==================================================
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Clearing these fields drops the page's references to its controller and editor arrays
        ' when the form is disposed.
        Me.m_overWriteControler = Nothing

        Me.m_resultNumericEditors = Nothing
        Me.m_numericEditors = Nothing
        Me.m_textEditors = Nothing

    End Sub

#End Region

End Class
