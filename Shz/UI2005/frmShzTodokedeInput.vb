Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <summary>
''' Input screen for consumption-tax filings of the current client. It holds an exclusion lock while
''' open and saves in Closing.
''' </summary>
Public Class frmShzTodokedeInput
    Inherits FormBase

#Region "Enumeration"
    ''' <summary>
    ''' The order is fixed by the sheet layout. Each date group is era, year, label, month, label,
    ''' day, label, so code that steps by eraCol + 1, + 3 and + 5 depends on these values.
    ''' </summary>
    Private Enum EnumTodokedeInputCol
        ''' <summary>
        ''' Column 0 holds the filing name. F6, F7, SF8 and AddTodokedeMeisai all put the caret in
        ''' this column of the row they reach. CellNotify and MouseWheel handle it together with the
        ''' two staff columns.
        ''' </summary>
        TodokedeMeisho = 0
        ''' <summary>
        ''' Column 1 is the era cell of the first date group. KeyDown fills it from digit or letter
        ''' keys. LeaveCell, isDateError and AdjustTodokedeDate take it as the era column, with the
        ''' year, month and day parts at 2, 4 and 6 and the labels 年, 月 and 日 at 3, 5 and 7.
        ''' </summary>
        ZeimushoUketsukebi = 1
        ZeimushoTeishutsubi_Year = 2
        ZeimushoTeishutsubi_lblYear = 3
        ZeimushoTeishutsubi_Month = 4
        ZeimushoTeishutsubi_lblMonth = 5
        ZeimushoTeishutsubi_Day = 6
        ZeimushoTeishutsubi_lblDay = 7
        ''' <summary>
        ''' Column 8 is the era cell of the second date group. isDateError(8) therefore works on
        ''' columns 9, 11 and 13, and the labels sit at 10, 12 and 14.
        ''' </summary>
        TekiyoKaishibi = 8
        TekiyoKaishibi_Year = 9
        TekiyoKaishibi_lblYear = 10
        TekiyoKaishibi_Month = 11
        TekiyoKaishibi_lblMonth = 12
        TekiyoKaishibi_Day = 13
        TekiyoKaishibi_lblDay = 14
        ''' <summary>
        ''' Columns 15 and 16 get the same ComboBoxEditor instance in InitElTablle, so both list the
        ''' same staff names. SetData stores their text through MidB2.
        ''' </summary>
        Tantosha = 15
        Kakuninsha = 16
    End Enum

    ''' <summary>
    ''' Column layout shared by shtHonnendoInfo and shtYokunendoInfo. The four Show methods write
    ''' the Jotai, ZeimushoUketukebi and TekiyouKaishibi cells of the row they own.
    ''' </summary>
    Private Enum JohoHyojiCol
        TetudukiMeisho = 0
        Jotai = 1
        ZeimushoUketukebi = 2
        TekiyouKaishibi = 3
    End Enum

    ''' <summary>
    ''' Row 0 of each summary sheet shows the result for the ShzKazeiJigyoshaSentakuTodoke pair of
    ''' names. Row 1 shows the result for the ShzKaniKazeiSeidoSentakuTodokedesho pair.
    ''' </summary>
    Private Enum JohoHyojiRow
        ShzKazeiJigyoshaSentakuTodokedesho = 0
        ShzKanikazeiseidoSentakutodokedesho = 1
    End Enum

    Private Enum KindOfErr
        NotErr = 0
        ErrZeimushoTeishutsubiFusei = 1
        ErrTekiyoKaishibiFusei = 2
    End Enum

#End Region

#Region "フィールド"
    ''' <summary>
    ''' Era shortcut keys, held as Keys values in Integers. InitElTablle re-creates the array with
    ''' slots 0 to 10 and fills slot i for era i. Slots whose era symbol is not a single letter A to
    ''' Z stay 0. KeyDown stores the index of the matching slot as the era cell value.
    ''' </summary>
    Private shotcutKeys() As Integer
    ''' <summary>
    ''' The four names form two pairs, each an election name followed by its 不適用 counterpart.
    ''' ReturnRow always searches one pair at a time. SetKeyRow gives every new row
    ''' ShzKazeiJigyoshaSentakuTodoke as its starting name.
    ''' </summary>
    Private Const ShzKazeiJigyoshaSentakuTodoke As String = "消費税課税事業者選択届出書"
    Private Const ShzKazeiJigyoshaSentakuHutekiyoTodoke As String = "消費税課税事業者選択不適用届出書"
    Private Const ShzKaniKazeiSeidoSentakuTodokedesho As String = "消費税簡易課税制度選択届出書"
    Private Const ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho As String = "消費税簡易課税制度選択不適用届出書"
    ''' <summary>
    ''' Texts for the Jotai column of the summary sheets. When ReturnRow finds no row, that cell is
    ''' set to String.Empty instead.
    ''' </summary>
    Private Const Tekiyo As String = "適用"
    Private Const Hutekiyo As String = "不適用"

    ''' <summary>届出メイン情報データセット</summary>
    Private m_data As New ShzTodokedeInputResultData

    ''' <summary>排他情報パラメータ構造体</summary>
    Private exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>排他対象か否かフラグ</summary>
    Private isExclusionError As Boolean = False

    ''' <summary>フォームエラーか否かフラグ</summary>
    Private isFormError As Boolean = False

    ''' <summary>
    ''' The last Renban handed out. ShowShzTodokedeInput sets it to the loaded row count minus one,
    ''' and SetKeyRow adds one before each use. Numbers therefore rise by one for every row added or
    ''' inserted during the session.
    ''' </summary>
    Private m_Renban As Integer = 0

#End Region

#Region "インストラクション"
    ''' <summary>
    ''' フォームインスタンスを生成します
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Layout setup runs in the constructor, so it is done before Load registers the lock and
        ' fills the sheets.
        InitializeSheetLayout()
    End Sub
#End Region

#Region "イベントハンドラ定義"

#Region "Loadイベント"
    ''' <summary>
    ''' フォームロード処理 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmShzTodokedeInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The lock is taken before any data is read, and on failure the form closes without
        ' reading. Closing then returns early because isExclusionError is set.
        Try
            '排他情報の登録
            ExclusionRegist()
            '上のExclusionRegist関数内で排他が取れなかった場合
            If isExclusionError = True Then
                CloseMe()
                Return
            End If
            '初期処理
            InitializeForm()
        Catch ex As Exception
            ' The exception may come from ExclusionRegist or from InitializeForm. Setting this
            ' flag before CloseMe makes Closing skip both the checks and the save, so data that
            ' may be only partly loaded is never written.
            isFormError = True
            Call UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try
    End Sub
#End Region

#Region "Clickイベント"
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' Close raises Closing, which saves the data and releases the lock.
            Me.Close()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "セルイベント"
    Private Sub shtTodokedeInput_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtTodokedeInput.CellNotify
        Try
            Select Case e.Name
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueChanged
                    If (e.Position.Column = EnumTodokedeInputCol.TodokedeMeisho) _
                    OrElse (e.Position.Column = EnumTodokedeInputCol.Tantosha) _
                    OrElse (e.Position.Column = EnumTodokedeInputCol.Kakuninsha) Then
                        ' For the name column and the two staff columns, the value of the active
                        ' cell is copied into the cell the notification names. Other columns are
                        ' left alone here.
                        shtTodokedeInput(e.Position.Column, e.Position.Row).Value = shtTodokedeInput.ActiveCell.Value
                    End If
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.EditStarting
                    ' Columns 1 to 13 cover both date groups, from ZeimushoUketsukebi to
                    ' TekiyoKaishibi_Day.
                    If e.Position.Column >= 1 AndAlso e.Position.Column <= 13 AndAlso shtTodokedeInput.Controller.IsCellError(e.Position) Then
                        ' An error mark on a date cell is removed as soon as editing of that cell
                        ' begins. LeaveCell and isDateError run the date check again afterwards
                        ' and decide anew where the caret must go.
                        shtTodokedeInput.Controller.ClearCellError(e.Position)
                    End If
            End Select
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("セルイベント発生時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtTodokedeInput_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtTodokedeInput.LeaveCell
        Try
            ' oldPos is the cell being left, read before the move happens. SetData writes that row
            ' into m_data and refreshes the year sheets before the era conversion below rewrites
            ' the date cells. The rewritten cell text therefore reaches m_data only on a later
            ' SetData call for that row.
            Dim oldPos As GrapeCity.Win.ElTabelle.Position = shtTodokedeInput.ActivePosition
            '各行データを集約
            SetData(oldPos)

            Dim newPos As GrapeCity.Win.ElTabelle.Position = e.NewPosition
            Dim util As New Framework.Library.DateUtil
            Dim jpEra As New JapaneseEra
            Dim result As SheetUtilResultData

            ' Only leaving one of the four value cells of a date group triggers conversion and
            ' checking. Leaving a label column, the name column or a staff column does neither.
            Select Case oldPos.Column
                Case EnumTodokedeInputCol.ZeimushoUketsukebi, EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, _
                     EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, EnumTodokedeInputCol.ZeimushoTeishutsubi_Day

                    ' Conversion runs only when all four parts are filled. A partly typed date is
                    ' left for DateCheckBySheet to report.
                    If shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoUketsukebi, oldPos.Row).Text <> "" _
                        AndAlso shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, oldPos.Row).Text <> "" _
                        AndAlso shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, oldPos.Row).Text <> "" _
                        AndAlso shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, oldPos.Row).Text <> "" Then
                        '税務所受付日付(和暦)、税務所提出日付(西暦)
                        result = SheetUtil.DateConvertBySheet( _
                                    shtTodokedeInput, _
                                    EnumTodokedeInputCol.ZeimushoUketsukebi, _
                                    EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, _
                                    EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, _
                                    EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, _
                                    oldPos.Row, _
                                    newPos, _
                                    #1/1/2009#)
                        jpEra = util.ToJapaneseEra(result.ReturnDate)
                        ' The four cells are overwritten from result.ReturnDate through
                        ' ToJapaneseEra. What stays on screen is that date's era, year, month and
                        ' day, not the raw keystrokes. The same fixed date literal is passed to
                        ' both SheetUtil calls.
                        shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoUketsukebi, oldPos.Row).Text = jpEra.Era
                        shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, oldPos.Row).Text = jpEra.Year.ToString
                        shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, oldPos.Row).Text = jpEra.Month.ToString
                        shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, oldPos.Row).Text = jpEra.Day.ToString
                    End If
                    'キャレットを移動しようとした列の入力チェック
                    Dim checkResult As Integer = SheetUtil.DateCheckBySheet( _
                                        shtTodokedeInput, _
                                        EnumTodokedeInputCol.ZeimushoUketsukebi, _
                                        EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, _
                                        EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, _
                                        EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, _
                                        oldPos.Row, _
                                        newPos, _
                                        #1/1/2009#)
                    If checkResult <> -1 Then
                        ' checkResult is -1 when the group passes; otherwise it is the column that
                        ' failed. The move is then redirected to that column in the row being
                        ' left. For example, a return of 4 keeps the caret on the month cell of
                        ' oldPos.Row even if the user clicked another row.
                        e.NewPosition = New GrapeCity.Win.ElTabelle.Position(checkResult, oldPos.Row)
                    End If
                Case EnumTodokedeInputCol.TekiyoKaishibi, EnumTodokedeInputCol.TekiyoKaishibi_Year, _
                    EnumTodokedeInputCol.TekiyoKaishibi_Month, EnumTodokedeInputCol.TekiyoKaishibi_Day
                    ' The applicable-date group gets the same two steps as the filing-date group
                    ' above, on columns 8, 9, 11 and 13.
                    If shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi, oldPos.Row).Text <> "" _
                        AndAlso shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Year, oldPos.Row).Text <> "" _
                        AndAlso shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Month, oldPos.Row).Text <> "" _
                        AndAlso shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Day, oldPos.Row).Text <> "" Then
                        '適用開始日付(和暦)、適用開始日付(西暦)
                        result = SheetUtil.DateConvertBySheet( _
                                    shtTodokedeInput, _
                                    EnumTodokedeInputCol.TekiyoKaishibi, _
                                    EnumTodokedeInputCol.TekiyoKaishibi_Year, _
                                    EnumTodokedeInputCol.TekiyoKaishibi_Month, _
                                    EnumTodokedeInputCol.TekiyoKaishibi_Day, _
                                    oldPos.Row, _
                                    newPos, _
                                    #1/1/2009#)
                        jpEra = util.ToJapaneseEra(result.ReturnDate)
                        shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi, oldPos.Row).Text = jpEra.Era
                        shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Year, oldPos.Row).Text = jpEra.Year.ToString
                        shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Month, oldPos.Row).Text = jpEra.Month.ToString
                        shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Day, oldPos.Row).Text = jpEra.Day.ToString
                    End If
                    'キャレットを移動しようとした列の入力チェック
                    Dim checkResult As Integer = SheetUtil.DateCheckBySheet( _
                                        shtTodokedeInput, _
                                        EnumTodokedeInputCol.TekiyoKaishibi, _
                                        EnumTodokedeInputCol.TekiyoKaishibi_Year, _
                                        EnumTodokedeInputCol.TekiyoKaishibi_Month, _
                                        EnumTodokedeInputCol.TekiyoKaishibi_Day, _
                                        oldPos.Row, _
                                        newPos, _
                                        #1/1/2009#)
                    If checkResult <> -1 Then
                        e.NewPosition = New GrapeCity.Win.ElTabelle.Position(checkResult, oldPos.Row)
                    End If
            End Select
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Enterイベント"

    Private Sub shtTodokedeInput_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTodokedeInput.Enter
        Try
            ' Row commands are enabled only while the input sheet has focus; Leave turns them off
            ' again.
            uclFunctionControl.F6Enabled = True
            ' The labels tie the keys to their handlers: F6 adds, F7 inserts and F8 deletes. SF6
            ' and SF7 call PageScroll with True and False, and SF8 copies the row above.
            uclFunctionControl.F6KeyText = "追加"
            uclFunctionControl.F7Enabled = True
            uclFunctionControl.F7KeyText = "挿入"
            uclFunctionControl.F8Enabled = True
            uclFunctionControl.F8KeyText = "削除"
            uclFunctionControl.SF6Enabled = True
            uclFunctionControl.SF6KeyText = "明細前進"
            uclFunctionControl.SF7Enabled = True
            uclFunctionControl.SF7KeyText = "明細後退"
            uclFunctionControl.SF8Enabled = True
            uclFunctionControl.SF8KeyText = "行複写"
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("消費税届出情報シートに遷移してきた際の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Leaveイベント"

    Private Sub shtTodokedeInput_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTodokedeInput.Leave
        Try
            ' Focus is pulled back while the active date group is invalid, and the row function
            ' keys stay enabled.
            If isMeisaiError() Then
                shtTodokedeInput.Select()
                Return
            End If
            ' EditState is turned off before the keys are disabled, ending any edit that was still
            ' open in the sheet.
            shtTodokedeInput.EditState = False
            uclFunctionControl.F6Enabled = False
            uclFunctionControl.F6KeyText = ""
            uclFunctionControl.F7Enabled = False
            uclFunctionControl.F7KeyText = ""
            uclFunctionControl.F8Enabled = False
            uclFunctionControl.F8KeyText = ""
            uclFunctionControl.SF6Enabled = False
            uclFunctionControl.SF6KeyText = ""
            uclFunctionControl.SF7Enabled = False
            uclFunctionControl.SF7KeyText = ""
            uclFunctionControl.SF8Enabled = False
            uclFunctionControl.SF8KeyText = ""
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("消費税届出情報シートから遷移する際の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Closing"

    Private Sub frmShzTodokedeInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Nothing was loaded or locked in these cases, so nothing is saved. After a load error
            ' isExclusionError is still False, so Finally still releases the lock.
            If isExclusionError OrElse isFormError Then
                Return
            End If
            ' OrElse runs the whole-sheet check only when the active date group passes.
            If isMeisaiError() OrElse isTodokedeDateError() Then
                ' Cancelling keeps the form open and, through the Finally below, keeps the lock.
                ' Before returning True, isDateError moves the caret to the bad part of the date.
                ' isTodokedeDateError shows its message and moves the caret to the failing row's
                ' era cell.
                e.Cancel = True
                Return
            End If
            ' Save happens here, so both the confirm button and F12 save through Close.
            SaveShzTodokedeInput()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' The close is cancelled, so the input stays on screen.
            e.Cancel = True
        Finally
            ' The lock is kept while the form stays open, and it is never released when it was
            ' never taken.
            If Not e.Cancel AndAlso Not isExclusionError Then
                '排他解除
                ReleaseExclusion()
            End If
        End Try
    End Sub

#End Region

#Region "MouseDownイベント"

    Private Sub sht_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtTodokedeInput.MouseDown, shtHonnendoInfo.MouseDown, shtYokunendoInfo.MouseDown
        Try
            ' Help appears only in item-help mode; otherwise a click does nothing here. The same
            ' handler serves all three sheets, so sender decides which sheet name goes into the
            ' help key.
            If HelpController.Instance.IsItemHelp = False Then
                Return
            End If

            Dim sht As JalnorexSheet = DirectCast(sender, JalnorexSheet)
            Dim pos As GrapeCity.Win.ElTabelle.Position = sht.Controller.GetClickedCell(e)

            If 0 <= pos.Column AndAlso pos.Column <= sht.Columns.Count - 1 Then
                ' The help key is the sheet name plus a 1-based column. Column 0 of
                ' shtHonnendoInfo gives "shtHonnendoInfo1".
                sht.Controller.ShowCellHelp(String.Format("{0}{1}", sht.Name, pos.Column + 1))
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "ファンクションキーイベント"

#Region "F6"

    Private Sub uclFunctionControl_F6KeyDown() Handles uclFunctionControl.F6KeyDown
        Try
            With shtTodokedeInput
                Try
                    ' The check runs before Redraw is turned off, so an early return skips the
                    ' InitSheet in Finally.
                    If isMeisaiError() Then
                        Return
                    End If
                    .EditState = False
                    .Redraw = False

                    ' An existing blank row is reused instead of adding another one.
                    For i As Integer = 0 To .Rows.Count - 1
                        ' IsEmptyRow checks every column of the row through
                        ' ShzUICommon.IsEmptyCell. The first row that passes gets the caret at
                        ' column 0, and no data row or sheet line is added.
                        If IsEmptyRow(i) Then
                            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, i)
                            ' This Return leaves through the outer Finally. Redraw is already
                            ' False at this point, so InitSheet runs and drawing is turned back
                            ' on.
                            Return
                        End If
                    Next

                    '追加
                    AddTodokedeMeisai()
                Catch ex As Exception
                    Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                End Try
            End With
        Finally
            ' InitSheet and the redraw run only when this handler turned Redraw off.
            If Not (shtTodokedeInput.Redraw) Then
                shtTodokedeInput.Controller.InitSheet()
                shtTodokedeInput.Redraw = True
            End If
        End Try

    End Sub

#End Region

#Region "F7"

    ''' <summary>
    ''' F7挿入
    ''' </summary>
    Private Sub uclFunctionControl_F7KeyDown() Handles uclFunctionControl.F7KeyDown
        Try
            With shtTodokedeInput
                Try
                    If isMeisaiError() Then
                        Return
                    End If
                    '編集中にメニューボタンからコマンドを実行するときはスプレッド上ではないため、スプレッドを編集中にする必要あり
                    .EditState = False
                    .Redraw = False

                    Dim pos As GrapeCity.Win.ElTabelle.Position = .ActivePosition
                    '編集中の行が無ければ先頭、編集中は編集中の行の一行上に挿入
                    Dim newRow As Integer = pos.Row
                    ' With no active row (-1), the new row goes to the top.
                    If newRow <= -1 Then newRow = 0

                    Dim newRowData As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow

                    newRowData = m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.NewM_CmmKomonsakiShohizeiTodokeInfoRow()
                    newRowData = SetKeyRow(newRowData)
                    ' Rows.InsertAt puts the new row at index newRow of the table. The row that
                    ' was there and all later rows move down by one. For example, with three rows
                    ' and the caret on row 1, the new row becomes index 1 and the old rows 1 and 2
                    ' become 2 and 3. InsertLine gets the same index below.
                    m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.InsertAt(newRowData, newRow)

                    ' An empty sheet gets AddLine instead of InsertLine.
                    If .Rows.Count = 0 Then
                        .Controller.AddLine()
                    Else
                        .Controller.InsertLine(newRow)
                    End If

                    ' The caret goes to column 0 of the new row. Unlike F6, F7 does not look for a
                    ' blank row first.
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, newRow)

                Catch ex As Exception
                    Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                End Try
            End With
        Finally
            If Not (shtTodokedeInput.Redraw) Then
                shtTodokedeInput.Controller.InitSheet()
                shtTodokedeInput.Redraw = True
            End If
        End Try
    End Sub

#End Region

#Region "F8"

    Private Sub uclFunctionControl_F8KeyDown() Handles uclFunctionControl.F8KeyDown
        Try
            With shtTodokedeInput
                Try

                    If .Rows.Count = 0 Then
                        Return
                    End If

                    Dim targetRow As Integer = .ActivePosition.Row
                    ' The prompt shows a 1-based row number, so row 0 is shown as 1行目.
                    Dim infoMsg As String = targetRow + 1 & "行目を削除してよろしいですか？"
                    Dim result As DialogResult = UIUtil.ShowConfirmMessage(infoMsg, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False)
                    ' Only No stops the delete; any other result from ShowConfirmMessage goes on
                    ' to remove the row.
                    If result = System.Windows.Forms.DialogResult.No Then
                        Return
                    End If

                    '編集中にメニュー、ボタンから実行する場合スプレッドがフォーカスからはずれていないため編集中になっている。スプレッドを編集中にする場合があるので
                    '編集中をOFFにする
                    .EditState = False
                    .Redraw = False

                    'キャレット位置の行を削除
                    .Controller.DeleteLine(targetRow)
                    m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.RemoveAt(targetRow)

                    '年度情報の再表示
                    ShowNendoJoho()
                    ' The sheet never stays empty, because a blank row is added after the last one
                    ' is deleted.
                    If m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count = 0 Then
                        AddTodokedeMeisai()
                    End If

                Catch ex As Exception
                    Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                End Try
            End With
        Finally
            If Not (shtTodokedeInput.Redraw) Then
                shtTodokedeInput.Controller.InitSheet()
                shtTodokedeInput.Redraw = True
            End If
        End Try
    End Sub

#End Region

#Region "F10"

    ''' <summary>
    ''' Moving focus to the button also raises the sheet's Leave event. The Leave handler pulls
    ''' focus back while the active date group is invalid.
    ''' </summary>
    Private Sub uclFunctionControl_F10KeyDown() Handles uclFunctionControl.F10KeyDown
        Try
            '確認ボタンに戻る
            btnAffirmation.Focus()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "F12"

    Private Sub uclFunctionControl_F12KeyDown() Handles uclFunctionControl.F12KeyDown
        Try
            ' Close goes through Closing, which checks the dates, saves through
            ' SaveShzTodokedeInput and releases the lock. A failed check cancels the close, and
            ' the form stays open.
            Me.Close()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "SF6"

    Private Sub uclFunctionControl_SF6KeyDown() Handles uclFunctionControl.SF6KeyDown
        Try
            ' Scrolls the detail sheet one page with True; SF7 calls the same method with False.
            shtTodokedeInput.Controller.PageScroll(True)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "SF7"

    Private Sub uclFunctionControl_SF7KeyDown() Handles uclFunctionControl.SF7KeyDown
        Try
            shtTodokedeInput.Controller.PageScroll(False)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "SF8"

    Private Sub uclFunctionControl_SF8KeyDown() Handles uclFunctionControl.SF8KeyDown
        Try
            With shtTodokedeInput
                Try
                    ' The row is copied from the one above, so row 0 has nothing to copy.
                    If .Rows.Count = 0 OrElse .ActivePosition.Row = 0 Then
                        Return
                    End If
                    '編集中にメニューボタンからコマンドを実行するときはスプレッド上ではないため
                    'スプレッドを編集中にする必要あり
                    .EditState = False
                    .Redraw = False

                    ' Only sheet cells are copied here, from the row above into the active row.
                    ' m_data takes the copied values when SetData next gathers that row from the
                    ' sheet.
                    .Controller.CopyLine(.ActivePosition.Row - 1, .ActivePosition.Row)

                    ' Copying into the last row adds a new row; otherwise the caret moves down one
                    ' row.
                    If .ActivePosition.Row = .MaxRows - 1 Then
                        ' On the last row, AddTodokedeMeisai appends a blank row to both the sheet
                        ' and m_data and puts the caret at column 0 of it. The caret therefore
                        ' ends one row down in both branches.
                        AddTodokedeMeisai()
                    Else
                        .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, .ActivePosition.Row + 1)
                    End If

                Catch ex As Exception
                    Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                End Try
            End With
        Finally
            If Not (shtTodokedeInput.Redraw) Then
                shtTodokedeInput.Controller.InitSheet()
                shtTodokedeInput.Redraw = True
            End If
        End Try
    End Sub

#End Region

#Region "SF12"

    Private Sub uclFunctionControl_SF12KeyDown() Handles uclFunctionControl.SF12KeyDown
        Try
            ' Closing every form goes through FormController. Any error it raises is shown here
            ' instead of reaching the caller.
            FormController.Instance.AllClose()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "エレメントテーブルキー操作カスタマイズ"

    Private Sub shtTodokedeInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtTodokedeInput.KeyDown
        Try
            Dim activeColumn As Integer = shtTodokedeInput.ActivePosition.Column
            Dim activeRow As Integer = shtTodokedeInput.ActivePosition.Row

            ' Only the two era columns react to digit and letter keys. The six year, month and day
            ' columns react to Delete only, and this handler ignores every other column.
            Select Case activeColumn
                Case EnumTodokedeInputCol.ZeimushoUketsukebi, EnumTodokedeInputCol.TekiyoKaishibi
                    If e.KeyCode = Keys.Delete Then
                        ' Delete clears only the era cell and moves down one row. The year, month
                        ' and day text of the group is left in place.
                        shtTodokedeInput.Item(activeColumn, activeRow).Value = Nothing
                        shtTodokedeInput.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveDown)
                    Else
                        Dim intValue As Integer
                        If e.KeyCode = Keys.D1 OrElse e.KeyCode = Keys.D2 OrElse e.KeyCode = Keys.D3 _
                        OrElse e.KeyCode = Keys.D4 OrElse e.KeyCode = Keys.D5 Then
                            ' The digit keys store a zero-based index. D1 stores 0 and D3 stores
                            ' 2, the same numbering the era combo items and shotcutKeys use.
                            intValue = e.KeyCode - Keys.D1
                            shtTodokedeInput.Item(activeColumn, activeRow).Value = intValue
                            If shtTodokedeInput.Controller.IsCellError(New GrapeCity.Win.ElTabelle.Position(activeColumn, activeRow)) Then
                                shtTodokedeInput.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(activeColumn, activeRow))
                            End If
                            shtTodokedeInput.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveDown)
                        ElseIf e.KeyCode = Keys.NumPad1 OrElse e.KeyCode = Keys.NumPad2 OrElse e.KeyCode = Keys.NumPad3 _
                        OrElse e.KeyCode = Keys.NumPad4 OrElse e.KeyCode = Keys.NumPad5 Then
                            ' The numeric keypad works like the top-row digits: NumPad1 stores 0
                            ' and NumPad5 stores 4.
                            intValue = e.KeyCode - Keys.NumPad1
                            shtTodokedeInput.Item(activeColumn, activeRow).Value = intValue
                            If shtTodokedeInput.Controller.IsCellError(New GrapeCity.Win.ElTabelle.Position(activeColumn, activeRow)) Then
                                shtTodokedeInput.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(activeColumn, activeRow))
                            End If
                            shtTodokedeInput.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveDown)
                        Else
                            Dim i As Integer
                            ' Letter keys are matched against every slot in index order, and the
                            ' first match wins. A key with no matching slot leaves the cell
                            ' unchanged.
                            For i = 0 To shotcutKeys.GetUpperBound(0)
                                If e.KeyCode = shotcutKeys(i) Then
                                    ' i is the era index. Combo items and shortcut keys are filled
                                    ' in the same era order in InitElTablle, so the stored value
                                    ' matches the combo item.
                                    shtTodokedeInput.Item(activeColumn, activeRow).Value = i
                                    shtTodokedeInput.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveDown)
                                    Exit For
                                End If
                            Next
                        End If
                    End If

                Case EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, EnumTodokedeInputCol.TekiyoKaishibi_Year, _
                        EnumTodokedeInputCol.TekiyoKaishibi_Month, EnumTodokedeInputCol.TekiyoKaishibi_Day
                    ' Delete empties the number cell and moves down. The era and the other two
                    ' parts stay as they are.
                    If e.KeyCode = Keys.Delete Then
                        shtTodokedeInput.Item(activeColumn, activeRow).Value = Nothing
                        shtTodokedeInput.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveDown)
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "マウスホィールスクロール制限"

    Private Sub shtTodokedeInput_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtTodokedeInput.MouseWheel
        Try

            ' On the name, era and staff columns the wheel is not turned into sheet scrolling.
            If shtTodokedeInput.ActivePosition.Column <> EnumTodokedeInputCol.TodokedeMeisho _
                AndAlso shtTodokedeInput.ActivePosition.Column <> EnumTodokedeInputCol.ZeimushoUketsukebi _
                AndAlso shtTodokedeInput.ActivePosition.Column <> EnumTodokedeInputCol.TekiyoKaishibi _
                AndAlso shtTodokedeInput.ActivePosition.Column <> EnumTodokedeInputCol.Tantosha _
                AndAlso shtTodokedeInput.ActivePosition.Column <> EnumTodokedeInputCol.Kakuninsha Then
                UIUtil.MouseWheelScroll(sender, e.Delta)
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("マウスホイールスクロール時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "private function"

    ''' <summary>排他情報を登録する</summary>
    Private Sub ExclusionRegist()
        ' A new GUID per form instance identifies this lock. ReleaseExclusion uses the same
        ' exParam, so exParam must not change while the form is open.
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        ' Office, user, client and both pairs of year bounds are copied from UserContext once, at
        ' load. Later changes to the context do not reach exParam.
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "ShzF"
        Dim exController As New ExclusionController
        ' ExclusionRegister is called with ExclusionLevel.Level4 and False. The CheckResult of the
        ' returned data decides whether this form may go on.
        Dim exData As ExclusionResultData = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Level4, False)
        exController = Nothing
        ' On failure only the flag and the message are set. Load sees the flag and closes the form
        ' without reading data. Closing then skips both saving and releasing.
        If Not (exData.CheckResult) Then
            isExclusionError = True
            UIUtil.ShowMessage(MyBase.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
        End If
    End Sub

    ''' <summary>排他を解除する</summary>
    Protected Sub ReleaseExclusion()
        Dim exController As New ExclusionController
        ' The check and the release both use the exParam registered at load.
        Dim exData As ExclusionResultData = exController.ExclusionCheck(MyBase.UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
        If Not (exData.CheckResult) Then
            Call exController.ExclusionRelease(MyBase.UserContext, exParam, True)
        End If
    End Sub

    ''' <summary>
    ''' フォームの初期化処理を行います
    ''' </summary>
    Private Sub InitializeForm()
        Dim gw As ShzTodokedeInputBusinessLogicGW = Nothing
        Dim dsKoshinStaff As New DataSet
        Try
            gw = New ShzTodokedeInputBusinessLogicGW
            ' GetData replaces m_data as a whole, and every later step reads this new instance.
            ' InitElTablle runs next because it reads the staff table. The sheet is filled only
            ' after the era and staff combos are in place.
            m_data = gw.GetData(UserContext)
            InitElTablle()
            '届出情報表示
            ShowShzTodokedeInput()
            '年度別情報表示
            ShowNendoJoho()

            shtTodokedeInput.Controller.InitSheet()

            shtTodokedeInput.Controller.IsCellMoveOnTab = True
            shtTodokedeInput.Select()
            ' Select comes first so that the caret lands in the filing-year cell of the first row.
            shtTodokedeInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, 0)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' ElTabelleの初期化を行います
    ''' </summary>
    Private Sub InitElTablle()
        Try
            Dim shKomonsaki As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
            Dim shTantosha As New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor

            With shtTodokedeInput
                '担当者名と確認者名のコンボの準備
                If m_data.ShzShokuinInfoData.Tables(0).Rows.Count Then
                    ' The editor is taken from the Tantosha column and filled with every staff
                    ' name that is not null. It is then set on both staff columns, so both use the
                    ' same instance with the same items.
                    shTantosha = DirectCast(.Columns(EnumTodokedeInputCol.Tantosha).Editor, GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor)

                    '職員マスタを読み込み、コンボボックスにセット
                    For Each row As ShzShokuinInfoData.M_CmmShokuinInfoRow In m_data.ShzShokuinInfoData.M_CmmShokuinInfo.Rows
                        If Not row.IsShokuinNameNull Then
                            shTantosha.Items.Add(row.ShokuinName)
                        End If
                    Next row

                    .Columns(EnumTodokedeInputCol.Tantosha).Editor = shTantosha
                    .Columns(EnumTodokedeInputCol.Kakuninsha).Editor = shTantosha
                End If

                ' shotcutKeys is re-created below with slots 0 to 10, all 0, each time this method
                ' runs. An era collection with more than 11 entries would pass index 11 to
                ' setshotcutKeys, which lies beyond the array's last slot.
                Dim dateUtil As New Framework.Library.DateUtil


                'ショートカットキーのセット
                '添数字,A~Zをセット
                ReDim shotcutKeys(10)

                '元号コンボのセット
                shKomonsaki = DirectCast(.Columns(EnumTodokedeInputCol.ZeimushoUketsukebi).Editor, GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor)
                ' Eras are added in collection order, so combo item i is era i. The editor is
                ' taken from the filing-date era column and, after filling, set on both era
                ' columns. The two groups therefore list the same eras.
                For index As Integer = 0 To dateUtil.JapaneseEraInfoCollectionCount - 1
                    shKomonsaki.Items.Add(New GrapeCity.Win.ElTabelle.Editors.ComboItem(0, Nothing, _
                        dateUtil.JapaneseEraInfoCollectionInfo(index).Name, "", ""))
                    ' Keeps the shortcut slot index equal to the combo item index. Slots with no
                    ' matching letter stay 0, which is Keys.None.
                    Call setshotcutKeys(dateUtil.JapaneseEraInfoCollectionInfo(index).Symbol.ToString, index)
                Next
                .Columns(EnumTodokedeInputCol.ZeimushoUketsukebi).Editor = shKomonsaki
                .Columns(EnumTodokedeInputCol.TekiyoKaishibi).Editor = shKomonsaki
            End With
        Catch ex As Exception
            Throw ex
        Finally
            shtTodokedeInput.Redraw = True
        End Try
    End Sub

    Private Sub setshotcutKeys(ByVal symbol As String, ByVal index As Integer)
        ' Only a one-letter symbol from A to Z sets a slot. For example, symbol "B" at index 2
        ' makes the B key store 2 in an era cell. A digit or a longer string leaves the slot at 0.
        Select Case symbol
            Case "A"
                shotcutKeys(index) = System.Windows.Forms.Keys.A
            Case "B"
                shotcutKeys(index) = System.Windows.Forms.Keys.B
            Case "C"
                shotcutKeys(index) = System.Windows.Forms.Keys.C
            Case "D"
                shotcutKeys(index) = System.Windows.Forms.Keys.D
            Case "E"
                shotcutKeys(index) = System.Windows.Forms.Keys.E
            Case "F"
                shotcutKeys(index) = System.Windows.Forms.Keys.F
            Case "G"
                shotcutKeys(index) = System.Windows.Forms.Keys.G
            Case "H"
                shotcutKeys(index) = System.Windows.Forms.Keys.H
            Case "I"
                shotcutKeys(index) = System.Windows.Forms.Keys.I
            Case "J"
                shotcutKeys(index) = System.Windows.Forms.Keys.J
            Case "K"
                shotcutKeys(index) = System.Windows.Forms.Keys.K
            Case "L"
                shotcutKeys(index) = System.Windows.Forms.Keys.L
            Case "M"
                shotcutKeys(index) = System.Windows.Forms.Keys.M
            Case "N"
                shotcutKeys(index) = System.Windows.Forms.Keys.N
            Case "O"
                shotcutKeys(index) = System.Windows.Forms.Keys.O
            Case "P"
                shotcutKeys(index) = System.Windows.Forms.Keys.P
            Case "Q"
                shotcutKeys(index) = System.Windows.Forms.Keys.Q
            Case "R"
                shotcutKeys(index) = System.Windows.Forms.Keys.R
            Case "S"
                shotcutKeys(index) = System.Windows.Forms.Keys.S
            Case "T"
                shotcutKeys(index) = System.Windows.Forms.Keys.T
            Case "U"
                shotcutKeys(index) = System.Windows.Forms.Keys.U
            Case "V"
                shotcutKeys(index) = System.Windows.Forms.Keys.V
            Case "W"
                shotcutKeys(index) = System.Windows.Forms.Keys.W
            Case "X"
                shotcutKeys(index) = System.Windows.Forms.Keys.X
            Case "Y"
                shotcutKeys(index) = System.Windows.Forms.Keys.Y
            Case "Z"
                shotcutKeys(index) = System.Windows.Forms.Keys.Z
        End Select
    End Sub

    ''' <summary>
    ''' 届出明細を追加します
    ''' </summary>
    Private Sub AddTodokedeMeisai()
        ' A blank row is appended to m_data first, with keys and Renban from SetKeyRow, and then a
        ' sheet line is added. Both grow by one at the end, so their indexes stay paired. The
        ' caret moves to column 0 of the new last row.
        Dim newRowData As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow = m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.NewM_CmmKomonsakiShohizeiTodokeInfoRow()
        newRowData = SetKeyRow(newRowData)
        m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Add(newRowData)
        With shtTodokedeInput
            .Controller.AddLine()
            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, .MaxRows - 1)
        End With
    End Sub

    ''' <summary>届出情報を本年度情報にセット、表示する</summary>
    Private Sub ShowNendoJoho()
        ' This year uses rows dated up to ToJigyoNendo and next year up to one year later. When
        ' nothing is filed after this year's pick, the same row shows in both sheets.
        Try
            '当年度中の消費税課税事業者選択届出書の最大提出日のものを取得=本年度情報
            ShowShzKazeiJigyoshaSentakuTodokeshoHonnendo(ReturnRow(m_data.ShzKomonsakiShohizeiTodokeInfoData _
                                                                   , UserContext.Komonsaki.ToJigyoNendo _
                                                                   , ShzKazeiJigyoshaSentakuTodoke _
                                                                   , ShzKazeiJigyoshaSentakuHutekiyoTodoke))
            '当年度中の消費税簡易課税制度選択届出書の最大提出日のものを取得=本年度情報
            ShowKaniKazeiseidoSentakuTodokeshoHonnendo(ReturnRow(m_data.ShzKomonsakiShohizeiTodokeInfoData _
                                                                 , UserContext.Komonsaki.ToJigyoNendo _
                                                                 , ShzKaniKazeiSeidoSentakuTodokedesho _
                                                                 , ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho))
            '翌年度開始日以降の消費税課税事業者選択届出書の直近提出日のものを取得=翌年度情報
            ShowShzKazeiJigyoshaSentakuTodokeshoYokunendo(ReturnRow(m_data.ShzKomonsakiShohizeiTodokeInfoData _
                                                                    , UserContext.Komonsaki.ToJigyoNendo.AddYears(1) _
                                                                    , ShzKazeiJigyoshaSentakuTodoke _
                                                                    , ShzKazeiJigyoshaSentakuHutekiyoTodoke))
            '翌年度開始日以降の消費税簡易課税制度選択届出書の直近提出日のものを取得=翌年度情報
            ShowKaniKazeiseidoSentakuTodokeshoYokunendo(ReturnRow(m_data.ShzKomonsakiShohizeiTodokeInfoData _
                                                                  , UserContext.Komonsaki.ToJigyoNendo.AddYears(1) _
                                                                  , ShzKaniKazeiSeidoSentakuTodokedesho _
                                                                  , ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho))
        Catch ex As Exception
            ' Errors from the lookups or the Show methods go up to the caller: InitializeForm at
            ' load, SetData on every gather, or the F8 handler.
            Throw ex
        End Try
    End Sub

    ''' <summary>本年度の消費税課税事業者選択届出書情報の表示</summary>
    ''' <param name="shzTodokedeInputRow"></param>
    Private Sub ShowShzKazeiJigyoshaSentakuTodokeshoHonnendo(ByVal shzTodokedeInputRow As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow)
        Try
            ' With no matching row, all three cells are cleared so that no stale value remains
            ' after a delete.
            If shzTodokedeInputRow Is Nothing Then
                shtHonnendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = Nothing
                shtHonnendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = Nothing
                shtHonnendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Text = String.Empty
                Return
            End If
            ' ReturnRow skips rows whose name, filing date or applicable date is null, so these
            ' typed getters always find values here.
            shtHonnendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = shzTodokedeInputRow.TeishutsuDate
            shtHonnendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = shzTodokedeInputRow.TekiyoDate
            ' The state reads 適用 only when the chosen row is the election form itself. The
            ' withdrawal form gives 不適用.
            If shzTodokedeInputRow.TodokedeName = ShzKazeiJigyoshaSentakuTodoke Then
                shtHonnendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Text = Tekiyo
            Else
                shtHonnendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Text = Hutekiyo
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>本年度の消費税簡易課税制度選択届出書情報の表示</summary>
    ''' <param name="shzTodokedeInputRow"></param>
    Private Sub ShowKaniKazeiseidoSentakuTodokeshoHonnendo(ByVal shzTodokedeInputRow As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow)
        Try
            ' Same steps as ShowShzKazeiJigyoshaSentakuTodokeshoHonnendo, for row 1 and the
            ' ShzKaniKazeiSeidoSentakuTodokedesho pair.
            If shzTodokedeInputRow Is Nothing Then
                shtHonnendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = Nothing
                shtHonnendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = Nothing
                shtHonnendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Text = String.Empty
                Return
            End If
            shtHonnendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = shzTodokedeInputRow.TeishutsuDate
            shtHonnendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = shzTodokedeInputRow.TekiyoDate
            If shzTodokedeInputRow.TodokedeName = ShzKaniKazeiSeidoSentakuTodokedesho Then
                shtHonnendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Text = Tekiyo
            Else
                shtHonnendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Text = Hutekiyo
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub


    ''' <summary>翌年度の消費税課税事業者選択届出書情報の表示</summary>
    ''' <param name="shzTodokedeInputRow"></param>
    Private Sub ShowShzKazeiJigyoshaSentakuTodokeshoYokunendo(ByVal shzTodokedeInputRow As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow)
        Try
            ' shtYokunendoInfo gets the same treatment as shtHonnendoInfo. Only the limit date
            ' given to ReturnRow differs, one year later.
            If shzTodokedeInputRow Is Nothing Then
                'クリア
                shtYokunendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = Nothing
                shtYokunendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = Nothing
                shtYokunendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Text = String.Empty
                Return
            End If
            shtYokunendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = shzTodokedeInputRow.TeishutsuDate
            shtYokunendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = shzTodokedeInputRow.TekiyoDate
            If shzTodokedeInputRow.TodokedeName = ShzKazeiJigyoshaSentakuTodoke Then
                shtYokunendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Text = Tekiyo
            Else
                shtYokunendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Text = Hutekiyo
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>翌年度の消費税簡易課税制度選択届出書情報の表示</summary>
    ''' <param name="shzTodokedeInputRow"></param>
    Private Sub ShowKaniKazeiseidoSentakuTodokeshoYokunendo(ByVal shzTodokedeInputRow As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow)
        Try
            ' Row 1 of shtYokunendoInfo is filled from the ShzKaniKazeiSeidoSentakuTodokedesho
            ' pair with the one-year-later limit.
            If shzTodokedeInputRow Is Nothing Then
                shtYokunendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = Nothing
                shtYokunendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = Nothing
                shtYokunendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Text = String.Empty
                Return
            End If
            shtYokunendoInfo(JohoHyojiCol.ZeimushoUketukebi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = shzTodokedeInputRow.TeishutsuDate
            shtYokunendoInfo(JohoHyojiCol.TekiyouKaishibi, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = shzTodokedeInputRow.TekiyoDate
            If shzTodokedeInputRow.TodokedeName = ShzKaniKazeiSeidoSentakuTodokedesho Then
                shtYokunendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Text = Tekiyo
            Else
                shtYokunendoInfo(JohoHyojiCol.Jotai, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Text = Hutekiyo
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>選択日付の前後に日付があった時</summary>
    Private Function isTodokedeDateError() As Boolean
        Try
            With shtTodokedeInput
                Dim RowIndex As Integer
                Dim ZeimushoTeishutsu As Object
                Dim TekiyoKaishi As Object
                ' EditState is turned off first, ending any edit in progress before the era cells
                ' are read.
                .EditState = False
                For RowIndex = 0 To .Rows.Count - 1
                    ' Value, not Text, is read, and an era cell cleared by Delete holds Nothing.
                    ' Only the two era cells of each row are compared.
                    ZeimushoTeishutsu = .Item(EnumTodokedeInputCol.ZeimushoUketsukebi, RowIndex).Value
                    TekiyoKaishi = .Item(EnumTodokedeInputCol.TekiyoKaishibi, RowIndex).Value
                    ' Only a row holding an applicable-date era without a filing-date era fails.
                    ' Rows with neither are skipped, and the year, month and day cells are not
                    ' looked at.
                    If ZeimushoTeishutsu IsNot Nothing OrElse TekiyoKaishi IsNot Nothing Then
                        '必須入力項目である課税事業者届出書提出日付が入っていなかった場合
                        If ZeimushoTeishutsu Is Nothing Then
                            ' The scan stops at the first failing row from the top. Later rows are
                            ' checked again on the next close.
                            Call ShzUICommon.ShowErrorMessage(Me, "ErrZeimushoTeishutsubiFusei")
                            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(EnumTodokedeInputCol.ZeimushoUketsukebi, RowIndex)
                            .Select()
                            Return True
                        End If
                    End If
                Next
                Return False
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region "日付のEra調整"

    ''' <summary>
    ''' 指定した届出名称の行のうち、適用開始日が基準日以前で最も新しい行を返します
    ''' </summary>
    ''' <remarks></remarks> 
    Private Function ReturnRow(ByVal ds As ShzKomonsakiShohizeiTodokeInfoData, ByVal JigyoDate As Date, ByVal todokedeMeisho1 As String, ByVal todokedeMeisho2 As String) As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow
        Try
            ' ShowNendoJoho passes ToJigyoNendo as JigyoDate for shtHonnendoInfo and
            ' ToJigyoNendo.AddYears(1) for shtYokunendoInfo. With ToJigyoNendo 2024-03-31, a row
            ' with TekiyoDate 2024-04-01 appears only in shtYokunendoInfo, whose limit is
            ' 2025-03-31. d starts at Date.MinValue, so a row dated exactly MinValue is never
            ' picked.
            Dim d As Date = DateTime.MinValue
            Dim targetRow As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow = Nothing

            For Each row As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow In ds.M_CmmKomonsakiShohizeiTodokeInfo.Rows

                '手入力でYears生成すると数値以外入ってヌルヌル防止
                If row.IsTodokedeNameNull OrElse row.IsTeishutsuDateNull OrElse row.IsTekiyoDateNull Then
                    '何もせず次へ
                Else
                    If row.TodokedeName = todokedeMeisho1 OrElse row.TodokedeName = todokedeMeisho2 Then
                        ' Picks the row whose TekiyoDate is the latest one on or before JigyoDate.
                        ' Rows later than JigyoDate never count, and on equal dates the first row
                        ' read wins because of the strict <. With JigyoDate 2024-03-31 and rows
                        ' dated 2020-04-01, 2023-04-01 and 2024-04-01, the 2023-04-01 row is
                        ' returned.
                        If row.TekiyoDate <= JigyoDate AndAlso d < row.TekiyoDate Then
                            targetRow = row
                            d = targetRow.TekiyoDate
                        End If
                    End If
                End If
            Next

            ' The result is Nothing when no row of the pair has both dates set and a TekiyoDate on
            ' or before JigyoDate. The Show methods then clear their three cells.
            Return targetRow
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    ''' <summary>
    ''' 明細行にデータをセットします
    ''' </summary>
    Private Sub ShowShzTodokedeInput()
        Try
            Dim row As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow

            ' MaxRows is reset and then grown one row per data row, so sheet row i shows data row
            ' i.
            shtTodokedeInput.Redraw = False
            shtTodokedeInput.MaxRows = 0

            For index As Integer = 0 To m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count - 1
                'データ取得
                shtTodokedeInput.MaxRows = shtTodokedeInput.MaxRows + 1
                row = DirectCast(m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows(index), ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow)

                '届出名称
                If row.TodokedeName IsNot DBNull.Value Then shtTodokedeInput.Item(EnumTodokedeInputCol.TodokedeMeisho, index).Text = row.TodokedeName

                Dim util As New Framework.Library.DateUtil
                Dim jpEra As New JapaneseEra
                Dim ene As GrapeCity.Win.ElTabelle.Editors.NumberEditor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor

                If Not row.IsTeishutsuDateNull Then
                    jpEra = util.ToJapaneseEra(row.TeishutsuDate)
                    '税務署提出日付(西暦)
                    ene = shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, index).Editor
                    ' Editor ranges are set from the stored date's era before the text is filled
                    ' in, so the loaded values lie inside the ranges.
                    ene.MinValue = 1
                    ' The minimum is fixed at 1 here, and only the maximum comes from
                    ' GetYearRange, GetMonthRange and GetDayRange. AdjustTodokedeDate later sets
                    ' both ends from the same DateUtil ranges.
                    ene.MaxValue = util.GetYearRange(jpEra.Era).Max
                    shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, index).Editor = ene
                    '月
                    ene = shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, index).Editor
                    ene.MinValue = 1
                    ene.MaxValue = util.GetMonthRange(jpEra.Era, jpEra.Year).Max
                    shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, index).Editor = ene
                    '日
                    ene = shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, index).Editor
                    ene.MinValue = 1
                    ene.MaxValue = util.GetDayRange(jpEra.Era, jpEra.Year, jpEra.Month).Max
                    shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, index).Editor = ene
                    '税務署提出日付(和暦)
                    shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoUketsukebi, index).Text = jpEra.Era
                    shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, index).Text = jpEra.Year.ToString
                    shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, index).Text = jpEra.Month.ToString
                    shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, index).Text = jpEra.Day.ToString
                End If

                If Not row.IsTekiyoDateNull Then
                    jpEra = util.ToJapaneseEra(row.TekiyoDate)
                    '适用开始日付(西暦)
                    '年
                    ene = shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Year, index).Editor
                    ene.MinValue = 1
                    ene.MaxValue = util.GetYearRange(jpEra.Era).Max
                    shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Year, index).Editor = ene
                    '月
                    ene = shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Month, index).Editor
                    ene.MinValue = 1
                    ene.MaxValue = util.GetMonthRange(jpEra.Era, jpEra.Year).Max
                    shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Month, index).Editor = ene
                    '日
                    ene = shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Day, index).Editor
                    ene.MinValue = 1
                    ene.MaxValue = util.GetDayRange(jpEra.Era, jpEra.Year, jpEra.Month).Max
                    shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Day, index).Editor = ene
                    '适用开始日付(和暦)
                    shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi, index).Text = jpEra.Era
                    shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Year, index).Text = jpEra.Year.ToString
                    shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Month, index).Text = jpEra.Month.ToString
                    shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_Day, index).Text = jpEra.Day.ToString
                End If

                '担当者（左寄せ）
                '受講者名が新規行の場合はDBNull.Valueになっているため、DBNullの場合セットしない
                If Not row.IsTantoshaNameNull Then shtTodokedeInput.Item(EnumTodokedeInputCol.Tantosha, index).Text = row.TantoshaName
                If Not row.IsKakuninshaNameNull Then shtTodokedeInput.Item(EnumTodokedeInputCol.Kakuninsha, index).Text = row.KakuninshaName

                '年等のマークを入力
                shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_lblYear, index).Value = "年"
                shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_lblMonth, index).Value = "月"
                shtTodokedeInput.Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_lblDay, index).Value = "日"
                shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_lblYear, index).Value = "年"
                shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_lblMonth, index).Value = "月"
                shtTodokedeInput.Item(EnumTodokedeInputCol.TekiyoKaishibi_lblDay, index).Value = "日"
            Next
            ' The next key starts after the loaded row count. With 3 loaded rows m_Renban is 2 and
            ' the next new row gets 3; with none it is -1 and the first row gets 0.
            m_Renban = m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count - 1

            'ない場合、一行追加する
            If m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count = 0 Then
                AddTodokedeMeisai()
            End If
        Catch ex As Exception
            Throw ex
        Finally
            shtTodokedeInput.Redraw = True
        End Try
    End Sub

    ''' <summary>指定された行に含まれる明細をデータセットオブジェクトにセットします。</summary>
    ''' <param name="pos">スプレッドの位置情報</param>
    Private Sub SetData(ByVal pos As GrapeCity.Win.ElTabelle.Position)
        Try
            With shtTodokedeInput
                ' Both callers pass the active position, so pos.Row and activeRow name the same
                ' row. LeaveCell passes the ActivePosition it read before the move, and
                ' isMeisaiError passes ActivePosition directly.
                Dim activeRow As Integer = .ActivePosition.Row
                Dim row As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow
                Dim util As New Framework.Library.DateUtil
                Dim e As Integer
                Dim existEra As Boolean = False
                Dim dDate As Date

                ' With no active row nothing is gathered. The Return also skips the year-sheet
                ' refresh at the end.
                If activeRow = -1 Then
                    Return
                End If

                ' The date parts are clamped into range before they are read, so the clamped value
                ' is what gets stored. If GetDayRange gives a maximum of 30 and the day cell holds
                ' 31, the cell becomes 30 and the stored date uses day 30.
                AdjustTodokedeDate(EnumTodokedeInputCol.ZeimushoUketsukebi, EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, pos.Row)

                ' Sheet row i and data-table row i must stay the same record. Load builds them one
                ' for one, F7 inserts and F8 removes at the same index in both, and new rows are
                ' appended to both.
                row = m_data.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo(activeRow)

                ' The name is stored as the cell's Text on every gather, whether or not it
                ' changed.
                row("TodokedeName") = .Item(EnumTodokedeInputCol.TodokedeMeisho, activeRow).Text

                '税務署受付日付(西暦年)
                If .Item(EnumTodokedeInputCol.ZeimushoUketsukebi, activeRow).Text <> "" Then
                    existEra = False
                    ' The era text must equal the Name of an era in the collection.
                    ' AdjustTodokedeDate has already blanked text that matches none, so such a
                    ' case arrives here as an empty era and stores DBNull below.
                    For e = 0 To util.JapaneseEraInfoCollectionCount - 1
                        If .Item(EnumTodokedeInputCol.ZeimushoUketsukebi, activeRow).Text = util.JapaneseEraInfoCollectionInfo(e).Name Then
                            existEra = True
                            Exit For
                        End If
                    Next
                    If existEra Then
                        If .Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, activeRow).Text <> _
                            "" AndAlso .Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, activeRow).Text <> "" _
                            AndAlso .Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, activeRow).Text <> "" Then
                            ' e still holds the matched era index because Exit For leaves the loop
                            ' variable there. e + 1 passes it one-based, so a match at index 0
                            ' passes 1.
                            dDate = util.ToChristianEra(e + 1, .Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, activeRow).Text, .Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, activeRow).Text, .Item(EnumTodokedeInputCol.ZeimushoTeishutsubi_Day, activeRow).Text).Date
                            ' .Date drops any time part, so only the calendar day is stored.
                            row("TeishutsuDate") = dDate
                        Else
                            ' A group with an era but a missing year, month or day stores DBNull,
                            ' so a half-typed date never reaches the data row.
                            row("TeishutsuDate") = DBNull.Value
                        End If
                    Else
                        row("TeishutsuDate") = DBNull.Value
                    End If
                Else
                    row("TeishutsuDate") = DBNull.Value
                End If


                ' The second group goes through the same clamp, era match and conversion, and
                ' writes TekiyoDate.
                AdjustTodokedeDate(EnumTodokedeInputCol.TekiyoKaishibi, EnumTodokedeInputCol.TekiyoKaishibi_Year, EnumTodokedeInputCol.TekiyoKaishibi_Month, EnumTodokedeInputCol.TekiyoKaishibi_Day, pos.Row)

                '滴用开始日付(西暦年)
                If .Item(EnumTodokedeInputCol.TekiyoKaishibi, activeRow).Text <> "" Then
                    existEra = False
                    For e = 0 To util.JapaneseEraInfoCollectionCount - 1
                        If .Item(EnumTodokedeInputCol.TekiyoKaishibi, activeRow).Text = util.JapaneseEraInfoCollectionInfo(e).Name Then
                            existEra = True
                            Exit For
                        End If
                    Next
                    If existEra Then
                        If .Item(EnumTodokedeInputCol.TekiyoKaishibi_Year, activeRow).Text <> _
                            "" AndAlso .Item(EnumTodokedeInputCol.TekiyoKaishibi_Month, activeRow).Text <> "" _
                            AndAlso .Item(EnumTodokedeInputCol.TekiyoKaishibi_Day, activeRow).Text <> "" Then
                            dDate = util.ToChristianEra(e + 1, .Item(EnumTodokedeInputCol.TekiyoKaishibi_Year, activeRow).Text, _
                            .Item(EnumTodokedeInputCol.TekiyoKaishibi_Month, activeRow).Text, .Item(EnumTodokedeInputCol.TekiyoKaishibi_Day, activeRow).Text).Date
                            row("TekiyoDate") = dDate
                        Else
                            row("TekiyoDate") = DBNull.Value
                        End If
                    Else
                        row("TekiyoDate") = DBNull.Value
                    End If
                Else
                    row("TekiyoDate") = DBNull.Value
                End If
                ' Staff names are passed through MidB2 with start 1 and length 30 before being
                ' stored.
                row("TantoshaName") = Framework.Library.Strings.MidB2(.Item(EnumTodokedeInputCol.Tantosha, activeRow).Text, 1, 30).Value
                row("KakuninshaName") = Framework.Library.Strings.MidB2(.Item(EnumTodokedeInputCol.Kakuninsha, activeRow).Text, 1, 30).Value
            End With
            ' The year sheets are refreshed after every row is gathered, so they follow unsaved
            ' edits.
            ShowNendoJoho()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#Region "年度末行関連処理"

    ''' <summary>
    ''' 空行か
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsEmptyRow(ByVal rowIndex As Integer) As Boolean
        Try
            With shtTodokedeInput
                ' Columns are tested from left to right, and the first non-empty cell ends the
                ' check with False.
                For i As Integer = 0 To .Columns.Count - 1
                    If Not ShzUICommon.IsEmptyCell(.Item(i, rowIndex)) Then
                        Return False
                    End If
                Next
                Return True
            End With

        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' 高遵で使用する主キーをKomonsakiShohizeiTodokeInfoRowにセットします
    ''' </summary>
    ''' <param name="row">項目をセットするDsCmnKomonsakiShohizeiTodokeInfo.M_CmmKomonsakiShohizeiTodokeInfo</param>
    ''' <returns>項目がセットされたDsCmnKomonsakiShohizeiTodokeInfo.M_CmmKomonsakiShohizeiTodokeInfo</returns>
    ''' <remarks></remarks>
    Private Function SetKeyRow(ByVal row As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow) As ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow
        Try
            ' Office and client ids are copied from the current UserContext into the row object
            ' passed in, and that same object is returned.
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            ' Every added or inserted row takes the next number, so after an F7 insert Renban
            ' order no longer follows row order.
            m_Renban = m_Renban + 1
            row.Renban = m_Renban
            ' New rows start as the taxable-business election form, not as an empty name.
            row.TodokedeName = ShzKazeiJigyoshaSentakuTodoke
            row.LastUpdateUserID = UserContext.User.UserID
            Return row
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#End Region

#Region "オーバーライドメソッド"

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            ' Tab from the confirm button goes to the first cell, and Shift+Tab or Shift+Enter
            ' goes to the last cell. The key is swallowed even when the sheet has no rows.
            If Me.ActiveControl Is btnAffirmation Then
                If keyData = Keys.Tab Then
                    If Not shtTodokedeInput.Rows.Count = 0 Then
                        shtTodokedeInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                        shtTodokedeInput.Focus()
                    End If
                    Return True
                ElseIf keyData = (Keys.Shift Or Keys.Return) OrElse _
                    keyData = (Keys.Shift Or Keys.Tab) Then
                    If Not shtTodokedeInput.Rows.Count = 0 Then
                        shtTodokedeInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtTodokedeInput.MaxColumns - 1, shtTodokedeInput.MaxRows - 1)
                        shtTodokedeInput.Focus()
                    End If
                    Return True
                End If
            End If
            ' Keys on other controls, and keys on the button other than the three handled above,
            ' go to the base class unchanged.
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            ' After an error the function ends without a Return, so it yields False.
            Call UIUtil.ShowErrorMessage("キー入力時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region "update処理"

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveShzTodokedeInput()
        Dim gw As ShzTodokedeInputBusinessLogicGW = Nothing

        Try
            ' An exception goes up to Closing, whose Catch cancels the close, so a failed save
            ' leaves the lock in place.
            gw = New ShzTodokedeInputBusinessLogicGW
            ' The whole data set, with its added, changed and removed rows, is handed to SetData
            ' in one call.
            gw.SetData(UserContext, m_data)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "日付調整系"

    ''' <summary>
    ''' 届出の単票の日付が全て埋まっているかチェック
    ''' </summary>
    Private Function isMeisaiError() As Boolean
        'MEMO:: エラーメッセージの出力とフォーカスの制御のみ

        ' 編集内容があった場合、入力したデータをdatasetに保存する。
        shtTodokedeInput.EditState = False
        '各行データを集約  
        SetData(shtTodokedeInput.ActivePosition)

        ' Only the date group under the caret is checked. With the caret on the name, a label or a
        ' staff column, this returns False even when another row holds an incomplete date. Closing
        ' follows with isTodokedeDateError, which looks at the era cells of every row.
        Select Case shtTodokedeInput.ActivePosition.Column
            Case EnumTodokedeInputCol.ZeimushoUketsukebi, EnumTodokedeInputCol.ZeimushoTeishutsubi_Year, _
                 EnumTodokedeInputCol.ZeimushoTeishutsubi_Month, EnumTodokedeInputCol.ZeimushoTeishutsubi_Day
                Return isDateError(EnumTodokedeInputCol.ZeimushoUketsukebi)

            Case EnumTodokedeInputCol.TekiyoKaishibi, EnumTodokedeInputCol.TekiyoKaishibi_Year, _
                EnumTodokedeInputCol.TekiyoKaishibi_Month, EnumTodokedeInputCol.TekiyoKaishibi_Day
                Return isDateError(EnumTodokedeInputCol.TekiyoKaishibi)
        End Select

        Return False
    End Function
    ''' <summary>
    ''' クリックしたセルが有効
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function isDateError(ByVal eraCol As Integer) As Boolean


        Dim colIndex As Integer
        Dim RowIndex As Integer
        With shtTodokedeInput

            ' Only the active row is examined. eraCol 1 gives columns 2, 4 and 6, and eraCol 8
            ' gives columns 9, 11 and 13.
            RowIndex = .ActivePosition.Row
            '指定された列、行のデータを取得して月を和暦に変換
            If .Item(eraCol, RowIndex).Text <> "" _
                    AndAlso .Item(eraCol + 1, RowIndex).Text <> "" _
                    AndAlso .Item(eraCol + 3, RowIndex).Text <> "" _
                    AndAlso .Item(eraCol + 5, RowIndex).Text <> "" Then
                Dim jpEra As New JapaneseEra
                ' LeaveCell passes the cell the user is moving to. Here, column 0 of the same row
                ' is passed as the target position to both SheetUtil calls.
                Dim result As SheetUtilResultData = SheetUtil.DateConvertBySheet(shtTodokedeInput, eraCol, eraCol + 1, eraCol + 3, eraCol + 5, RowIndex, New GrapeCity.Win.ElTabelle.Position(0, RowIndex), #1/1/2009#)
                jpEra = New Framework.Library.DateUtil().ToJapaneseEra(result.ReturnDate)
                .Item(eraCol, RowIndex).Text = jpEra.Era
                .Item(eraCol + 1, RowIndex).Text = jpEra.Year.ToString
                .Item(eraCol + 3, RowIndex).Text = jpEra.Month.ToString
                .Item(eraCol + 5, RowIndex).Text = jpEra.Day.ToString
            End If


            '日付チェック
            colIndex = SheetUtil.DateCheckBySheet(shtTodokedeInput, eraCol, eraCol + 1, eraCol + 3, eraCol + 5, RowIndex, New GrapeCity.Win.ElTabelle.Position(0, RowIndex), #1/1/2009#)
            ' On error the sheet is focused and the caret is placed on the bad part of the active
            ' row.
            If colIndex <> -1 Then
                ' Select comes before ActivePosition, the same order InitializeForm uses when it
                ' places the first caret.
                shtTodokedeInput.Select()
                shtTodokedeInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(colIndex, RowIndex)
            End If
            If (colIndex <> -1) Then
                Return True
            End If

        End With
        Return False
    End Function

    ''' <summary>
    ''' 決定された西暦・和暦の各要素を反映し、EditorとDateTimeCellに日付を反映
    ''' </summary>
    ''' <remarks>
    ''' ONLY 届出の単票　が対象なので　テーブル行インデックスは省く仕様
    ''' </remarks>
    Private Sub AdjustTodokedeDate(ByVal colEra As Integer, ByVal colYear As Integer, ByVal colMonth As Integer, ByVal colDay As Integer _
                            , ByVal Row As Integer, Optional ByVal nRow As Integer = -1)
        'エラー用変数
        Dim existEra As Boolean
        Dim util As New Framework.Library.DateUtil
        Dim overFlg As Boolean
        Dim underFlg As Boolean
        Dim ene As GrapeCity.Win.ElTabelle.Editors.NumberEditor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor
        underFlg = False
        overFlg = False

        ' With no era, the year, month and day editors are set to the range 0 to 0.
        If shtTodokedeInput.Item(colEra, Row).Text = "" Then
            'イレギュラー用
            clearTodokedeDate(colEra, colYear, colMonth, colDay, Row)
            Return
        End If

        ' The era text is matched against every era Name. Text that matches none is blanked, and
        ' the method returns without touching the year, month or day editors.
        existEra = False
        For index As Integer = 0 To util.JapaneseEraInfoCollectionCount - 1
            If shtTodokedeInput.Item(colEra, Row).Text = util.JapaneseEraInfoCollectionInfo(index).Name Then
                existEra = True
                Exit For
            End If
        Next
        '元号検索
        If Not (existEra) Then
            'Eraがデータにない場合
            shtTodokedeInput.Item(colEra, Row).Text = ""
            Return
        Else
            '西暦
            If shtTodokedeInput.Item(colYear, Row).Text = "" OrElse nRow <> -1 Then
                'Eraがデータにある場合・修正前のデータがない場合・行移動する場合
                If nRow = -1 Then
                    ' nRow is -1 whenever it is not given, and SetData calls without it. In that
                    ' case an empty year cell only gets its range and the method returns, so the
                    ' month and day editors keep the ranges they had.
                    ene = shtTodokedeInput.Item(colYear, Row).Editor
                    ene.MinValue = util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Min
                    ene.MaxValue = util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Max
                    shtTodokedeInput.Item(colYear, Row).Editor = ene
                    Return
                Else
                    ene = shtTodokedeInput.Item(colYear, nRow).Editor
                    ene.MinValue = util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Min
                    ene.MaxValue = util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Max
                    shtTodokedeInput.Item(colYear, nRow).Editor = ene
                End If

            Else
                'すでにデータがある場合
                'いじる前から数値があった場合
                overFlg = False
                underFlg = False
                ' Text must be numeric here, because CType throws on anything else. Out-of-range
                ' values are clamped rather than rejected: with a maximum of 30, 35 becomes 30.
                If CType(shtTodokedeInput.Item(colYear, Row).Text, Integer) > util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Max Then
                    overFlg = True
                ElseIf CType(shtTodokedeInput.Item(colYear, Row).Text, Integer) < util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Min Then
                    underFlg = True
                End If

                ' The range is written after the over and under test, but both use GetYearRange
                ' for the same era. The clamp below therefore matches the limits just set.
                ene = shtTodokedeInput.Item(colYear, Row).Editor
                ene.MinValue = util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Min
                ene.MaxValue = util.GetYearRange(shtTodokedeInput.Item(colEra, Row).Text).Max
                shtTodokedeInput.Item(colYear, Row).Editor = ene

                If overFlg Then
                    '入力値が範囲をこえていた場合、最大値を入力する
                    shtTodokedeInput.Item(colYear, Row).Text = ene.MaxValue.ToString
                ElseIf underFlg Then
                    '入力値が範囲未満だった場合、最小値を入力する
                    shtTodokedeInput.Item(colYear, Row).Text = ene.MinValue.ToString
                End If

            End If
            '月制約
            If shtTodokedeInput.Item(colMonth, Row).Text = "" OrElse nRow <> -1 Then
                '修正前のデータがない場合・行移動する場合
                If nRow = -1 Then
                    ene = shtTodokedeInput.Item(colMonth, Row).Editor
                    ' The month range depends on the year text, which may have just been clamped.
                    ' The year is handled before the month, and the month before the day, so each
                    ' range is taken from settled parts.
                    ene.MinValue = util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Min
                    ene.MaxValue = util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Max
                    shtTodokedeInput.Item(colMonth, Row).Editor = ene
                    Return
                Else
                    ene = shtTodokedeInput.Item(colMonth, nRow).Editor
                    ene.MinValue = util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Min
                    ene.MaxValue = util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Max
                    shtTodokedeInput.Item(colMonth, nRow).Editor = ene

                End If

            Else
                'すでにデータがある場合
                overFlg = False
                underFlg = False
                ' A month outside the range for this era and year is clamped the same way as the
                ' year. Below the minimum it takes the minimum, and above the maximum it takes the
                ' maximum.
                If CType(shtTodokedeInput.Item(colMonth, Row).Text, Integer) > util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Max Then
                    overFlg = True
                ElseIf CType(shtTodokedeInput.Item(colMonth, Row).Text, Integer) < util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Min Then
                    underFlg = True
                End If

                ene = shtTodokedeInput.Item(colMonth, Row).Editor

                ene.MinValue = util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Min
                ene.MaxValue = util.GetMonthRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text).Max
                shtTodokedeInput.Item(colMonth, Row).Editor = ene

                If overFlg Then
                    shtTodokedeInput.Item(colMonth, Row).Text = ene.MaxValue.ToString
                ElseIf underFlg Then
                    shtTodokedeInput.Item(colMonth, Row).Text = ene.MinValue.ToString
                End If

            End If
            '日制約
            If shtTodokedeInput.Item(colDay, Row).Text = "" OrElse nRow <> -1 Then
                '修正前のデータがない場合・行移動する場合
                If nRow = -1 Then
                    'セットエディタ
                    ene = shtTodokedeInput.Item(colDay, Row).Editor
                    ' An empty day cell only gets its range, from GetDayRange for the current era,
                    ' year and month text.
                    ene.MinValue = util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Min
                    ene.MaxValue = util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Max
                    shtTodokedeInput.Item(colDay, Row).Editor = ene
                Else
                    'セットエディタ
                    ene = shtTodokedeInput.Item(colDay, nRow).Editor
                    ene.MinValue = util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Min
                    ene.MaxValue = util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Max
                    shtTodokedeInput.Item(colDay, nRow).Editor = ene
                End If
                Return

            Else
                'すでにデータがある場合
                overFlg = False
                underFlg = False
                ' The day is clamped last, against the range for the year and month as they now
                ' stand. If GetDayRange reports a maximum of 28 and the cell holds 30, the cell
                ' becomes 28.
                If CType(shtTodokedeInput.Item(colDay, Row).Text, Integer) > util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Max Then
                    overFlg = True
                ElseIf CType(shtTodokedeInput.Item(colDay, Row).Text, Integer) < util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Min Then
                    underFlg = True
                End If

                ene = shtTodokedeInput.Item(colDay, Row).Editor
                ene.MinValue = util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Min
                ene.MaxValue = util.GetDayRange(shtTodokedeInput.Item(colEra, Row).Text, shtTodokedeInput.Item(colYear, Row).Text, shtTodokedeInput.Item(colMonth, Row).Text).Max

                shtTodokedeInput.Item(colDay, Row).Editor = ene
                If overFlg Then
                    shtTodokedeInput.Item(colDay, Row).Text = ene.MaxValue.ToString
                ElseIf underFlg Then
                    shtTodokedeInput.Item(colDay, Row).Text = ene.MinValue.ToString
                End If

            End If
        End If

    End Sub

    Private Sub clearTodokedeDate(ByVal colEra As Integer, ByVal colYear As Integer, ByVal colMonth As Integer, ByVal colDay As Integer, ByVal Row As Integer)
        ' The text already in the year, month and day cells is left as it is; only their editors
        ' change. SetData then stores DBNull for the date because the era cell is empty.
        Dim ene As GrapeCity.Win.ElTabelle.Editors.NumberEditor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor
        '該当列の修正禁止
        'year
        ene = shtTodokedeInput.Item(colYear, Row).Editor
        ene.MinValue = 0
        ene.MaxValue = 0
        shtTodokedeInput.Item(colYear, Row).Editor = ene
        'month
        ene = shtTodokedeInput.Item(colMonth, Row).Editor
        ene.MinValue = 0
        ene.MaxValue = 0
        shtTodokedeInput.Item(colMonth, Row).Editor = ene
        'day
        ene = shtTodokedeInput.Item(colDay, Row).Editor
        ene.MinValue = 0
        ene.MaxValue = 0
        shtTodokedeInput.Item(colDay, Row).Editor = ene
    End Sub

#End Region

End Class
