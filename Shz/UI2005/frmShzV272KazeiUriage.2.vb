' Binds the first row of the ShzV272KazeiUriage table to this page's editors. Initialize sorts the
' bound editors into result-numeric, numeric and text lists. ShowData copies the row into those
' editors and SetData copies their values back. Initialize must run first, because both read the
' lists it fills.
Option Strict On
Option Explicit On

Partial Public Class frmShzV272KazeiUriage
    Inherits frmShz8PerTreePageBase

    Protected Overrides Function PageCheck() As Boolean

        Return Not MyBase.Validate()
    End Function

    Protected Overrides Sub PageAfterSelect()
        '選択されたdetailページのスクロール位置を常にトップとする。
        Me.pnlBody.AutoScrollPosition = New Point(0, 0)
        ' The scroll position is reset before the base handler runs.
        MyBase.PageAfterSelect()
    End Sub


#Region " 帳票表示項目一式 "
    ''' <summary>
    ''' ターゲットデータを取得する
    ''' </summary>
    Private Function GetTargetData() As DataRow
        ' Always uses row 0, so the table must hold at least one row.
        Dim dr As Data2005.ShzV272KazeiUriageData.T_ShzV272KazeiUriageRow = CommonDS.ShzV272KazeiUriage.T_ShzV272KazeiUriage(0)

        Return dr
    End Function

    ''' <summary>
    ''' 表示処理

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = GetTargetData().Table
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        ' Result editors that GetSyudoResultEditors picks are moved to the plain numeric list.
        ' With 5 bound result editors and 2 picked, 3 stay in the result list and 2 join the
        ' numeric list.
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        m_textEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)(table)
    End Sub

    ''' </summary>
    Friend Overrides Sub ShowData()
        Dim dr As DataRow = Me.GetTargetData
        '画面の項目にデータを設定する
        Me.ShowDataToJalnorexResultNumericEditor(dr, m_resultNumericEditors, m_overWriteControler)
        Me.ShowDataToJalnorexNumericEditor(dr, m_numericEditors)
        Me.ShowDataToJalnorexTextEditor(dr, m_textEditors)
    End Sub 'ShowData      

    ''' <summary>

    ''' 設定処理

    ''' </summary>
    Friend Overrides Sub SetData()
        Dim dr As DataRow = Me.GetTargetData
        '画面の項目からデータを取得する
        Me.SetDataFromJalnorexResultNumericEditor(dr, m_resultNumericEditors)
        Me.SetDataFromJalnorexNumericEditor(dr, m_numericEditors)
        Me.SetDataFromJalnorexTextEditor(dr, m_textEditors)

    End Sub 'SetData       

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops the references when the form is disposed.
        m_overWriteControler = Nothing

        m_numericEditors = Nothing
        m_textEditors = Nothing


    End Sub

#End Region


End Class
