' Provides a base for the pages of a tree-style consumption tax input form, keeping the shared
' result dataset and user context that the parent frmShzTreeInputBase hands over when a page is
' selected. The flow is the same each time: SetData moves screen values into m_CommonDS,
' ExecAutoCalc runs the full calculation on the server gateway and merges the result back, and
' ShowData repaints. This happens when a numeric or combo editor loses focus, when the page is
' left or closed, and, without SetData, right after a page is selected. An ArgumentException from
' that flow is reported as an over-large input value.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI2005.ShzUICommon
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Public Class frmShzTreePageBase
    Inherits TreePageBase2

#Region "宣言部"

    ''' <summary>
    ''' Stays Nothing until InitializeBase runs, so the Validating handler skips recalculation on a
    ''' page that has not been initialized.
    ''' </summary>
    Protected m_CommonDS As ShzCommonResultData

    Protected m_UserContext As UserContextData

    ''' <summary>
    ''' Copied from the first client info row in InitializeBase; only subclasses can read it.
    ''' </summary>
    Protected m_HojinKojinKbn As Boolean

    ''' <summary>
    ''' Taken from the first client info row; IsHonsoku reads it to decide which calculation
    ''' ExecAutoCalc runs.
    ''' </summary>
    Protected m_KazeiKbn As String = String.Empty

    ''' <summary>
    ''' Set once Initialize has run, so a page that is selected again keeps its first
    ''' initialization.
    ''' </summary>
    Protected m_IsInitialized As Boolean = False

    ''' <summary>
    ''' True only while PageAfterSelect runs, so that PageBeforeSelect skips SetData and PageCheck.
    ''' </summary>
    Protected m_IsPageAfterSelecting As Boolean = False

    ''' <summary>
    ''' True only while the Validating handler recalculates, for subclasses to test.
    ''' </summary>
    Protected m_IsFocusChanging As Boolean = False

#End Region

#Region "メンバーへのアクセス"

    Public ReadOnly Property CommonDS() As ShzCommonResultData
        Get
            Return m_CommonDS
        End Get
    End Property

    Public Property UserContext() As UserContextData
        Get
            Return m_UserContext
        End Get
        Set(ByVal value As UserContextData)
            m_UserContext = value
        End Set
    End Property

    ''' <summary>
    ''' 画面が本則課税のものを出力する画面かを示す
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected ReadOnly Property IsHonsoku() As Boolean
        Get
            ' Any value other than "0", "1" or "2", including the initial empty string, leaves the
            ' Get without a Return and yields False, so the simplified calculation is used.
            If m_KazeiKbn = "1" Then
                '簡易課税の場合
                Return False
            ElseIf m_KazeiKbn = "0" OrElse m_KazeiKbn = "2" Then
                '本則課税、事前確定の場合
                Return True
            End If
        End Get
    End Property

#End Region

#Region "フォームロード処理"

    Private Sub frmShzTreePageBase_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Hooks the Validating event of every numeric and combo editor on the page when it loads.
        Try
            'コントロールをバインドする
            AddValidatingHandle(Me)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "コントロールのフォーカスアウト処理"
    '
    Private Sub NumericControl_Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
        Try
            ' Runs only after InitializeBase has set CommonDS, so focus changes before the page is
            ' first selected do no calculation.
            m_IsFocusChanging = True

            If Not CommonDS Is Nothing Then
                SetData()
                ExecAutoCalc()
                ShowData()
            End If

        Catch ex As ArgumentException
            ' Sends focus back to the editor that raised the overflow. e.Cancel is not set, so the
            ' focus move still goes ahead.
            CType(sender, Control).Focus()
            UIUtil.ShowErrorMessage("入力された値が大きすぎます。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            m_IsFocusChanging = False
        End Try
    End Sub

#End Region

#Region "ファンクションキー押下処理"
    Private Sub frmShzShinkokushoKani_F10KeyDown() Handles Me.F10KeyDown
        Try
            ' Moving focus to the button makes the current editor raise Validating, which saves
            ' and recalculates before any later action.
            Me.btnAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "次項ボタン押下処理"

    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            ' ShowData is not called here because the page is either closed or left next.
            Try
                'データの保持、計算処理の実施
                SetData()
                ExecAutoCalc()
            Catch ex As ArgumentException
                UIUtil.ShowErrorMessage("入力された値が大きすぎます。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Exit Sub
            End Try

            ' CType throws if the parent is not a frmShzTreeInputBase, and the outer handler then
            ' shows the general error.
            Dim Form As frmShzTreeInputBase = CType(Me.ParentForm, frmShzTreeInputBase)

            '最後のページならば、画面を閉じる
            If Me.IsLastPage Then
                ' Closing the parent form ends input on the last page. Other pages move to the
                ' next one.
                Form.Close()
                Exit Sub
            End If

            '次の項目に移動
            MoveNext()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "動的メソッド（オーバーライドして使用）"

    ''' <summary>画面初期処理</summary>
    ''' <remarks></remarks>
    Protected Overridable Sub Initialize()

    End Sub

#End Region

#Region "動的メソッド（オーバーライドしない）"

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            'データを保持する
            Try
                ' When called from PageAfterSelect, the controls have not been filled yet, so
                ' saving them would overwrite the dataset with stale screen values.
                If Not m_IsPageAfterSelecting Then
                    SetData()
                End If

                '自動計算を行う
                ExecAutoCalc()

                'データセットの内容を表示する
                ShowData()

            Catch ex As ArgumentException
                UIUtil.ShowErrorMessage("入力された値が大きすぎます。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                ' Returns True without PageCheck after the overflow message.
                Return True
            End Try

            If Not m_IsPageAfterSelecting Then
                '処理の継続を示す結果を返す
                Return PageCheck()
            Else
                ' After a selection only the recalculated data is shown, and False is returned
                ' without running PageCheck.
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 画面処理用初期処理を呼ぶ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Reset in Finally, so an exception here cannot leave PageBeforeSelect permanently
            ' skipping SetData.
            m_IsPageAfterSelecting = True

            Dim Form As frmShzTreeInputBase = CType(Me.ParentForm, frmShzTreeInputBase)

            ' Exits if the parent form has not loaded its common dataset yet, and the page stays
            ' uninitialized.
            If IsNothing(Form) OrElse IsNothing(Form.m_CommonDS) Then
                Exit Sub
            End If

            ' Receives the parent's own dataset object, so every page works on the same shared
            ' data.
            InitializeBase(Form.UserContext, Form.m_CommonDS)

            ' m_IsInitialized is still False if InitializeBase found no client info row, so the
            ' recalculate-and-show pass is skipped too.
            If m_IsInitialized Then
                '2004年税制度対応　F取引先情報連動対応(前画面F8で選択した値を設定)
                PageBeforeSelect()
            End If
        Catch ex As Exception
            Throw ex
        Finally
            m_IsPageAfterSelecting = False
        End Try
    End Sub

    ''' <summary>取引先選択画面の呼び出し（[F8]キー押下時に呼び出し）</summary>
    ''' <param name="meisai">内訳書コントロール</param>
    ''' <remarks>取引先選択画面が動作する</remarks>
    Protected Sub GetTorihikisaki(ByVal meisai As uclShzKanpuShisanMeisai)

        Try
            ' Gives up if the detail control reports an invalid number or date, so the dialog
            ' never starts from bad input.
            If meisai.IsErrorNumber() = True Then Exit Sub
            If meisai.IsErrorDate() = True Then Exit Sub

            '編集終了アクション
            meisai.shtKanpuShisan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeaveCell)

            ' Leaving the cell and moving focus commits the pending cell edit before the row's
            ' values are read.
            Me.btnAffirmation.Focus()

            ' Repaint stays off until the selected values are written back, so partial updates are
            ' not drawn.
            meisai.shtKanpuShisan.Redraw = False

            Const ColIndex_HENKANKIN_KYE As Integer = 1
            Const ColIndex_NENGO As Integer = 2
            Const ColIndex_YEAR As Integer = 3
            Const ColIndex_MONTH As Integer = 5
            Const ColIndex_DATE As Integer = 7
            Const ColIndex_TORIHIKISAKI_NO As Integer = 11
            Const ColIndex_TORIHIKISAKI As Integer = 12
            Const ColIndex_SHOZAICHI As Integer = 13

            ' Both flags are only set inside the dialog block. Their messages are shown after the
            ' sheet is redrawn.
            Dim EmptyFlg As Boolean = False
            Dim autoCutFlg As Boolean = False

            ' 取引先選択コントロールへの設定値を保持する変数
            Using frm As New Jalnorex.Ixvorio.Common.UI.frmCmmTorihikisakiSelect

                'インボイス登録番号
                If NullReplace.NStr(meisai.shtKanpuShisan.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(ColIndex_TORIHIKISAKI_NO, meisai.shtKanpuShisan.ActivePosition.Row))) <> "" Then
                    ' The sheet holds the registration number without its "T" prefix, so the
                    ' prefix is added before it goes to the dialog and removed when a choice comes
                    ' back.
                    frm.InvoiceNumber = "T" + NullReplace.NStr(meisai.shtKanpuShisan.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(ColIndex_TORIHIKISAKI_NO, meisai.shtKanpuShisan.ActivePosition.Row)))
                End If

                '取引先
                frm.TorihikisakiName = NullReplace.NStr(meisai.shtKanpuShisan.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(ColIndex_TORIHIKISAKI, meisai.shtKanpuShisan.ActivePosition.Row))).Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, "")

                '所在地
                frm.TorihikisakiAddress = NullReplace.NStr(meisai.shtKanpuShisan.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(ColIndex_SHOZAICHI, meisai.shtKanpuShisan.ActivePosition.Row))).Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, "")

                Dim dUtil As New DateUtil
                Dim referenceDate As Date

                '変換金銀からの読込時は事業期間で抽出
                If NullReplace.NBool(meisai.shtKanpuShisan(ColIndex_HENKANKIN_KYE, meisai.shtKanpuShisan.ActivePosition.Row).Value) Then
                    ' Rows marked in the HENKANKIN_KYE column search over the client's fiscal
                    ' period instead of a single date.
                    frm.ReferenceDateFrom = UserContext.Komonsaki.FromJigyoNendo
                    frm.ReferenceDateTo = UserContext.Komonsaki.ToJigyoNendo
                Else
                    ' Searches the era list for the row's era name. If none matches, or year,
                    ' month or day is blank, referenceDate keeps the default Date value.
                    For index As Integer = 0 To dUtil.JapaneseEraInfoCollectionCount - 1

                        If meisai.shtKanpuShisan(ColIndex_NENGO, meisai.shtKanpuShisan.ActivePosition.Row).Text = dUtil.JapaneseEraInfoCollectionInfo(index).Name Then

                            If meisai.shtKanpuShisan(ColIndex_YEAR, meisai.shtKanpuShisan.ActivePosition.Row).Text = String.Empty Then
                                Exit For
                            End If

                            If meisai.shtKanpuShisan(ColIndex_MONTH, meisai.shtKanpuShisan.ActivePosition.Row).Text = String.Empty Then
                                Exit For
                            End If
                            If meisai.shtKanpuShisan(ColIndex_DATE, meisai.shtKanpuShisan.ActivePosition.Row).Text = String.Empty Then
                                Exit For
                            End If

                            ' Era positions are passed one-based, so the era found at index 0 is
                            ' passed as 1.
                            referenceDate = dUtil.ToChristianEra(index + 1, CInt(meisai.shtKanpuShisan(ColIndex_YEAR, meisai.shtKanpuShisan.ActivePosition.Row).Text), CInt(meisai.shtKanpuShisan(ColIndex_MONTH, meisai.shtKanpuShisan.ActivePosition.Row).Text), CInt(meisai.shtKanpuShisan(ColIndex_DATE, meisai.shtKanpuShisan.ActivePosition.Row).Text)).Date
                            Exit For
                        End If
                    Next
                    ' From and To are the same date, so the search covers that one day.
                    frm.ReferenceDateFrom = referenceDate
                    frm.ReferenceDateTo = referenceDate
                End If

                '選択画面呼び出し
                Jalnorex.Ixvorio.Framework.UI.FormController.Instance.ShowDialog(frm, TreeBase, Nothing)

                ' When SelectData is Nothing, nothing is written back and neither flag is raised.
                If Not frm.SelectData Is Nothing Then

                    'インボイス登録番号
                    If frm.SelectNumber IsNot Nothing Then
                        'インボイス登録番号からの選択時
                        If frm.SelectNumber.Contains("T") Then
                            ' Every "T" is removed from the returned number before it is stored in
                            ' the number column.
                            Dim strInvNumber As String = frm.SelectNumber.Replace("T", "")
                            meisai.shtKanpuShisan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ColIndex_TORIHIKISAKI_NO, meisai.shtKanpuShisan.ActivePosition.Row), strInvNumber)
                        Else
                            'インボイス登録番号が入力されていない場合
                            If frm.InvoiceNumber Is Nothing OrElse frm.InvoiceNumber = "" Then
                                ' No number was chosen and none was sent in, so a message is shown
                                ' after the dialog closes.
                                EmptyFlg = True
                            End If
                        End If
                    Else
                        'インボイス登録番号が選択されていない場合
                        If frm.InvoiceNumber Is Nothing OrElse frm.InvoiceNumber = "" Then
                            EmptyFlg = True
                        End If
                    End If

                    '取引先
                    If frm.SelectName IsNot Nothing AndAlso Not frm.SelectName.Equals(String.Empty) Then
                        meisai.shtKanpuShisan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ColIndex_TORIHIKISAKI, meisai.shtKanpuShisan.ActivePosition.Row), frm.SelectName)
                    End If

                    '所在地
                    If frm.SelectAddress IsNot Nothing AndAlso Not frm.SelectAddress.Equals(String.Empty) Then
                        Dim _setValue As String = frm.SelectAddress.Replace(vbCrLf, String.Empty).Replace(vbLf, String.Empty).Replace(vbCr, String.Empty)
                        ' Addresses longer than 60 by LenB are cut with MidB to their first 60.
                        ' autoCutFlg then reports the cut to the user.
                        If ShzUICommon.LenB(_setValue) > 60 Then
                            _setValue = Strings.MidB(_setValue, 1, 60)
                            autoCutFlg = True
                        End If
                        meisai.shtKanpuShisan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ColIndex_SHOZAICHI, meisai.shtKanpuShisan.ActivePosition.Row), _setValue)
                    End If
                End If
            End Using

            ' Repaint is turned back on before any message box, so the sheet already shows the new
            ' values.
            meisai.shtKanpuShisan.Redraw = True
            meisai.shtKanpuShisan.Focus()

            If EmptyFlg Then
                UIUtil.ShowMessage2(Me.UserContext, "Cmm_Con_TorihikisakiNumberInvalid", "", "", "", "", "", "")
            End If

            If autoCutFlg Then
                UIUtil.ShowMessage2(Me.UserContext, "Cmm_Con_TorihikisakiJohoCutoff", "komoku", "取引先の住所(所在地)", "", "", "", "")
            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 画面用初期処理を呼ぶ
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="commonDS"></param>
    ''' <remarks></remarks>
    Friend Sub InitializeBase(ByVal userContext As UserContextData, ByVal commonDS As ShzCommonResultData)
        Try
            ' Keeps references rather than copies, so calculation results are seen by the parent
            ' and by the other pages.
            m_CommonDS = commonDS
            m_UserContext = userContext

            ' Without a client info row, m_KazeiKbn keeps its earlier value and Initialize is not
            ' called.
            If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count > 0 Then
                Dim row As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
                m_HojinKojinKbn = row.HojinKojinKbn
                m_KazeiKbn = row.KazeiKbn
            Else
                Exit Sub
            End If

            ' Initialize runs once per page instance, even though PageAfterSelect calls this
            ' method on every selection.
            If Not m_IsInitialized Then
                Initialize()
                m_IsInitialized = True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 自動計算を行う
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ExecAutoCalc()
        Try
            Dim value As DataSet

            ' Adds one row keyed by office and internal client ID when the table is empty, so the
            ' calculation always has a row to fill. InitializeBase must have run first, or
            ' m_CommonDS is Nothing.
            If m_CommonDS.ShzShiireKojoHojinData.T_ShzShiireKojoHojin.Count = 0 Then
                'データが無い場合は作成する
                Dim newRow As ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow = m_CommonDS.ShzShiireKojoHojinData.T_ShzShiireKojoHojin.NewT_ShzShiireKojoHojinRow

                newRow.JimushoID = m_UserContext.JimushoID
                newRow.NaibuID = m_UserContext.Komonsaki.NaibuID
                m_CommonDS.ShzShiireKojoHojinData.T_ShzShiireKojoHojin.AddT_ShzShiireKojoHojinRow(newRow)
            End If

            '本則課税の計算をかける
            If IsHonsoku Then
                ' The whole dataset goes to the gateway, and SetDataFromDS merges everything it
                ' returns back into m_CommonDS.
                Dim bizHonsoku As New ShzHonsokuInputBusinessLogicGW
                value = bizHonsoku.CalcIppanAll(m_UserContext, m_CommonDS.GetAllDataSet)
            Else
                '簡易課税の集計処理をかける
                Dim bizKani As New ShzKaniInputBusinessLogicGW
                value = bizKani.CalcKaniAll(m_UserContext, m_CommonDS.GetAllDataSet)
            End If

            '計算の結果内容全てをコモンにセット
            m_CommonDS.SetDataFromDS(value)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>画面項目の値をデータセットに保持する</summary>
    ''' <remarks>動的メソッド（オーバーライドして使用）</remarks>
    Friend Overridable Sub SetData()

    End Sub

    ''' <summary>データセットの内容を画面表示する</summary>
    ''' <remarks>動的メソッド（オーバーライドして使用）</remarks>
    Friend Overridable Sub ShowData()

    End Sub

    ''' <summary>画面終了処理をする（親フォームが閉じる際に呼び出される）(主要処理なし)</summary>
    ''' <returns>画面終了の継続を示す結果</returns>
    ''' <remarks>動的メソッド（オーバーライドしない）</remarks>
    Friend Overridable Function PageClose() As Boolean
        Try
            Try
                'データを保持する
                SetData()

                '自動計算を行う
                ExecAutoCalc()

            Catch ex As ArgumentException
                UIUtil.ShowErrorMessage("入力された値が大きすぎます。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return True
            End Try
            '処理の継続を示す結果を返す
            Return PageCheck()
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "コントロールへのデータバインド処理"
    ''' <summary>
    ''' データが格納されたテキストボックスコントロールにエラー状態を設定する
    ''' </summary>
    ''' <param name="TargetControl">データが格納されたテキストボックスコントロール</param>
    ''' <remarks></remarks>
    Friend Sub ReserveSetError(ByVal TargetControl As Control)
        Dim dlg As InvokeSetErrorDelegate
        dlg = New InvokeSetErrorDelegate(AddressOf InvokeSetError)
        ' BeginInvoke queues the call on the form's message loop, so SetError runs after the
        ' current handler returns rather than inside it.
        MyBase.BeginInvoke(dlg, New Object() {TargetControl})
    End Sub

    Private Sub InvokeSetError(ByVal TargetControl As Control)
        ' Matches the exact runtime type, so a subclass of either editor reaches Case Else and
        ' throws inside the queued call.
        Select Case True
            Case TargetControl.GetType Is GetType(JalnorexDateTimeEditor2)
                CType(TargetControl, JalnorexDateTimeEditor2).SetError()

            Case TargetControl.GetType Is GetType(JalnorexResultDateTimeEditor2)
                CType(TargetControl, JalnorexResultDateTimeEditor2).SetError()

            Case Else
                Throw New Exception("このコントロールのタイプには対応していません。")
        End Select
    End Sub

    Private Delegate Sub InvokeSetErrorDelegate(ByVal TargetControl As Control)


    Private Sub AddValidatingHandle(ByVal parentControl As Control)
        Try
            For Each c As Control In parentControl.Controls
                ' Editors that match are hooked directly and their children are not searched. Any
                ' other control is searched recursively through its child controls.
                If TypeOf c Is JalnorexResultNumericEditor OrElse _
                   TypeOf c Is JalnorexNumericEditor OrElse _
                   TypeOf c Is JalnorexComboEditor Then
                    AddHandler c.Validating, AddressOf NumericControl_Validating
                Else
                    'バインド対象となるコントロールは、再帰処理でコントロールに該当するものを探し出す
                    AddValidatingHandle(c)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region


End Class
