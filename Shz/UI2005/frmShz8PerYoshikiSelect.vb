' A settings window for the styles of the consumption tax return, its schedules and its refund
' statement. On load it takes a client-level exclusive lock and fetches the data set through the
' gateway. It records the stored styles and shows them as radio buttons, adjusted by the
' fiscal-year dates. On close it writes the buttons back into row 0, saves, and asks the style
' converter to convert from the recorded styles to the saved ones. It then releases the lock and
' disposes the data set; the error flags and the lock parameters shared across these steps decide
' which of those steps run.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.2.0")> _
Partial Public Class frmShz8PerYoshikiSelect
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzFormBase

    ''' <summary>
    ''' Loaded in Load and filled by Set8PerYoushikiSelectData, then saved in Closing. Every access
    ''' uses row 0 of its tables, so at least one row is assumed. It stays Nothing if the lock or
    ''' GetData failed.
    ''' </summary>
    Private dataResultDs As Shz8PerYoshikiSelectResultData

    ''' <summary>
    ''' Filled by RegistExclusion, and the same values are handed to ExclusionCheck and
    ''' ExclusionRelease in ReleaseExclusion, so the lock is identified by what was set at load.
    ''' </summary>
    Private exParam As Framework.Data.ExclusionResultData.ExclusionParameters

    '排他処理でエラーが起きたか？
    Private isExclusionError As Boolean = False

    '起動時の処理でエラーが起きたか？
    Private isLoadError As Boolean = False

    '課税区分
    Private kazeiKbn As String

    '変更前の消費税申告書及び付表の様式_申告書の様式区分
    Private beforeShinkokushoYoshikiKbn As String

    '変更前の消費税申告書及び付表の様式_付表の様式区分
    Private beforeFuhyoYoshikiKbn As String


#Region "イベント"

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz8PerYoshikiSelect_Load( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles Me.Load

        Try
            '排他を取る
            Call Me.RegistExclusion()
            ' On lock failure the form closes before any data is read; Closing sees the flag and
            ' skips saving and releasing.
            If isExclusionError Then
                'エラーの場合

                Me.CloseMe()
                Exit Sub
            End If

            'データ取得
            dataResultDs = New _
                Shz8PerYoshikiSelectBusinessLogicGW().GetData(UserContext)

            ' Used both for the schedule label texts and as an argument to ConvertStyle at close.
            kazeiKbn = dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn

            ' Captured before display so Closing can pass the pre-edit styles to ConvertStyle
            ' alongside the saved ones.
            beforeShinkokushoYoshikiKbn = _
                dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            beforeFuhyoYoshikiKbn = _
                dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn

            'データの表示
            Call Me.Show8PerYoushikiSelectData()

        Catch ex As Exception
            ' Set before CloseMe so Closing skips the save. The lock taken earlier is still
            ' released in Closing's Finally, because isExclusionError is False.
            isLoadError = True
            Call Framework.UI.UIUtil.ShowErrorMessage( _
                "画面をロードする時の処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' フォームクローズ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz8PerYoshikiSelect_Closing( _
        ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles Me.Closing

        Try
            ' Exit Sub inside Try still runs Finally, so the release and dispose checks below are
            ' evaluated even when the save is skipped.
            If isExclusionError OrElse _
                isLoadError Then
                Exit Sub
            End If

            '画面項目を反映 
            Call Me.Set8PerYoushikiSelectData()

            '登録
            Call New Shz8PerYoshikiSelectBusinessLogicGW().SetData(UserContext, dataResultDs)

            ' Read from row 0 after SetData, and compared against the values captured in Load.
            Dim afterShinkokushoYoshikiKbn As String = _
                dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            Dim afterFuhyoYoshikiKbn As String = _
                dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn

            '様式を変換する()
            Call New ShzOutputStyleConvertLogicGW().ConvertStyle( _
                UserContext, kazeiKbn, beforeShinkokushoYoshikiKbn, _
                afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, _
                afterFuhyoYoshikiKbn)

        Catch ex As Exception
            'エラーが発生した時の処理
            Call Framework.UI.UIUtil.ShowErrorMessage( _
                "画面を閉じる時の処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Keeps the form open after a failed save. Finally then keeps both the lock and
            ' dataResultDs so the user can try closing again.
            e.Cancel = True
        Finally
            '解放
            If Not isExclusionError AndAlso Not e.Cancel Then
                ' Only a lock that was actually acquired is released, and only when the form
                ' really closes.
                Call Me.ReleaseExclusion()
            End If

            ' dataResultDs is Nothing when the lock failed or GetData threw, so this check is
            ' needed. A cancelled close keeps it for the form that stays open.
            If dataResultDs IsNot Nothing AndAlso Not e.Cancel Then
                dataResultDs.Dispose()
                dataResultDs = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 消費税申告書及び付表の様式_申告書の様式
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optShinkokushoYoshikiKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optShinkokushoYoshikiKbn1.CheckedChanged, optShinkokushoYoshikiKbn0.CheckedChanged
        Try
            ' CheckedChanged fires for the button losing its check as well as the one gaining it;
            ' only the newly checked button proceeds, so each switch is handled once.
            If Not DirectCast(sender, Framework.UI.JalnorexRadioButton).Checked Then
                '対象のラジオボタンがチェックされていない場合、何もしない。
                Exit Sub
            End If

            ' Style 1 enables the schedule panel, locks the refund group and forces refund style
            ' 1. Style 0 does the reverse and leaves the refund choice as it was.
            If optShinkokushoYoshikiKbn1.Checked Then
                '【平成26年4月改正様式】

                pnlFuhyoYoshiki.Enabled = True
                gpbKanpuYoshikiSelect.Enabled = False

                '還付申告に関する明細書の様式区分を選択する場合, 1 にする。
                optKanpuYoshikiKbn1.Checked = True
            ElseIf optShinkokushoYoshikiKbn0.Checked Then
                '【平成9年4月改正様式】

                pnlFuhyoYoshiki.Enabled = False
                gpbKanpuYoshikiSelect.Enabled = True
            End If

        Catch ex As Exception
            'エラーが発生した時の処理
            Call Framework.UI.UIUtil.ShowErrorMessage( _
                "画面の処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認をクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' Saving happens in the Closing handler, so this button and F12 take the same save
            ' path.
            Me.Close()

        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage( _
        "ボタン押下時の処理でエラーが発生しました。", _
        ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#Region "ファンクション制御"

    ''' <summary>
    ''' F10キーが押されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() Handles uclJalnorexFunctionControl.F10KeyDown

        ' Only moves focus to the confirm button; nothing is saved until it is pressed.
        Try
            '確認にフォーカス
            Me.btnAffirmation.Select()

        Catch ex As Exception
            '例外が発生した時の処理
            Call Framework.UI.UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' F12キーが押されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F12KeyDown() Handles uclJalnorexFunctionControl.F12KeyDown

        Try
            Me.Close()

        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF12キーが押されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_SF12KeyDown() Handles uclJalnorexFunctionControl.SF12KeyDown

        ' Closes every form through the shared controller rather than only this one.
        Try
            '全ての画面を閉じる
            Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region


#End Region

#Region "メソッド"

    ''' <summary>
    ''' 画面項目表示()
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Show8PerYoushikiSelectData()
        ' Reads only the stored row; on-screen choices reach the data set later in
        ' Set8PerYoushikiSelectData.
        Dim tShzBaseRow As ShzBaseData.T_ShzBaseRow = dataResultDs.ShzBase.T_ShzBase(0)

        '課税区分によって、種別
        If kazeiKbn.Equals("0") OrElse _
            kazeiKbn.Equals("2") Then
            '一般の場合
            optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
            optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
        ElseIf kazeiKbn.Equals("1") Then
            '簡易課税の場合
            optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
            optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
        End If

        ' These flags mark choices already fixed by the date rules, so the stored values below do
        ' not overwrite them.
        Dim isShinkokushoYoshikiKbnSet As Boolean = False
        Dim isFuhyoYoshikiKbnSet As Boolean = False

        '申告書の様式区分:
        If System.DateTime.Compare(Me.UserContext.Komonsaki.ToJigyoNendo(), DateValue("2014/03/31")) <= 0 Then
            '事業年度終了日が2014/03/31以前の場合(平成9年4月改正様式)。
            '非活性
            optShinkokushoYoshikiKbn1.Enabled = False
            optShinkokushoYoshikiKbn0.Enabled = True
            Framework.UI.UIUtil.SetEnable(lblShinkokushoYoshiki, True, Framework.UI.UIUtil.TextState.Normal)

            optShinkokushoYoshikiKbn0.Checked = True
            isShinkokushoYoshikiKbnSet = True
        ElseIf DateValue("2014/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo() Then
            '事業年度(開始日)が2014/04/01以降の場合(平成26年4月改正様式)。
            '活性
            optShinkokushoYoshikiKbn1.Enabled = True
            optShinkokushoYoshikiKbn0.Enabled = False
            Framework.UI.UIUtil.SetEnable(lblShinkokushoYoshiki, False, Framework.UI.UIUtil.TextState.Normal)

            '表示する値を取得する
            '申告書の様式区分が (0)平成9年4月改正様式 の場合、申告書・付表の様式区分を (1)平成26年4月改正様式 にする。
            If tShzBaseRow.ShinkokushoYoshikiKbn.Equals("0") Then
                optShinkokushoYoshikiKbn1.Checked = True
                optFuhyoYoshikiKbn1.Checked = True
                isShinkokushoYoshikiKbnSet = True
                isFuhyoYoshikiKbnSet = True
            End If
        End If

        ' A stored value other than "0" or "1" checks neither button here.
        If Not isShinkokushoYoshikiKbnSet Then
            '表示する値を取得する
            If tShzBaseRow.ShinkokushoYoshikiKbn.Equals("0") Then
                optShinkokushoYoshikiKbn0.Checked = True
            ElseIf tShzBaseRow.ShinkokushoYoshikiKbn.Equals("1") Then
                optShinkokushoYoshikiKbn1.Checked = True
            End If
        End If

        ' Skipped when the date rule already upgraded the schedule style to 1.
        If Not isFuhyoYoshikiKbnSet Then
            '表示する値を取得する
            If tShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                optFuhyoYoshikiKbn0.Checked = True
            ElseIf tShzBaseRow.FuhyoYoshikiKbn.Equals("1") Then
                optFuhyoYoshikiKbn1.Checked = True
            End If
        End If

        '還付申告に関する明細書の様式
        If tShzBaseRow.KanpuYoshikiKbn.Equals("0") Then
            optKanpuYoshikiKbn0.Checked = True
        ElseIf tShzBaseRow.KanpuYoshikiKbn.Equals("1") Then
            optKanpuYoshikiKbn1.Checked = True
        End If

        '様式確認メッセージ
        If tShzBaseRow.YoshikiMessageKbn = False Then
            optYoshikiMessageKbn0.Checked = True
        ElseIf tShzBaseRow.YoshikiMessageKbn = True Then
            optYoshikiMessageKbn1.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' 画面項目反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set8PerYoushikiSelectData()

        '消費税申告書及び付表の様式_申告書の様式
        If optShinkokushoYoshikiKbn1.Checked Then
            '様式について、1:平成26年4月改正様式
            dataResultDs.ShzBase.T_ShzBase(0).NShinkokushoYoshikiKbn = "1"
        Else
            '様式について、0：平成9年4月改正様式
            dataResultDs.ShzBase.T_ShzBase(0).NShinkokushoYoshikiKbn = "0"
        End If
        '消費税申告書及び付表の様式_付表の様式
        If optFuhyoYoshikiKbn0.Checked Then
            '様式区分に０が選択された
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "0"
        Else
            '様式区分に１が選択された
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "1"
        End If

        '還付申告に関する明細書の様式
        If optKanpuYoshikiKbn0.Checked Then
            ' Each group is read from a single button, with the else branch taking the other
            ' value. A group with nothing checked therefore saves the fallback: return style "0",
            ' schedule and refund style "1", message False. These writes go to the N-prefixed
            ' columns.
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "0"
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "1"
        End If

        '様式確認メッセージ
        If optYoshikiMessageKbn1.Checked Then
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = True
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = False
        End If

    End Sub

#Region "排他"

    ''' <summary>
    ''' 排他登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RegistExclusion()
        '排他パラメータ作成
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString()
        ' A fresh GUID is created on each open. It is sent with the user, office, client and both
        ' the basic and the system fiscal years.
        exParam.JimushoID = Me.UserContext.JimushoID
        exParam.UserID = Me.UserContext.User.UserID
        exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
        exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = Me.UserContext.SubSystemID
        exParam.DetailesFuncID = "ShzF"

        '排他取得
        Dim manager As New Framework.UI.ExclusionController()
        Dim er As Framework.Data.ExclusionResultData
        ' The lock is registered at client level, so another session on the same client makes
        ' CheckResult False.
        er = manager.ExclusionRegister(UserContext, exParam, _
            Framework.Data.ExclusionResultData.ExclusionLevel.Komonsaki, False)

        ' The message is shown here; closing the form is left to Load, which checks
        ' isExclusionError.
        If Not er.CheckResult Then
            '排他エラー

            'エラーメッセージを表示する
            Call Framework.UI.UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")

            isExclusionError = True

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' 排他解放
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()

        '排他状態チェック\解放
        Dim manager As New Framework.UI.ExclusionController()
        Dim er As Framework.Data.ExclusionResultData
        ' ExclusionRelease is called only when this check returns a CheckResult of False. In
        ' either case exParam is set to Nothing afterward.
        er = manager.ExclusionCheck(UserContext, _
            exParam, Framework.Data.ExclusionResultData.ExclusionLevel.[Nothing], _
            False)

        If Not er.CheckResult Then
            manager.ExclusionRelease(UserContext, exParam, True)
        End If

        '排他パラメータクリア
        exParam = Nothing
    End Sub

#End Region

#End Region


End Class
