' Moves business-income values between the first row of the ShzVR060KazeiJigyo table and this
' page's editors. Initialize collects the numeric editors of both input panels and the text
' editors of pnlInput2 into two lists. It hooks focus events on those text editors and then calls
' ShowData. ShowData and SetData copy the subject names 25 to 30 one by one and pass the
' numeric-editor list to base helpers, so both need Initialize to have filled the lists first.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR060KazeiJigyoData

''' <summary>
''' 事業所得用
''' </summary>
Partial Public Class frmShzVR060KazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "イベント処理"

    ''' <summary>
    ''' After this runs both lists are Nothing, so ShowData and SetData cannot be used on a disposed
    ''' form.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        'クリア
        m_KingakuAllList.Clear()
        m_KingakuAllList = Nothing
        m_KamokuNameList.Clear()
        m_KamokuNameList = Nothing
    End Sub

    ''' <summary>
    ''' 事業所得科目名称、入力項目フォーカス取得時イベント
    ''' </summary>
    ''' <history>
    ''' 2016/10/03 企業別科目対応 追加
    ''' </history>
    Private Sub txtJigyoKazeiName_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ' The cast holds because these handlers are only attached to the JalnorexTextEditor
            ' controls in m_KamokuNameList. Attaching them to any other control type throws here,
            ' and the error goes to the message box below.
            Dim txtSender As JalnorexTextEditor = DirectCast(sender, JalnorexTextEditor)
            ' Equalizing is switched off while the name box has focus, and the Leave handler below
            ' switches it back on.
            txtSender.IsEqualizeText = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事業所得科目名称、入力項目フォーカス喪失時イベント
    ''' </summary>
    ''' <history>
    ''' 2016/10/03 企業別科目対応 追加
    ''' </history>
    Private Sub txtJigyoKazeiName_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim txtSender As JalnorexTextEditor = DirectCast(sender, JalnorexTextEditor)
            ' Returns the box to the same state that ShowData gives every name box after loading.
            txtSender.IsEqualizeText = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Protected Overrides Sub Initialize()

        ' Editors from pnlInput1 come first, then those from pnlInput2, and the base show and set
        ' helpers receive them in this order. Only direct children of each panel are found,
        ' because Controls does not search nested containers.
        m_KingakuAllList.AddRange(pnlInput1.Controls.OfType(Of JalnorexNumericEditor).ToList)
        m_KingakuAllList.AddRange(pnlInput2.Controls.OfType(Of JalnorexNumericEditor).ToList)

        ' Replaces the list rather than adding to it, and takes text editors from pnlInput2 only,
        ' so only those boxes get the focus handlers.
        m_KamokuNameList = pnlInput2.Controls.OfType(Of JalnorexTextEditor).ToList()

        'イベント追加
        For Each txtKamokuName As JalnorexTextEditor In m_KamokuNameList.ToArray
            ' Each pass through Initialize adds another pair of handlers. Both handlers only set a
            ' flag, so a repeated pair changes nothing.
            AddHandler txtKamokuName.Enter, AddressOf txtJigyoKazeiName_Enter
            AddHandler txtKamokuName.Leave, AddressOf txtJigyoKazeiName_Leave
        Next

        '画面表示
        ShowData()

    End Sub

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    Friend Overrides Sub ShowData()

        ' Index 0 needs the table to hold at least one row; if the table is empty this throws
        ' before any control is filled.
        Dim kazeiRow As T_ShzVR060KazeiJigyoRow = CommonDS.ShzVR060KazeiJigyo.T_ShzVR060KazeiJigyo(0)

        With kazeiRow

            '科目名称
            txtJigyoKazeiName25.DBValue = .NJigyoKazeiName25
            txtJigyoKazeiName26.DBValue = .NJigyoKazeiName26
            txtJigyoKazeiName27.DBValue = .NJigyoKazeiName27
            txtJigyoKazeiName28.DBValue = .NJigyoKazeiName28
            txtJigyoKazeiName29.DBValue = .NJigyoKazeiName29
            txtJigyoKazeiName30.DBValue = .NJigyoKazeiName30

            '入力項目フォーカス喪失状態に
            For Each txtKamokuName As JalnorexTextEditor In m_KamokuNameList.ToArray
                ' Set after loading so that the names are shown in their unfocused state, the same
                ' state the Leave handler sets.
                txtKamokuName.IsEqualizeText = True
            Next

            '総額項目表示
            ShowDataToJalnorexNumericEditor(kazeiRow, m_KingakuAllList.ToArray)

        End With

    End Sub

    ''' <summary>
    ''' データセット
    ''' </summary>
    Friend Overrides Sub SetData()

        ' Writes back into the same row 0 that ShowData read, so edits go into the shared CommonDS
        ' dataset.
        Dim kazeiRow As T_ShzVR060KazeiJigyoRow = CommonDS.ShzVR060KazeiJigyo.T_ShzVR060KazeiJigyo(0)

        With kazeiRow

            '科目名称
            .NJigyoKazeiName25 = txtJigyoKazeiName25.DBValue
            .NJigyoKazeiName26 = txtJigyoKazeiName26.DBValue
            .NJigyoKazeiName27 = txtJigyoKazeiName27.DBValue
            .NJigyoKazeiName28 = txtJigyoKazeiName28.DBValue
            .NJigyoKazeiName29 = txtJigyoKazeiName29.DBValue
            .NJigyoKazeiName30 = txtJigyoKazeiName30.DBValue

            '総額項目セット
            SetDataFromJalnorexNumericEditor(kazeiRow, m_KingakuAllList.ToArray)

        End With

    End Sub

    ''' <summary>
    ''' 選択前処理
    ''' </summary>
    ''' <history>
    ''' 2017/02/28 不具合一覧No.573 追加
    ''' </history>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' The confirm button takes focus only when the after-select flag is off, and this happens
        ' before the base class selects the lower tree.
        If Not m_IsPageAfterSelecting Then
            '初期フォーカス設定
            Me.btnAffirmation.Focus()
        End If

        'ベースクラスの処理(下層ツリーの選択など)
        Return MyBase.PageBeforeSelect()

    End Function

    ''' <summary>
    ''' 選択後処理
    ''' </summary>
    ''' <history>
    ''' 2024/01/12 #173【国税/地方税】R5年度【応急】 追加
    ''' </history>
    Protected Overrides Sub PageAfterSelect()

        'ベースクラスの処理(下層ツリーの選択など)
        MyBase.PageAfterSelect()

        'ｽｸﾛｰﾙ先頭位置に設定
        Me.pnlMain.AutoScrollPosition = New Drawing.Point(0, 0)

    End Sub

    ''' <summary>
    ''' ページの入力チェック
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        'フォーム内の項目チェック
        Return Not MyBase.Validate()

    End Function

    ''' <summary>
    ''' ページを閉じるときの処理
    ''' </summary>
    ''' <history>
    ''' 2017/04/19 不具合一覧No.637 追加
    ''' </history>
    Friend Overrides Function PageClose() As Boolean

        'フォーカスイベント発生のため、確定ボタンにフォーカスを移動
        Me.btnAffirmation.Focus()

        'ベースクラスの処理
        Return MyBase.PageClose

    End Function

#End Region '「イベント処理」

End Class
