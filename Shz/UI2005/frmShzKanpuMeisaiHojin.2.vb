' Moves a tax refund detail page's data between the shared dataset m_CommonDS and its controls:
' numbered purchase-amount editors, two asset detail lists, a free-text field and three override
' combos. ShowData and SetData mirror each other, walking the purchase-amount table by index and
' finding editors by name plus the 1-based row number, so the table's row count and the editor
' names must agree. Initialize sets up both lists and calls SetEvent, which attaches Enter/Leave
' handlers that switch the function keys whenever focus enters or leaves a list. The F-key
' handlers then act on whichever list holds focus. The page-move checks report an error when
' either list flags a bad date or number, and the combos' Tab handling sends focus into the lists.
Imports Infragistics.Win

Imports Jalnorex.Framework.Library.ExDataUtil
Imports Jalnorex.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKanpuMeisaishoData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKanpuShiireKingakuData
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase

#Region "プロパティ　"

    ''' <summary>
    ''' ボタン制御
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads ReadOnly Property FunctionControler() As Framework.UI.JalnorexFunctionControl
        Get
            ' Falls back to searching the parent form for a control named "uclBaseFunction" when
            ' the base class holds no function control. Every F-key handler and the Enter/Leave
            ' handlers depend on this property returning a non-null control.
            If MyBase.FunctionControler Is Nothing Then
                Return CType(FindControl(ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)
            Else
                Return MyBase.FunctionControler
            End If
        End Get
    End Property

#End Region

#Region "共通メソッド"

    ''' <summary>画面初期処理（一度だけ）: 明細一覧を作り、入力項目の Enter/Leave を設定する</summary>
    Protected Overrides Sub Initialize()
        ' 明細一覧（資産の種類 1）を作る。UserContext を先に入れ、行は MaxRows の設定で作られる
        With uclKanpuShisanMeisai1
            ' Both lists get the same context, customer info and form-style value from the shared
            ' dataset. Only ShisanShuBetsu ("1" or "2") tells them apart, so each list handles a
            ' different asset kind.
            .UserContext = UserContext
            .KomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData
            .ShinkokushoYoshikiKbn = m_CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn
            .GamenKbn = "1"
            .ShisanShuBetsu = "1"
            ' The property is assigned its own current value so that its setter runs again only
            ' after the properties above are in place.
            .MaxRows = .MaxRows
        End With
        ' 明細一覧（資産の種類 2）を作る。UserContext を先に入れ、行は MaxRows の設定で作られる
        With uclKanpuShisanMeisai2
            .UserContext = UserContext
            .KomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData
            .ShinkokushoYoshikiKbn = m_CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn
            .GamenKbn = "1"
            .ShisanShuBetsu = "2"
            .MaxRows = .MaxRows
        End With
        ' 明細一覧に入るとファンクションキー（追加・挿入・削除・取引先ガイド）を切り替える
        SetEvent(Me, True)
    End Sub

    ''' <summary>
    ''' 自画面をロードする時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzKanpuMeisaiHojin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The cast throws if the hosting form is not a frmShzTreeInputBase. The catch below
            ' turns that into an error dialog and leaves the page without the parent's context.
            Dim ShzTreeBaseForm As frmShzTreeInputBase = CType(ParentForm, frmShzTreeInputBase)
            ' Takes the user context and shared dataset from the parent so this page reads and
            ' writes the same m_CommonDS as the other pages.
            InitializeBase(ShzTreeBaseForm.UserContext, ShzTreeBaseForm.m_CommonDS)

        Catch ex As Exception
            ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "データセット値を自画面データに反映　"

    ''' <summary>
    ''' 自画面の各コントロールにデータをセットする(BaseInputFormのShowData()を完全オーバーライドする)
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()
        Dim itm As Framework.UI.JalnorexNumericEditor
        Dim itm2 As Framework.UI.JalnorexNumericEditor
        Dim itm3 As Framework.UI.JalnorexNumericEditor
        Dim setKeiriHoshikiKbn As String
        Dim keiriHoshikiKbn As String

        ' Row N of this table (index N-1) maps to the editors whose names end in N. For example,
        ' dt(0) feeds txtKessangaku1, txtKazeiShiireIgai1 and txtKazeiShiiredaka1.
        Dim dt As T_ShzKanpuShiireKingakuDataTable = m_CommonDS.ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingaku
        For cntTxt As Integer = 1 To dt.Count

            itm = CType(FindControl(Me, "txtKessangaku" & cntTxt.ToString), Framework.UI.JalnorexNumericEditor)
            itm2 = CType(FindControl(Me, "txtKazeiShiireIgai" & cntTxt.ToString), Framework.UI.JalnorexNumericEditor)
            itm3 = CType(FindControl(Me, "txtKazeiShiiredaka" & cntTxt.ToString), Framework.UI.JalnorexNumericEditor)
            ' Row 10 (dt(9)) loads only the third editor, and its first two editors are looked up
            ' but not filled. SetData skips the same two fields for that row, so the two methods
            ' stay symmetric.
            If cntTxt <> 10 Then
                ShzUICommon.SetValue(itm, dt(cntTxt - 1).NKessangaku)
                ShzUICommon.SetValue(itm2, dt(cntTxt - 1).NKazeiShiireIgai)
            End If
            ShzUICommon.SetValue(itm3, dt(cntTxt - 1).NKazeiShiiredaka)
        Next

        With m_CommonDS.ShzKanpuMeisaishoData.T_ShzKanpuMeisaisho(0)
            ' While the focus is changing, the two lists and the free-text field are not reloaded,
            ' so whatever they show is kept. The purchase-amount editors and combos are still
            ' refreshed.
            If Not m_IsFocusChanging Then

                '償却資産データ
                uclKanpuShisanMeisai1.SetData(m_CommonDS.ShzKanpuShisanData, m_IsFocusChanging)
                uclKanpuShisanMeisai2.SetData(m_CommonDS.ShzKanpuShisanData, m_IsFocusChanging)

                '特殊事情
                txtTokushuJijo.DBValue = .NTokushujijo
            End If

            ' Calls the gateway on every ShowData to get the accounting-method code. A result of
            ' "2" becomes "0" and any other value becomes "1", and that flag is passed to each
            ' combo registration below.
            Dim dl As New ShzCommonLogicGW
            keiriHoshikiKbn = dl.GetKeiriHoshiki(m_UserContext, m_CommonDS.ShzKomonsakiInfoData).KeiriHoshikiKbn
            If keiriHoshikiKbn = "2" Then
                setKeiriHoshikiKbn = "0"
            Else
                setKeiriHoshikiKbn = "1"
            End If

            '科目
            ShzOverWriteControler.Add(cboShiireZei, .NShiireZei, setKeiriHoshikiKbn, .ShiireZeiKbn)
            ShzOverWriteControler.Add(cboTanaShisanZei, .NTanaShisanZei, setKeiriHoshikiKbn, .TanaShisanZeiKbn)
            ShzOverWriteControler.Add(cboKoteiShisanZei, .NKoteiShisanZei, setKeiriHoshikiKbn, .KoteiShisanZeiKbn)

        End With

    End Sub

#End Region

#Region "自画面コントロール値をデータセットに反映　"

    ''' <summary>
    ''' 自画面の各コントロール値をデータセットに反映(BaseInputFormのSetData()をオーバーライドする)
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        Dim itm As Framework.UI.JalnorexNumericEditor
        Dim itm2 As Framework.UI.JalnorexNumericEditor
        Dim itm3 As Framework.UI.JalnorexNumericEditor
        Dim dt As T_ShzKanpuShiireKingakuDataTable = m_CommonDS.ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingaku

        For cntTxt As Integer = 1 To dt.Count

            ' Uses the same name-plus-row-number lookup as ShowData. Each editor's DBValue is
            ' written into the table row at index cntTxt-1.
            itm = CType(FindControl(Me, "txtKessangaku" & cntTxt.ToString), Framework.UI.JalnorexNumericEditor)
            itm2 = CType(FindControl(Me, "txtKazeiShiireIgai" & cntTxt.ToString), Framework.UI.JalnorexNumericEditor)
            itm3 = CType(FindControl(Me, "txtKazeiShiiredaka" & cntTxt.ToString), Framework.UI.JalnorexNumericEditor)
            If cntTxt <> 10 Then  '免税事業者等税抜き経理以外処理
                dt(cntTxt - 1).NKessangaku = itm.DBValue
                dt(cntTxt - 1).NKazeiShiireIgai = itm2.DBValue
            End If
            dt(cntTxt - 1).NKazeiShiiredaka = itm3.DBValue
        Next

        ' The dataset is passed through both lists in turn, so the second GetData works on the
        ' result of the first. Swapping or dropping a call changes which list's rows end up in
        ' ShzKanpuShisanData.
        m_CommonDS.ShzKanpuShisanData = uclKanpuShisanMeisai1.GetData(m_CommonDS.ShzKanpuShisanData)
        m_CommonDS.ShzKanpuShisanData = uclKanpuShisanMeisai2.GetData(m_CommonDS.ShzKanpuShisanData)

        With m_CommonDS.ShzKanpuMeisaishoData.T_ShzKanpuMeisaisho(0)
            '特殊事情
            .NTokushujijo = txtTokushuJijo.DBValue
            ' Stores the combo's position as a string, so a combo with nothing selected stores
            ' "-1". ShowData hands this value back to the override controller.
            .NShiireZei = cboShiireZei.SelectedIndex.ToString
            .ShiireZeiKbn = cboShiireZei.IsOverWrite
            .NTanaShisanZei = cboTanaShisanZei.SelectedIndex.ToString
            .TanaShisanZeiKbn = cboTanaShisanZei.IsOverWrite
            .NKoteiShisanZei = cboKoteiShisanZei.SelectedIndex.ToString
            .KoteiShisanZeiKbn = cboKoteiShisanZei.IsOverWrite
        End With

    End Sub

#End Region

#Region "エラーチェック　"

    ''' <summary>
    ''' 次ページへ移動する時の前処理
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' Returns True when either list reports an error. Because of OrElse, the number check is
        ' skipped once the date check has already failed.
        If ErrorDateCheck() OrElse ErrorNumberCheck() Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 前ページへ移動する時の前処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Uses the same error test as PageCheck. Only when both lists pass does the result come
        ' from the base class's own check.
        If ErrorDateCheck() OrElse ErrorNumberCheck() Then
            Return True
        End If
        Return MyBase.PageBeforeSelect()
    End Function

    ''' <summary>
    ''' パネルの後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Resets the scroll panel to its top-left corner before focusing the first
        ' settlement-amount editor, so each visit to the page starts at the top.
        pnlTop.AutoScrollPosition = New Point(0, 0)
        txtKessangaku1.Select()
    End Sub

    Private Sub frmShzKanpuMeisaiHojin_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The enabled flags are set by AllControl_Enter and cleared by AllControl_Leave, so
            ' this key does nothing unless a list had focus. When focus is on neither list, the
            ' Select Case matches no case and nothing happens.
            If Not FunctionControler.F6Enabled Then
                Return
            End If
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.AddRow()
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.AddRow()
            End Select
        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub frmShzKanpuMeisaiHojin_F7KeyDown() Handles Me.F7KeyDown
        Try
            If Not FunctionControler.F7Enabled Then
                Return
            End If
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.InsertRow()
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.InsertRow()
            End Select
        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub frmShzKanpuMeisaiHojin_F8KeyDown() Handles Me.F8KeyDown
        Try
            If Not FunctionControler.F8Enabled Then
                Return
            End If
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.DeleteRow()
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.DeleteRow()
            End Select
        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub frmShzKanpuMeisaiHojin_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            ' AllControl_Enter turns SF6/SF7 on only for the second list, so page scrolling is
            ' normally offered only there. SF7 below scrolls in the opposite direction by passing
            ' False.
            If Not FunctionControler.SF6Enabled Then
                Return
            End If
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.PageScroll(True)
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.PageScroll(True)
            End Select
        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmShzKanpuMeisaiHojin_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Not FunctionControler.SF7Enabled Then
                Return
            End If
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.PageScroll(False)
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.PageScroll(False)
            End Select
        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub frmShzKanpuMeisaiHojin_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            If Not FunctionControler.SF8Enabled Then
                Return
            End If
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.CopyRow()
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.CopyRow()
            End Select
        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other key handlers, F11 does not check an enabled flag. It acts only on the list
    ''' that is the active control and returns without doing anything otherwise.
    ''' </summary>
    Private Sub frmShzKanpuMeisaiHojin_F11KeyDown() Handles Me.F11KeyDown
        Dim targetUI As uclShzKanpuShisanMeisai

        Try
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    targetUI = uclKanpuShisanMeisai1
                Case ActiveControl Is uclKanpuShisanMeisai2
                    targetUI = uclKanpuShisanMeisai2
                Case Else
                    Return
            End Select
            ' Opens the supplier guide for the chosen list.
            GetTorihikisaki(targetUI)
        Catch ex As Exception
            ShowErrorMessage("F11：取引先ガイド処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#Region "コントロール単位のイベント"

    ''' <summary>
    ''' コントロール単位のイベントのViewによる切り替え
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllControl_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' Because SetEvent does not descend into the lists, moving focus between cells inside
            ' a list raises no events here. The sender is the list itself when focus enters it
            ' from outside.
            Dim cntrol As Control = CType(sender, Control)
            ' Either list turns on the add, insert, delete, row-copy and supplier-guide keys. The
            ' label for F11 is split over two lines with a CR LF pair.
            If cntrol Is uclKanpuShisanMeisai1 OrElse cntrol Is uclKanpuShisanMeisai2 Then
                FunctionControler.F6KeyText = "追加"
                FunctionControler.F7KeyText = "挿入"
                FunctionControler.F8KeyText = "削除"
                FunctionControler.SF8KeyText = "行複写"
                FunctionControler.F11KeyText = "取引先" & Chr(13) & Chr(10) & "ガイド"
                FunctionControler.F6Enabled = True
                FunctionControler.F7Enabled = True
                FunctionControler.F8Enabled = True
                FunctionControler.SF8Enabled = True
                FunctionControler.F11Enabled = True

                ' Page scroll keys SF6/SF7 are enabled only for the second list.
                If cntrol Is uclKanpuShisanMeisai2 Then
                    FunctionControler.SF6KeyText = "明細前進"
                    FunctionControler.SF7KeyText = "明細後退"
                    FunctionControler.SF6Enabled = True
                    FunctionControler.SF7Enabled = True

                End If
            End If

            ' Runs for every wired control, not just the lists, so any control that receives focus
            ' is scrolled into view inside pnlTop.
            pnlTop.ScrollControlIntoView(cntrol)  '表示領域への移動

        Catch ex As Exception
            ShowErrorMessage("コントロールのEnterイベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    Private Sub AllControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' Clears exactly the keys that AllControl_Enter set for the same list, keeping labels
            ' and enabled flags paired.
            If sender Is uclKanpuShisanMeisai1 OrElse sender Is uclKanpuShisanMeisai2 Then
                FunctionControler.F6KeyText = ""
                FunctionControler.F7KeyText = ""
                FunctionControler.F8KeyText = ""
                FunctionControler.SF8KeyText = ""
                FunctionControler.F11KeyText = ""
                FunctionControler.F6Enabled = False
                FunctionControler.F7Enabled = False
                FunctionControler.F8Enabled = False
                FunctionControler.SF8Enabled = False
                FunctionControler.F11Enabled = False
                If sender Is uclKanpuShisanMeisai2 Then
                    FunctionControler.SF6KeyText = ""
                    FunctionControler.SF7KeyText = ""
                    FunctionControler.SF6Enabled = False
                    FunctionControler.SF7Enabled = False
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("コントロールのLeaveイベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 各イベントを再起的に設定する
    ''' </summary>
    ''' <param name="target"></param>
    ''' <param name="isSet"></param>
    ''' <remarks></remarks>
    Private Sub SetEvent(ByVal target As Control, ByVal isSet As Boolean)

        Dim cntrol As Control
        Dim nextCheckFlg As Boolean

        ' Walks the control tree from target downward, adding or removing both handlers on each
        ' control. Calling it twice with isSet True attaches the handlers twice, and isSet False
        ' removes one attachment.
        For Each cntrol In target.Controls
            If isSet Then
                AddHandler cntrol.Enter, AddressOf AllControl_Enter
                AddHandler cntrol.Leave, AddressOf AllControl_Leave
            Else
                RemoveHandler cntrol.Enter, AddressOf AllControl_Enter
                RemoveHandler cntrol.Leave, AddressOf AllControl_Leave
            End If

            nextCheckFlg = True
            ' Recursion stops at any uclShzKanpuShisanMeisai. The list itself gets the handlers,
            ' but its child controls do not.
            If TypeOf CType(cntrol, Control) Is uclShzKanpuShisanMeisai Then
                nextCheckFlg = False
            End If
            If nextCheckFlg Then
                SetEvent(cntrol, isSet)
            End If
        Next

    End Sub

#End Region

    ''' <summary>
    ''' 明細の日付エラーチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ErrorDateCheck() As Boolean

        ' A list reports its own date errors through IsErrorDate. The second list is checked only
        ' when the first list is clean.
        If uclKanpuShisanMeisai1.IsErrorDate OrElse uclKanpuShisanMeisai2.IsErrorDate Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 明細の数値エラーチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ErrorNumberCheck() As Boolean

        ' Same short-circuit pattern as ErrorDateCheck, using each list's IsErrorNumber.
        If uclKanpuShisanMeisai1.IsErrorNumber OrElse uclKanpuShisanMeisai2.IsErrorNumber Then
            Return True
        End If
        Return False
    End Function

    Private Sub txtTokushuJijo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTokushuJijo.KeyExit
        ' Reacts to key codes 4 or 2 only when the second list is already the active control, and
        ' then puts that list on its last item.
        If (e.Key = 4 Or e.Key = 2) AndAlso _
            ActiveControl Is uclKanpuShisanMeisai2 Then
            uclKanpuShisanMeisai2.SetLastFocus()
        End If
    End Sub
    Private Sub cboTanaShisanZei_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboTanaShisanZei.KeyExit
        Try
            ' Key code 3 moves focus to the first item of the first list, which follows this
            ' combo.
            If e.Key = 3 Then  ' つぎへのキー（"Tab","Right","Down"）
                uclKanpuShisanMeisai1.SetFirstFocus()
            End If

        Catch ex As Exception
            ShowErrorMessage("棚卸資産・原材料等のコンボボックスのKeyExitでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub cboKoteiShisanZei_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboKoteiShisanZei.KeyExit
        Try
            ' From the fixed-asset combo, key code 3 goes forward into the second list's first
            ' item. Key code 4 goes back to the first list's last item, which sits between the two
            ' combos.
            If e.Key = 3 Then  ' つぎへのキー（"Tab","Right","Down"）
                uclKanpuShisanMeisai2.SetFirstFocus()
            ElseIf e.Key = 4 Then ' もどるのキー（"BackTab","left","up"）
                uclKanpuShisanMeisai1.SetLastFocus()
            End If

        Catch ex As Exception
            ShowErrorMessage("固定資産等のコンボボックスのKeyExitでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            ' Catches Tab and Shift+Tab on the two combos before the controls process them.
            ' SetFirstFocus or SetLastFocus picks the item inside the list, and SelectNextControl
            ' then moves focus forward in tab order from the given combo.
            Select Case True
                Case ActiveControl Is cboTanaShisanZei
                    If keyData = Keys.Tab Then
                        '明細１ 一番目の項目に移動
                        uclKanpuShisanMeisai1.SetFirstFocus()
                        SelectNextControl(cboTanaShisanZei, True, True, True, True)
                        ' Returning True consumes the key, so the default Tab handling does not
                        ' move focus a second time.
                        Return True

                    End If

                Case ActiveControl Is cboKoteiShisanZei
                    If keyData = Keys.Tab Then
                        '明細２ 一番目の項目に移動
                        uclKanpuShisanMeisai2.SetFirstFocus()
                        SelectNextControl(cboKoteiShisanZei, True, True, True, True)
                        Return True

                    ElseIf keyData = (Keys.Shift Or Keys.Tab) Then
                        '明細１ 最終行の項目に移動
                        uclKanpuShisanMeisai1.SetLastFocus()
                        ' For Shift+Tab, the forward move starts from cboTanaShisanZei rather than
                        ' from the active combo.
                        SelectNextControl(cboTanaShisanZei, True, True, True, True)
                        Return True

                    End If
            End Select

            ' Keys not intercepted above go to the normal form processing.
            Return MyBase.ProcessCmdKey(msg, keyData)
        Catch ex As Exception
            ShowErrorMessage("ProcessCmdKeyでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        ' Reached only after an exception, and it reports the key as not handled.
        Return False
    End Function


#End Region

End Class
