' Binds the first row of the ShzV272NogyoKazei table to this page's editors. Initialize gathers
' the numeric and text editors placed directly on pnlMain, hooks focus handlers on the text
' editors, then calls ShowData, so both lists must exist before ShowData or SetData runs. ShowData
' copies the three name fields and the numeric values from the row into the controls, and SetData
' writes them back the same way. Page selection and closing move focus to the affirmation button,
' and disposal releases both lists.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Common.Data

Partial Public Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

#Region "メンバ変数"

#End Region

#Region "初期処理"

    ''' <summary>
    ''' 画面初期処理
    ''' </summary>
    Protected Overrides Sub Initialize()
        Try
            ' Controls.OfType sees only direct children of pnlMain, so editors nested in other
            ' containers are not bound by ShowData or SetData.
            m_KingakuAllList = pnlMain.Controls.OfType(Of JalnorexNumericEditor).ToList()

            m_KamokuNameList = pnlMain.Controls.OfType(Of JalnorexTextEditor).ToList()
            For Each o As JalnorexTextEditor In m_KamokuNameList.ToArray()
                ' These handlers turn text equalizing off while a name box has focus and back on
                ' when it loses focus.
                AddHandler o.Enter, AddressOf txtNogyoKazeiName_Enter
                AddHandler o.Leave, AddressOf txtNogyoKazeiName_Leave
            Next
            ' 画面表示
            ShowData()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 画面データ表示
    ''' </summary>
    Friend Overrides Sub ShowData()
        ' The table must hold at least one row before display, since row 0 is read without a
        ' check.
        Try
            ' この画面には[頁]が存在しているため
            ' DataSetの[頁]にも反映している必要がある
            Dim rowElem As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow = m_CommonDS.ShzV272NogyoKazei.T_ShzV272NogyoKazei(0)

            ' 税額計算書名称【762】～【764】
            Me.txtNogyoKazeiName27.DBValue = rowElem.NNogyoKazeiName27
            Me.txtNogyoKazeiName28.DBValue = rowElem.NNogyoKazeiName28
            Me.txtNogyoKazeiName29.DBValue = rowElem.NNogyoKazeiName29

            ' Equalizing is switched on for every name box only when m_IsFirstSet is set;
            ' afterwards the Enter and Leave handlers toggle it per box.
            If m_IsFirstSet Then
                '初期表示時種類の頻度に応じて幅の調整
                For Each itm As JalnorexTextEditor In m_KamokuNameList.ToArray()
                    itm.IsEqualizeText = True
                Next
            End If

            ' 入力項目反映
            ShowDataToJalnorexNumericEditor(rowElem, m_KingakuAllList.ToArray())
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' データを設定
    ''' </summary>
    Friend Overrides Sub SetData()
        Try
            ' この画面には[頁]が存在しているため
            ' DataSetの[頁]にも反映している必要がある
            Dim rowElem As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow = m_CommonDS.ShzV272NogyoKazei.T_ShzV272NogyoKazei(0)

            ' 税額計算書名称【762】～【764】
            rowElem.NNogyoKazeiName27 = txtNogyoKazeiName27.DBValue
            rowElem.NNogyoKazeiName28 = txtNogyoKazeiName28.DBValue
            rowElem.NNogyoKazeiName29 = txtNogyoKazeiName29.DBValue


            ' 画面からのデータ設定処理
            SetDataFromJalnorexNumericEditor(rowElem, m_KingakuAllList.ToArray())
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Focus moves to the affirmation button only while m_IsPageAfterSelecting is False; the
        ' base class result is returned unchanged.
        If (m_IsPageAfterSelecting = False) Then
            ' 確定タブにフォーカス設定
            Me.btnAffirmation.Focus()
        End If
        Return MyBase.PageBeforeSelect()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        '=============================================================
        '   画面をスクロールを[0,0]に再設定する（画面上のコントロールが表示されるよう）
        '=============================================================
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    Friend Overrides Function PageClose() As Boolean
        ' 確定タブにフォーカス設定
        Me.btnAffirmation.Focus()
        Return MyBase.PageClose()
    End Function

#End Region

    Private Sub frmShzV272KazeiKeisanNogyo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' After this both lists are Nothing, so a later ShowData or SetData call would fail.
        m_KingakuAllList.Clear()
        m_KingakuAllList = Nothing

        m_KamokuNameList.Clear()
        m_KamokuNameList = Nothing
    End Sub

    Private Sub txtNogyoKazeiName_Enter(sender As Object, e As EventArgs)
        Try

            ' The cast throws if sender is not a JalnorexTextEditor, and that error is shown in a
            ' message box rather than passed up.
            CType(sender, JalnorexTextEditor).IsEqualizeText = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtNogyoKazeiName_Leave(sender As Object, e As EventArgs)
        Try
            CType(sender, JalnorexTextEditor).IsEqualizeText = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
