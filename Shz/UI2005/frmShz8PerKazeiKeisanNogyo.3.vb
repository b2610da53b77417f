' Drives a tax-calculation page that edits the first row of the Shz8perNogyoKazei table through
' numeric editors, text editors and a pair of radio buttons. Initialize collects the editors,
' wires the handlers and calls ShowData, which copies the row into the controls. SetData copies
' the controls back into the row. The radio buttons decide which of the D-suffixed and E-suffixed
' editor groups accepts input. Once the page is initialized, changing them writes the data back,
' recalculates and redisplays.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

#Region " 初期処理 "

    Protected Overrides Sub Initialize()
        m_numericEditors = pnlMain.Controls.OfType(Of JalnorexNumericEditor)().ToList.ToArray()
        ' The D and E groups hold editors whose names end in that letter, except the 4 and 31
        ' editors, so those two pairs keep their state when the radio buttons change.
        m_groupDNumericEditors = (From c As JalnorexNumericEditor In m_numericEditors Where c.Name.EndsWith("D", StringComparison.CurrentCulture) AndAlso c.Name.Equals("txtNogyoKazei4D") = False AndAlso c.Name.Equals("txtNogyoKazei31D") = False Select c).ToList.ToArray()
        m_groupENumericEditors = (From c As JalnorexNumericEditor In m_numericEditors Where c.Name.EndsWith("E", StringComparison.CurrentCulture) AndAlso c.Name.Equals("txtNogyoKazei4E") = False AndAlso c.Name.Equals("txtNogyoKazei31E") = False Select c).ToList.ToArray()

        m_textEditors = pnlMain.Controls.OfType(Of JalnorexTextEditor)().ToList.ToArray()
        ' Both buttons share one handler, which acts only for the button that becomes checked.
        AddHandler optNogyoKazeiZeiTekiyoKbn0.CheckedChanged, AddressOf optZeiTekiyoKbn_CheckedChanged
        AddHandler optNogyoKazeiZeiTekiyoKbn1.CheckedChanged, AddressOf optZeiTekiyoKbn_CheckedChanged
        For Each c As JalnorexTextEditor In m_textEditors
            AddHandler c.Enter, AddressOf txtNogyoKazeiName_Enter
            AddHandler c.Leave, AddressOf txtNogyoKazeiName_Leave
        Next
        ' Setting the radio buttons inside ShowData raises CheckedChanged, so the editor groups
        ' get their first input and read-only states here.
        ShowData()
    End Sub

    Protected Overrides Function PageCheck() As Boolean
        ' This returns the negation of Validate, which for a WinForms container is True when
        ' validation succeeds, so True here means validation did not succeed.
        Return Not MyBase.Validate()
    End Function


    Protected Overrides Function PageBeforeSelect() As Boolean
        If (m_IsPageAfterSelecting = False) Then
            ' Moving focus to the button makes the editor being edited raise Leave before the page
            ' changes.
            Me.btnAffirmation.Focus()
        End If
        Return MyBase.PageBeforeSelect()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Each newly selected page starts scrolled to the top.
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    Friend Overrides Function PageClose() As Boolean
        'Viewer上でのエラー発生時、ビジネスロジックのエラー表示に制御がある為PageCheckが直ぐに呼ばれてしまう。
        '従ってフォーカス移動させないとFocusPanelに制御が移らずにLeaveイベントが発生しない
        Me.btnAffirmation.Focus()
        Return MyBase.PageClose()
    End Function

    Friend Overrides Sub ShowData()
        ' Item(0) needs the table to hold at least one row.
        Dim row As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = CommonDS.Shz8perNogyoKazei.T_Shz8perNogyoKazei.Item(0)
        ' Only "0" selects option 0; any other value, Nothing included, selects option 1.
        optNogyoKazeiZeiTekiyoKbn0.Checked = "0".Equals(row.NogyoKazeiZeiTekiyoKbn)
        optNogyoKazeiZeiTekiyoKbn1.Checked = Not optNogyoKazeiZeiTekiyoKbn0.Checked
        ShowDataToJalnorexNumericEditor(row, m_numericEditors)
        ShowDataToJalnorexTextEditor(row, m_textEditors)

        ' Equalized text is switched on once, on the first ShowData after initialization.
        If m_IsInitialized AndAlso m_IsEqualizeTextFirstSet Then
            For Each c As JalnorexTextEditor In m_textEditors
                c.IsEqualizeText = True
            Next
            m_IsEqualizeTextFirstSet = False
        End If
    End Sub

    Friend Overrides Sub SetData()
        Dim row As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = CommonDS.Shz8perNogyoKazei.T_Shz8perNogyoKazei.Item(0)
        ' This is the reverse of ShowData's mapping, so the stored value is always "0" or "1".
        row.NogyoKazeiZeiTekiyoKbn = If(optNogyoKazeiZeiTekiyoKbn0.Checked, "0", "1")
        SetDataFromJalnorexNumericEditor(row, m_numericEditors)
        SetDataFromJalnorexTextEditor(row, m_textEditors)
    End Sub

#End Region

#Region " イベント処理 "

    Private Sub optZeiTekiyoKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim c As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
        If c.Checked Then


            Dim stateD As NumericEditorState = NumericEditorState.Input
            Dim stateE As NumericEditorState = NumericEditorState.ReadOnly

            ' For example, option 1 checked makes the D editors read-only and the E editors
            ' editable.
            If c Is Me.optNogyoKazeiZeiTekiyoKbn0 Then
                stateD = NumericEditorState.Input
                stateE = NumericEditorState.ReadOnly
            Else
                stateD = NumericEditorState.ReadOnly
                stateE = NumericEditorState.Input
            End If
            SetNumericEditorState(m_groupDNumericEditors, stateD)
            SetNumericEditorState(m_groupENumericEditors, stateE)

            ' Before initialization, only the editor states change; afterwards, the row is saved,
            ' recalculated and redisplayed in that order, so the results reflect the new choice.
            If m_IsInitialized Then
                SetData()
                ExecAutoCalc()
                ShowData()
            End If
        End If

    End Sub

    '破棄時に参照をクリア
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_numericEditors = Nothing
        m_groupDNumericEditors = Nothing
        m_groupENumericEditors = Nothing
        m_textEditors = Nothing
    End Sub

    Private Sub txtNogyoKazeiName_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Equalized text is off while the editor has focus and comes back on at Leave.
            DirectCast(sender, JalnorexTextEditor).IsEqualizeText = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtNogyoKazeiName_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            DirectCast(sender, JalnorexTextEditor).IsEqualizeText = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
