' Lets the user choose the consumption-tax return form and schedule set for the client's period,
' then saves the choice and runs the style conversion when the form closes. Load takes an
' update-year lock, fetches the data set through the gateway, records the stored selections in the
' before-fields and fills the controls. The combo's index handler and
' SetVisibleEnableKeigenTokureiSelect then show, hide, enable or force options to fit the chosen
' form, kazeiKbn and the period. Closing validates the choices, copies the controls back into the
' row, saves, and calls ConvertStyle10Per with the before and after values. Its Finally releases
' the lock and disposes the data only when the close is not cancelled.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzBaseData
Imports Jalnorex.Ixvorio.Shz.UI.ShzUICommon
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Every event handler catches its own exceptions and reports them with UIUtil.ShowErrorMessage, so
''' no error leaves a handler. The lock and dataResultDs live from Load until a close that is not
''' cancelled.
''' </summary>
Public Class frmShz10PerYoshikiSelect

#Region "変数定義"

    ''' <summary>
    ''' Positions of the forms in cboShinkokushoYoshikiKbn, newest first. ShowYoushikiSelectData
    ''' adds the items in exactly this order, and each item's value is 4 minus its index: R1_10 = 0
    ''' holds "4" and H9 = 4 holds "0". Reordering either the enum or the items breaks the
    ''' index/value mapping used at load and at save.
    ''' </summary>
    Private Enum ShinkokuYoshikiIndex As Integer
        R1_10 = 0
        H27_10
        H27_4
        H26
        H9
    End Enum

    ''' <summary>
    ''' Filled in Load and used by every method. The Finally in Closing disposes it and sets it to
    ''' Nothing once the form really closes.
    ''' </summary>
    Private dataResultDs As Shz10PerYoshikiSelectResultData '取得データセット

    ''' <summary>
    ''' The lock key. RegistExclusion builds it and ReleaseExclusion passes it on unchanged, so both
    ''' calls see the same GUID and period values.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters 'ロックキー

    ''' <summary>
    ''' Set when the lock cannot be taken. Closing then skips validation and saving, and its Finally
    ''' skips the release because this form holds no lock.
    ''' </summary>
    Private isExclusionError As Boolean = False 'ロックエラーフラグ
    ''' <summary>
    ''' Set when Load throws. Closing then skips saving, but its Finally still releases the lock and
    ''' disposes the data.
    ''' </summary>
    Private isLoadError As Boolean = False 'ロードエラーフラグ

    ''' <summary>
    ''' Read once at load. "1" selects the simplified-tax (Kani) tables, captions and special-rule
    ''' limits, while "0" and "2" share the general-tax paths in several checks.
    ''' </summary>
    Private kazeiKbn As String '課税区分
    ''' <summary>
    ''' Stored form and schedule codes, captured at load before the user edits anything. The form
    ''' code picks the table for the sales check at close, and both are the "before" side passed to
    ''' ConvertStyle10Per.
    ''' </summary>
    Private beforeShinkokushoYoshikiKbn As String '保存時申告書様式区分
    Private beforeFuhyoYoshikiKbn As String '保存時付表様式区分
    ''' <summary>
    ''' The stored boolean is held as "1" or "0" so that it matches the after value, which Closing
    ''' builds the same way.
    ''' </summary>
    Private beforeTokuKazeiShiireKbn As String '保存時特定課税仕入れ区分
    ''' <summary>
    ''' Stored special-rule flags from load. ConvertStyle10Per receives each one next to the state
    ''' of the matching option button at close.
    ''' </summary>
    Private beforeKeigenTokurei5_1Kbn As Boolean '保存時軽減税率計算5_1区分
    Private beforeKeigenTokurei5_2Kbn As Boolean '保存時軽減税率計算5_2区分
    Private beforeKeigenTokurei5_3Kbn As Boolean '保存時軽減税率計算5_3区分

#End Region

#Region "イベントプロシージャ"

    ''' <summary>
    '''　フォームロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz10PerYoshikiSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The lock is taken before any data is read. The before-fields are captured before
        ' ShowYoushikiSelectData runs, so its fallbacks can change what the controls show but not
        ' these snapshots.
        Try
            'ロック制御
            RegistExclusion()

            'ロックエラーの場合は画面を閉じる
            If isExclusionError = True Then
                ' The form closes without reading any data. isExclusionError makes Closing skip
                ' both the save and the lock release.
                CloseMe()
                Return
            End If

            'サービスゲートウェイを呼び出し、データを取得する
            dataResultDs = (New Shz10PerYoshikiSelectBusinessLogicGW).GetData(UserContext)

            ' Only row 0 of the client info and of T_ShzBase is read. If either row is missing,
            ' the exception goes to the Catch below.
            kazeiKbn = dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            beforeShinkokushoYoshikiKbn = dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            beforeFuhyoYoshikiKbn = dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            ' IIf returns an Object, so CStr turns the result back into "1" or "0".
            beforeTokuKazeiShiireKbn = CStr(IIf(dataResultDs.ShzBase.T_ShzBase(0).TokuKazeiShiireKbn, "1", "0"))
            beforeKeigenTokurei5_1Kbn = dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn
            beforeKeigenTokurei5_2Kbn = dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn
            beforeKeigenTokurei5_3Kbn = dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_3Kbn

            '各種コントロールへのデータセット
            ShowYoushikiSelectData()
            ' Applied after the combo has its final index, because the method returns at once
            ' unless index 0 (R1_10) is selected.
            SetVisibleEnableKeigenTokureiSelect()

            '画面項目へフォーカス設定
            lblShinkokushoYoshikiKbn.TabStop = False
            ' The link label is taken out of the tab order first. SelectNextControl then moves
            ' focus to the first tab-stop control after the combo, not to the combo itself.
            Me.SelectNextControl(cboShinkokushoYoshikiKbn, True, True, True, True)

        Catch ex As Exception
            ' Marks the failure so that Closing skips validation and saving. Its Finally still
            ' releases the lock taken above and disposes any data that was loaded.
            isLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            CloseMe()
            Return

        End Try

    End Sub

    ''' <summary>
    '''　フォームClosing処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz10PerYoshikiSelect_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' The steps run in a fixed order: validate, copy the controls into the row, save through
        ' the gateway, read the after values, convert. The conversion must follow the save,
        ' because it is given the after values read back from the saved row.
        Try
            ' A Return here still passes through Finally with e.Cancel False. The lock, if taken,
            ' is released and the data disposed.
            If isExclusionError = True OrElse isLoadError = True Then
                Return
            End If

            ' The sales and overlap checks apply only when R1_10 (value "4") is chosen. Other
            ' forms go straight to saving.
            If NullReplace.NStr(cboShinkokushoYoshikiKbn.SelectedItem.Value).Equals("4") Then
                'エラーチェック
                '様式により格納テーブルと項目名を設定
                Dim tableName As String
                Dim ds As DataSet
                Dim itemName As String
                Dim unit As Decimal
                ' The sales figure comes from the table of the stored form
                ' (beforeShinkokushoYoshikiKbn), not the newly chosen one. For kazeiKbn "1" the
                ' item is KaniKingaku16 at unit 1. Codes "2" and "3" share the 6Shu table, and any
                ' other code, "4" included, uses the 10Per table.
                If kazeiKbn.Equals("1") Then
                    Select Case beforeShinkokushoYoshikiKbn
                        Case "0"
                            tableName = "T_ShzShinkokushoKani"
                            ds = dataResultDs.ShzShinkokushoKani
                        Case "1"
                            tableName = "T_Shz8perShinkokushoKani"
                            ds = dataResultDs.Shz8perShinkokushoKani
                        Case "2", "3"
                            tableName = "T_Shz6ShuShinkokushoKani"
                            ds = dataResultDs.Shz6ShuShinkokushoKani
                        Case Else
                            tableName = "T_Shz10PerShinkokushokani"
                            ds = dataResultDs.Shz10PerShinkokushoKani
                    End Select
                    itemName = "KaniKingaku16"
                    unit = 1
                Else
                    ' The general-tax tables differ in unit. Codes "0" to "2" hold yen (unit 1),
                    ' while "3" and the rest hold thousands (unit 1000). Example: a stored
                    ' KijunkikanKazeiuriage of 60000 under code "3" becomes 60,000,000 yen.
                    Select Case beforeShinkokushoYoshikiKbn
                        Case "0"
                            tableName = "T_ShzShinkokushoIppan"
                            ds = dataResultDs.ShzShinkokushoIppan
                            unit = 1
                        Case "1", "2"
                            tableName = "T_Shz8perShinkokushoIppan"
                            ds = dataResultDs.Shz8perShinkokushoIppan
                            unit = 1
                        Case "3"
                            tableName = "T_ShzV272ShinkokushoIppan"
                            ds = dataResultDs.ShzV272ShinkokushoIppan
                            unit = 1000
                        Case Else
                            tableName = "T_Shz10PerShinkokushoIppan"
                            ds = dataResultDs.Shz10PerShinkokushoIppan
                            unit = 1000
                    End Select
                    itemName = "KijunkikanKazeiuriage"
                End If

                '課税売上高を取得し、円単位に変換する
                Dim valUriageKingaku As Decimal = NullReplace.NDec(ds.Tables(tableName).Rows(0).Item(itemName)) * unit

                ' The limit is strict and needs at least one special rule set to "use". Exactly
                ' 50,000,000 passes and 50,000,001 fails. Example: 60,000,000 with 5_1 in use
                ' shows the error, refocuses the screen and cancels the close.
                If 50000000D < valUriageKingaku AndAlso _
                    (optKeigenTokurei5_1kbn1.Checked OrElse _
                    optKeigenTokurei5_2Kbn1.Checked OrElse _
                    optKeigenTokurei5_3Kbn1.Checked) Then
                    ShowErrorMessage(Me, "Shz_Err_Tokurei_K_UriageOver")
                    Me.SelectNextControl(cboShinkokushoYoshikiKbn, True, True, True, True)
                    e.Cancel = True
                    Return
                End If

                ' For kazeiKbn other than "1", 5_2 cannot be combined with 5_1 or 5_3, but 5_1
                ' together with 5_3 is allowed. For "1" the check is skipped, since the load and
                ' visibility code force 5_2 and 5_3 to "not used".
                If kazeiKbn <> "1" Then
                    '特例重複チェック
                    If optKeigenTokurei5_2Kbn1.Checked = True Then
                        If optKeigenTokurei5_1kbn1.Checked = True OrElse optKeigenTokurei5_3Kbn1.Checked Then
                            ShowErrorMessage(Me, "Shz_Err_TokureiChofuku")
                            Me.SelectNextControl(cboShinkokushoYoshikiKbn, True, True, True, True)
                            e.Cancel = True
                            Return
                        End If
                    End If
                End If
            End If

            '各種コントロールより自身へのデータセット
            SetYoushikiSelectData()

            'サービスゲートウェイを呼び出し、データを登録
            Call (New Shz10PerYoshikiSelectBusinessLogicGW).SetData(UserContext, dataResultDs)

            '更新後の各種申告様式フラグをセット
            Dim afterShinkokushoYoshikiKbn As String = dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            ' The after values are read back from row 0 after SetData, in the same "1"/"0" string
            ' form as the before-fields, so the conversion compares like with like. The
            ' special-rule after values are taken straight from the option buttons.
            Dim afterFuhyoYoshikiKbn As String = dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            Dim afterTokuKazeiShiireKbn As String = CStr(IIf(dataResultDs.ShzBase.T_ShzBase(0).TokuKazeiShiireKbn, "1", "0"))

            '計算項目の変換ロジックを呼び出す
            Call (New ShzOutputStyleConvertLogicGW).ConvertStyle10Per(UserContext, kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireKbn, afterTokuKazeiShiireKbn, beforeKeigenTokurei5_1Kbn, optKeigenTokurei5_1kbn1.Checked, beforeKeigenTokurei5_2Kbn, optKeigenTokurei5_2Kbn1.Checked, beforeKeigenTokurei5_3Kbn, optKeigenTokurei5_3Kbn1.Checked)

        Catch ex As Exception
            ' After any exception here the close is cancelled. The form stays open, and Finally
            ' keeps the lock and the data, so the save and conversion can run again.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            e.Cancel = True
            Return

        Finally
            'この画面が閉じられず継続する場合は何もしない
            If e.Cancel = False Then
                ' Runs only when the close goes ahead. The isExclusionError test keeps the form
                ' from releasing a lock it never took.
                If isExclusionError = False Then
                    'ロック解除
                    ReleaseExclusion()
                End If
                ' Covers the lock-error path, where Load never fills dataResultDs.
                If dataResultDs IsNot Nothing Then
                    'データセット破棄処理
                    dataResultDs.Dispose()
                    dataResultDs = Nothing
                End If
            End If
        End Try

    End Sub

    ''' <summary>
    '''　コンボボックス選択時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboShinkokushoYoshikiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShinkokushoYoshikiKbn.SelectedIndexChanged

        ' Each case sets the visibility, enabled state and forced choices for one form. An index
        ' of -1, set while the items are loaded, matches no case and changes nothing.
        Try
            Select Case cboShinkokushoYoshikiKbn.SelectedIndex
                ' H9 is the only case that enables the refund-style group, so the stored refund
                ' choice can be shown. It also hides the schedule panel and forces TokuKazeiShiire
                ' to "none".
                Case ShinkokuYoshikiIndex.H9
                    pnlFuhyoYoshiki.Visible = False
                    lblYoshikiKbnChuki.Visible = False
                    lblShinkokushoYoshiki.Visible = True
                    gpbKanpuYoshikiSelect.Enabled = True
                    gpbTokuKazeiShiireKbn.Enabled = False
                    optTokuKazeiShiireKbn0.Checked = True
                    gpbKeigenTokureiSelect.Visible = False
                ' H26 and H27_4 both show the schedule panel, force TokuKazeiShiire to "none" and
                ' the refund style to option 1, and caption the two schedule options according to
                ' kazeiKbn.
                Case ShinkokuYoshikiIndex.H26
                    pnlFuhyoYoshiki.Visible = True
                    lblYoshikiKbnChuki.Visible = False
                    lblShinkokushoYoshiki.Visible = False
                    gpbTokuKazeiShiireKbn.Enabled = False
                    optTokuKazeiShiireKbn0.Checked = True
                    gpbKanpuYoshikiSelect.Enabled = False
                    optKanpuYoshikiKbn1.Checked = True
                    gpbKeigenTokureiSelect.Visible = False

                    If kazeiKbn.Equals("1") Then
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                    Else
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                    End If
                    lblFuhyoYoshiki1.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                    lblFuhyoYoshiki2.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
                Case ShinkokuYoshikiIndex.H27_4
                    pnlFuhyoYoshiki.Visible = True
                    ' Under H27_4 the note label appears only when kazeiKbn is not "1".
                    If kazeiKbn.Equals("1") Then
                        lblYoshikiKbnChuki.Visible = False
                    Else
                        lblYoshikiKbnChuki.Visible = True
                    End If
                    lblShinkokushoYoshiki.Visible = False
                    gpbTokuKazeiShiireKbn.Enabled = False
                    optTokuKazeiShiireKbn0.Checked = True
                    gpbKanpuYoshikiSelect.Enabled = False
                    optKanpuYoshikiKbn1.Checked = True
                    gpbKeigenTokureiSelect.Visible = False

                    If kazeiKbn.Equals("1") Then
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                    Else
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                    End If
                    lblFuhyoYoshiki1.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                    lblFuhyoYoshiki2.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
                Case ShinkokuYoshikiIndex.H27_10
                    pnlFuhyoYoshiki.Visible = True
                    lblYoshikiKbnChuki.Visible = False
                    lblShinkokushoYoshiki.Visible = False
                    ' Under H27_10 only kazeiKbn "2" or "0" may choose TokuKazeiShiire. For any
                    ' other kazeiKbn the group is shown but disabled and forced to "none".
                    If kazeiKbn.Equals("2") OrElse kazeiKbn.Equals("0") Then
                        gpbTokuKazeiShiireKbn.Visible = True
                        gpbTokuKazeiShiireKbn.Enabled = True
                    Else
                        gpbTokuKazeiShiireKbn.Visible = True
                        gpbTokuKazeiShiireKbn.Enabled = False
                        optTokuKazeiShiireKbn0.Checked = True
                    End If
                    gpbKanpuYoshikiSelect.Visible = True
                    gpbKanpuYoshikiSelect.Enabled = False
                    optKanpuYoshikiKbn1.Checked = True
                    gpbKeigenTokureiSelect.Visible = False

                    ' The captions differ by kazeiKbn. "1" gets the simplified-tax wording; the
                    ' others get general-tax wording that also names the TokuKazeiShiire
                    ' breakdown.
                    If kazeiKbn.Equals("1") Then
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                        lblFuhyoYoshiki1.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                        lblFuhyoYoshiki2.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

                    Else
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2、特定課税仕入れがある場合の課税標準額等の内訳書"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)、特定課税仕入れがある場合の課税標準額等の内訳書"
                        lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                        lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
                    End If

                ' R1_10 hides the schedule, refund and TokuKazeiShiire groups. The special-rule
                ' group is left to SetVisibleEnableKeigenTokureiSelect, which acts only while
                ' index 0 is selected.
                Case ShinkokuYoshikiIndex.R1_10
                    pnlFuhyoYoshiki.Visible = False
                    lblYoshikiKbnChuki.Visible = False
                    lblShinkokushoYoshiki.Visible = False
                    gpbKanpuYoshikiSelect.Visible = False
                    gpbTokuKazeiShiireKbn.Visible = False
                    SetVisibleEnableKeigenTokureiSelect()

            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return
        End Try

    End Sub

    ''' <summary>
    '''　申告書様式選択方法リンクボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblShinkokushoYoshikiKbn_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblShinkokushoYoshikiKbn.LinkClicked

        ' Opens the form-selection page of the help file found under
        ' PathInfo.GetHelpChmPath(False). A failure only shows an error message.
        Try
            'ヘルプファイル表示
            HelpController.Instance.ShowHelp(lblShinkokushoYoshikiKbn, System.IO.Path.Combine(PathInfo.GetHelpChmPath(False), "SHZ2005.chm"), "10PerYoshikiSelectShinkokusho.htm")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return
        End Try

    End Sub

    ''' <summary>
    '''　確認ボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            ' Closing the form raises the Closing handler, which validates and saves. If that
            ' handler cancels, the form stays open.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return
        End Try

    End Sub

    ''' <summary>
    '''　ファンクションキーイベントハンドラ(Function10 : 確認ボタンへフォーカスセット処理)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() Handles uclJalnorexFunctionControl.F10KeyDown
        ' F10 only moves focus to the confirm button; it does not close the form or save.
        Try
            '確認ボタンへフォーカス
            btnAffirmation.Select()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return
        End Try
    End Sub

    ''' <summary>
    '''　ファンクションキーイベントハンドラ(Function12 : 画面を終了する)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F12KeyDown() Handles uclJalnorexFunctionControl.F12KeyDown
        Try
            ' F12 closes the same way the confirm button does, so it also validates and saves
            ' through Closing.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return
        End Try
    End Sub

    ''' <summary>
    '''　ファンクションキーイベントハンドラ(ShiftFunction12 : システムを終了する)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_SF12KeyDown() Handles uclJalnorexFunctionControl.SF12KeyDown
        ' Shift+F12 asks FormController to close all forms, not just this one.
        Try
            'システムを完全に終了する
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return
        End Try
    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' データ表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowYoushikiSelectData()

        Dim fuhyoYoshikiKbn As String

        ' The stored row is read once here. Its flags feed the special-rule, TokuKazeiShiire,
        ' refund and message options set at the end.
        Dim dataTableShzBase As T_ShzBaseRow = dataResultDs.ShzBase.T_ShzBase(0)

        ' Despite its name, this list collects the combo indices to hide for the client's period.
        Dim shinkokuYoshikiVisibleList As List(Of Integer)

        Dim basicIndex As Integer

        ' basicIndex turns the stored code into a combo index as 4 minus the code: "4" gives 0
        ' (R1_10), "3" gives 1 (H27_10) and "0" gives 4 (H9). fuhyoYoshikiKbn starts as the stored
        ' value, and a fallback below may replace it.
        shinkokuYoshikiVisibleList = New List(Of Integer)
        '初期イメージで申告書様式を調整する
        '保存時の申告書様式区分からコンボボックスのインデックスを設定する
        basicIndex = (NullReplace.NInt(beforeShinkokushoYoshikiKbn) - 4) * -1
        fuhyoYoshikiKbn = beforeFuhyoYoshikiKbn

        'デフォルトの初期設定を指定して下記ケースへ進む
        Dim setOrgKeigenKbnInit As Boolean = True

        '申告書様式選択コンボボックスにアイテムを設定
        cboShinkokushoYoshikiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "令和元年10月改正様式", "", "4"))
        ' The items go in newest first, so each index matches ShinkokuYoshikiIndex. Each item's
        ' value is the code that SetYoushikiSelectData writes back.
        cboShinkokushoYoshikiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成27年10月改正様式", "", "3"))
        cboShinkokushoYoshikiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成27年4月改正様式", "", "2"))
        cboShinkokushoYoshikiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成26年4月改正様式", "", "1"))
        cboShinkokushoYoshikiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成9年4月改正様式", "", "0"))
        ' Each period branch below hides the forms that do not fit the period. When the stored
        ' form is among them, basicIndex falls back to a form that the same branch keeps visible.
        cboShinkokushoYoshikiKbn.SelectedIndex = -1

        '課税期間(自)
        Dim shinkokuKikanIndex As Date

        '事業年度により非表示にする申告書様式のインデックス番号を取得する。
        If UserContext.Komonsaki.ToJigyoNendo <= CDate("2014/03/31") Then
            '事業年度(至)が平成26年3月31日以前：平成9年4月改正様式のみ表示
            shinkokuYoshikiVisibleList.AddRange(New Integer() {
                          CInt(ShinkokuYoshikiIndex.R1_10),
                          CInt(ShinkokuYoshikiIndex.H27_10),
                          CInt(ShinkokuYoshikiIndex.H27_4),
                          CInt(ShinkokuYoshikiIndex.H26)
                          })
            '【個別課題1012】　変更前後の申告様式が非表示になった場合、平成9年4月改正様式を選択
            If (shinkokuYoshikiVisibleList.Contains(basicIndex)) Then
                ' Example: a stored code "4" gives index 0, which is hidden here, so the combo
                ' opens on H9 instead.
                basicIndex = CInt(ShinkokuYoshikiIndex.H9)
            End If
        ElseIf UserContext.Komonsaki.FromJigyoNendo <= CDate("2014/03/31") _
                AndAlso CDate("2014/04/01") <= UserContext.Komonsaki.ToJigyoNendo Then
            '事業年度(自)が平成26年3月31日以前かつ事業年度(至)が平成26年4月1日以後
            '               ：平成26年4月改正様式、平成9年4月改正様式を表示
            shinkokuYoshikiVisibleList.AddRange(New Integer() {
                          CInt(ShinkokuYoshikiIndex.R1_10),
                          CInt(ShinkokuYoshikiIndex.H27_10),
                          CInt(ShinkokuYoshikiIndex.H27_4)
                          })
            '【個別課題1012】　変更前後の申告様式が非表示になった場合、平成26年4月改正様式を選択
            If (shinkokuYoshikiVisibleList.Contains(basicIndex)) Then
                ' This fallback keeps the stored schedule choice; only the form index changes.
                basicIndex = CInt(ShinkokuYoshikiIndex.H26)
            End If
        ElseIf CDate("2014/04/01") <= UserContext.Komonsaki.FromJigyoNendo _
            AndAlso UserContext.Komonsaki.ToJigyoNendo <= CDate("2015/03/31") Then
            '事業年度(自)が平成26年4月1日以後かつ事業年度(至)が平成27年3月31日以前
            '               ：平成26年4月改正様式のみ表示
            shinkokuYoshikiVisibleList.AddRange(New Integer() {
                          CInt(ShinkokuYoshikiIndex.R1_10),
                          CInt(ShinkokuYoshikiIndex.H27_10),
                          CInt(ShinkokuYoshikiIndex.H27_4),
                          CInt(ShinkokuYoshikiIndex.H9)
                          })
            '【個別課題1012】　変更前後の申告様式が非表示になった場合、平成26年4月改正様式を選択
            If (shinkokuYoshikiVisibleList.Contains(basicIndex)) Then
                basicIndex = CInt(ShinkokuYoshikiIndex.H26)
                ' Falling back to H26 from a hidden form also resets the schedule choice to option
                ' 1.
                fuhyoYoshikiKbn = "1"
            End If
        ElseIf UserContext.Komonsaki.FromJigyoNendo <= CDate("2019/9/30") _
            AndAlso CDate("2019/10/01") <= UserContext.Komonsaki.ToJigyoNendo Then
            '事業年度(自)が2019年09月30日以前 事業年度(至)が2019/10/1以降
            '               ：令和元年10月改正様式、平成27年10月改正様式を表示
            shinkokuYoshikiVisibleList.AddRange(New Integer() {
                          CInt(ShinkokuYoshikiIndex.H27_4),
                          CInt(ShinkokuYoshikiIndex.H26),
                          CInt(ShinkokuYoshikiIndex.H9)
                          })
            'フォーカス制御
            '   消費税申告書様式選択から選択不可能となるため
            If (shinkokuYoshikiVisibleList.Contains(basicIndex)) Then
                ' When the stored form is hidden, the selection moves to R1_10 and all three
                ' special-rule options are reset to "not used". Clearing setOrgKeigenKbnInit stops
                ' the stored flags from overwriting this further down.
                basicIndex = CInt(ShinkokuYoshikiIndex.R1_10)
                optKeigenTokurei5_1kbn0.Checked = True
                optKeigenTokurei5_2Kbn0.Checked = True
                optKeigenTokurei5_3Kbn0.Checked = True
                setOrgKeigenKbnInit = False
            End If
        ElseIf UserContext.Komonsaki.FromJigyoNendo >= CDate("2019/10/1") Then
            '事業年度(自)が2019/10/1と同一または以降
            '               ：令和元年10月改正様式のみ表示
            shinkokuYoshikiVisibleList.AddRange(New Integer() {
                          CInt(ShinkokuYoshikiIndex.H27_10),
                          CInt(ShinkokuYoshikiIndex.H27_4),
                          CInt(ShinkokuYoshikiIndex.H26),
                          CInt(ShinkokuYoshikiIndex.H9)
            })
            'フォーカス制御
            '  消費税申告書様式選択から選択不可能となるため
            If (shinkokuYoshikiVisibleList.Contains(basicIndex)) Then
                ' Same fallback as the previous branch, except that R1_10 is the only form left
                ' visible.
                basicIndex = CInt(ShinkokuYoshikiIndex.R1_10)
                optKeigenTokurei5_1kbn0.Checked = True
                optKeigenTokurei5_2Kbn0.Checked = True
                optKeigenTokurei5_3Kbn0.Checked = True
                setOrgKeigenKbnInit = False
            End If
        Else
            'QA_156126 修正対応：課税期間(自)に合わせたアクセス制御
            If kazeiKbn.Equals("2") OrElse kazeiKbn.Equals("0") Then
                ' This branch covers the periods that no earlier branch matched, and it works out
                ' the hidden set from the period start and end. The cutoffs differ by kazeiKbn.
                ' For values other than "0", "1" and "2" nothing is hidden and basicIndex stays as
                ' stored.
                shinkokuKikanIndex = CDate(UserContext.Komonsaki.FromJigyoNendo)

                '課税期間(自)が平成27年3月31日以前
                If shinkokuKikanIndex <= CDate("2015/03/31") Then
                    '課税期間(至)が平成27年4月1日から平成27年9月30日
                    If CDate("2015/04/01") <= UserContext.Komonsaki.ToJigyoNendo _
                       AndAlso CDate(UserContext.Komonsaki.ToJigyoNendo) <= CDate("2015/09/30") Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成27年10月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H27_10),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                        '課税期間(至)が平成27年10月1日以降
                    ElseIf CDate("2015/10/01") <= UserContext.Komonsaki.ToJigyoNendo Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                    End If
                    'フォーカス制御
                    '消費税申告書様式選択から削除されるため
                    If shinkokuYoshikiVisibleList.Contains(basicIndex) Then
                        ' Falls back to H26 with schedule option 1. If the period end matches
                        ' neither inner case, nothing is hidden.
                        basicIndex = CInt(ShinkokuYoshikiIndex.H26)
                        fuhyoYoshikiKbn = "1"
                    End If
                    '課税期間(自)が平成27年4月1日から平成27年9月30日
                ElseIf CDate("2015/04/01") <= shinkokuKikanIndex _
                    AndAlso shinkokuKikanIndex <= CDate("2015/09/30") Then
                    '課税期間(至)が平成27年9月30日まで
                    If UserContext.Komonsaki.ToJigyoNendo <= CDate("2015/09/30") Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成27年10月改正　平成26年4月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H27_10),
                                                    CInt(ShinkokuYoshikiIndex.H26),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                        '課税期間(至)が平成27年10月1日以降
                    ElseIf CDate("2015/10/01") <= UserContext.Komonsaki.ToJigyoNendo Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成26年4月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H26),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                    End If
                    'フォーカス制御
                    '消費税申告書様式選択から選択不可能となるため
                    If shinkokuYoshikiVisibleList.Contains(basicIndex) Then
                        ' Starts in the middle window fall back to H27_4, again with schedule
                        ' option 1.
                        basicIndex = CInt(ShinkokuYoshikiIndex.H27_4)
                        fuhyoYoshikiKbn = "1"
                    End If
                    '課税期間(自)が平成27年10月1日以降
                ElseIf shinkokuKikanIndex >= CDate("2015/10/01") Then
                    '非表示にする様式のインデックス番号(令和元年10月改正　平成27年4月改正　平成26年4月改正　平成9年改正様式)
                    shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H27_4),
                                                    CInt(ShinkokuYoshikiIndex.H26),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                    'フォーカス制御
                    '消費税申告書様式選択から選択不可能となるため
                    If shinkokuYoshikiVisibleList.Contains(basicIndex) Then
                        ' Later starts leave H27_10 as the only visible form, so it is the
                        ' fallback.
                        basicIndex = CInt(ShinkokuYoshikiIndex.H27_10)
                        fuhyoYoshikiKbn = "1"
                    End If
                End If
            ElseIf kazeiKbn.Equals("1") Then
                ' Same structure as the general-tax branch, but for kazeiKbn "1" the windows end
                ' at a later cutoff, so simplified-tax clients keep H27_4 longer.
                shinkokuKikanIndex = CDate(UserContext.Komonsaki.FromJigyoNendo)
                '課税期間(自)が平成27年3月31日以前
                If shinkokuKikanIndex <= CDate("2015/03/31") Then
                    '課税期間(至)が平成27年4月1日から平成27年12月31日
                    If CDate("2015/04/01") <= UserContext.Komonsaki.ToJigyoNendo _
                       AndAlso CDate(UserContext.Komonsaki.ToJigyoNendo) <= CDate("2015/12/31") Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成27年10月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H27_10),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                        '課税期間(至)が平成28年1月1日以降
                    ElseIf CDate("2016/01/01") <= UserContext.Komonsaki.ToJigyoNendo Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                    End If
                    'フォーカス制御
                    '消費税申告書様式選択から選択不可能となるため
                    If shinkokuYoshikiVisibleList.Contains(basicIndex) Then
                        basicIndex = CInt(ShinkokuYoshikiIndex.H26)
                        fuhyoYoshikiKbn = "1"
                    End If
                    '課税期間(自)が平成27年4月1日から平成27年12月31日
                ElseIf CDate("2015/04/01") <= shinkokuKikanIndex _
                    AndAlso shinkokuKikanIndex <= CDate("2015/12/31") Then
                    '課税期間(至)が平成27年12月31日まで
                    If UserContext.Komonsaki.ToJigyoNendo <= CDate("2015/12/31") Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成27年10月改正　平成26年4月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H27_10),
                                                    CInt(ShinkokuYoshikiIndex.H26),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                        '課税期間(至)が平成28年1月1日以降
                    ElseIf CDate("2016/01/01") <= UserContext.Komonsaki.ToJigyoNendo Then
                        '非表示にする様式のインデックス番号(令和元年10月改正　平成26年4月改正　平成9年改正様式)
                        shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H26),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                    End If
                    'フォーカス制御
                    '消費税申告書様式選択から選択不可能となるため
                    If shinkokuYoshikiVisibleList.Contains(basicIndex) Then
                        basicIndex = CInt(ShinkokuYoshikiIndex.H27_4)
                        fuhyoYoshikiKbn = "1"
                    End If
                    '課税期間(自)が平成28年1月1日以降
                ElseIf shinkokuKikanIndex >= CDate("2016/01/01") Then
                    '非表示にする様式のインデックス番号(令和元年10月改正　平成27年4月改正　平成26年4月改正　平成9年改正様式)
                    shinkokuYoshikiVisibleList.AddRange(New Integer() {
                                                    CInt(ShinkokuYoshikiIndex.R1_10),
                                                    CInt(ShinkokuYoshikiIndex.H27_4),
                                                    CInt(ShinkokuYoshikiIndex.H26),
                                                    CInt(ShinkokuYoshikiIndex.H9)
                                                    })
                    'フォーカス制御
                    '消費税申告書様式選択から選択不可能となるため
                    If shinkokuYoshikiVisibleList.Contains(basicIndex) Then
                        basicIndex = CInt(ShinkokuYoshikiIndex.H27_10)
                        fuhyoYoshikiKbn = "1"
                    End If
                End If

            End If
        End If

        '選択できない申告書様式を非表示にする
        For Each basicNo As Integer In shinkokuYoshikiVisibleList
            ' Hidden items stay in the list, so the indices still match ShinkokuYoshikiIndex after
            ' filtering.
            cboShinkokushoYoshikiKbn.Items(basicNo).Visible = False
        Next
        ' Every fallback above picks a form its own branch leaves visible, so this index never
        ' points at a form hidden by the period rules.
        cboShinkokushoYoshikiKbn.SelectedIndex = basicIndex
        '付表様式区分を設定
        If fuhyoYoshikiKbn.Equals("0") Then
            optFuhyoYoshikiKbn0.Checked = True
        ElseIf fuhyoYoshikiKbn.Equals("1") Then
            optFuhyoYoshikiKbn1.Checked = True
        End If

        ' Restores the stored special-rule flags unless a fallback to R1_10 already reset them.
        ' For kazeiKbn "1", 5_2 and 5_3 are set to "not used" whatever was stored.
        If setOrgKeigenKbnInit Then
            If dataTableShzBase.KeigenTokurei5_1Kbn = False Then
                optKeigenTokurei5_1kbn0.Checked = True
            Else
                optKeigenTokurei5_1kbn1.Checked = True
            End If
            If kazeiKbn.Equals("1") Then
                optKeigenTokurei5_2Kbn0.Checked = True
                optKeigenTokurei5_3Kbn0.Checked = True

            Else
                If dataTableShzBase.KeigenTokurei5_2Kbn = False Then
                    optKeigenTokurei5_2Kbn0.Checked = True
                Else
                    optKeigenTokurei5_2Kbn1.Checked = True
                End If
                If dataTableShzBase.KeigenTokurei5_3Kbn = False Then
                    optKeigenTokurei5_3Kbn0.Checked = True
                Else
                    optKeigenTokurei5_3Kbn1.Checked = True
                End If
            End If
        End If

        '特定課税仕入れ区分を設定
        If gpbTokuKazeiShiireKbn.Enabled = True Then
            ' The stored flag is copied only while the group is enabled; otherwise the option is
            ' left as it is. SetYoushikiSelectData later saves whatever the option shows.
            If dataTableShzBase.TokuKazeiShiireKbn = False Then
                optTokuKazeiShiireKbn0.Checked = True
            Else
                optTokuKazeiShiireKbn1.Checked = True
            End If
        End If

        '還付申告様式区分を設定
        If gpbKanpuYoshikiSelect.Enabled = True Then
            ' A stored refund code other than "0" or "1" leaves both options unchanged.
            If dataTableShzBase.KanpuYoshikiKbn.Equals("0") Then
                optKanpuYoshikiKbn0.Checked = True
            ElseIf dataTableShzBase.KanpuYoshikiKbn.Equals("1") Then
                optKanpuYoshikiKbn1.Checked = True
            End If
        End If

        'メッセージ表示区分を設定
        If dataTableShzBase.YoshikiMessageKbn = False Then
            optYoshikiMessageKbn0.Checked = True
        ElseIf dataTableShzBase.YoshikiMessageKbn = True Then
            optYoshikiMessageKbn1.Checked = True
        End If

    End Sub

    ''' <summary>
    '''　値セット処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetYoushikiSelectData()

        '申告書様式区分をセット
        dataResultDs.ShzBase.T_ShzBase(0).NShinkokushoYoshikiKbn = NullReplace.NStr(cboShinkokushoYoshikiKbn.SelectedItem.Value)
        '付表様式区分をセット
        If optFuhyoYoshikiKbn0.Checked = True Then
            ' Each two-way choice collapses to two states: anything except option 0 is saved as
            ' "1".
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "0"
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "1"
        End If
        '特定課税仕入れ区分をセット
        dataResultDs.ShzBase.T_ShzBase(0).NTokuKazeiShiireKbn = optTokuKazeiShiireKbn1.Checked
        '還付申告様式区分
        If optKanpuYoshikiKbn0.Checked = True Then
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "0"
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "1"
        End If
        '様式確認メッセージ表示区分
        If optYoshikiMessageKbn1.Checked = True Then
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = True
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = False
        End If
        '5%（中小事業者の軽減売上割合の特例使用有無）
        If optKeigenTokurei5_1kbn1.Checked = True Then
            ' The special-rule flags are saved exactly as the options show them. The forcing done
            ' at load and by SetVisibleEnableKeigenTokureiSelect is therefore what ends up stored.
            dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn = True
        Else
            dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn = False
        End If
        '5%（中小事業者の軽減仕入割合の特例適用）
        If optKeigenTokurei5_2Kbn1.Checked = True Then
            dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn = True
        Else
            dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn = False
        End If
        '5%（小売等軽減売上割合の特例適用）
        If optKeigenTokurei5_3Kbn1.Checked = True Then
            dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_3Kbn = True
        Else
            dataResultDs.ShzBase.T_ShzBase(0).KeigenTokurei5_3Kbn = False
        End If
    End Sub

#End Region

#Region "ロック制御処理"

    ''' <summary>
    ''' ロック開始処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RegistExclusion()

        'ロックをかける

        exParam.ExclusionGuid = Guid.NewGuid.ToString()
        ' Apart from the new GUID and the fixed function ID "ShzF", every part of the key comes
        ' from UserContext. ReleaseExclusion sends the same key.
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "ShzF"

        Dim ctrl As New ExclusionController

        ' Registers an UpdateYear-level lock. A failed result shows the client-lock message and
        ' sets isExclusionError, which makes Load close the form.
        Dim ret As ExclusionResultData = ctrl.ExclusionRegister( _
            UserContext, _
            exParam, _
            ExclusionResultData.ExclusionLevel.UpdateYear, _
            False)

        If ret.CheckResult = False Then
            'エラーの場合はロックエラーフラグを立てる
            UIUtil.ShowMessage( _
                UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")

            isExclusionError = True
        End If

    End Sub

    ''' <summary>
    ''' ロック解除処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()

        'ロック解除(処理をミスって残りがちなので、一応チェックしてから解除も行う)
        Dim ctrl As New ExclusionController

        ' Checks with level Unknown first, and calls ExclusionRelease, with True as its last
        ' argument, only when the check reports False.
        Dim ret As ExclusionResultData = ctrl.ExclusionCheck( _
            UserContext, _
            exParam, _
            ExclusionResultData.ExclusionLevel.Unknown, False)

        If ret.CheckResult = False Then

            '自分のロックが残っている場合は解除
            ctrl.ExclusionRelease( _
                UserContext, _
                exParam, True)

        End If

        ' Resets the key after the check and any release.
        exParam = Nothing

    End Sub

#End Region

#Region "画面状態制御処理"
    '''' <summary>
    '''' 中小事業者の税額計算の特例　選択の表示/非表示をコントロール処理
    '''' </summary>
    '''' <remarks></remarks>
    Private Sub SetVisibleEnableKeigenTokureiSelect()

        ' Only the R1_10 form (index 0) has these options; for any other index the method does
        ' nothing.
        If cboShinkokushoYoshikiKbn.SelectedIndex <> 0 Then
            Return
        End If

        ' Everything starts shown and enabled, and kazeiKbn and the period start can only switch
        ' things off. The method never sets Enabled back to True, so a control disabled by an
        ' earlier call stays disabled.
        Dim visible5_1Kbn As Boolean = True
        Dim enabled5_2Kbn As Boolean = True
        Dim enabled5_3Kbn As Boolean = True

        ' For kazeiKbn "2" the whole group is hidden from the later cutoff onwards; from the
        ' middle cutoff only 5_3 is disabled. Example: a start between those two cutoffs keeps 5_1
        ' and 5_2 selectable and forces 5_3 to "not used".
        If "2".Equals(kazeiKbn) Then
            If CDate(UserContext.Komonsaki.FromJigyoNendo) >= CDate("2023/10/01") Then
                '【個別課題620】令和5年10月以降、特例の選択は非表示
                visible5_1Kbn = False
            ElseIf CDate(UserContext.Komonsaki.FromJigyoNendo) >= CDate("2020/10/01") Then
                '【個別課題620】令和2年10月以降、5-3割合は選択不可
                enabled5_3Kbn = False

            End If
        ElseIf "1".Equals(kazeiKbn) Then
            ' For kazeiKbn "1" the group is hidden from the later cutoff onwards. Before it, 5_2
            ' and 5_3 are disabled and only 5_1 can be chosen. Any other kazeiKbn keeps all three
            ' options.
            If CDate(UserContext.Komonsaki.FromJigyoNendo) >= CDate("2023/10/01") Then
                '【個別課題620】令和5年10月以降、特例の選択は非表示
                visible5_1Kbn = False
            Else
                enabled5_2Kbn = False
                enabled5_3Kbn = False
            End If
        End If

        gpbKeigenTokureiSelect.Visible = visible5_1Kbn

        ' Hidden options are forced to "not used", so the sales check at close and
        ' SetYoushikiSelectData see no special rule in use.
        If visible5_1Kbn = False Then
            optKeigenTokurei5_1kbn0.Checked = True
            optKeigenTokurei5_2Kbn0.Checked = True
            optKeigenTokurei5_3Kbn0.Checked = True
        End If

        ' Disabling also resets the choice to "not used", so a stored "use" cannot be saved
        ' through a control the user can no longer change.
        If enabled5_2Kbn = False Then
            lblKeigenTokurei5_2Kbn.Enabled = False
            optKeigenTokurei5_2Kbn0.Enabled = False
            optKeigenTokurei5_2Kbn1.Enabled = False
            optKeigenTokurei5_2Kbn0.Checked = True
        End If

        If enabled5_3Kbn = False Then
            lblKeigenTokurei5_3Kbn.Enabled = False
            optKeigenTokurei5_3Kbn0.Enabled = False
            optKeigenTokurei5_3Kbn1.Enabled = False
            optKeigenTokurei5_3Kbn0.Checked = True
        End If


    End Sub
#End Region

End Class
