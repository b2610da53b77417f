' Shows and saves the consumption-tax return form styles for the current client: the return form,
' the attachment form, the refund-detail form and a confirmation-message flag. Load takes an
' exclusion lock through RegistExclusion, reads the dataset through the gateway, records the tax
' category and the style codes stored at load, and then fills the radio buttons from the
' fiscal-year period and the stored codes. Closing copies the selections into the row's N-prefixed
' columns, saves them with SetData, and passes the load-time and post-save codes to ConvertStyle.
' Its Finally block releases the lock and disposes the dataset. The isExclusionError and
' isLoadError flags, set during load, decide which of those closing steps run.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' frmShz6ShuYoshikiSelectクラス
''' </summary>
''' <remarks>
''' 処理概要: 帳表様式選択画面クラス
''' </remarks>
<ClassVersionAttribute("10.2.2")> _
Public Class frmShz6ShuYoshikiSelect
    Inherits Shz.UI2005.frmShzFormBase

#Region "変数定義"

    ''' <summary>
    ''' データ格納用変数
    ''' </summary>
    ''' <remarks>
    ''' 処理概要:SELECT時のデータセットのスキーマ格納用
    ''' </remarks>
    Private dataResultDs As Data2005.Shz6ShuYoshikiSelectResultData

    ''' <summary>
    ''' 排他処理格納用変数
    ''' </summary>
    ''' <remarks>
    ''' 処理概要:排他処理格納用
    ''' 　　　　　宣言時に初期化、使用後排他解除処理内で初期化
    ''' </remarks>
    Private exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>
    ''' 排他エラーチェック格納用変数
    ''' </summary>
    ''' <remarks>
    ''' 処理概要:排他エラーチェックフラグ用
    ''' 　　　　　初期値:False 
    ''' </remarks>
    Private isExclusionError As Boolean = False

    ''' <summary>
    ''' ロードエラーフラグ
    ''' </summary>
    ''' <remarks>
    ''' 処理概要:エラーチェックフラグ用 
    ''' 　　　　　初期値:false 
    ''' </remarks>
    Private isLoadError As Boolean = False

    ''' <summary>
    ''' 課税区分
    ''' </summary>
    ''' <remarks>
    ''' 処理概要:課税区分格納用
    ''' </remarks>
    Private kazeiKbn As String

    ''' <summary>
    ''' Holds the return-form code as it was at load. Closing passes it to ConvertStyle as the
    ''' "before" value.
    ''' </summary>
    Private beforeShinkokushoYoshikiKbn As String

    ''' <summary>
    ''' Holds the attachment-form code as it was at load. Closing passes it to ConvertStyle as the
    ''' "before" value.
    ''' </summary>
    Private beforeFuhyoYoshikiKbn As String

#End Region

#Region "フォームロード処理"

    ''' <summary>
    ''' フォームロード時の処理 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz6ShuYoshikiSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画面表示
        Try
            'フォームロード時に排他処理を行う
            '排他エラーの場合は、メッセージを出す
            '警告を出す
            '同ユーザの場合も、警告のみ　
            RegistExclusion()
            ' RegistExclusion sets this flag when the lock is refused, so no data is fetched. The
            ' Closing handler then skips both the save and the lock release.
            If isExclusionError = True Then
                '排他エラーの場合は、閉じる
                Me.CloseMe()
                Exit Sub
            End If

            ' Every later step reads row 0 of T_ShzBase and row 0 of M_CmmKomonsakiInfo, so the
            ' gateway must return at least one row in each.
            dataResultDs = New Shz6ShuYoshikiSelectBusinessLogicGW().GetData(Me.UserContext)

            ' Captured once at load. Both Show6ShuYoushikiSelectData and the closing ConvertStyle
            ' call depend on it.
            kazeiKbn = dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn

            ' Read before any control is set, so these fields keep the stored values rather than
            ' the user's later choices.
            beforeShinkokushoYoshikiKbn = dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            beforeFuhyoYoshikiKbn = dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn

            ' Checking the radio buttons here raises the CheckedChanged handler, which also sets
            ' the panel enables and the attachment label texts.
            Show6ShuYoushikiSelectData()

        Catch ex As Exception
            ' With this flag set, Closing saves nothing. The lock is still released, because
            ' isExclusionError remains False.
            isLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
            Exit Sub
        End Try
    End Sub
#End Region

#Region "フォームクローズ処理"
    ''' <summary>
    ''' フォームクローズ時処理 
    ''' </summary>
    ''' <remarks>
    ''' 処理概要:入力・選択内容をDBに保存する処理。
    ''' </remarks>
    Private Sub frmShz6ShuYoshikiSelect_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'フォームクローズ時処理
        Try
            ' Exit Sub inside Try still runs the Finally block. After a load error the lock is
            ' released; after an exclusion error it is not.
            If (isExclusionError OrElse isLoadError) Then
                '排他エラーか初回ロードエラーの場合、閉じる
                Exit Sub
            End If

            ' Must run before SetData so that the dataset carries the N-prefixed selection columns
            ' when it is saved.
            Set6ShuYoushikiSelectData()

            ' If SetData throws, the Catch block shows the message and ConvertStyle is never
            ' called. The lock is still released in Finally.
            Call New Shz6ShuYoshikiSelectBusinessLogicGW().SetData(Me.UserContext, dataResultDs)

            ' The row's ShinkokushoYoshikiKbn and FuhyoYoshikiKbn are read after SetData and
            ' passed as the new codes, next to the values captured at load.
            Dim nShinkoushoYoshikiKbn As String = dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            Dim nFuhyouYoshikiKbn As String = dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn

            Call New ShzOutputStyleConvertLogicGW().ConvertStyle(Me.UserContext, _
                kazeiKbn, _
                beforeShinkokushoYoshikiKbn, _
                nShinkoushoYoshikiKbn, _
                beforeFuhyoYoshikiKbn, _
                nFuhyouYoshikiKbn)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '排他エラーの場合、既に解除されているため再度解除を行わない。
            If isExclusionError = False Then
                '排他解除処理 
                ReleaseExclusion()
            End If
            ' Finally runs on every path, including the early exits, so the dataset is disposed
            ' whether or not the save happened.
            If dataResultDs IsNot Nothing Then
                dataResultDs.Dispose()
                dataResultDs = Nothing
            End If
        End Try
    End Sub

#End Region

#Region "画面項目制御処理"


    ''' <summary>
    ''' 消費税申告書・付表様式区分選択変更時処理　
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optShinkokushoYoshikiKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optShinkokushoYoshikiKbn2.CheckedChanged, optShinkokushoYoshikiKbn0.CheckedChanged, optShinkokushoYoshikiKbn1.CheckedChanged
        Try

            ' A single handler serves all three return-form buttons. A sender of any other type
            ' throws here and is reported by the Catch block.
            Dim rdo As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' Unchecking a button also raises CheckedChanged. Returning early makes the update run
            ' once per switch, for the newly checked button.
            If rdo.Checked = False Then
                Exit Sub
            End If

            ' Only options 1 and 2 change the attachment label texts. Option 0 leaves them as they
            ' are, because it disables the attachment panel below.
            If optShinkokushoYoshikiKbn1.Checked Then
                lblFuhyoYoshiki1.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                lblFuhyoYoshiki2.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
            ElseIf optShinkokushoYoshikiKbn2.Checked Then
                lblFuhyoYoshiki1.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                lblFuhyoYoshiki2.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
            End If

            ' Option 0 disables the attachment panel and enables the refund group. Options 1 and 2
            ' do the reverse and force refund option 1.
            If optShinkokushoYoshikiKbn0.Checked Then
                pnlFuhyoYoshiki.Enabled = False
                gpbKanpuYoshikiSelect.Enabled = True
            ElseIf optShinkokushoYoshikiKbn1.Checked OrElse optShinkokushoYoshikiKbn2.Checked Then
                pnlFuhyoYoshiki.Enabled = True
                gpbKanpuYoshikiSelect.Enabled = False
                optKanpuYoshikiKbn1.Checked = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' （JalnorexButton)確認ボタンクリック時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' Closing the form raises the Closing handler, which performs the save. Confirming and
            ' F12 therefore both save.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "ファンクションキー押下"
    ''' <summary>
    ''' F10:確認へ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() Handles uclJalnorexFunctionControl.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button. It does not click it, so nothing is
            ' saved until the button is pressed.
            Me.btnAffirmation.Select()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F12KeyDown() Handles uclJalnorexFunctionControl.F12KeyDown
        Try
            ' Takes the same path as the confirm button: Close raises Closing, which saves and
            ' releases the lock.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_SF12KeyDown() Handles uclJalnorexFunctionControl.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "その他内部処理"

    ''' <summary>
    ''' 初期表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Show6ShuYoushikiSelectData()

        ' The row as loaded. Its stored codes are used both by the period branches and by the
        ' restore steps further down.
        Dim beforeFutsuuRow As Data2005.ShzBaseData.T_ShzBaseRow = dataResultDs.ShzBase.T_ShzBase(0)

        '課税区分により、表示を変更（一般以外は名前を変更）
        If kazeiKbn.Equals("0") OrElse kazeiKbn.Equals("2") Then '一般、特定収入のみ
            '申告書項目設定（一般、簡易）
            optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
            ' For a tax category of "0" or "2", the attachment options name the general forms; for
            ' "1", the simplified forms. Any other value leaves the designer text.
            optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"

        ElseIf kazeiKbn.Equals("1") Then '簡易
            '申告書項目設定（一般、簡易）
            optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
            optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
        End If

        ' Set when a period branch forces a selection. The stored-value restore further down is
        ' then skipped for that group.
        Dim isDef As Boolean = False
        Dim isFdef As Boolean = False


        ' The branches compare the client's fiscal-year bounds with two cutoffs one year apart and
        ' decide which return-form options are enabled. For example, a year that starts after the
        ' first cutoff and ends before the second falls into the third branch, where a stored "0"
        ' is replaced by option 1 with attachment option 1.
        If UserContext.Komonsaki.ToJigyoNendo <= (DateValue("2014/03/31")) Then

            optShinkokushoYoshikiKbn0.Enabled = True
            UIUtil.SetEnable(Me.lblShinkokushoYoshiki, True)

            optShinkokushoYoshikiKbn1.Enabled = False
            optShinkokushoYoshikiKbn2.Enabled = False

            ' A year that ends on or before the first cutoff allows only option 0, so that option
            ' is always forced, whatever was stored.
            optShinkokushoYoshikiKbn0.Checked = True
            isDef = True

        ElseIf UserContext.Komonsaki.FromJigyoNendo <= (DateValue("2014/03/31")) AndAlso (DateValue("2014/04/01") <= UserContext.Komonsaki.ToJigyoNendo) Then

            optShinkokushoYoshikiKbn0.Enabled = True
            UIUtil.SetEnable(Me.lblShinkokushoYoshiki, True)
            optShinkokushoYoshikiKbn1.Enabled = True
            optShinkokushoYoshikiKbn2.Enabled = False

            ' A year that spans the first cutoff disables option 2, so a stored "2" is shown as
            ' option 1. A stored "0" or "1" is restored further down.
            If beforeFutsuuRow.ShinkokushoYoshikiKbn.Equals("2") Then
                '表DBの方にあわせた処理（2014年4月からだと思われる。）
                '2014年度データで、仮に平成26年4月改正様式を保存していた場合の処理
                optShinkokushoYoshikiKbn1.Checked = True
                isDef = True
            End If
        ElseIf (DateValue("2014/04/01") <= UserContext.Komonsaki.FromJigyoNendo) AndAlso (UserContext.Komonsaki.ToJigyoNendo <= DateValue("2015/03/31")) Then


            optShinkokushoYoshikiKbn0.Enabled = False
            UIUtil.SetEnable(Me.lblShinkokushoYoshiki, False)

            optShinkokushoYoshikiKbn1.Enabled = True
            optShinkokushoYoshikiKbn2.Enabled = False

            ' Only option 1 is enabled here. Any stored code other than "1" is replaced by option
            ' 1, and the attachment selection is forced as well.
            If Not beforeFutsuuRow.ShinkokushoYoshikiKbn.Equals("1") Then
                optShinkokushoYoshikiKbn1.Checked = True
                optFuhyoYoshikiKbn1.Checked = True
                isDef = True
                isFdef = True
            End If

        ElseIf (DateValue("2014/04/01") <= UserContext.Komonsaki.FromJigyoNendo) AndAlso _
                (UserContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31")) AndAlso _
                (DateValue("2015/04/01") <= UserContext.Komonsaki.ToJigyoNendo) Then


            optShinkokushoYoshikiKbn0.Enabled = False
            UIUtil.SetEnable(Me.lblShinkokushoYoshiki, False)

            optShinkokushoYoshikiKbn1.Enabled = True
            optShinkokushoYoshikiKbn2.Enabled = True

            ' A year that starts between the cutoffs and ends after the second allows options 1
            ' and 2. Only a stored "0" needs replacing.
            If beforeFutsuuRow.ShinkokushoYoshikiKbn.Equals("0") Then
                optShinkokushoYoshikiKbn1.Checked = True
                optFuhyoYoshikiKbn1.Checked = True
                isDef = True
                isFdef = True
            End If

        ElseIf (DateValue("2015/04/01") <= UserContext.Komonsaki.FromJigyoNendo) Then

            optShinkokushoYoshikiKbn0.Enabled = False
            UIUtil.SetEnable(Me.lblShinkokushoYoshiki, False)

            optShinkokushoYoshikiKbn1.Enabled = False
            optShinkokushoYoshikiKbn2.Enabled = True

            ' A year that starts after the second cutoff allows only option 2. Any other stored
            ' code is replaced.
            If Not beforeFutsuuRow.ShinkokushoYoshikiKbn.Equals("2") Then
                optShinkokushoYoshikiKbn2.Checked = True
                optFuhyoYoshikiKbn1.Checked = True
                isDef = True
                isFdef = True
            End If

        End If


        ' The two notes are shown only for tax category "0" or "2" while option 2 is enabled,
        ' which happens in the fourth and fifth period branches.
        If kazeiKbn.Equals("2") OrElse kazeiKbn.Equals("0") Then
            If optShinkokushoYoshikiKbn2.Enabled Then
                '課税区分 = 2 AND 課税区分 = 0 帳票様式選択（平成27年4月様式）　表示スケジュール変更　
                lblYoshikiKbnChuki1.Visible = True
                lblYoshikiKbnChuki2.Visible = True
            Else
                lblYoshikiKbnChuki1.Visible = False
                lblYoshikiKbnChuki2.Visible = False
            End If
        Else
            lblYoshikiKbnChuki1.Visible = False
            lblYoshikiKbnChuki2.Visible = False
        End If


        '項目設定
        '消費税申告書様式区分
        If isDef = False Then

            ' Restores the stored code when no branch forced one. A code other than "0", "1" or
            ' "2" leaves the current checks unchanged.
            If beforeFutsuuRow.ShinkokushoYoshikiKbn.Equals("0") Then
                optShinkokushoYoshikiKbn0.Checked = True
            ElseIf beforeFutsuuRow.ShinkokushoYoshikiKbn.Equals("1") Then
                optShinkokushoYoshikiKbn1.Checked = True
            ElseIf beforeFutsuuRow.ShinkokushoYoshikiKbn.Equals("2") Then
                optShinkokushoYoshikiKbn2.Checked = True
            End If
        End If

        '消費税申告書付表様式区分
        If isFdef = False Then

            ' Same restore for the attachment group. Only "0" and "1" are recognised.
            If beforeFutsuuRow.FuhyoYoshikiKbn.Equals("0") Then
                optFuhyoYoshikiKbn0.Checked = True
            ElseIf beforeFutsuuRow.FuhyoYoshikiKbn.Equals("1") Then
                optFuhyoYoshikiKbn1.Checked = True
            End If

        End If
        '還付申告に関する明細書様式区分
        If beforeFutsuuRow.KanpuYoshikiKbn.Equals("0") Then
            ' Runs after the return-form buttons are set, so the stored refund code replaces the
            ' value the CheckedChanged handler set, even while the refund group is disabled.
            optKanpuYoshikiKbn0.Checked = True
        ElseIf beforeFutsuuRow.KanpuYoshikiKbn.Equals("1") Then
            optKanpuYoshikiKbn1.Checked = True
        End If
        '消費税申告書様式確認メッセージ表示区分
        If beforeFutsuuRow.YoshikiMessageKbn = False Then
            ' The stored Boolean maps False to option 0 and True to option 1.
            optYoshikiMessageKbn0.Checked = True
        ElseIf beforeFutsuuRow.YoshikiMessageKbn = True Then
            optYoshikiMessageKbn1.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' UIデータの取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set6ShuYoushikiSelectData()

        '消費税申告書様式区分
        If optShinkokushoYoshikiKbn0.Checked Then
            ' Only the N-prefixed columns are written, so the row's original columns keep their
            ' load-time values. If no return-form button is checked, NShinkokushoYoshikiKbn is
            ' left untouched.
            dataResultDs.ShzBase.T_ShzBase(0).NShinkokushoYoshikiKbn = "0"
        ElseIf optShinkokushoYoshikiKbn1.Checked Then
            dataResultDs.ShzBase.T_ShzBase(0).NShinkokushoYoshikiKbn = "1"
        ElseIf optShinkokushoYoshikiKbn2.Checked Then
            dataResultDs.ShzBase.T_ShzBase(0).NShinkokushoYoshikiKbn = "2"
        End If

        '消費税申告書付表様式区分
        If optFuhyoYoshikiKbn0.Checked Then
            ' Any state other than option 0 being checked, including no check at all, is saved as
            ' "1". The refund group below follows the same rule.
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "0"
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "1"
        End If

        '還付申告に関する明細書様式区分
        If optKanpuYoshikiKbn0.Checked Then
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "0"
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "1"
        End If

        '消費税申告書様式確認メッセージ表示区分
        If optYoshikiMessageKbn1.Checked Then
            ' Saved as True only when option 1 is checked; otherwise False.
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = True
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = False
        End If

    End Sub

    ''' <summary>
    ''' 排他処理(登録)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RegistExclusion()

        '排他処理	

        '排他パラメータのセット
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        ' Copies the user, client and period identifiers, together with a new GUID per
        ' registration, into exParam. ReleaseExclusion later uses the same values.
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "ShzF" '画面機能ID

        Dim exControl As New ExclusionController
        Dim exResult As ExclusionResultData = exControl.ExclusionRegister( _
            UserContext, exParam, ExclusionResultData.ExclusionLevel.Level4, False)

        'エラーの場合はメッセージを出す
        If Not exResult.CheckResult Then
            ' A refused lock shows the message and sets the flag. The caller then closes the form
            ' before any data is loaded.
            UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            isExclusionError = True
        End If

    End Sub
    ''' <summary>
    ''' 排他処理(解除)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()

        Dim exControl2 As New ExclusionController
        ' The lock is checked at Level0, and ExclusionRelease is called only when CheckResult is
        ' False. A passing check releases nothing.
        Dim exResult As ExclusionResultData = exControl2.ExclusionCheck( _
            UserContext, exParam, ExclusionResultData.ExclusionLevel.Level0, False)

        If Not exResult.CheckResult Then
            exControl2.ExclusionRelease(UserContext, exParam, True)
        End If

        ' Replaces the parameters with a new instance, so the identifiers from this session are
        ' not reused afterwards.
        exParam = New ExclusionResultData.ExclusionParameters
    End Sub

#End Region

End Class
