' Drives the consumption-tax submenu. On load it takes a submenu-level lock for the current client
' and period, reads the tax base settings, and clears stale message and special-case flags, saving
' them back if any changed. It then sets the form-style label, the revision PDF icon and which
' forms two menu buttons open. Buttons open forms through FormController by their FormID, so
' SetButtonInfo must run before a click for the click to reach the style-specific form. When the
' style selection or tax input child closes, the settings are re-read and the label and routing
' refreshed; closing releases the lock using the parameters kept from registration.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Infragistics.Win

''' <summary>
''' 消費税メニュー
''' </summary>
Public Class frmShzMenu
    Inherits MenuBase

#Region "Fields"

    ''' <summary>課税区分</summary>
    Private m_KazeiKbn As String
    ''' <summary>排他レベル</summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>画面表示メッセージ内容</summary>
    Private messageResult As MessageInfoResultData

    ''' <summary>税務署提出用申告書様式区分</summary>
    Private yoshikiKbn As String

    ''' <summary>付表請求書（消費税税額計算表）作成区分</summary>
    Private fuhyoKbn As String

    ''' <summary>10％用申告書様式区分2</summary>
    Private yoshiki2Kbn As String

#End Region

    '2019.10.29 二割特例対応にて追加

#Region "Field"
    ''' <summary>
    ''' Special-case flag read from the base row and passed with the other class fields to the
    ''' style-name lookup; refreshed on load and whenever a relevant child form closes.
    ''' </summary>
    Private IsNiwaritokureiKbn As Boolean

#End Region


    ''' <summary>
    ''' Rebuilt on every button click, so each opened form receives its own holder containing the
    ''' single entry "1".
    ''' </summary>
    Private gData As GeneralDataHolder

    '2020.10.07 GUIDB No.1020 Start
#Region " Fields "

    ''' <summary>
    ''' Local path of the revision PDF, filled by SetKaiseiInfo during load and checked again on
    ''' each icon click.
    ''' </summary>
    Private m_PdfPath As String = String.Empty

#End Region

#Region " Methods "
    '2020.10.007 G No.1020 END

    Public Sub New()

        MyBase.New()

        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Each listed button carries the FormID of the form it opens; for btnHonsokuKaniInput and
    ''' btnSinOut that ID is rewritten by SetButtonInfo, so the same button opens a different form
    ''' depending on the taxation class and style.
    ''' </summary>
    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSinOut.Click, btnKojInyo.Click, btnIkkatsuOut.Click, btnHonsokuKaniInput.Click, btnShzKentoInput.Click, btnTodokedeInput.Click, btnNofushoInpOut.Click, btnYoshikiSelect.Click
        Try
            gData = New GeneralDataHolder
            gData.GeneralData.Add("1")

            ' DirectCast requires the sender to be a JalnorexMenuButton. Every control listed
            ' in Handles is one.
            FormController.Instance.Open(DirectCast(sender, JalnorexMenuButton).FormID, Me, gData)
        Catch ex As Exception
            ' Any exception while opening the form is shown here and the menu stays open.
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Releasing here pairs with the registration done in Load; exceptions rethrown from
    ''' ExclusionRelease end up in this handler's message box.
    ''' </summary>
    Private Sub frmShzMenu_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            '排他の解除処理
            ExclusionRelease()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmShzMenu_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            '排他制御処理
            If Not ExclusionRegist() Then
                ' ExclusionRegist has already shown the lock error, so the form closes before any
                ' data is read.
                CloseMe()
                Exit Sub
            End If

            Dim gw As ShzMenuBusinessLogicGW = New ShzMenuBusinessLogicGW()
            ' One call returns the client info, the base settings and both 10% return tables, all
            ' of which are used below.
            Dim resultData As ShzMenuResultData = gw.GetData(UserContext)

            Dim bUpdate As Boolean = False

            ' Row 0 is read without a count check; an empty table throws, and the load ends in the
            ' catch block with the label and button routing left unset.
            Dim _komon As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = resultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0)

            '2019.04.03 MOD-S 令和改正改正対応
            Dim _base As ShzBaseData.T_ShzBaseRow = resultData.ShzBase.T_ShzBase(0)
            yoshikiKbn = _base.ShinkokushoYoshikiKbn
            '2019.04.03 MOD-E 令和改正改正対応
            m_KazeiKbn = _komon.KazeiKbn


            'メッセージ制御情報が残っている場合
            If _base.YoshikiMessageKbn = True Then
                'メッセージ存在チェックを行う。
                messageResult = ShzUICommon.CheckShinkokushoYosihikiSelect(yoshikiKbn, m_KazeiKbn, UserContext)

                '表示すべきメッセージがあり、チェックボックスが選択されていない場合
                If messageResult Is Nothing = False AndAlso messageResult.IsCheckBox = True Then
                    'データセットのメッセージフラグを落とす
                    _base.YoshikiMessageKbn = False
                    ' Only marks the change; the write happens once below, together with any
                    ' special-case flag reset.
                    bUpdate = True
                End If
            End If

            ' The special-case flags are checked only for these three style values; for any other
            ' style they are left as stored.
            Dim tokureiYoshikiKbns As String() = {"4", "5", "6"}
            If tokureiYoshikiKbns.Contains(_base.ShinkokushoYoshikiKbn) Then
                '消費税特例設定が「軽減特例5-1」「軽減特例5-2」で、顧問先事業年度が対象期間外の場合
                If _base.KeigenTokurei5_1Kbn OrElse _base.KeigenTokurei5_2Kbn Then
                    ' The client's fiscal year must overlap the eligibility window by starting
                    ' strictly before the upper cutoff and ending strictly after the lower one. A
                    ' year ending exactly on the lower cutoff, or starting exactly on the upper
                    ' one, fails the test, and both flags are cleared.
                    If Not (Me.UserContext.Komonsaki.FromJigyoNendo < New Date(2023, 10, 1) AndAlso Me.UserContext.Komonsaki.ToJigyoNendo > New Date(2019, 9, 30)) Then
                        _base.KeigenTokurei5_1Kbn = False
                        _base.KeigenTokurei5_2Kbn = False
                        bUpdate = True
                    End If
                End If

                If _base.KeigenTokurei5_3Kbn Then
                    ' Same overlap test with an earlier upper cutoff, so a year starting on or
                    ' after that cutoff but before the later one loses 5-3 while keeping 5-1 and
                    ' 5-2.
                    If Not (Me.UserContext.Komonsaki.FromJigyoNendo < New Date(2020, 10, 1) AndAlso Me.UserContext.Komonsaki.ToJigyoNendo > New Date(2019, 9, 30)) Then
                        _base.KeigenTokurei5_3Kbn = False
                        bUpdate = True
                    End If
                End If
            End If

            If bUpdate Then
                ' Saves the ShzBase dataset only when a flag was cleared, so a load that changed
                ' nothing writes nothing.
                gw.SetData(UserContext, resultData.ShzBase)
            End If
            gw = Nothing

            ' These fields, together with m_KazeiKbn set above, must be assigned before the label
            ' and button routines below, which read them.
            fuhyoKbn = _base.FuhyoYoshikiKbn
            '2019.10.29 二割特例対応にて追加
            IsNiwaritokureiKbn = _base.NiwaritokureiKbn

            ' 10%用申告書作成区分2を設定　 
            SetShinkokushoYoshiki2Kbn(resultData)

            ' The label reads yoshiki2Kbn, so it has to run after SetShinkokushoYoshiki2Kbn.
            SetShinkokushoYoushikiLabel()

            '2020.10.07 GUIDB No.1020 Start
            '改正強化情報URL設定
            SetKaiseiInfo()
            '2020.10.007 G No.1020 END

            'ボタン情報設定
            SetButtonInfo()

            '2021.03.02 G No1094 オンラインマニュアルF2ボタンのラベル、ツールチップ変更
            Me.uclBaseFunction.F2KeyText = "ｵﾝﾗｲﾝ" & vbCrLf & "ﾏﾆｭｱﾙ"

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Overrides Sub FormOpend()


        Try
            ' messageResult is set only when Load ran the message check; otherwise it stays
            ' Nothing and this method does nothing.
            If Not messageResult Is Nothing Then
                If messageResult.DialogResult = DialogResult.Yes Then
                    ' The simulated click goes through btn_Click, so the style selection form
                    ' opens exactly as if the user had pressed the button.
                    btnYoshikiSelect.PerformClick()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        Try
            '2019.04.03 MOD-S 令和改正改正対応
            If childFormName.Equals(btnYoshikiSelect.FormID) OrElse childFormName.Equals(btnHonsokuKaniInput.FormID) Then
                '2019.04.03 MOD-E 令和改正改正対応
                Dim resultData As Shz.Data2005.ShzMenuResultData = New Shz.UI.ServiceGateway2005.ShzMenuBusinessLogicGW().GetData(UserContext)
                ' Settings are re-read because the closed child may have changed the style;
                ' m_KazeiKbn keeps its value from load, and nothing is written back here.
                yoshikiKbn = resultData.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
                fuhyoKbn = resultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
                '2019.10.29 二割特例対応にて追加
                IsNiwaritokureiKbn = resultData.ShzBase.T_ShzBase(0).NiwaritokureiKbn

                ' 10%用申告書作成区分2を設定　 
                Call SetShinkokushoYoshiki2Kbn(resultData)

                SetShinkokushoYoushikiLabel()
                'ボタン情報設定
                SetButtonInfo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "ファンクションキー押下処理"

    Private Sub frmHtsMenu_F2KeyDown() Handles Me.F2KeyDown
        Try
            'オンラインマニュアル表示
            Dim util As YurikagoUtil = New YurikagoUtil()
            util.onLineManual(UserContext)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmShzMenu_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closing raises the Closing event, which releases the lock.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closes every form through the controller rather than just this one.
    ''' </summary>
    Private Sub frmShzMenu_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            '画面を一括で閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "排他制御処理"

    Private Function ExclusionRegist() As Boolean
        Try
            '排他の処理
            Dim excltl As ExclusionController = New ExclusionController()
            Dim resultData As MessageInfoData = New MessageInfoData()
            Dim fwkMessageInfoGW As FwkMessageInfoLogicGW = New FwkMessageInfoLogicGW
            '排他の登録パラメータ作成
            exParam.ExclusionGuid = System.Guid.NewGuid.ToString()
            ' A fresh GUID identifies this registration; the parameters stay in the exParam field,
            ' so ExclusionRelease later checks and releases the same entry.
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID         '顧問先 内部ID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzM"
            Dim exResData As ExclusionResultData = excltl.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Submenu, False)

            ' A False result means registration failed; the message text is looked up by the key
            ' Exclusion_Err_Submenu and shown before returning False.
            If exResData.CheckResult = False Then
                resultData = fwkMessageInfoGW.GetMessageInfo(UserContext, "Exclusion_Err_Submenu", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(resultData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            ' Exceptions go to the caller; in Load that is the catch block, which shows the error
            ' without closing the form.
            Throw ex
        End Try
    End Function

    Private Sub ExclusionRelease()
        Try
            '排他の解除処理
            Dim excltl As ExclusionController = New ExclusionController()
            Dim releaseResult As Boolean
            'チェック
            Dim exChkData As ExclusionResultData = excltl.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
            If exChkData.CheckResult = False Then
                releaseResult = excltl.ExclusionRelease(UserContext, exParam, True)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 申告書様式ラベル設定処理
    ''' </summary>
    ''' <history>
    ''' <para>2014.6.3 アプリⅡ展開</para>
    ''' </history>
    Private Sub SetShinkokushoYoushikiLabel()
        ' The text is "様式：" followed by whatever the name lookup returns for the current field
        ' values.
        lblShinkokushoYoshiki.Text = String.Format("様式：{0}", ShzUICommon.GetShinkokushoYoshiName(yoshikiKbn, m_KazeiKbn, fuhyoKbn, yoshiki2Kbn, IsNiwaritokureiKbn))

    End Sub

    ''' <summary>
    ''' ボタン情報設定処理
    ''' </summary>
    Private Sub SetButtonInfo()
        '【№25】メニューの情報入力の名称変更対応
        If m_KazeiKbn.Equals("1") Then
            'ボタン名称を表示
            btnHonsokuKaniInput.Text = " 11 消費税情報入力（簡易課税）"
            ' Class "1" selects the simple-taxation input form per style; for example, yoshikiKbn
            ' "5" gives frmShzVR030KaniInput. A style outside "0" to "6" leaves the previous
            ' FormID unchanged.
            If yoshikiKbn.Equals("0") Then
                btnHonsokuKaniInput.FormID = "frmShzKaniInput"
            ElseIf yoshikiKbn.Equals("1") Then
                btnHonsokuKaniInput.FormID = "frmShz8PerKaniInput"
            ElseIf yoshikiKbn.Equals("2") Then
                btnHonsokuKaniInput.FormID = "frmShz6ShuKaniInput"
            ElseIf yoshikiKbn.Equals("3") Then
                btnHonsokuKaniInput.FormID = "frmShzV272KaniInput"
            ElseIf yoshikiKbn.Equals("4") Then
                btnHonsokuKaniInput.FormID = "frmShz10PerKaniInput"
            ElseIf yoshikiKbn.Equals("5") Then
                btnHonsokuKaniInput.FormID = "frmShzVR030KaniInput"
            ElseIf yoshikiKbn.Equals("6") Then
                btnHonsokuKaniInput.FormID = "frmShzVR051KaniInput"
            End If
        ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
            'ボタン名称を表示
            btnHonsokuKaniInput.Text = " 11 消費税情報入力（本則課税）"
            ' For classes "0" and "2", styles "1" and "2" share one form, unlike the simple
            ' branch. Any other class value leaves both the button text and FormID unchanged.
            If yoshikiKbn.Equals("0") Then
                btnHonsokuKaniInput.FormID = "frmShzHonsokuInput"
            ElseIf yoshikiKbn.Equals("1") OrElse yoshikiKbn.Equals("2") Then
                btnHonsokuKaniInput.FormID = "frmShz8PerHonsokuInput"
            ElseIf yoshikiKbn.Equals("3") Then
                btnHonsokuKaniInput.FormID = "frmShzV272HonsokuInput"
            ElseIf yoshikiKbn.Equals("4") Then
                btnHonsokuKaniInput.FormID = "frmShz10PerHonsokuInput"
            ElseIf yoshikiKbn.Equals("5") Then
                btnHonsokuKaniInput.FormID = "frmShzVR030HonsokuInput"
            ElseIf yoshikiKbn.Equals("6") Then
                btnHonsokuKaniInput.FormID = "frmShzVR051HonsokuInput"
            End If
        End If

        '提出用ボタン設定
        If yoshikiKbn.Equals("0") Then
            ' The submission output form depends only on the style, not on the taxation class; for
            ' example, "3" gives frmShzV272TeiOut.
            btnSinOut.FormID = "frmShzTeiOut"
        ElseIf yoshikiKbn.Equals("1") Then
            btnSinOut.FormID = "frmShz8PerTeiOut"
        ElseIf yoshikiKbn.Equals("2") Then
            btnSinOut.FormID = "frmShz6ShuTeiOut"
        ElseIf yoshikiKbn.Equals("3") Then
            btnSinOut.FormID = "frmShzV272TeiOut"
        ElseIf yoshikiKbn.Equals("4") Then
            btnSinOut.FormID = "frmShz10PerTeiOut"
        ElseIf yoshikiKbn.Equals("5") Then
            btnSinOut.FormID = "frmShzVR030TeiOut"
        ElseIf yoshikiKbn.Equals("6") Then
            btnSinOut.FormID = "frmShzVR051TeiOut"
        End If

    End Sub

    ''' <summary>
    ''' 10%用申告書作成区分2を設定する
    ''' </summary>
    ''' <param name="resultData"></param>
    Private Sub SetShinkokushoYoshiki2Kbn(ByVal resultData As ShzMenuResultData)
        ' Same class split as SetButtonInfo: "0" or "2" reads the general table, and every other
        ' value, including "1", reads the simple table; both read row 0 without a count check.
        If m_KazeiKbn = "0" OrElse m_KazeiKbn = "2" Then
            yoshiki2Kbn = resultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ShinkokushoYoshiki2Kbn
        Else
            yoshiki2Kbn = resultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).ShinkokushoYoshiki2Kbn
        End If
    End Sub

#Region "改正強化情報PDF"

    Private Sub SetKaiseiInfo()

        '改正強化情報のURLを設定
        m_PdfPath = PathInfo.GetHelpChmPath(False) & String.Format("spr{0}{1}.pdf", UserContext.SubSystemID, UserContext.SubSystemVersion)
        ' In the cloud, the path is replaced by FileDownload's return value when the file exists
        ' there; otherwise the original path stays and the local existence check below decides.
        If AccessController.Instance.isCloud Then
            Dim util As New CloudUtil
            If util.CloudFileExists(m_PdfPath) Then
                m_PdfPath = util.FileDownload(m_PdfPath)
            End If
        End If

        'PDFファイルが存在しない場合アイコンを非表示
        If IO.File.Exists(m_PdfPath) = False Then
            ' A disabled picture box raises no Click, so the handler below is reached only when
            ' the file existed at load.
            Me.picKaiseiInfo.Cursor = Cursors.Arrow
            Me.picKaiseiInfo.Enabled = False
        End If

    End Sub

    Private Sub picKaiseiInfo_Click(sender As Object, e As EventArgs) Handles picKaiseiInfo.Click

        Try
            'PDFファイルを起動させる
            If IO.File.Exists(m_PdfPath) Then
                ' Opens the PDF with whatever application Windows associates with the file; any
                ' failure, such as having no associated reader, shows the warning below.
                Call System.Diagnostics.Process.Start(m_PdfPath)
            End If

        Catch ex As Exception

            UIUtil.ShowWarningMessage("改正強化情報PDFを開くことができませんでした。" & vbCrLf & "Adobe Readerがセットアップされているか確認してください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)
        End Try

    End Sub

#End Region

End Class
