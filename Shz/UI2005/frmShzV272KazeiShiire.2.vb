' Moves the values of one data row between this page's bound input editors and the dataset.
' Initialize sorts the editors bound to that row's table into result-numeric, numeric and text
' arrays. ShowData fills those arrays' editors from the row, and SetData writes them back to the
' same row. So Initialize must run before either of them. The Disposed handler clears the stored
' arrays.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzV272KazeiShiire
    Inherits frmShz8PerTreePageBase

#Region "各帳票クラス共通処理"
    '----------------------------------------------
    '各帳票クラス共通処理
    '----------------------------------------------
    'ページチェック判定
    Protected Overrides Function PageCheck() As Boolean
        ' Returns the negation of the base Validate result.
        Return (Not MyBase.Validate())
    End Function
#End Region

#Region "ページ選択処理(マウスセレクト/リモートセレクト)"
    '----------------------------------------------
    'ページ選択処理(マウスセレクト/リモートセレクト)
    '----------------------------------------------
    Protected Overrides Sub PageAfterSelect()

        'ページのスクロール位置を左上に戻す対応
        Me.pnlBody.AutoScrollPosition = New Point(0, 0)
        ' The scroll position is reset before the base selection handling runs.
        MyBase.PageAfterSelect()
    End Sub
#End Region

#Region "明細表示処理(選択データを画面に表示)"
    '----------------------------------------------
    '明細表示処理(選択データを画面に表示)
    '----------------------------------------------
#Region "表示データ取得"
    Private Function GetTargetData() As DataRow
        '----------------------------------------------
        '   検索キーから明細データを取得
        '----------------------------------------------
        Dim drwShouhizei As ShzV272KazeiShiireData.T_ShzV272KazeiShiireRow
        ' Only the first row of the table is ever read or written, so the table must hold at least
        ' one row.
        drwShouhizei = CommonDS.ShzV272KazeiShiire.T_ShzV272KazeiShiire(0)

        Return drwShouhizei
    End Function
#End Region

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = GetTargetData().Table
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        ' Result editors picked out by GetSyudoResultEditors are taken out of the result set and
        ' added to the numeric set. For example, if 5 result editors are bound and 2 are picked, 3
        ' stay result editors and the other 2 are handled as plain numeric editors.
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        m_textEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)(table)
    End Sub

    Friend Overrides Sub ShowData()
        '----------------------------------------------
        '入力内容を初期状態にする
        '----------------------------------------------

        '－－－－－テンプレート編集ここまで－－－－－－－－－－－－－－－－－－－－－－－－

        '画面にデータセット
        Dim drwShouhizei As DataRow = GetTargetData()

        '－－－－－テンプレート編集ここから－－－－－－－－－－－－－－－－－－－－－－－－
        '編集対象のコントロールを定義
        ShowDataToJalnorexResultNumericEditor(drwShouhizei, m_resultNumericEditors, Me.m_overWriteControler)
        ' This array also holds the result editors moved over in Initialize, so they are filled
        ' without the overwrite controller.
        ShowDataToJalnorexNumericEditor(drwShouhizei, m_numericEditors)
        ShowDataToJalnorexTextEditor(drwShouhizei, m_textEditors)
        '－－－－－テンプレート編集ここまで－－－－－－－－－－－－－－－－－－－－－－－－

    End Sub
#End Region

#Region "データセット処理(入力データを更新用のデータセットにセット)"
    '----------------------------------------------
    'データセット処理(入力データを更新用のデータセットにセット)
    '----------------------------------------------
    Friend Overrides Sub SetData()
        '－－－－－テンプレート編集ここまで－－－－－－－－－－－－－－－－－－－－－－－－

        '更新対象のデータセットを取得
        Dim drwShouhizei As DataRow = GetTargetData()
        ' Writes back in the same order as ShowData, into the same first row.
        SetDataFromJalnorexResultNumericEditor(drwShouhizei, m_resultNumericEditors)
        SetDataFromJalnorexNumericEditor(drwShouhizei, m_numericEditors)
        SetDataFromJalnorexTextEditor(drwShouhizei, m_textEditors)

        '－－－－－テンプレート編集ここまで－－－－－－－－－－－－－－－－－－－－－－－－
    End Sub
#End Region

#Region "その他メソッド / 関数"

#End Region

#Region "その他イベント"
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' These references are dropped when the form is disposed.
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_textEditors = Nothing
    End Sub
#End Region

End Class
