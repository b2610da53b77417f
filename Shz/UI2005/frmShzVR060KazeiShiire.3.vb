' Binds this page's editors to the first row of one typed table in CommonDS, then copies values
' from that row into the editors on display and back into the row on save. Initialize must run
' before ShowData or SetData, because it fills the three editor arrays those methods read. Result
' editors picked out by GetSyudoResultEditors are moved into the plain numeric list. Disposing the
' form sets all the arrays and the overwrite controller to Nothing.
Option Strict On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 消費税集計表 課税仕入に係る消費税額の計算表
''' </summary>
Partial Public Class frmShzVR060KazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "空白判定"
    Protected Overrides Function PageCheck() As Boolean
        ' Returns the negation of the base Validate result, so True is returned when validation
        ' does not succeed.
        Return Not MyBase.Validate()
    End Function
#End Region

#Region "画面遷移"
    '/*==========================================================================*/
    '/* Name|機能名 : PageAfterSelect                                            */
    '/*     |機能説明: ページを切り替えた時に取得する処理を行う
    '/*     |理由    :                                                        */
    '/*==========================================================================*/
    Protected Overrides Sub PageAfterSelect()

        ' Scrolls the panel back to its top-left corner, so a newly selected page is shown from
        ' its start.
        pnlBase.AutoScrollPosition = New Point(0, 0)

        MyBase.PageAfterSelect()

    End Sub
#End Region

#Region "画面表示"

#Region "データ表示/設定"

    Private Function GetTargetData() As DataRow
        Dim row As ShzVR060KazeiShiireData.T_ShzVR060KazeiShiireRow
        ' Only row 0 is used, so an empty table throws here rather than returning Nothing.
        row = CommonDS.ShzVR060KazeiShiire.T_ShzVR060KazeiShiire(0)
        Return row
    End Function

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = GetTargetData().Table
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        ' GetSyudoResultEditors chooses a subset of the bound result editors, using the table as
        ' well.
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        ' Except compares the editor objects themselves, so the chosen editors are dropped from
        ' the result list.
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        ' The chosen editors are added to the plain numeric list, so they are shown and stored
        ' without the overwrite controller.
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        m_textEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)(table)
    End Sub

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    Friend Overrides Sub ShowData()

        ' 抽出対象データを取得する
        Dim dRow As DataRow = Me.GetTargetData()

        ' Only result editors get m_overWriteControler, so only they display through it.
        ShowDataToJalnorexResultNumericEditor(dRow, m_resultNumericEditors, m_overWriteControler)

        ShowDataToJalnorexNumericEditor(dRow, m_numericEditors)

        ShowDataToJalnorexTextEditor(dRow, m_textEditors)

    End Sub

    ''' <summary>
    ''' データ制御
    ''' </summary>
    Friend Overrides Sub SetData()

        ' 抽出対象データを取得する
        Dim dRow As DataRow = Me.GetTargetData()

        ' Writes back the same three editor groups, in the same order ShowData reads them.
        SetDataFromJalnorexResultNumericEditor(dRow, m_resultNumericEditors)

        SetDataFromJalnorexNumericEditor(dRow, m_numericEditors)

        SetDataFromJalnorexTextEditor(dRow, m_textEditors)

    End Sub


#End Region

#End Region

#Region "破棄"
    '/*==========================================================================*/
    '/* Name|機能名 : myDisposed                                                 */
    '/*     |機能説明: オブジェクトが破棄された時に行う処理
    '/*     |理由    :                                                        */
    '/*==========================================================================*/
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' 自動上書き制御を破棄
        m_overWriteControler = Nothing

        'JalnorexResultNumericEditorのリストを破棄する
        m_resultNumericEditors = Nothing

        'JalnorexNumericEditorのリストを破棄する
        m_numericEditors = Nothing

        'JalnorexTextEditorのリストを破棄する
        m_textEditors = Nothing
    End Sub
#End Region

End Class
