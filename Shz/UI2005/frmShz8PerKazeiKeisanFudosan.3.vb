' Switches which of two numeric editor groups, D or E, can be typed into when an apply-type radio
' button is checked, and reruns the calculation once the form is initialized. IsGroupDEditor and
' IsGroupEEditor sort editors into those groups by name suffix. The name text box turns text
' equalization off while it has focus and back on when focus leaves. On disposal, the editor
' collections held in fields are released.
Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits Shz.UI2005.frmShz8PerTreePageBase

#Region "フィールド"
#End Region

#Region "コントロール"
#End Region

#Region "コントロールイベント"

#Region "ラジオボタン"
    ''' <summary>
    '''     適用区分チェック状態変更イベント
    ''' </summary>
    Private Sub optZeiTekiyoKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

        Dim sndr As Framework.UI.JalnorexRadioButton = DirectCast(sender, Framework.UI.JalnorexRadioButton)

        ' CheckedChanged fires for the button losing its check as well as the one gaining it, so
        ' only the newly checked button does the work, once per switch.
        If sndr.Checked Then

            Dim groupDState As NumericEditorState = NumericEditorState.Input
            Dim groupEState As NumericEditorState = NumericEditorState.ReadOnly

            ' Button 0 makes group D editable and group E read-only; any other checked button
            ' reverses this.
            If sndr Is optFudosanKazeiZeiTekiyoKbn0 Then
                groupDState = NumericEditorState.Input
                groupEState = NumericEditorState.ReadOnly

            Else
                groupDState = NumericEditorState.ReadOnly
                groupEState = NumericEditorState.Input

            End If

            SetNumericEditorState(Me.m_groupDNumericEditors, groupDState)

            SetNumericEditorState(Me.m_groupENumericEditors, groupEState)

            ' Before initialization only the editor states change; afterwards, SetData,
            ' ExecAutoCalc and ShowData run in that fixed order.
            If Me.m_IsInitialized Then

                SetData()

                ExecAutoCalc()

                ShowData()

            End If
        End If
    End Sub
#End Region

#End Region

#Region "その他イベント"
    ''' <summary>
    '''     Disposedイベント（コントロール破棄時のイベント）
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub MyDisposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Clearing these fields drops the form's references to its editors once it is disposed.
        Me.m_numericEditors = Nothing
        Me.m_groupDNumericEditors = Nothing
        Me.m_groupENumericEditors = Nothing
        Me.m_textEditors = Nothing
    End Sub
#End Region

#Region "エディタイベント"
    ''' <summary>
    '''     内部計算名入力欄用Enterイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtFudosanKazeiName_Enter(ByVal sender As Object, ByVal e As EventArgs)
        Try

            ' Equalization stays off only while the field has focus; the Leave handler turns it
            ' back on, and errors are shown rather than rethrown.
            DirectCast(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = False

        Catch ex As Exception

            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    '''     内部計算名入力欄用Leaveイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtFudosanKazeiName_Leave(ByVal sender As Object, ByVal e As EventArgs)
        Try

            DirectCast(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = True

        Catch ex As Exception

            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "エディタ判定"
    Private Shared Function IsGroupDEditor(ByVal editor As Framework.UI.JalnorexNumericEditor) As Boolean
        ' For example, txtFudosanKazei5D gives True, while txtFudosanKazei14D gives False because
        ' it is excluded by name.
        If Not editor.Name.EndsWith("D", StringComparison.CurrentCulture) OrElse editor.Name.Equals("txtFudosanKazei4D") OrElse editor.Name.Equals("txtFudosanKazei14D") Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' This mirrors the group D check, but uses the E suffix and excludes the 4E and 14E editors.
    ''' </summary>
    Private Shared Function IsGroupEEditor(ByVal editor As Framework.UI.JalnorexNumericEditor) As Boolean
        If Not editor.Name.EndsWith("E", StringComparison.CurrentCulture) OrElse editor.Name.Equals("txtFudosanKazei4E") OrElse editor.Name.Equals("txtFudosanKazei14E") Then
            Return False
        End If
        Return True
    End Function
#End Region

End Class
