' Drives an input form that registers an exclusion entry while it is open, loads one dataset
' through the business-logic gateway and keeps it in m_ResultDS for the life of the form. Each
' edit goes through a fixed cycle: SetData writes the controls into m_ResultDS, ExecAutoCalc
' recalculates, and ShowData writes the dataset back to the controls. The dataset is saved through
' the same gateway before the F9 breakdown dialog opens and again when the form closes, and the
' exclusion entry is released afterwards. One overwrite controller serves the F5 key, the linked
' era and year fields, and the tax office number, which is looked up from the name through a
' one-entry cache.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway


Partial Public Class frmShzNofushoInput
    Inherits frmShzFormBase

#Region " 変数定義 "

#End Region

#Region " フォーム関連のイベント "

    ''' *********************************************************************
    ''' <summary>
    '''      Load イベントのハンドラ。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    '''     <para>作成情報：2007/09/27
    ''' </para></remarks>
    ''' *********************************************************************
    Private Sub frmShzNofushoInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The steps run in a fixed order: the lock is taken, the data is fetched, calculated and
        ' shown, and only then are the two overwrite linkage handlers attached, so loading never
        ' triggers the linkage. If any earlier step throws, those handlers are never attached.
        Try
            ' 日付の背景色を設定する
            txtItaruNengappi.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            txtItaruNengappi.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            txtItaruNengappi.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            txtJiNengappi.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            txtJiNengappi.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            txtJiNengappi.lblDay.BackColor = Color.FromArgb(241, 239, 226)

            ' 「差引過誤納額」の表示を設定する
            txtGokeigaku.DisplayFormat.NegativePrefix = "-\\"

            ' 画面の固定ガイドを取得する
            Dim FwkFixGuideLogicGW = New FwkFixGuideLogicGW
            ' The fixed guide text is fetched for this form's FormID and shown as is.
            lblKoteiGuide.Text = FwkFixGuideLogicGW.GetGuideData(UserContext, FormID).GetGuideinfo(FormID)

            ' オーバーライトコントローラのインスタンス生成
            m_ShzOverWriteControler = New ShzOverWriteControler(Me)

            ' 排他制御
            ExclusionRegist()

            ' BusinessLogicにより内容のデータを取得
            Dim bl = New ShzNofushoInputBusinessLogicGW
            ' m_ResultDS is the single dataset that SetData, ExecAutoCalc, ShowData and both save
            ' calls work on. If this call throws, it is not assigned here, and the Validating and
            ' Closing handlers test it against Nothing.
            m_ResultDS = bl.GetData(UserContext)

            ' 自動計算実行
            ExecAutoCalc()

            '取得したDS内容を画面に出力
            ShowData()

            '年度がオーバーライトされたら連動してオーバーライトする。
            AddHandler txtNendo.OverWriteCheckedChanged, AddressOf txtNendo_OverWriteCheckedChanged

            '年号がオーバーライトされたら連動してオーバーライトする。
            AddHandler txtNendoEra.OverWriteCheckedChanged, AddressOf txtNendoEra_OverWriteCheckedChanged

        Catch ex As Exception
            ' エラーが発生した場合，エラーメッセージを表示する。
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Closing イベントのハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShzNofushoInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The data is saved on every close unless the lock failed. If saving the loaded data fails,
        ' an error is shown and the close is cancelled, so the lock is kept while the form stays open.
        Try
            ' 排他制御エラーの場合
            If IsExclusionError Then
                ' Exit Sub still runs the Finally block, and e.Cancel is unchanged at that point,
                ' so ExclusionRelease is still called after a failed lock; only the save is
                ' skipped.
                Exit Sub
            End If

            ' エンティティにデータをセット
            SetData()

            Dim bl = New ShzNofushoInputBusinessLogicGW
            ' SetData runs first so the save sends the values the controls show, not just the last
            ' recalculated state.
            bl.SetData(UserContext, m_ResultDS)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' When m_ResultDS is Nothing because the load failed, an error here does not cancel
            ' the close, so a form that never loaded can still be closed.
            e.Cancel = m_ResultDS IsNot Nothing
        Finally
            ' 排他制御解除
            If Not e.Cancel Then
                ' A cancelled close keeps the entry, because the form stays open and may be closed
                ' again later.
                ExclusionRelease()
            End If

        End Try
    End Sub

#End Region

#Region " フォーム関連以外のイベント "

    ''' ******************************************************************
    ''' <summary>
    '''     確定ボタンがクリックされた場合に、画面を閉じる。
    ''' </summary>
    ''' <createHistory>
    ''' ○　2007/08/02 - 新規発行
    '''<para>
    ''' </para></createHistory>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            CloseMe()

        Catch ex As Exception
            ' エラーが発生した場合，エラーメッセージを表示する。
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     検証後に自動計算するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <createHistory>
    ''' ○　2007/08/02 - 新規発行
    '''<para>
    ''' ○　2007/08/04 - 検証について
    ''' </para></createHistory>
    Private Sub NumericControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
           Handles txtRisiZei.Validating, txtJukasanzei.Validating, _
                    txtKasanzei.Validating, txtHonzei.Validating, txtEntaizei.Validating
        Try
            ' The guard skips the cycle when the load produced no dataset, so leaving a field does
            ' not fail a second time.
            If m_ResultDS IsNot Nothing Then
                ' 取得した内容をデータセットに書き込む
                SetData()

                ' 自動計算実行
                ExecAutoCalc()

                '取得したDS内容を画面に出力
                ShowData()
            End If
        Catch ex As Exception
            ' Any exception in the cycle is reported as a value that is too large. e.Cancel is not
            ' set, so focus still leaves the field.
            UIUtil.ShowErrorMessage("入力された値が大きすぎます。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     検証後に税務署番号を取得する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <createHistory>
    ''' ○　2007/09/17
    '''<para>
    ''' </para></createHistory>
    Private Sub txtZeimusyoName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtZeimusyoName.Validating
        Try

            ' The number control, its current text, the number looked up from the name and the
            ' control's overwrite flag are handed to the overwrite controller together.
            m_ShzOverWriteControler.Add(txtZeimusyoNo, _
                                txtZeimusyoNo.Text, GetZeimushoNumber(), txtZeimusyoNo.IsOverWrite)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     年号がオーバーライトされたら連動してオーバーライトする。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/09/27
    ''' </createHistory>
    Private Sub txtNendoEra_OverWriteCheckedChanged()
        Try
            ' The opposite handler is detached first. Otherwise changing txtNendo's overwrite
            ' state would raise its event, which would change txtNendoEra back and loop.
            RemoveHandler txtNendo.OverWriteCheckedChanged, AddressOf txtNendo_OverWriteCheckedChanged
            ' オーバーライト関連の連動処理のため
            ActiveControl = txtNendo
            ' ChangeOverWrite takes no control argument and is called while txtNendo is the active
            ' control. Focus is then returned to the era field the user changed.
            m_ShzOverWriteControler.ChangeOverWrite()
            ActiveControl = txtNendoEra
            ActiveControl.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Re-attaching in Finally keeps the year-to-era linkage in place even when the change
            ' throws.
            AddHandler txtNendo.OverWriteCheckedChanged, AddressOf txtNendo_OverWriteCheckedChanged
        End Try

    End Sub
    ''' ******************************************************************
    ''' <summary>
    '''     年度がオーバーライトされたら連動してオーバーライトする。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/09/27
    ''' </createHistory>
    Private Sub txtNendo_OverWriteCheckedChanged()

        Try
            ' This mirrors the era handler with the roles swapped: the era handler is detached so
            ' the linkage fires in one direction only.
            RemoveHandler txtNendoEra.OverWriteCheckedChanged, AddressOf txtNendoEra_OverWriteCheckedChanged
            ' オーバーライト関連の連動処理のため

            ActiveControl = txtNendoEra
            m_ShzOverWriteControler.ChangeOverWrite()
            ActiveControl = txtNendo
            ActiveControl.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            AddHandler txtNendoEra.OverWriteCheckedChanged, AddressOf txtNendoEra_OverWriteCheckedChanged
        End Try

    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     オーバーライト機能
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/08/06
    '''<para>
    ''' </para></createHistory>
    Private Sub JalnorexFunctionControl1_F5KeyDown() Handles JalnorexFunctionControl1.F5KeyDown
        Try
            ' The overwrite toggle here applies to whichever control is active when F5 is pressed,
            ' the same call the linkage handlers use.
            m_ShzOverWriteControler.ChangeOverWrite()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     年度別内訳書
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/08/06
    '''<para>
    ''' </para></createHistory>
    Private Sub JalnorexFunctionControl1_F9KeyDown() Handles JalnorexFunctionControl1.F9KeyDown
        Try
            ' Validate commits the focused control, which raises its Validating handler, before
            ' the dataset is read back from the screen.
            Me.Validate()

            '取得した内容をデータセットに書き込む
            SetData()
            ' 自動計算実行
            ExecAutoCalc()

            ' BusinessLogicにより内容の更新を行う
            Dim bl As New ShzNofushoInputBusinessLogicGW
            ' The recalculated dataset is saved before the breakdown dialog opens, so it is stored
            ' before the dialog is shown.
            bl.SetData(UserContext, m_ResultDS)

            Dim frmShzNofushoOut = New Shz.UI2005.frmShzNofushoOut
            ' After the modal dialog returns, ShowData redisplays the in-memory m_ResultDS. The
            ' dataset is not fetched again from the gateway.
            FormController.Instance.ShowDialog(frmShzNofushoOut, Me, Nothing)
            ' 画面を再表示する
            ShowData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     確定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/08/06
    '''<para>
    ''' </para></createHistory>
    Private Sub JalnorexFunctionControl1_F10KeyDown() Handles JalnorexFunctionControl1.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button and does not click it. Moving focus
            ' raises Validating on the field being left, so pending edits are recalculated first.
            btnAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     閉じる
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/08/06
    '''<para>
    ''' </para></createHistory>
    Private Sub JalnorexFunctionControl1_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown
        Try
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     全画面を閉じる
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/08/06
    '''<para>
    ''' </para></createHistory>
    Private Sub JalnorexFunctionControl1_SF12KeyDown() Handles JalnorexFunctionControl1.SF12KeyDown
        Try
            ' SF12 closes every form through the form controller, not only this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region " 排他制御 "

    ''' ******************************************************************
    ''' <summary>
    '''     排他制御
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/08/06
    '''<para>
    ''' </para></createHistory>
    Private Sub ExclusionRegist()
        Try
            Dim exController As ExclusionController = New ExclusionController()

            Dim msgData As MessageInfoData = New MessageInfoData

            Dim msgLogicGW As FwkMessageInfoLogicGW = New FwkMessageInfoLogicGW()

            ' 画面のファンクションIDをセット
            exParam.ExclusionGuid = Guid.NewGuid.ToString
            ' A new GUID is made for each registration. exParam keeps all these values so that
            ' ExclusionRelease can check and release the same entry later.
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzF"


            Dim exResult As ExclusionResultData
            Try
                ' 排他制御実行
                exResult = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.FwkKomonsaki)
            Catch ex As Exception
                Throw ex
            End Try
            ' On failure the message is shown, IsExclusionError is set before CloseMe so the
            ' Closing handler skips the save, and CloseMe is called. Control then returns to Load,
            ' which still goes on to fetch and show the data.
            If exResult.CheckResult = False Then
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki")
                IsExclusionError = True
                CloseMe()
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' ******************************************************************
    ''' <summary>
    '''     排他制御
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <createHistory>
    ''' ○　2007/08/06
    '''<para>
    ''' </para></createHistory>
    Private Sub ExclusionRelease()
        Dim exController As ExclusionController = New ExclusionController()

        ' 排他制御チェック
        Dim exResult As ExclusionResultData = _
                    exController.ExclusionCheck(UserContext, exParam)
        ' The entry is released only when the check returns False. When the check returns True,
        ' nothing is released here.
        If exResult.CheckResult = False Then

            ' 自己排他解除
            Dim result As Boolean
            ' The True argument is passed on release, and the returned flag is not used.
            result = exController.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub

#End Region

    Private Function GetZeimushoNumber() As String

        ' This is a one-entry cache keyed on the raw name text. For example, leaving the name
        ' field twice with the same text calls the gateway once and returns the stored number the
        ' second time.
        If beforeZeimushoName = txtZeimusyoName.Text Then
            Return lastZeimushoNo
        End If

        ' The lookup uses the name after Strings.RemoveSpace, but the cache key below keeps the
        ' text as typed. Names that differ only in spacing are therefore looked up separately.
        Dim strNumber As String = New FwkCmmZeimushoLogicGW().GetZeimushoNumber(UserContext, _
                                    Strings.RemoveSpace(txtZeimusyoName.Text), "", False)

        ' The name and the number are updated together after a successful lookup. If the gateway
        ' throws, both keep their previous values.
        beforeZeimushoName = txtZeimusyoName.Text()
        lastZeimushoNo = strNumber

        Return strNumber

    End Function


End Class
