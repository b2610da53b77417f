' Loads and saves one page of a tree-navigated input form. ShowData moves rows of m_CommonDS into
' numeric editors found by name, into two uclShzKanpuShisanMeisai detail controls and into three
' combo boxes, and SetData reads the same controls back into the same rows. Initialize configures
' both detail controls and attaches Enter/Leave handlers to every descendant control; those
' handlers turn the F6, F7, F8, Shift+F8 and F11 keys on only while a detail control has focus,
' and the key handlers send row actions to whichever detail control is active. PageCheck and
' PageBeforeSelect refuse to leave the page while either detail control reports a date or number
' error, and ProcessCmdKey with the KeyExit handlers routes Tab and Shift+Tab between the combo
' boxes and the detail controls.
Imports Jalnorex.Ixvorio.Framework.UI

Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.WorkBook

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <History>
''' ================================================================================
''' 2019.03.26  新規作成
''' ================================================================================
''' </History>
Partial Public Class frmShzKanpuMeisaiKojin
    Inherits frmShzTreePageBase

#Region "○Declaration"

#End Region


#Region "○Property"

    ''' ******************************************************************************
    ''' <summary>  
    ''' ファンクションコントロールを返却する（プロパティ）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.04.02  新規作成
    ''' </history>
    ''' ******************************************************************************
    Public Shadows ReadOnly Property FunctionControler() As JalnorexFunctionControl
        Get
            ' Falls back to a search of ParentForm for the control named "uclBaseFunction" when
            ' the base class holds no function control; every key handler and the Enter/Leave
            ' handlers read this property, so the search is repeated on each access in that case.
            If MyBase.FunctionControler Is Nothing Then
                ' CType on a found control of another type throws, while a Nothing result passes
                ' through as Nothing.
                Return CType(UIUtil.FindControl(ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            Else
                Return MyBase.FunctionControler
            End If
        End Get
    End Property


#End Region



#Region "◆Method"

    ''' <summary>画面初期処理（一度だけ）: 明細一覧を作り、入力項目の Enter/Leave を設定する</summary>
    Protected Overrides Sub Initialize()
        ' 明細一覧（資産の種類 1）を作る。UserContext を先に入れ、行は MaxRows の設定で作られる
        With uclKanpuShisanMeisai1
            .UserContext = UserContext
            .KomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData
            ' Reads row 0 of the base table, so the table must hold at least one row; Initialize
            ' has no Try, so an empty table fails the page setup.
            .ShinkokushoYoshikiKbn = m_CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn
            .GamenKbn = "1"
            .ShisanShuBetsu = "1"
            ' Assigning MaxRows its own value runs the setter without changing the count; it is
            ' placed after the other properties so the rows are built with those values already
            ' set.
            .MaxRows = .MaxRows
        End With
        ' 明細一覧（資産の種類 2）を作る。UserContext を先に入れ、行は MaxRows の設定で作られる
        With uclKanpuShisanMeisai2
            .UserContext = UserContext
            .KomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData
            .ShinkokushoYoshikiKbn = m_CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn
            .GamenKbn = "1"
            .ShisanShuBetsu = "2"
            ' Same setup as the first detail control; only ShisanShuBetsu differs, which is what
            ' tells the two controls apart when they share one data set.
            .MaxRows = .MaxRows
        End With
        ' 明細一覧に入るとファンクションキー（追加・挿入・削除・取引先ガイド）を切り替える
        SetEvent(Me, True)
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub frmShzKanpuMeisaiKojin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The parent must be a frmShzTreeInputBase; any other parent makes DirectCast throw, the
        ' message is shown and InitializeBase is skipped.
        Try
            '基クラスの初期化処理を呼び出し
            Dim parentInput As frmShzTreeInputBase = DirectCast(ParentForm, frmShzTreeInputBase)
            InitializeBase(parentInput.UserContext, parentInput.m_CommonDS)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' 画面表示処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Friend Overrides Sub ShowData()

        ' Row i (1-based) is paired with controls whose names end in i. Rows 1 to 11 fill
        ' txtKessangaku and txtKazeiShiireIgai as well as txtKazeiShiiredaka; from row 12 on only
        ' txtKazeiShiiredaka is filled, e.g. with 12 rows, row 12 fills only txtKazeiShiiredaka12.
        With m_CommonDS.ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingaku
            '仮受消費税計算のリストへの基データ連結
            For i As Integer = 1 To .Count
                If i < 12 Then
                    Dim kessangaku As Object = UIUtil.FindControl(Me, "txtKessangaku" & i.ToString())
                    ' The result-editor test comes first because SetData converts a result editor
                    ' to JalnorexNumericEditor, so a result editor would also match the plain
                    ' branch; result editors are registered with ShzOverWriteControler together
                    ' with their overwrite flag instead of receiving a plain value.
                    If TypeOf kessangaku Is JalnorexResultNumericEditor Then
                        ShzOverWriteControler.Add(DirectCast(kessangaku, JalnorexResultNumericEditor), .Item(i - 1).NKessangaku, .Item(i - 1).NKessangaku, .Item(i - 1).KessangakuKbn)
                    ElseIf TypeOf kessangaku Is JalnorexNumericEditor Then
                        ShzUICommon.SetValue(DirectCast(kessangaku, JalnorexNumericEditor), .Item(i - 1).NKessangaku)
                    End If
                    ' A control that is neither editor type, including one not found, is left
                    ' untouched.
                    Dim kazeiShiireIgai As Object = UIUtil.FindControl(Me, "txtKazeiShiireIgai" & i.ToString())
                    If TypeOf kazeiShiireIgai Is JalnorexResultNumericEditor Then
                        ShzOverWriteControler.Add(DirectCast(kazeiShiireIgai, JalnorexResultNumericEditor), .Item(i - 1).NKazeiShiireIgai, .Item(i - 1).NKazeiShiireIgai, .Item(i - 1).KazeiShiireIgaiKbn)
                    ElseIf TypeOf kazeiShiireIgai Is JalnorexNumericEditor Then
                        ShzUICommon.SetValue(DirectCast(kazeiShiireIgai, JalnorexNumericEditor), .Item(i - 1).NKazeiShiireIgai)
                    End If
                End If
                ' This lookup has no type test, so every row index, including those above 11,
                ' needs a matching txtKazeiShiiredaka control.
                Dim txtKazeiShiiredaka As JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtKazeiShiiredaka" & i.ToString()), JalnorexNumericEditor)
                ShzUICommon.SetValue(txtKazeiShiiredaka, .Item(i - 1).NKazeiShiiredaka)
            Next
        End With

        ' While focus is changing, only the editors above are refreshed; the detail controls, text
        ' boxes and combo boxes keep their current contents.
        If Not m_IsFocusChanging Then
            Me.uclKanpuShisanMeisai1.SetData(m_CommonDS.ShzKanpuShisanData, m_IsFocusChanging)
            Me.uclKanpuShisanMeisai2.SetData(m_CommonDS.ShzKanpuShisanData, m_IsFocusChanging)

            ' The detail record is always row 0 of its table.
            With m_CommonDS.ShzKanpuMeisaishoData.T_ShzKanpuMeisaisho(0)
                '所得の種類
                Me.txtShotoku.DBValue = .NShotokuName
                '特殊事情
                Me.txtTokushuJijo.DBValue = .NTokushujijo

                Dim ShzCmmonLogic As New ShzCommonLogicGW '共通ロジック呼び出し

                ' The accounting method code is fetched through the gateway on every ShowData
                ' call, not cached.
                Dim keiriHoshiki As String = ShzCmmonLogic.GetKeiriHoshiki(m_UserContext, m_CommonDS.ShzKomonsakiInfoData).KeiriHoshikiKbn

                'コード対応Rowの1をコード・対応Rowを扱っているコンボボックスと一致させる行為
                If keiriHoshiki.Equals("2") Then
                    ' Code "2" becomes "0" and every other code becomes "1"; e.g. a code of "2"
                    ' passes "0" as the second value to each of the three combo registrations
                    ' below.
                    keiriHoshiki = "0"
                Else
                    keiriHoshiki = "1"
                End If

                '仮受消費税
                Me.ShzOverWriteControler.Add(Me.cboShiireZei, .NShiireZei, keiriHoshiki, .NShiireZeiKbn)
                '棚卸資産
                Me.ShzOverWriteControler.Add(Me.cboTanaShisanZei, .NTanaShisanZei, keiriHoshiki, .NTanaShisanZeiKbn)
                '固定資産
                Me.ShzOverWriteControler.Add(Me.cboKoteiShisanZei, .NKoteiShisanZei, keiriHoshiki, .NKoteiShisanZeiKbn)
            End With
        End If

    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' 画面保存用データセット処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Friend Overrides Sub SetData()

        ' Mirrors ShowData row for row: result editors give back both their value and their
        ' IsOverWrite flag, plain editors only their value, and the same 11-row limit and
        ' unguarded txtKazeiShiiredaka lookup apply.
        With m_CommonDS.ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingaku
            '仮受消費税計算のリストへの基データ連結
            For i As Integer = 1 To .Count
                If i < 12 Then
                    Dim kessangaku As Object = UIUtil.FindControl(Me, "txtKessangaku" & i.ToString())
                    If TypeOf kessangaku Is JalnorexResultNumericEditor Then
                        ' Converting to JalnorexNumericEditor reads DBValue as the base editor
                        ' exposes it.
                        .Item(i - 1).NKessangaku = CType(DirectCast(kessangaku, JalnorexResultNumericEditor), JalnorexNumericEditor).DBValue
                        .Item(i - 1).KessangakuKbn = DirectCast(kessangaku, JalnorexResultNumericEditor).IsOverWrite
                    ElseIf TypeOf kessangaku Is JalnorexNumericEditor Then
                        kessangaku = UIUtil.FindControl(Me, "txtKessangaku" & i.ToString())
                        .Item(i - 1).NKessangaku = DirectCast(kessangaku, JalnorexNumericEditor).DBValue
                    End If
                    Dim kazeiShiireIgai As Object = UIUtil.FindControl(Me, "txtKazeiShiireIgai" & i.ToString())
                    If TypeOf kazeiShiireIgai Is JalnorexResultNumericEditor Then
                        .Item(i - 1).NKazeiShiireIgai = CType(DirectCast(kazeiShiireIgai, JalnorexResultNumericEditor), JalnorexNumericEditor).DBValue
                        .Item(i - 1).KazeiShiireIgaiKbn = DirectCast(kazeiShiireIgai, JalnorexResultNumericEditor).IsOverWrite
                    ElseIf TypeOf kazeiShiireIgai Is JalnorexNumericEditor Then
                        .Item(i - 1).NKazeiShiireIgai = DirectCast(kazeiShiireIgai, JalnorexNumericEditor).DBValue
                    End If
                End If
                Dim txtKazeiShiiredaka As JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtKazeiShiiredaka" & i.ToString()), JalnorexNumericEditor)
                ' Fails on a missing txtKazeiShiiredaka control, as in ShowData.
                .Item(i - 1).NKazeiShiiredaka = txtKazeiShiiredaka.DBValue
            Next
        End With

        '増減資産明細書用データ連結
        m_CommonDS.ShzKanpuShisanData = Me.uclKanpuShisanMeisai1.GetData(m_CommonDS.ShzKanpuShisanData)
        '減価償却資産明細書用データ連結
        m_CommonDS.ShzKanpuShisanData = Me.uclKanpuShisanMeisai2.GetData(m_CommonDS.ShzKanpuShisanData)

        ' Above, the asset data set went through uclKanpuShisanMeisai1.GetData and that result
        ' went through uclKanpuShisanMeisai2.GetData, so both controls' rows end up in the one
        ' data set that is stored back.
        With m_CommonDS.ShzKanpuMeisaishoData.T_ShzKanpuMeisaisho(0)
            .NShotokuName = txtShotoku.DBValue
            .NTokushujijo = txtTokushuJijo.DBValue

            ' Combo choices are stored as the selected index in text, e.g. the second item gives
            ' "1", and no selection gives "-1".
            .ShiireZei = Me.cboShiireZei.SelectedIndex.ToString()
            .ShiireZeiKbn = Me.cboShiireZei.IsOverWrite
            .TanaShisanZei = Me.cboTanaShisanZei.SelectedIndex.ToString()
            .TanaShisanZeiKbn = Me.cboTanaShisanZei.IsOverWrite
            .KoteiShisanZei = Me.cboKoteiShisanZei.SelectedIndex.ToString()
            .KoteiShisanZeiKbn = Me.cboKoteiShisanZei.IsOverWrite
        End With
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' 画面終了チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Protected Overrides Function PageCheck() As Boolean

        ' True reports an error. OrElse skips the number check once the date check has failed.
        If ErrorDateCheck() OrElse ErrorNumberCheck() Then
            Return True
        End If

        Return False
    End Function

    ''' ******************************************************************************
    ''' <summary>
    ''' ツリーで画面が切替わる前の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' An input error stops the page switch; otherwise the base class decides.
        If ErrorDateCheck() OrElse ErrorNumberCheck() Then
            Return True
        End If

        Return MyBase.PageBeforeSelect()
    End Function

    ''' ******************************************************************************
    ''' <summary>
    ''' ツリーで画面が切替わった後の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Protected Overrides Sub PageAfterSelect()
        ' The base processing runs first, then the panel is scrolled to the top before the first
        ' editor is selected, and the Enter handler then scrolls that editor into view.
        MyBase.PageAfterSelect()

        'ケース専用　先頭にスクロール
        pnlTop.AutoScrollPosition = New Point(0, 0)

        txtKessangaku1.Select()
    End Sub

#Region "◇基底メソッド（ファンクションキー）"

    ''' ******************************************************************************
    ''' <summary>
    ''' F6、F7、F8、Shift+F8キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub frmShzKanpuMeisai_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' F6 is enabled only while a detail control holds focus (see AllControl_Enter), so the
            ' key does nothing elsewhere.
            If Not FunctionControler.F6Enabled Then Exit Sub

            ' Select Case True takes the first case whose test is True; with neither detail
            ' control active, nothing happens.
            Select Case True

                    '増減資産明細書
                    '減価償却資産明細書
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.AddRow()
                    Exit Sub
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.AddRow()
                    Exit Sub
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmShzKanpuMeisai_F7KeyDown() Handles Me.F7KeyDown
        Try
            ' Same gating and dispatch as F6, calling InsertRow on the active detail control.
            If Not FunctionControler.F7Enabled Then Exit Sub

            Select Case True
                    '増減資産明細書
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.InsertRow()
                    Exit Sub
                    '減価償却資産明細書
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.InsertRow()
                    Exit Sub
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmShzKanpuMeisai_F8KeyDown() Handles Me.F8KeyDown
        Try
            ' Same gating and dispatch as F6, calling DeleteRow on the active detail control.
            If Not FunctionControler.F8Enabled Then Exit Sub

            Select Case True
                    '増減資産明細書
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.DeleteRow()
                    Exit Sub
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.DeleteRow()
                    Exit Sub
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmShzKanpuMeisai_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            ' Same gating and dispatch as F6, calling CopyRow on the active detail control.
            If Not FunctionControler.SF8Enabled Then Exit Sub

            Select Case True
                    '増減資産明細書
                Case ActiveControl Is uclKanpuShisanMeisai1
                    uclKanpuShisanMeisai1.CopyRow()
                    Exit Sub
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.CopyRow()
                    Exit Sub
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' F11キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub frmShzKanpuMeisaiHojin_F11KeyDown() Handles Me.F11KeyDown

        Try
            Dim targetControl As uclShzKanpuShisanMeisai

            ' Picks the detail control that holds focus; with any other control active, no guide
            ' is opened.
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai1
                    targetControl = uclKanpuShisanMeisai1
                Case ActiveControl Is uclKanpuShisanMeisai2
                    targetControl = uclKanpuShisanMeisai2
                Case Else
                    Exit Sub
            End Select

            ' The chosen detail control is handed on, so the guide works on that control.
            GetTorihikisaki(targetControl)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11：取引先ガイド処理でエラーが発生しました。", ex)
        End Try
    End Sub


#End Region

#Region "◇コントロールイベント"

    ''' ******************************************************************************
    ''' <summary>
    ''' コントロールフォーカス取得・喪失イベント処理 （開始）
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub AllControl_Enter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' The handlers are attached to the detail controls themselves but not to their inner
            ' controls, so for a grid the sender is the detail control.
            Dim ctrl As Control = DirectCast(sender, Control)

            If ctrl Is uclKanpuShisanMeisai1 OrElse ctrl Is uclKanpuShisanMeisai2 Then
                FunctionControler.F6KeyText = "追加"
                FunctionControler.F7KeyText = "挿入"
                FunctionControler.F8KeyText = "削除"
                FunctionControler.SF8KeyText = "行複写"
                ' vbCrLf splits the F11 caption over two lines.
                FunctionControler.F11KeyText = "取引先" & vbCrLf & "ガイド"

                FunctionControler.F6Enabled = True
                FunctionControler.F7Enabled = True
                FunctionControler.F8Enabled = True
                FunctionControler.SF8Enabled = True
                FunctionControler.F11Enabled = True
            End If

            ' Runs for every control with the handler, so focus moved by Tab always brings the
            ' control into view within pnlTop.
            pnlTop.ScrollControlIntoView(ctrl)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールのEnterイベントでエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub AllControl_Leave(ByVal sender As Object, ByVal e As EventArgs)
        Try

            ' Undoes exactly what AllControl_Enter set, so the row keys are blank and disabled
            ' whenever focus is outside both detail controls.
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
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールのLeaveイベントでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' コントロールフォーカス取得・喪失イベント処理 （共通）
    ''' </summary>
    ''' <param name="target">対象コントロール</param>
    ''' <param name="isSet">追加なら True</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub SetEvent(ByVal target As Control, ByVal isSet As Boolean)

        ' Walks the control tree depth first; with isSet True the handlers are added, with False
        ' they are removed. Each call with True adds another pair, so Initialize calls it once.
        For Each itemCtrl As Control In target.Controls

            '該当コントロールにイベントを追加
            If isSet Then
                AddHandler itemCtrl.Enter, AddressOf AllControl_Enter
                AddHandler itemCtrl.Leave, AddressOf AllControl_Leave
            Else
                RemoveHandler itemCtrl.Enter, AddressOf AllControl_Enter
                RemoveHandler itemCtrl.Leave, AddressOf AllControl_Leave
            End If

            Dim isSrhChild As Boolean = True

            '区切り線、固定行の子コントロールを探索から外す場合は下記を有効にしてください

            If TypeOf itemCtrl Is uclShzKanpuShisanMeisai Then
                ' Recursion stops at a detail control, so its inner controls get no handlers and
                ' Enter/Leave fire for the detail control as a whole.
                isSrhChild = False
            End If

            '子コントロールが存在する場合、再帰的に処理
            If isSrhChild Then
                SetEvent(itemCtrl, isSet)
            End If
        Next
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' 日付入力エラーかどうかをチェック
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Function ErrorDateCheck() As Boolean
        ' Either detail control having a date error counts; the second is asked only when the
        ' first reports none.
        If uclKanpuShisanMeisai1.IsErrorDate() OrElse uclKanpuShisanMeisai2.IsErrorDate() Then
            Return True
        End If
        Return False
    End Function

    ''' ******************************************************************************
    ''' <summary>
    ''' 数値入力エラーかどうかをチェック
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Function ErrorNumberCheck() As Boolean
        ' Same rule as ErrorDateCheck, for number errors.
        If uclKanpuShisanMeisai1.IsErrorNumber() OrElse uclKanpuShisanMeisai2.IsErrorNumber() Then
            Return True
        End If
        Return False
    End Function
#End Region

#Region "◇共通部品"
    ''' ******************************************************************************
    ''' <summary>
    ''' 棚卸資産・原材料等のコンボボックスのKeyExitイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub cboTanaShisanZei_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboTanaShisanZei.KeyExit
        Try
            ' Only Tab moves on, into the first cell of uclKanpuShisanMeisai1; other exit keys
            ' keep the default behavior.
            If e.Key = ExitKeys.Tab Then
                '増減資産明細書へフォーカスを設定
                uclKanpuShisanMeisai1.SetFirstFocus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("棚卸資産・原材料等のコンボボックスのKeyExitでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' 固定資産等のコンボボックスのKeyExitイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub cboKoteiShisanZei_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboKoteiShisanZei.KeyExit
        Try
            ' Tab enters uclKanpuShisanMeisai2 at its first cell, Shift+Tab goes back to the last
            ' cell of uclKanpuShisanMeisai1.
            If e.Key = ExitKeys.Tab Then
                '減価償却資産明細書へフォーカスを設定
                Me.uclKanpuShisanMeisai2.SetFirstFocus()
            ElseIf e.Key = ExitKeys.BackTab Then
                '増減資産明細書までフォーカス移動
                Me.uclKanpuShisanMeisai1.SetLastFocus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("固定資産等のコンボボックスのKeyExitでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ******************************************************************************
    ''' <summary>
    ''' 特殊事情のコントロールのKeyExitイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Private Sub txtTokushuJijo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTokushuJijo.KeyExit
        ' Acts only for Shift+Tab or Right, and only when uclKanpuShisanMeisai2 is the active
        ' control, in which case its last cell gets focus.
        If e.Key = ExitKeys.BackTab OrElse e.Key = ExitKeys.Right Then
            Select Case True
                Case ActiveControl Is uclKanpuShisanMeisai2
                    uclKanpuShisanMeisai2.SetLastFocus()
                Case Else
                    Exit Sub
            End Select
        End If
    End Sub

#End Region

#Region "◇オーバーライド"

    ''' ******************************************************************************
    ''' <summary>
    ''' プロセスキーオーバーライドイベント 個人の減価償却資産の償却額計算書用にオーバーライド
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.03.26  新規作成
    ''' </history>
    ''' ******************************************************************************
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Tab on the two combo boxes is taken here before the combo sees it. Focus is first placed
        ' inside the detail control, the form then moves to the next control in tab order, and
        ' True marks the key as handled.
        Try
            Select Case True
                Case ActiveControl Is cboTanaShisanZei
                    If keyData = Keys.Tab Then
                        '増減資産明細書へフォーカスを設定
                        uclKanpuShisanMeisai1.SetFirstFocus()
                        Me.SelectNextControl(cboTanaShisanZei, True, True, True, True)
                        Return True
                    End If

                Case ActiveControl Is cboKoteiShisanZei
                    If keyData = Keys.Tab Then
                        '減価償却資産明細書へフォーカスを設定
                        uclKanpuShisanMeisai2.SetFirstFocus()
                        Me.SelectNextControl(cboKoteiShisanZei, True, True, True, True)
                        Return True
                    ElseIf keyData = Keys.Tab + Keys.Shift Then
                        '増減資産明細書までフォーカス移動
                        uclKanpuShisanMeisai1.SetLastFocus()
                        ' The search starts from cboTanaShisanZei, so the control after that combo
                        ' in tab order receives focus.
                        Me.SelectNextControl(cboTanaShisanZei, True, True, True, True)
                        Return True
                    End If
            End Select

            ' Every other key and control keeps the base behavior.
            Return MyBase.ProcessCmdKey(msg, keyData)
        Catch ex As Exception
            ' After an error the function ends without Return, so it returns False, the default
            ' for Boolean.
            UIUtil.ShowErrorMessage("ProcessCmdKeyでエラーが発生しました。", ex)
        End Try
    End Function


#End Region

#End Region

End Class
