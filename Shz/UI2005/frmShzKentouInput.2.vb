' Code-behind for a consumption-tax review input form: on load it takes two update locks, one for
' the client and one for the accounting subsystem, and then fills the screen from the client
' master, per-period business results, filed notifications, staff data and saved review data.
' Closing is the single save point: the confirm button and F12 both just close the form, and the
' Closing handler validates, saves and then releases both locks. The isExclusionErr flag set
' during load tells Closing to skip the save and only release locks. F9 refills the period-3
' column, either from the client master or from the accounting subsystem when a matching user
' context for it exists.
Imports System.ComponentModel
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

Partial Public Class frmShzKentouInput
    Inherits FormBase

    Private Sub frmShzKentouInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim exController As New ExclusionController
            Dim objMsgData As New MessageInfoData
            Dim objMsg As New FwkMessageInfoLogicGW
            ' Each lock gets its own new GUID, so the client lock and the accounting-subsystem
            ' lock are registered and released as separate entries.
            exParam.ExclusionGuid = Guid.NewGuid.ToString
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzF"
            exZaiParam.ExclusionGuid = Guid.NewGuid.ToString
            exZaiParam.JimushoID = UserContext.JimushoID
            exZaiParam.UserID = UserContext.User.UserID
            exZaiParam.NaibuID = UserContext.Komonsaki.NaibuID
            exZaiParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exZaiParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exZaiParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exZaiParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exZaiParam.SubSystemID = "Zai"
            exZaiParam.DetailesFuncID = "ZtS"
            Dim rtn As ExclusionResultData
            ' Locks are taken in order, client first; if it fails, the accounting-subsystem lock
            ' is never registered and the form closes at once.
            rtn = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Updating, False)
            If rtn.CheckResult = False Then '排他制御チェック：該当顧問先
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                ' Setting this flag makes the Closing handler skip validation and saving for this
                ' close.
                isExclusionErr = True
                CloseMe()
                Exit Sub
            End If
            rtn = exController.ExclusionRegister(UserContext, exZaiParam, ExclusionResultData.ExclusionLevel.Updating, False)
            If rtn.CheckResult = False Then '排他制御チェック：該当財務会計システム 
                UIUtil.ShowMessage(UserContext, "Zai_Err_ZaiExclusion", "", "", "", "", "", "")
                isExclusionErr = True
                CloseMe()
                Exit Sub
            End If

            ' The fixed guide text for this form is looked up by FormID and shown in the guide
            ' label.
            Dim obj As New FwkFixGuideLogicGW
            Me.lblKoteiGuide.Text = obj.GetGuideData(UserContext, FormID).GetGuideinfo(FormID)

            ' ファンクションボタン設定
            JalnorexFunctionControl1.F9KeyText = F9KeyString
            ' F9 is enabled only after both locks succeed; the key reloads period-3 values (see
            ' the F9 handler).
            JalnorexFunctionControl1.F9Enabled = True

            ' Runs only when both locks are held; any exception it raises is caught by the catch
            ' below and shown as a load error.
            InitializeForm()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。" _
                                    , ex _
                                    , MessageBoxButtons.OK, MessageBoxIcon.Error _
                                    , False)
        End Try
    End Sub

    Private Sub frmShzKentouInput_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            If Not isExclusionErr Then
                ' When validation fails, the close is cancelled and the locks stay held so the
                ' user can correct the input.
                If CheckInputData() = True Then

                    ' The business-results table and the review-information table are built from
                    ' the screen and sent together in one SetData call.
                    Dim data = New ShzKentouInputResultData
                    Dim logic = New ShzKentouInputBusinessLogicGW

                    '決算業績データーの設定
                    data.ShzKomonsakiEigyoSeisekiData = Me.SetKomonsakiEigyosaki()

                    '検討情報データの設定
                    data.ShzKentoInfoData = Me.SetKentoInfo()

                    ' On a save failure the close is cancelled before rethrowing, so the release
                    ' block below is skipped, the locks stay held, and an outer catch shows the
                    ' message.
                    Try
                        logic.SetData(UserContext, data)
                    Catch
                        e.Cancel = True
                        Throw
                    End Try

                Else
                    '入力チェックNg
                    e.Cancel = True
                End If
            End If
            ' Runs on every close that goes ahead, including when Load failed. Each lock
            ' is checked and released on its own, so the result for the client lock does not
            ' decide whether the accounting-system lock is released.
            If Not e.Cancel Then
                Dim exController As New ExclusionController
                ' Each lock is checked at level None, and it is released only when the check
                ' returns CheckResult False.
                Dim rtn As ExclusionResultData = exController.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
                If rtn.CheckResult = False Then 'Okだった場合の情報
                    exController.ExclusionRelease(UserContext, exParam, True)   '解除処理
                End If
                rtn = exController.ExclusionCheck(UserContext, exZaiParam, ExclusionResultData.ExclusionLevel.None, False)
                If rtn.CheckResult = False Then 'Okだった場合の情報
                    exController.ExclusionRelease(UserContext, exZaiParam, True)   '解除処理
                End If
            End If

        Catch ex As Pap05InvalidOperationException
            ' This exception type shows only its own message, while any other error gets the
            ' generic closing-error text.
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only closes the form; the save happens in the Closing handler.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            'Me開放
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub cboHanteiTanto_TextChanging(ByVal sender As Object, ByVal e As TextChangingEventArgs) Handles cboHanteiTanto.TextChanging
        Try
            ' The length limit is in bytes of code page 932, not in characters, so characters that
            ' encode to two bytes count twice; for example ten such characters reach exactly 20
            ' and are accepted, but an eleventh makes 22 and the change is refused.
            If Encoding.GetEncoding(932).GetBytes(e.Result).Length > 20 Then
                e.Cancel = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' In item-help mode, clicking the sheet shows help for the clicked column; outside that mode
    ''' the click is ignored.
    ''' </summary>
    Private Sub shtHonnendoInfo_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles shtHonnendoInfo.MouseDown
        Try
            If HelpController.Instance.IsItemHelp Then
                Dim sheet = CType(sender, JalnorexSheet)
                Dim cellPoint As Position = sheet.Controller.GetClickedCell(e)
                ' Clicks outside the column range are skipped, and the help key is the sheet name
                ' plus the 1-based column, e.g. column 0 of shtHonnendoInfo gives
                ' "shtHonnendoInfo1".
                If 0 <= cellPoint.Column AndAlso cellPoint.Column <= sheet.Columns.Count - 1 Then
                    sheet.Controller.ShowCellHelp(String.Format("{0}{1}", sheet.Name, cellPoint.Column + 1))
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 1.5.2.2.3 顧問先情報.5 consistency check
    ''' </summary>
    Private Sub txtItaru_Validated(sender As Object, e As EventArgs) Handles _
        txtItaru1.Validated,
        txtItaru2.Validated,
        txtItaru3.Validated,
        txtItaru4.Validated
        ' The matching check box is found by name: the prefix of chkDai6shu3 without its last
        ' character, plus the last character of the editor's name. For example, txtItaru2 leads to
        ' a control whose name contains "chkDai6shu2".
        Dim txt = DirectCast(sender, JalnorexDateTimeEditor2)
        Dim chk = pnlKentouInfo.Controls.OfType(Of JalnorexCheckEditor).Where(Function(ct) ct.Name.Contains(chkDai6shu3.Name.Substring(0, chkDai6shu3.Name.Length - 1) & txt.Name.Substring(txt.Name.Length - 1))).ElementAtOrDefault(0)
        ' The check box's visibility follows the date entered in the matching period's "to"
        ' editor, so each period column shows or hides its own sixth check box.
        chk.Visible = GetDai6shuVisibleValue(txt.Value)
    End Sub

    ''' <summary>
    ''' 画面初期化処理
    ''' </summary>
    Private Sub InitializeForm()
        Try

            Dim sResultData = New ShzKentouInputResultData
            Dim sTodokedeResultData1 = New ShzKentouInputResultData
            Dim sTodokedeResultData2 = New ShzKentouInputResultData
            Dim sKomonsakiKomonsakiEigyoSeisekiData1 As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
            Dim sTodokedeResultDataShokuin = New ShzKentouInputResultData
            Dim sShzKentoInfoResultData = New ShzKentouInputResultData
            Dim logic = New ShzKentouInputBusinessLogicGW

            ' Kisu from the first client row is the current period number, and every other period
            ' on the screen is found relative to it.
            sResultData = logic.GetKomonsakiData(UserContext)

            Dim kisu = NullReplace.NInt(sResultData.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)("Kisu"))
            If kisu = 0 Then
                '納期数が無い場合
                '却下、処理中断
                ShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotFoundKisu")
                ' Marking this as an exclusion error makes the close that follows skip saving and
                ' only release the locks.
                isExclusionErr = True
                Me.Close()
                Exit Sub
            End If


            If sResultData.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Rows.Count > 0 Then
                sKomonsakiKomonsakiEigyoSeisekiData1 = sResultData.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

                '決算事業所データを取得する.
                Dim eigyoSeisekiData = logic.GetKomonsakiEigyoSeisekiData(UserContext)

                '当年度
                Me.ShowKomonsakiEigyosakiTounen(GetEigyoSeisekiData(eigyoSeisekiData, kisu), sResultData)
                '前前年度
                Me.ShowKomonsakiEigyosakiZenzennen(GetEigyoSeisekiData(eigyoSeisekiData, kisu - 2))
                '前年度
                Me.ShowKomonsakiEigyosakiZennen(GetEigyoSeisekiData(eigyoSeisekiData, kisu - 1))
                '翌年
                Me.ShowKomonsakiEigyosakiYokunen(GetEigyoSeisekiData(eigyoSeisekiData, kisu + 1))
                ' The four per-period results hold copies made by ImportRow, so the source set can
                ' be disposed once all of them are built.
                eigyoSeisekiData.Dispose()
            End If

            ' The same variable is reused for both notification lookups; each call passes a pair
            ' of notification constants for the last fiscal year of the client.
            sTodokedeResultData1 = logic.GetTodokedeshoData(UserContext, UserContext.Komonsaki.ToJigyoNendo, ShzKazeiJigyoshaSentakuTodokedesho, ShzKazeiJigyoshaSentakuHutekiyoTodokedesho)
            'データを設定する
            Me.ShowShzKazeiJigyoshaSentakuTodokedesho(sTodokedeResultData1)

            sTodokedeResultData1 = logic.GetTodokedeshoData(UserContext, UserContext.Komonsaki.ToJigyoNendo, ShzKaniKazeiSeidoSentakuTodokedesho, ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho)
            ' データを設定する
            Me.ShowShzKaniKazeiseidoSentakuTodokedesho(sTodokedeResultData1)

            ' Staff data is loaded after the notification sections, and the saved review
            ' information is shown last.
            sTodokedeResultDataShokuin = logic.GetShokuinData(UserContext)
            ' データを設定する
            Me.SetShokuinInfo(sTodokedeResultDataShokuin)

            '消費税検討情報の取得
            sShzKentoInfoResultData = logic.GetKentoInfoData(UserContext)
            ShowShzKentoInfo(sShzKentoInfoResultData)

        Catch ex As Exception
            ' Errors are passed up to the Load handler's catch, which shows them as a load error.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns a new result set whose business-results table holds at most one row, the first one
    ''' whose Kisu equals the given period, or no rows if none matches.
    ''' </summary>
    Private Function GetEigyoSeisekiData(ByVal eigyoSeisekiData As ShzKomonsakiEigyoSeisekiData, ByVal kisu As Integer) As ShzKentouInputResultData

        Dim foundRows As ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow()
        Dim sKomonsakiEigyoSeisekiData = New ShzKentouInputResultData
        ' The filter is built from the integer, e.g. "Kisu = 9", with no sort order, so when
        ' several rows match, the one taken is the first the Select call returns.
        foundRows = CType(eigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki, DataTable).Select(String.Format("Kisu = {0}", kisu), "")
        If foundRows.Length > 0 Then
            sKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.ImportRow(foundRows(0))
        End If

        Return sKomonsakiEigyoSeisekiData

    End Function

    ''' <summary>
    ''' F9キー押下時処理
    ''' </summary>
    Private Sub frmShzKentouInput_F9KeyDown() Handles JalnorexFunctionControl1.F9KeyDown
        Try
            Dim eigyoSeisekiData As ShzKentouInputResultData
            Dim objMsg As New FwkMessageInfoLogicGW
            ' Nothing happens unless the confirmation message is found and the user answers Yes.
            Dim pMsg As MessageInfoData = objMsg.GetMessageInfo(UserContext, ShzCfmMsgID, "", "", "", "", "", "")

            If Not IsNothing(pMsg) Then
                If UIUtil.ShowConfirmMessage(pMsg.MessageContents, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) = Windows.Forms.DialogResult.Yes Then
                    'データを更新する
                    Dim suc As UserContextData = FormController.Instance.Copy2NewUserContext(UserContext)
                    ' The context is copied first so the lookup for the accounting subsystem does
                    ' not alter this form's own UserContext. A Nothing result selects the
                    ' client-master source below.
                    suc = New FwkKomonsakiUtilLogicGW().GetSubSystemUserContextbyJigyoNendoisMatch(suc, "Zai")
                    If IsNothing(suc) Then
                        eigyoSeisekiData = New ShzKentouInputResultData
                        Dim logic = New ShzKentouInputBusinessLogicGW
                        eigyoSeisekiData = logic.GetKomonsakiData(UserContext)
                        ' Only the period-3 controls are filled, and null columns leave the
                        ' current screen value unchanged.
                        If eigyoSeisekiData.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Rows.Count > 0 Then
                            Dim shzKomonsakiInfo = eigyoSeisekiData.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
                            With shzKomonsakiInfo
                                txtKi3.Value = .Kisu

                                If Not .IsFromJigyoNendoNull Then txtJi3.DBValue = .FromJigyoNendo
                                If Not .IsToJigyoNendoNull Then txtItaru3.DBValue = .ToJigyoNendo
                                If Not .IsKazeiKbnNull Then
                                    ' Any non-null value other than "2" or "1" selects optMenzei3.
                                    If .KazeiKbn = "2" Then
                                        optHonsoku3.Checked = True
                                    ElseIf .KazeiKbn = "1" Then
                                        optKani3.Checked = True
                                    Else
                                        optMenzei3.Checked = True
                                    End If
                                End If
                                If Not .IsJigyoKbn1Null Then chkDai1shu3.Checked = .JigyoKbn1
                                If Not .IsJigyoKbn2Null Then chkDai2shu3.Checked = .JigyoKbn2
                                If Not .IsJigyoKbn3Null Then chkDai3shu3.Checked = .JigyoKbn3
                                If Not .IsJigyoKbn4Null Then chkDai4shu3.Checked = .JigyoKbn4
                                If Not .IsJigyoKbn5Null Then chkDai5shu3.Checked = .JigyoKbn5
                                ' Visibility is set after txtItaru3 has received ToJigyoNendo, so
                                ' it reflects the newly loaded date.
                                chkDai6shu3.Visible = Me.GetDai6shuVisibleValue(txtItaru3.Value)
                                If Not .IsJigyoKbn6Null Then chkDai6shu3.Checked = .JigyoKbn6
                            End With
                        End If

                    Else
                        '消費税検討情報に初期表示消費税金額データを設定する.
                        '2013.04.11 会計システムからデータを引用する為の初期表示をZaiServiceのコントロールでデータ取得に移行.
                        Dim oDaiko = InstanceUtil.CreateInstance("Zai.Sh.UI.ServiceGateway.dll", "ZaiShShohizeiCalcLogicGW")
                        Dim oResult As DataSet
                        With oDaiko
                            oResult = InstanceUtil.ExcuteInstanceMethod(oDaiko, "ShohizeiKentoInfoInyo", suc)
                        End With
                        If Not oResult Is Nothing Then
                            If oResult.Tables.Count > 0 Then
                                If oResult.Tables("C_ZaiShohizeiKentoInyoInfo").Rows.Count > 0 Then
                                    Dim row As DataRow = oResult.Tables("C_ZaiShohizeiKentoInyoInfo").Rows(0)
                                    txtKi3.Value = row("Kisu")
                                    If row("FromJigyoNendo") IsNot Nothing Then
                                        txtJi3.DBValue = row("FromJigyoNendo")
                                    End If
                                    If row("ToJigyoNendo") IsNot Nothing Then
                                        txtItaru3.DBValue = row("ToJigyoNendo")
                                    End If

                                    ' Unlike the client-master path, only "0", "1" and "2" change
                                    ' the options; any other value leaves all three as they were.
                                    ' Each branch sets all three options explicitly.
                                    Dim kazeikbn As String = NullReplace.NStr(row("KazeiKbn"))
                                    If kazeikbn = "0" Then
                                        optMenzei3.Checked = True
                                        optHonsoku3.Checked = False
                                        optKani3.Checked = False
                                    ElseIf kazeikbn = "1" Then
                                        optMenzei3.Checked = False
                                        optHonsoku3.Checked = False
                                        optKani3.Checked = True
                                    ElseIf kazeikbn = "2" Then
                                        optMenzei3.Checked = False
                                        optHonsoku3.Checked = True
                                        optKani3.Checked = False
                                    End If

                                    ' In this path the check boxes are always overwritten, using
                                    ' the null-replacing helper, rather than being skipped for
                                    ' null columns.
                                    chkDai1shu3.Checked = NullReplace.NBool(row("JigyoKbn1"))
                                    chkDai2shu3.Checked = NullReplace.NBool(row("JigyoKbn2"))
                                    chkDai3shu3.Checked = NullReplace.NBool(row("JigyoKbn3"))
                                    chkDai4shu3.Checked = NullReplace.NBool(row("JigyoKbn4"))
                                    chkDai5shu3.Checked = NullReplace.NBool(row("JigyoKbn5"))

                                    ' As in the other path, the sixth check box's visibility is
                                    ' taken from the newly set txtItaru3 date before its checked
                                    ' state is applied.
                                    chkDai6shu3.Visible = Me.GetDai6shuVisibleValue(txtItaru3.Value)
                                    chkDai6shu3.Checked = NullReplace.NBool(row("JigyoKbn6"))

                                    ' Only this path also fills the period-3 sales, purchase, tax
                                    ' and payroll amount editors.
                                    txtKazeiUriage3.DBValue = NullReplace.NDec(row("KazeiUriagedaka"))
                                    txtKamikiKazeiUriage3.DBValue = NullReplace.NDec(row("KamikiKazeiUriage"))
                                    txtKamikiKyuyoShiharaiGaku3.DBValue = NullReplace.NDec(row("KamikiKyuyoShiharaiGaku"))

                                    txtKariukeShz3.DBValue = NullReplace.NDec(row("KariukeShohizeigaku"))
                                    txtKazeiShire3.DBValue = NullReplace.NDec(row("KazeiShiiredaka"))
                                    txtKaribaraiShz3.DBValue = NullReplace.NDec(row("KaribaraiShohizeigaku"))
                                    txtZeigakuHonsoku3.DBValue = NullReplace.NDec(row("HonsokuZeigaku"))
                                    txtZeigakuKani3.DBValue = NullReplace.NDec(row("KaniZeigaku"))
                                End If
                            End If
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F10キー押下時処理
    ''' </summary>
    Private Sub frmShzKentouInput_F10KeyDown() Handles JalnorexFunctionControl1.F10KeyDown
        Try
            '確定ボタンにフォーカスを設定
            btnAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時処理
    ''' </summary>
    Private Sub frmShzKentouInput_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown
        Try
            'Me開放
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下時処理
    ''' </summary>
    Private Sub frmShzKentouInput_SF12KeyDown() Handles JalnorexFunctionControl1.SF12KeyDown
        Try
            'すべてを閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
