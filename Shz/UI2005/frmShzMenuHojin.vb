' Runs the consumption-tax menu form for a corporate client. On load it locks the client and
' period, reads the tax base record, resets some flags and saves them back, then works out the
' format codes that drive the format label and which input and output forms two menu buttons open.
' These codes live in fields read by the label, button and format-2 routines, so they must be
' loaded before those run, and they are reloaded after the format-select or tax-input child form
' closes. The lock is released when the form closes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Public Class frmShzMenuHojin

#Region "変数定義"
    ''' <summary>
    ''' Taxation code read once in Load; ChildFormClosed does not reread it. "1" picks the
    ''' simplified branch in SetButtonInfo and "0" or "2" the standard one. It also picks which
    ''' table SetShinkokushoYoshiki2Kbn reads.
    ''' </summary>
    Private m_KazeiKbn As String

    ' 排他制御用
    Private exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>
    ''' Kept after Load so FormOpend can act on the user's answer to the format warning; it stays
    ''' Nothing when no warning was shown.
    ''' </summary>
    Private messageResult As MessageInfoResultData

    ''' <summary>
    ''' The format fields are set in Load and again in ChildFormClosed. SetShinkokushoYoushikiLabel
    ''' reads all of them together, and SetButtonInfo reads yoshikiKbn.
    ''' </summary>
    Private yoshikiKbn As String        ' 消費税申告書書式区分
    Private fuhyoKbn As String          ' 付表書式区分
    Private yoshiki2Kbn As String       ' 消費税申告書書式2区分
    Private IsNiwaritokureiKbn As Boolean  '二割特例区分

    ''' <summary>改正強化情報PDFパス</summary>
    Private m_PdfPath As String = String.Empty
#End Region

#Region "イベント処理"
    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShzMenuHojin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' A failed lock closes the form before any data is read. An exception thrown inside
            ' ExclusionRegist lands in the Catch below instead, which shows an error but leaves
            ' the form open.
            If ExclusionRegist() = False Then
                CloseMe()
                Return
            End If

            Dim logicGw As New ShzMenuBusinessLogicGW
            Dim result As ShzMenuResultData = logicGw.GetData(UserContext)

            ''// 消費税検討様式区分の初期設定処理　追加↓
            Dim kentoDataUpdateFlg As Boolean = False

            ' Only row 0 of each table is used, so GetData must return at least one row in each.
            Dim shzKomonsakiInfo = result.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0)
            Dim shzBase = result.ShzBase.T_ShzBase(0)
            yoshikiKbn = shzBase.ShinkokushoYoshikiKbn
            m_KazeiKbn = shzKomonsakiInfo.KazeiKbn

            ' The warning is shown only while this flag is on. Ticking the dialog's checkbox turns
            ' the flag off and marks the record for saving, so the warning does not return on
            ' later loads.
            If shzBase.YoshikiMessageKbn = True Then
                '課税方式、申告書書式による警告メッセージ表示
                messageResult = ShzUICommon.CheckShinkokushoYosihikiSelect(yoshikiKbn, m_KazeiKbn, Me.UserContext)

                If messageResult IsNot Nothing Then

                    If messageResult.IsCheckBox = True Then
                        shzBase.YoshikiMessageKbn = False
                        kentoDataUpdateFlg = True
                    End If
                End If
            End If


            ' Only format codes 4, 5 and 6 get the special-case reset. Each test clears its flags
            ' when the client's fiscal period does not overlap the window: the period starts on or
            ' after the window's end, or ends on or before its start.
            Select Case shzBase.ShinkokushoYoshikiKbn
                Case "4", "5", "6"

                    ' 5-1、5-2及び5-3の原則課税の特例適用を初期化
                    ' 令和元年10月1日から令和5年9月30日までの期間を含まない場合
                    If (shzBase.KeigenTokurei5_1Kbn = True OrElse shzBase.KeigenTokurei5_2Kbn = True) AndAlso (Me.UserContext.Komonsaki.FromJigyoNendo >= New Date(2023, 10, 1) OrElse Me.UserContext.Komonsaki.ToJigyoNendo <= New Date(2019, 9, 30)) Then
                        shzBase.KeigenTokurei5_1Kbn = False
                        shzBase.KeigenTokurei5_2Kbn = False
                        kentoDataUpdateFlg = True
                    End If
                    ' 令和元年10月1日から令和2年9月30日までの期間を含まない場合
                    If shzBase.KeigenTokurei5_3Kbn = True AndAlso (Me.UserContext.Komonsaki.FromJigyoNendo >= New Date(2020, 10, 1) OrElse Me.UserContext.Komonsaki.ToJigyoNendo <= New Date(2019, 9, 30)) Then
                        shzBase.KeigenTokurei5_3Kbn = False
                        kentoDataUpdateFlg = True
                    End If


            End Select

            ' The checkbox change and any flag resets go out in one SetData call, and only when
            ' something changed.
            If kentoDataUpdateFlg = True Then
                logicGw.SetData(UserContext, result.ShzBase)
            End If
            logicGw = Nothing

            ' These values, and the format-2 code from the next call, must be set before the label
            ' and button setup, which read only the fields.
            fuhyoKbn = shzBase.FuhyoYoshikiKbn
            IsNiwaritokureiKbn = shzBase.NiwaritokureiKbn

            ' Depends on m_KazeiKbn, which was set above from the client info.
            SetShinkokushoYoshiki2Kbn(result)

            '申告書書式用の共通ラベル設定を行う
            SetShinkokushoYoushikiLabel()

            ''// 消費税検討様式区分の初期設定処理　追加↑

            '# 改正強化情報表示
            SetKaiseiInfo()

            '申告書書式区分に応じて一部ボタンの表示を切り替える
            SetButtonInfo()

            ' Gives F2 a two-line caption; the F2 handler below opens the online manual.
            Me.uclBaseFunction.F2KeyText = "ｵﾝﾗｲﾝ" & ControlChars.CrLf & "ﾏﾆｭｱﾙ"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn_Click(sender As Object, e As System.EventArgs) Handles btnShzKentoInput.Click, btnTodokedeInput.Click, btnHonsokuKaniInput.Click, btnYoshikiSelect.Click, _
    btnTeiFukusuOut.Click, btnTeiOut.Click, btnNofushoInpOut.Click
        Try
            Dim dataHolder As GeneralDataHolder = New GeneralDataHolder()
            'フォームが閉じられた後に通知する処理名
            Dim key As String = "1"
            dataHolder.GeneralData.Add(key)

            ' FormID is read at click time, so it reflects the last SetButtonInfo call. Every
            ' handled sender must be a JalnorexMenuButton.
            FormController.Instance.Open(DirectCast(sender, JalnorexMenuButton).FormID, Me, dataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面クローズ時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShzMenuHojin_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Releases the lock taken in Load. An error here shows a message but does not cancel
            ' the close.
            ExclusionRelease()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Overrides Sub FormOpend()
        Try
            ' Runs once the form has opened, so the format-select form opens on top of this menu
            ' only when the load-time warning was answered Yes. PerformClick goes through
            ' btn_Click and uses the button's FormID.
            If (Not messageResult Is Nothing) AndAlso messageResult.DialogResult = Windows.Forms.DialogResult.Yes Then
                btnYoshikiSelect.PerformClick()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 子画面クローズイベント
    ''' </summary>
    ''' <param name="childFormName">子画面名</param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        Try
            ' Only these two child forms can change the stored format codes, so other children
            ' skip the reload. m_KazeiKbn is not reloaded here, so the taxation code from Load
            ' still picks the branches.
            If childFormName.Equals(btnYoshikiSelect.FormID) OrElse childFormName.Equals(btnHonsokuKaniInput.FormID) Then

                'メニュー選択情報(消費税)基本情報を読み込む
                Dim logicGw As New ShzMenuBusinessLogicGW
                Dim result As ShzMenuResultData = logicGw.GetData(Me.UserContext)
                yoshikiKbn = result.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
                fuhyoKbn = result.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
                IsNiwaritokureiKbn = result.ShzBase.T_ShzBase(0).NiwaritokureiKbn

                SetShinkokushoYoshiki2Kbn(result)

                SetShinkokushoYoushikiLabel()

                '申告書書式区分に応じて一部ボタンの表示を切り替える
                SetButtonInfo()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "ファンクションキー"
    Private Sub frmHtsMenu_F2KeyDown() Handles Me.F2KeyDown
        Try
            Dim utility = New YurikagoUtil()
            utility.onLineManual(Me.UserContext)
        Catch ex As Exception
            ' Unlike the other handlers, this message is shown without the exception details.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ｆ12、ＥＳＣアクション処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzMenu_F12KeyDown() Handles Me.F12KeyDown
        ' Closing this form raises Closing, which releases the lock.
        Try
            'メニュー画面クローズ
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ｓ－Ｆ12アクション処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzMenu_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' 全体メニューまでクローズ
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region "改正強化情報：PDFが開けなかった場合の動作"
    ''' <summary>
    ''' 改正強化情報：クリック処理(PDFが開けなかった場合)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>PDFが無ければ処理を行わない。</remarks>
    Private Sub picKaiseiInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picKaiseiInfo.Click
        Try
            ' The existence check is repeated at click time, and a missing file does nothing.
            ' Process.Start opens the PDF with the program the system links to that file type. Any
            ' failure shows the warning below.
            If (IO.File.Exists(m_PdfPath)) Then
                Process.Start(m_PdfPath)
            End If
        Catch ex As Exception
            '改正強化情報PDFが開けない場合、メッセージを表示する
            UIUtil.ShowWarningMessage("改正強化情報PDFを開くことができませんでした。" & ControlChars.CrLf & "Adobe Readerがセットアップされているか確認してください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)
        End Try
    End Sub
#End Region

#Region "排他制御処理"
    ''' <summary>
    ''' 排他の登録を行う
    ''' </summary>
    ''' <returns>排他取得の成否</returns>
    ''' <remarks></remarks>
    Private Function ExclusionRegist() As Boolean
        Try
            Dim controller As New ExclusionController
            Dim msgInfo As New MessageInfoData
            Dim msgLogic As New ServiceGateway.FwkMessageInfoLogicGW

            ' A new GUID identifies this lock. exParam is kept in a field so ExclusionRelease can
            ' present the same GUID and keys when the form closes.
            exParam.ExclusionGuid = Guid.NewGuid.ToString
            exParam.JimushoID = Me.UserContext.JimushoID
            exParam.UserID = Me.UserContext.User.UserID
            exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
            exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = Me.UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzM"

            ' Registers at Level3 for the office, user, client and both period ranges. A False
            ' CheckResult means the lock was not obtained: the user sees the message stored under
            ' the key below, then Load closes the form.
            Dim exResult As ExclusionResultData = controller.ExclusionRegister(Me.UserContext, exParam, ExclusionResultData.ExclusionLevel.Level3, False)
            If exResult.CheckResult = False Then
                msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Exclusion_Err_Submenu", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 排他の解除を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExclusionRelease()
        Try
            Dim controller As New ExclusionController
            Dim exResult As ExclusionResultData
            Dim retFlg As Boolean

            ' The check runs at level None with the parameters from registration, and release is
            ' called only when that check returns False. Errors go back up to the Closing handler.
            exResult = controller.ExclusionCheck(Me.UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
            If exResult.CheckResult = False Then
                retFlg = controller.ExclusionRelease(Me.UserContext, exParam, True)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "共通処理"

    ''' <summary>
    ''' 申告書書式用の共通ラベル設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShinkokushoYoushikiLabel()

        ' The text is built from all five fields, so it is only correct after Load or
        ' ChildFormClosed has refreshed them.
        Me.lblShinkokushoYoshiki.Text = String.Format("様式：{0}", ShzUICommon.GetShinkokushoYoshiName(yoshikiKbn, m_KazeiKbn, fuhyoKbn, yoshiki2Kbn, IsNiwaritokureiKbn))

    End Sub

    ''' <summary>
    ''' 申告書書式区分に応じて一部ボタンの表示を切り替える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonInfo()

        '一般用と簡易用で消費税情報入力（本則課税）のボタン名とフローを変える
        If m_KazeiKbn.Equals("1") Then
            '簡易課税

            'ボタン名称を変更する
            Me.btnHonsokuKaniInput.Text = " 11 消費税情報入力（簡易課税）"

            ' Each format code maps to its own simplified input form; a code outside 0 to 6 leaves
            ' the FormID unchanged. If the taxation code is not 0, 1 or 2, neither branch runs and
            ' the button keeps its text and FormID.
            If yoshikiKbn.Equals("0") Then
                Me.btnHonsokuKaniInput.FormID = "frmShzKaniInputHojin"
            ElseIf yoshikiKbn.Equals("1") Then
                Me.btnHonsokuKaniInput.FormID = "frmShz8PerKaniInputHojin"
            ElseIf yoshikiKbn.Equals("2") Then
                Me.btnHonsokuKaniInput.FormID = "frmShz6ShuKaniInputHojin"
            ElseIf yoshikiKbn.Equals("3") Then
                Me.btnHonsokuKaniInput.FormID = "frmShzV272KaniInputHojin"
            ElseIf "4".Equals(yoshikiKbn) Then
                Me.btnHonsokuKaniInput.FormID = "frmShz10PerKaniInputHojin"
            ElseIf "5".Equals(yoshikiKbn) Then
                Me.btnHonsokuKaniInput.FormID = "frmShzVR030KaniInputHojin"
            ElseIf "6".Equals(yoshikiKbn) Then
                Me.btnHonsokuKaniInput.FormID = "frmShzVR051KaniInputHojin"
            End If

        ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
            '本則課税・併用課税

            'ボタン名称を変更する
            Me.btnHonsokuKaniInput.Text = " 11 消費税情報入力（本則課税）"

            If yoshikiKbn.Equals("0") Then
                Me.btnHonsokuKaniInput.FormID = "frmShzHonsokuInputHojin"
            ElseIf yoshikiKbn.Equals("1") OrElse yoshikiKbn.Equals("2") Then
                ' Codes 1 and 2 share one standard input form, while the simplified branch gives
                ' them separate forms.
                Me.btnHonsokuKaniInput.FormID = "frmShz8PerHonsokuInputHojin"
            ElseIf yoshikiKbn.Equals("3") Then
                Me.btnHonsokuKaniInput.FormID = "frmShzV272HonsokuInputHojin"
            ElseIf "4".Equals(yoshikiKbn) Then
                Me.btnHonsokuKaniInput.FormID = "frmShz10PerHonsokuInputHojin"
            ElseIf "5".Equals(yoshikiKbn) Then
                Me.btnHonsokuKaniInput.FormID = "frmShzVR030HonsokuInputHojin"
            ElseIf "6".Equals(yoshikiKbn) Then
                Me.btnHonsokuKaniInput.FormID = "frmShzVR051HonsokuInputHojin"
            End If

        End If

        '申告書書式区分ごとに遷移先フォームが異なる
        If yoshikiKbn.Equals("0") Then
            ' The output form depends only on the format code, not on the taxation code. An
            ' unknown code keeps the previous FormID.
            Me.btnTeiOut.FormID = "frmShzTeiOut"
        ElseIf yoshikiKbn.Equals("1") Then
            Me.btnTeiOut.FormID = "frmShz8PerTeiOut"
        ElseIf yoshikiKbn.Equals("2") Then
            Me.btnTeiOut.FormID = "frmShz6ShuTeiOut"
        ElseIf yoshikiKbn.Equals("3") Then
            Me.btnTeiOut.FormID = "frmShzV272TeiOut"
        ElseIf "4".Equals(yoshikiKbn) Then
            Me.btnTeiOut.FormID = "frmShz10PerTeiOut"
        ElseIf "5".Equals(yoshikiKbn) Then
            Me.btnTeiOut.FormID = "frmShzVR030TeiOut"
        ElseIf "6".Equals(yoshikiKbn) Then
            Me.btnTeiOut.FormID = "frmShzVR051TeiOut"
        End If

    End Sub

    ''' <summary>
    ''' 消費税申告書書式2区分の取得処理 追加
    ''' </summary>
    ''' <param name="resultData">消費税申告書書式区分情報取得処理のデータクラス</param>
    ''' <remarks></remarks>
    Private Sub SetShinkokushoYoshiki2Kbn(ByVal resultData As ShzMenuResultData)
        ' Standard and combined taxation read format 2 from row 0 of the general table. Any other
        ' code, simplified included, reads it from row 0 of the simplified table.
        If m_KazeiKbn = "0" OrElse m_KazeiKbn = "2" Then
            yoshiki2Kbn = resultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ShinkokushoYoshiki2Kbn
        Else
            yoshiki2Kbn = resultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).ShinkokushoYoshiki2Kbn
        End If
    End Sub

    ''' <summary>
    ''' 改正強化情報：PDFパスの取得, PDFの既存チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKaiseiInfo()
        '■メニュー選択画面に存在する保存先を取得
        m_PdfPath = PathInfo.GetHelpChmPath(False) & String.Format("spr{0}{1}.pdf", Me.UserContext.SubSystemID, Me.UserContext.SubSystemVersion)
        ' In cloud mode the PDF is downloaded only if it exists in the cloud, and m_PdfPath then
        ' becomes the path returned by the download. Otherwise the built path is kept and checked
        ' locally below.
        If AccessController.Instance.isCloud() = True Then
            Dim util As New CloudUtil
            If util.CloudFileExists(m_PdfPath) = True Then
                m_PdfPath = util.FileDownload(m_PdfPath)
            End If
        End If

        '■PDFが表示できなかった場合改正強化情報の表示をしない
        If (IO.File.Exists(m_PdfPath)) = False Then
            ' With no local copy the picture is disabled and shows the plain cursor, so clicking
            ' it does not open anything.
            Me.picKaiseiInfo.Cursor = Cursors.Arrow
            Me.picKaiseiInfo.Enabled = False
        End If

    End Sub

#End Region

End Class
