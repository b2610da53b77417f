' Binds the page's editor controls to the first row of one data table. Initialize sorts the bound
' editors into result, numeric and text arrays, ShowData copies row values into those editors, and
' SetData writes them back. The arrays are the shared state, so Initialize must run before
' ShowData or SetData, and the Disposed handler clears them.
Partial Public Class frmShz10PerKazeiShiire
    Inherits frmShz8PerTreePageBase


#Region " PageBase処理 "

    ''' <summary>
    ''' PageBaseチェック処理
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        Dim result As Boolean = Me.Validate()

        ' Inverts the result of Validate, so True here means validation did not pass.
        Return Not result

    End Function

    ''' <summary>
    ''' PageBaseタブ選択後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' Scrolls the panel back to the top-left each time the tab is selected, before the base
        ' handling runs.
        pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)

        MyBase.PageAfterSelect()
    End Sub

#End Region

#Region " データ処理 - 取得 "

    ''' <summary>
    ''' 対象データの取得
    ''' </summary>
    Private Function GetTargetData() As System.Data.DataRow
        ' Always uses row 0, so the table must already hold at least one row, or the indexer
        ' throws.
        Dim row As Jalnorex.Ixvorio.Shz.Data2005.Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireRow = CommonDS.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire(0)
        Return row
    End Function

#End Region

#Region " データ処理 - データ表示 "

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = GetTargetData().Table
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        ' Result editors picked out by GetSyudoResultEditors are removed from the result list and
        ' added to the plain numeric list. They are then shown and saved like ordinary numeric
        ' editors, without the overwrite controller.
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        ' This Cast relies on each moved result editor also being a JalnorexNumericEditor.
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        m_textEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)(table)
    End Sub

    ''' <summary>
    ''' データ表示処理
    ''' </summary>
    Friend Overrides Sub ShowData()

        Dim row As System.Data.DataRow = GetTargetData()

        ' Only the result editors take m_overWriteControler when their values are shown.
        ShowDataToJalnorexResultNumericEditor(row, m_resultNumericEditors, m_overWriteControler)
        ShowDataToJalnorexNumericEditor(row, m_numericEditors)
        ShowDataToJalnorexTextEditor(row, m_textEditors)

    End Sub

#End Region

#Region " データ処理 - データ保持 "

    ''' <summary>
    ''' データ保持処理
    ''' </summary>
    Friend Overrides Sub SetData()

        Dim row As System.Data.DataRow = GetTargetData()

        SetDataFromJalnorexResultNumericEditor(row, m_resultNumericEditors)
        SetDataFromJalnorexNumericEditor(row, m_numericEditors)
        SetDataFromJalnorexTextEditor(row, m_textEditors)

    End Sub

#End Region

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_resultNumericEditors = Nothing
        m_numericEditors = Nothing
        m_textEditors = Nothing
    End Sub

End Class
