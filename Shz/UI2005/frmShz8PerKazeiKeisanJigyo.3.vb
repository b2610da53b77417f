' Binds the first row of the Shz8perJigyoKazei table to this page's controls. Initialize collects
' the amount editors and account-name boxes from pnlMain, ShowData copies the row into the
' controls, and SetData copies the controls back into the row. The two radio buttons choose
' whether the D-suffixed or E-suffixed amount editors take input. Switching between them writes
' the controls to the row, runs ExecAutoCalc and redisplays. m_IsFirstSet suppresses that cycle on
' the first checked change and makes the first ShowData turn equalized text on for every name box.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Shz.Data2005

Imports System.Text.RegularExpressions

Partial Public Class frmShz8PerKazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    Protected Overrides Sub Initialize()

        '金額コントロールの取得
        m_KingakuAllList = pnlMain.Controls.OfType(Of JalnorexNumericEditor).ToList
        ' Matches whole names such as txtJigyoKazei25D: the prefix, any run of digits (possibly
        ' none), then a trailing D.
        m_KingakuDList = m_KingakuAllList.Where(Function(ByVal column As JalnorexNumericEditor) Regex.IsMatch(column.Name, "^txtJigyoKazei[0-9]*D$")).ToList
        m_KingakuDList.Remove(txtJigyoKazei32D)
        m_KingakuEList = m_KingakuAllList.Where(Function(ByVal column As JalnorexNumericEditor) Regex.IsMatch(column.Name, "^txtJigyoKazei[0-9]*E$")).ToList
        m_KingakuEList.Remove(txtJigyoKazei32E)
        m_KamokuNameList = pnlMain.Controls.OfType(Of JalnorexTextEditor).ToList

        ' Handlers are attached once, here, to every text editor on pnlMain.
        For Each kamokuText As JalnorexTextEditor In m_KamokuNameList.ToArray
            AddHandler kamokuText.Enter, AddressOf txtJigyoKazeiName_Enter
            AddHandler kamokuText.Leave, AddressOf txtJigyoKazeiName_Leave
        Next

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 各コントロールへの表示処理
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Friend Overrides Sub ShowData()

        ' Always works on row 0, so the table must already hold at least one row.
        Dim row As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow = CommonDS.Shz8perJigyoKazei.T_Shz8perJigyoKazei(0)

        With row

            '勘定科目を表示
            Me.txtJigyoKazeiName25.DBValue = .NJigyoKazeiName25
            Me.txtJigyoKazeiName26.DBValue = .NJigyoKazeiName26
            Me.txtJigyoKazeiName27.DBValue = .NJigyoKazeiName27
            Me.txtJigyoKazeiName28.DBValue = .NJigyoKazeiName28
            Me.txtJigyoKazeiName29.DBValue = .NJigyoKazeiName29
            Me.txtJigyoKazeiName30.DBValue = .NJigyoKazeiName30

            ' Only the first display forces IsEqualizeText on; later displays keep whatever state
            ' Enter and Leave have set.
            If m_IsFirstSet Then
                For Each kamokuText As JalnorexTextEditor In m_KamokuNameList.ToArray
                    kamokuText.IsEqualizeText = True
                Next
            End If

            '事業活動に課されるべき地方税
            If "0".Equals(.JigyoKazeiZeiTekiyoKbn) Then
                Me.optJigyoKazeiZeiTekiyoKbn0.Checked = True
            ElseIf "1".Equals(.JigyoKazeiZeiTekiyoKbn) Then
                Me.optJigyoKazeiZeiTekiyoKbn1.Checked = True
            End If

            '金額表示処理
            Me.ShowDataToJalnorexNumericEditor(row, m_KingakuAllList.ToArray)

        End With

    End Sub


    Friend Overrides Sub SetData()

        Dim row As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow = CommonDS.Shz8perJigyoKazei.T_Shz8perJigyoKazei(0)

        With row

            '事業活動に課されるべき地方税
            If optJigyoKazeiZeiTekiyoKbn0.Checked Then
                .JigyoKazeiZeiTekiyoKbn = "0"
            ElseIf optJigyoKazeiZeiTekiyoKbn1.Checked Then
                .JigyoKazeiZeiTekiyoKbn = "1"
            End If

            '勘定科目をセット
            .NJigyoKazeiName25 = Me.txtJigyoKazeiName25.DBValue
            .NJigyoKazeiName26 = Me.txtJigyoKazeiName26.DBValue
            .NJigyoKazeiName27 = Me.txtJigyoKazeiName27.DBValue
            .NJigyoKazeiName28 = Me.txtJigyoKazeiName28.DBValue
            .NJigyoKazeiName29 = Me.txtJigyoKazeiName29.DBValue
            .NJigyoKazeiName30 = Me.txtJigyoKazeiName30.DBValue

            '金額セット処理
            Me.SetDataFromJalnorexNumericEditor(row, m_KingakuAllList.ToArray)

        End With

    End Sub


    ''-----------------------------------------------------------------------------
    ''' <summary>
    ''' ページ選択時のイベント処理
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Moving focus away makes the control being edited lose focus, so a name box's Leave
        ' handler runs before the base page switch; this is skipped while m_IsPageAfterSelecting
        ' is set.
        If Not m_IsPageAfterSelecting Then

            Me.btnAffirmation.Focus()

        End If

        Return MyBase.PageBeforeSelect()

    End Function

    ''-----------------------------------------------------------------------------
    ''' <summary>
    ''' ページ選択後のイベント処理
    ''' </summary>
    ''' <remarks>
    ''' ページ選択時にスクロールバーを左上にする
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()

        MyBase.PageAfterSelect()

        Me.pnlMain.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''-----------------------------------------------------------------------------
    ''' <summary>
    ''' ページを閉じる時に呼ばれるイベント
    ''' </summary>
    ''' <returns>成功/失敗状態( True=成功 / False=失敗 )</returns>
    ''' -----------------------------------------------------------------------------
    Friend Overrides Function PageClose() As Boolean

        ' The same focus move is made before closing, so Leave handlers run first.
        Me.btnAffirmation.Focus()

        Return MyBase.PageClose()

    End Function

    Private Sub optJigyoKazeiZeiTekiyoKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJigyoKazeiZeiTekiyoKbn0.CheckedChanged, optJigyoKazeiZeiTekiyoKbn1.CheckedChanged
        Try
            Dim rd As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            ' CheckedChanged fires for both the button being cleared and the one being checked;
            ' returning for the cleared one means the body runs once per switch.
            If Not rd.Checked Then
                Exit Sub
            End If

            Dim enableList As List(Of JalnorexNumericEditor)
            Dim disableList As List(Of JalnorexNumericEditor)
            ' For example, checking optJigyoKazeiZeiTekiyoKbn1 sets every E editor to Input and
            ' every D editor to ReadOnly.
            If Me.optJigyoKazeiZeiTekiyoKbn0.Checked Then
                enableList = m_KingakuDList
                disableList = m_KingakuEList

            ElseIf Me.optJigyoKazeiZeiTekiyoKbn1.Checked Then
                enableList = m_KingakuEList
                disableList = m_KingakuDList

            End If

            For Each num As JalnorexNumericEditor In enableList
                SetNumericEditorState(num, NumericEditorState.Input)
            Next

            For Each num As JalnorexNumericEditor In disableList
                SetNumericEditorState(num, NumericEditorState.ReadOnly)
            Next

            ' The order matters: SetData first, so ExecAutoCalc sees the current control values,
            ' then ShowData to display the recalculated results. On the first event only the
            ' editor states are set and the flag is cleared.
            If Not m_IsFirstSet Then

                Me.SetData() '各コントロールの値をXMLに書き込む
                Me.ExecAutoCalc()
                Me.ShowData() '各コントロールへ表示する

            Else
                Me.m_IsFirstSet = False
            End If
        Catch ex As Exception
            ' Any exception is reported in a message box and not rethrown, so the event handler
            ' returns normally.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' Empties and releases the four lists built in Initialize when the form is disposed.
    ''' </summary>
    Private Sub frmShz8PerKazeiKeisanJigyo_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_KingakuAllList.Clear()
        m_KingakuAllList = Nothing
        m_KingakuDList.Clear()
        m_KingakuDList = Nothing
        m_KingakuEList.Clear()
        m_KingakuEList = Nothing
        m_KamokuNameList.Clear()
        m_KamokuNameList = Nothing
    End Sub

    Private Sub txtJigyoKazeiName_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' IsEqualizeText stays off while a name box has focus.
            CType(sender, JalnorexTextEditor).IsEqualizeText = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtJigyoKazeiName_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Leaving a name box turns IsEqualizeText back on, the same state the first ShowData
            ' sets.
            CType(sender, JalnorexTextEditor).IsEqualizeText = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
