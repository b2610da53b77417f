' Lets the user pick the old or new format for a record, stored as KanpuYoshikiKbn "0" or "1" in
' the first T_ShzBase row, while holding an exclusion lock. Load registers the lock with a fresh
' GUID, fetches the dataset through the gateway and sets the option buttons from it. The confirm
' button and F12 both close the form, so Closing copies the buttons back, saves, then releases the
' lock and disposes the data. Either error flag set during load makes Closing skip the save, and
' exParam is shared so release uses the same key as registration.
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("1.7.0")> _
Public Class frmShzYoshikiSelect
    Inherits frmShzFormBase

    ''' <summary>
    ''' Filled in Load, edited by SetData, saved and disposed in Closing; it stays Nothing when the
    ''' lock fails, since the fetch is never reached.
    ''' </summary>
    Private DataResultDs As ShzBaseData

    ''' <summary>
    ''' Filled once by RegistExclusion and read again by ReleaseExclusion, so the release carries
    ''' the same GUID and keys as the registration.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>
    ''' Both flags are read only in Closing, where either one skips SetData and the save.
    ''' </summary>
    Private IsExclusionError As Boolean = False	'排他チェックエラーフラグ
    Private IsLoadError As Boolean = False          '画面ロードエラーフラグ

#Region "フォームロード"
    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzYoshikiSelect_Load( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' 排他処理
            RegistExclusion()
            If IsExclusionError Then
                Me.CloseMe()
                Exit Sub
            End If

            ' The fetch runs only after the lock succeeded; any exception here or in ShowData
            ' lands in the Catch and sets IsLoadError.
            Dim bl As New ShzYoshikiSelectBusinessLogicGW
            DataResultDs = bl.GetData(Me.UserContext)

            Me.ShowData()
        Catch ex As Exception
            ' Setting the flag before closing stops Closing from writing a half-loaded selection
            ' back to the dataset.
            IsLoadError = True
            '画面がロードできない場合はエラーメッセージを表示し、画面を閉じる
            UIUtil.ShowErrorMessage( _
               "画面をロードする時の処理でエラーが発生しました。", ex, _
               MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try

    End Sub
#End Region

    Private Sub frmShzYoshikiSelect_Closing(ByVal sender As Object, _
                                        ByVal e As System.ComponentModel.CancelEventArgs) _
                                        Handles MyBase.Closing
        Try
            '排他エラーなし、ロードエラーなしの場合、データ更新
            If Not (IsExclusionError Or IsLoadError) Then
                ' The radio choice is copied into the dataset before the gateway save, so the save
                ' sends the user's current choice.
                Call Me.SetData()
                Dim bl As New ShzYoshikiSelectBusinessLogicGW
                Call bl.SetData(Me.UserContext, DataResultDs)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "画面を閉じる時の処理でエラーが発生しました。", ex, _
                MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Cancelling keeps the form open with its data, so the user can close again to retry
            ' the save.
            e.Cancel = True
        Finally
            ' Runs even when the lock was never obtained. A failed save cancels the close, and the
            ' form that stays open keeps the lock and the data. Release is called only when the
            ' check returns a failed result.
            If Not e.Cancel Then Me.ReleaseExclusion()

            ' Disposal waits for a close that actually proceeds, because a cancelled close keeps
            ' using this dataset.
            If Not DataResultDs Is Nothing AndAlso Not e.Cancel Then
                DataResultDs.Dispose()
            End If

        End Try
    End Sub
#Region "ボタン押下時"
    ''' <summary>
    ''' 確認ボタン押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ボタン押下時の処理でエラーが発生しました。", ex, _
                MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "ファンクションキー押下時"

    ''' <summary>
    ''' F10キー押下時(確認へ)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() _
        Handles uclJalnorexFunctionControl.F10KeyDown

        Try
            ' F10 only moves focus to the confirm button; nothing is saved until the button is
            ' pressed.
            btnAffirmation.Select()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", ex, _
                MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' F12キー押下時（終了）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F12KeyDown() _
        Handles uclJalnorexFunctionControl.F12KeyDown

        Try
            ' Closing here runs the same Closing handler as the confirm button, so F12 also saves
            ' the current selection.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", ex, _
                MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下時(全終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_SF12KeyDown() _
        Handles uclJalnorexFunctionControl.SF12KeyDown

        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", ex, _
                MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "オーバーライドされたメソッド"

    ''' <summary>
    ''' 画面表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()

        ' Assumes at least one row; an empty table throws, which Load catches as a load error. Any
        ' value other than "0" checks the new format, so a stored "2" shows as new.
        If DataResultDs.T_ShzBase(0).KanpuYoshikiKbn = "0" Then

            optKyuYoshiki.Checked = True

        Else

            optShinYoshiki.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' データ更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        ' Only "0" or "1" is ever written, so the "2" from the example above is saved back as "1".
        If optKyuYoshiki.Checked Then
            '旧様式が選択された場合

            DataResultDs.T_ShzBase(0).KanpuYoshikiKbn = "0"

        Else
            '新様式が選択された場合

            DataResultDs.T_ShzBase(0).KanpuYoshikiKbn = "1"

        End If

    End Sub

#End Region

#Region "排他制御処理"
    '-------------------------------------------------------------------------------
    '   排他処理関連
    '-------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------
    '　排他制御に必要なリクエスト項目を設定し、排他依頼を行う
    '-------------------------------------------------------------------------------
    Private Sub RegistExclusion()

        With exParam
            'キー1
            .ExclusionGuid = System.Guid.NewGuid.ToString()
            .JimushoID = Me.UserContext.JimushoID
            'ユーザーID
            .UserID = Me.UserContext.User.UserID

            .NaibuID = Me.UserContext.Komonsaki.NaibuID
            .FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
            .ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
            .SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
            .SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo

            'サブシステムID
            .SubSystemID = Me.UserContext.SubSystemID
            '詳細機能ID
            .DetailesFuncID = "ShzF"

        End With

        '排他制御
        Dim objExMagr As New ExclusionController
        Dim exResult As _
            ExclusionResultData = objExMagr.ExclusionRegister( _
                                    Me.UserContext, _
                                    exParam, _
                                    ExclusionResultData.ExclusionLevel.OutputParameter, _
                                    False)

        ' A failed check only shows the message and sets the flag; Load then closes before any
        ' data is fetched.
        If Not exResult.CheckResult Then

            '排他中の場合
            UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            IsExclusionError = True
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　排他制御解除
    '-------------------------------------------------------------------------------
    Private Sub ReleaseExclusion()
        Dim objExMagr As New ExclusionController
        ' The check uses the same exParam as the registration, and its result decides whether
        ' ExclusionRelease is called.
        Dim exResult As _
            ExclusionResultData = objExMagr.ExclusionCheck( _
                                    Me.UserContext, _
                                    exParam, _
                                    ExclusionResultData.ExclusionLevel.NoneGuid, _
                                    False)

        If Not exResult.CheckResult Then
            Call objExMagr.ExclusionRelease(Me.UserContext, exParam, True)
        End If

    End Sub
#End Region
End Class
