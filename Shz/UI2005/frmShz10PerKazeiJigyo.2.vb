' Binds the first row of the Shz10PerKazeiJigyo table to this page. The six name text editors map
' to the NJigyoKazeiName25–30 columns one by one, and every numeric editor on the main panel goes
' through base-class helpers. Initialize gathers the editors sitting directly in pnlMain, hooks
' focus handlers onto the text editors, and then calls ShowData, so the lists are filled before
' any display or save. SetData writes the same fields back, and Disposed empties and releases both
' lists.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>課税事業売上用フォーム</summary>
Partial Public Class frmShz10PerKazeiJigyo
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで必要です。"
    Friend WithEvents lblJigyoKazei34x7 As JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei34x6 As JalnorexLabel
    Friend WithEvents lblJigyoKazei34x1 As JalnorexLabel
    Friend WithEvents JalnorexLine99 As JalnorexLine
    Friend WithEvents lblJigyoKazei34x3 As JalnorexLabel
    Friend WithEvents lblJigyoKazei34x4 As JalnorexLabel
#End Region

    ''' <summary>
    ''' Stays empty until Initialize replaces it with the numeric editors found on pnlMain, and
    ''' ShowData and SetData read it from then on.
    ''' </summary>
    Private m_KingakuAllList As New List(Of JalnorexNumericEditor)
    Private m_KamokuNameList As New List(Of JalnorexTextEditor)

#Region "内部処理"

    ''' <summary>イベント終了処理</summary>
    Private Sub frmShz10perKazeiKeisanJigyo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        m_KingakuAllList.Clear()
        ' After disposal both lists are Nothing, so a later ShowData or SetData call would fail on
        ' ToArray.
        m_KingakuAllList = Nothing

        m_KamokuNameList.Clear()
        m_KamokuNameList = Nothing

    End Sub

    Private Sub txtJigyoKazeiName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' Turns equalizing off while the user edits the name. The cast holds because
            ' Initialize attaches this handler only to text editors.
            CType(sender, JalnorexTextEditor).IsEqualizeText = False

        Catch ex As Exception
            ' Errors are shown in a message box instead of escaping the focus event.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub txtJigyoKazeiName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' Restores the same equalized state that ShowData gives every name after loading.
            CType(sender, JalnorexTextEditor).IsEqualizeText = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "オーバーライド"

    ''' <summary>フォーム読込処理</summary>
    Protected Overrides Sub Initialize()

        '金額項目すべてを取得
        m_KingakuAllList = pnlMain.Controls.OfType(Of JalnorexNumericEditor).ToList

        '科目名項目すべてを取得
        m_KamokuNameList = pnlMain.Controls.OfType(Of JalnorexTextEditor).ToList

        'フォーカスイベントの追加
        Dim NameTextBox As JalnorexTextEditor
        ' Controls.OfType sees only direct children of pnlMain, so editors inside nested
        ' containers get no handlers and are neither loaded nor saved.
        For Each NameTextBox In m_KamokuNameList.ToArray

            AddHandler NameTextBox.Enter, AddressOf txtJigyoKazeiName_Enter
            AddHandler NameTextBox.Leave, AddressOf txtJigyoKazeiName_Leave

        Next

        ShowData()

    End Sub

    ''' <summary>データを表示するメソッド</summary>
    Friend Overrides Sub ShowData()

        ' Always reads row 0, so the table must already hold at least one row or this throws.
        Dim cTable1 As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoRow = CommonDS.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo(0)

        txtJigyoKazeiName25.DBValue = cTable1.NJigyoKazeiName25
        txtJigyoKazeiName26.DBValue = cTable1.NJigyoKazeiName26
        txtJigyoKazeiName27.DBValue = cTable1.NJigyoKazeiName27
        txtJigyoKazeiName28.DBValue = cTable1.NJigyoKazeiName28
        txtJigyoKazeiName29.DBValue = cTable1.NJigyoKazeiName29
        txtJigyoKazeiName30.DBValue = cTable1.NJigyoKazeiName30

        '科目名項目すべてをイコライズする
        Dim KamokuName As JalnorexTextEditor
        For Each KamokuName In m_KamokuNameList.ToArray
            KamokuName.IsEqualizeText = True
        Next

        ' Numeric values come from the same row after the names are shown.
        ShowDataToJalnorexNumericEditor(cTable1, m_KingakuAllList.ToArray)

    End Sub

    ''' <summary>データを更新するメソッド</summary>
    Friend Overrides Sub SetData()

        Dim cTable1 As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoRow = CommonDS.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo(0)

        cTable1.NJigyoKazeiName25 = txtJigyoKazeiName25.DBValue
        cTable1.NJigyoKazeiName26 = txtJigyoKazeiName26.DBValue
        cTable1.NJigyoKazeiName27 = txtJigyoKazeiName27.DBValue
        cTable1.NJigyoKazeiName28 = txtJigyoKazeiName28.DBValue
        cTable1.NJigyoKazeiName29 = txtJigyoKazeiName29.DBValue
        cTable1.NJigyoKazeiName30 = txtJigyoKazeiName30.DBValue

        ' Names are written first, then the numeric editor values go into the same row.
        SetDataFromJalnorexNumericEditor(cTable1, m_KingakuAllList.ToArray)

    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean

        '初回表示時でなければ「消費税額計算書」ボタンをアクティブ状態にする(初回表示時では子Formがコレクションに追加されていないため権利移譲をしない)
        If Not m_IsPageAfterSelecting Then
            btnAffirmation.Focus()
        End If

        Return MyBase.PageBeforeSelect()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Each time the page is shown, its scroll returns to the top-left corner.
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    Protected Overrides Function PageCheck() As Boolean
        Dim isError As Boolean
        ' Returns True when validation fails, so the result is an error flag rather than a success
        ' flag.
        isError = Not MyBase.Validate()
        Return isError
    End Function

    Friend Overrides Function PageClose() As Boolean
        btnAffirmation.Focus() 'PageBeforeSelect()の具体的処理
        Return MyBase.PageClose()
    End Function

#End Region

End Class
