' Shows one kind of tax-refund asset detail (transferred assets, acquired assets or taxable
' transaction amounts) in an ElTabelle sheet, and moves it between the sheet and the
' T_ShzKanpuShisan table of a ShzKanpuShisanData. SetData fills sheet rows from the records whose
' ShisanShubetsu equals ShisanShuBetsu. GetData replaces those records with one new record per
' sheet row. Dates are edited as era, year, month and day cells and checked through ShzUICommon.
' Invoice numbers are check-digit validated before a cell can be left or a row added. UserContext
' must be set before MaxRows, and ShinkokushoYoshikiKbn before GamenKbn, because those setters
' read them.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Windows.Forms

Public Class uclShzKanpuShisanMeisai
    Inherits System.Windows.Forms.UserControl

    Private m_UserContext As UserContextData
    Private m_ShzKomonsakiInfoData As ShzKomonsakiInfoData
    Private m_ShinkokushoYoshikiKbn As String
    ''' <summary>
    ''' Matches the DefaultValue(10) on MaxRows; InitSheet copies it into the sheet's own MaxRows.
    ''' </summary>
    Private m_MaxRows As Integer = 10
    Private m_ShisanShuBetsu As String
    Private m_GamenKbn As String
    Private m_IsPrevUcl As Boolean
    Private m_IsNextUcl As Boolean
    ''' <summary>
    ''' One combo editor instance is built in InitSheet and attached to the era cell of every row.
    ''' </summary>
    Private objComboEditor As SuperiorComboEditor
    ''' <summary>
    ''' Filled by InitSheet; index i holds the key code whose press selects era combo item i in
    ''' KeyDown.
    ''' </summary>
    Private shotcutKeys() As Integer
    Private isEventControl As Boolean = True

    ''' <summary>
    ''' Sheet column layout; columns 4, 6 and 8 sit between the year, month, day and amount columns
    ''' and have no constant, though SetEnabledColor covers them.
    ''' </summary>
    Private Const ColShisanShurui As Integer = 0
    Private Const ColKeizoku As Integer = 1
    Private Const ColEra As Integer = 2
    Private Const ColYear As Integer = 3
    Private Const ColMonth As Integer = 5
    Private Const ColDay As Integer = 7
    Private Const ColKingaku As Integer = 9
    ''' <summary>
    ''' ColInvoiceNumber1 is only hidden by GamenKbn; the number is read from and written to
    ''' ColInvoiceNumber2.
    ''' </summary>
    Private Const ColInvoiceNumber1 As Integer = 10
    Private Const ColInvoiceNumber2 As Integer = 11
    Private Const ColName As Integer = 12
    Private Const ColAddress As Integer = 13

    Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#Region "プロパティ"

    <Browsable(False)> _
    Public Property UserContext() As UserContextData
        Get
            Return m_UserContext
        End Get
        Set(ByVal value As UserContextData)
            m_UserContext = value
        End Set
    End Property

    <Browsable(False)> _
    Public Property KomonsakiInfoData() As ShzKomonsakiInfoData
        Get
            Return m_ShzKomonsakiInfoData
        End Get
        Set(ByVal Value As ShzKomonsakiInfoData)
            m_ShzKomonsakiInfoData = Value
        End Set
    End Property

    <DefaultValue(10)> _
    Public Property MaxRows() As Integer
        Get
            Return m_MaxRows
        End Get
        Set(ByVal value As Integer)
            ' Assigning MaxRows rebuilds the sheet through InitSheet, which dereferences
            ' UserContext.Komonsaki, so UserContext must already be set.
            m_MaxRows = value
            Call InitSheet()
        End Set
    End Property

    Public Property ShisanShuBetsu() As String
        Get
            Return m_ShisanShuBetsu
        End Get
        Set(ByVal Value As String)
            m_ShisanShuBetsu = Value
            ' Any value other than "0", "1" or "2" leaves the header and columns unchanged.
            Select Case m_ShisanShuBetsu
                Case "0"  '0:譲渡資産
                    shtKanpuShisan.ColumnHeaders(1, 0).Caption = "譲渡年月日等"
                Case "1"  '1:取得資産
                    shtKanpuShisan.ColumnHeaders(1, 0).Caption = "取得年月日等"
                Case "2"  '2:消費税課税取引金額
                    ' For kind "2" the header cells are merged, the continuation column (1) is
                    ' hidden and date columns 3 to 8 are narrowed to width 25; SetEnabledColor
                    ' also skips this kind.
                    shtKanpuShisan.ColumnHeaders.Merge(New Range(1, 0, 8, 1))
                    shtKanpuShisan.ColumnHeaders(1, 0).Caption = "取得年月日等"

                    shtKanpuShisan.Columns(1).Hidden = True
                    shtKanpuShisan.Columns(2).Width = 63
                    Dim i As Integer
                    For i = 3 To 8
                        shtKanpuShisan.Columns(i).Width = 25
                    Next
            End Select
        End Set
    End Property

    <Browsable(False)> _
    Public Property IsPrevUcl() As Boolean
        Get
            Return m_IsPrevUcl
        End Get
        Set(ByVal value As Boolean)
            m_IsPrevUcl = value
        End Set
    End Property

    <Browsable(False)> _
    Public Property IsNextUcl() As Boolean
        Get
            Return m_IsNextUcl
        End Get
        Set(ByVal value As Boolean)
            m_IsNextUcl = value
        End Set
    End Property

    Public Property GamenKbn() As String
        Get
            Return m_GamenKbn
        End Get
        Set(ByVal Value As String)
            m_GamenKbn = Value
            ' The setter only hides the invoice columns and never unhides them, so a later call
            ' with another value does not bring them back.
            Select Case m_GamenKbn
                Case "0" '0:画面(標準-一般/簡易）
                    shtKanpuShisan.Columns(ColInvoiceNumber1).Hidden = True
                    shtKanpuShisan.Columns(ColInvoiceNumber2).Hidden = True
                Case "1" '1:画面(付表4)
                    ' Reads m_ShinkokushoYoshikiKbn, so on screen "1" the invoice columns stay
                    ' visible only if the form kind "6" was set before this property.
                    If m_ShinkokushoYoshikiKbn = Nothing OrElse m_ShinkokushoYoshikiKbn <> "6" Then
                        shtKanpuShisan.Columns(ColInvoiceNumber1).Hidden = True
                        shtKanpuShisan.Columns(ColInvoiceNumber2).Hidden = True
                    End If
            End Select
        End Set
    End Property

    Public Property ShinkokushoYoshikiKbn() As String
        Get
            Return m_ShinkokushoYoshikiKbn
        End Get
        Set(ByVal Value As String)
            m_ShinkokushoYoshikiKbn = Value
        End Set
    End Property

#End Region

#Region "UserControl制御イベント（Load等）"

    Private Sub uclShzKanpuShisanMeisai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        shtKanpuShisan.SetHelpControl(Me)

    End Sub

#End Region

#Region "Sheetイベント"

    ''' <summary>
    ''' Runs before the active cell changes; e.NewPosition may be overwritten to hold the cursor in
    ''' an erroneous cell.
    ''' </summary>
    Private Sub shtKanpuShisan_LeaveCell(ByVal sender As System.Object, ByVal e As LeaveCellEventArgs) Handles shtKanpuShisan.LeaveCell

        Dim col As Integer = shtKanpuShisan.ActivePosition.Column
        Dim row As Integer = shtKanpuShisan.ActivePosition.Row
        Dim newPos As Position = e.NewPosition

        If col = ColEra OrElse col = ColYear OrElse col = ColMonth OrElse col = ColDay Then
            ShzUICommon.HasCorrectionDate(shtKanpuShisan, ColEra, ColYear, ColMonth, ColDay, row, -1)

            ' The row is checked only when the cursor leaves the date group or the row. Moving
            ' between era, year, month and day in the same row is left unchecked, so a date can be
            ' typed part by part.
            If (newPos.Column <> ColEra AndAlso newPos.Column <> ColYear AndAlso newPos.Column <> ColMonth AndAlso newPos.Column <> ColDay) _
                    OrElse newPos.Row <> row Then

                ' GetDateErrorCol returns -1 when the row's date is fine. Otherwise the cursor is
                ' sent to the reported column in the same row, and the error marks on year, month
                ' and day are kept.
                Dim nextCol As Integer = ShzUICommon.GetDateErrorCol(shtKanpuShisan, ColEra, ColYear, ColMonth, ColDay, row)
                If nextCol <> -1 Then
                    e.NewPosition = New Position(nextCol, row)
                Else
                    shtKanpuShisan.Controller.ClearCellError(New Position(ColYear, row))
                    shtKanpuShisan.Controller.ClearCellError(New Position(ColMonth, row))
                    shtKanpuShisan.Controller.ClearCellError(New Position(ColDay, row))
                End If
            End If

            ' Re-applies the enabled state from the row's continuation flag, since the date
            ' handling above may touch those cells.
            SetEnabledColor(row, CType(shtKanpuShisan(ColKeizoku, row).Value, Boolean))

        ElseIf col = ColInvoiceNumber2 Then
            ' An invalid invoice number in ColInvoiceNumber2 keeps the cursor on that cell.
            If IsErrorNumber() = True Then
                e.NewPosition = shtKanpuShisan.ActivePosition
                Return
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter and Tab are taken over here so that focus leaves the control at its first or last cell
    ''' and otherwise moves inside the sheet.
    ''' </summary>
    Private Sub shtKanpuShisan_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKanpuShisan.KeyDown

        Dim col As Integer = shtKanpuShisan.ActivePosition.Column
        Dim row As Integer = shtKanpuShisan.ActivePosition.Row

        Select Case e.KeyCode
            Case Keys.Enter, Keys.Tab
                ' With Ctrl held the key is not handled here, so the sheet's default handling
                ' applies.
                If e.Control = True Then
                    Return
                End If

                ' At the last column of the last row, a plain Enter or Tab hands focus to the next
                ' control on the parent form. IsNextUcl is true only for the duration of
                ' SelectNextControl, so code reached from that call can tell the direction.
                If row = shtKanpuShisan.MaxRows - 1 AndAlso col = shtKanpuShisan.MaxColumns - 1 AndAlso e.Shift = False Then
                    IsNextUcl = True
                    MyBase.ParentForm.SelectNextControl(Me, True, True, True, True)
                    IsNextUcl = False
                ElseIf row = 0 AndAlso col = 0 AndAlso e.Shift = True Then
                    IsPrevUcl = True
                    MyBase.ParentForm.SelectNextControl(Me, False, True, True, True)
                    IsPrevUcl = False
                Else
                    ' Shift+Enter and Shift+Tab both act as ShiftTab, and plain Enter and Tab both
                    ' act as Enter. Since Handled is set, the sheet's own key handling does not
                    ' run as well.
                    If e.Shift = True Then
                        shtKanpuShisan.KeyAction(KeyAction.ShiftTab)
                    Else
                        shtKanpuShisan.KeyAction(KeyAction.Enter)
                    End If
                End If
                e.Handled = True

            ' Delete on a year, month or day cell clears both Value and Text before EditClear;
            ' other columns keep their default Delete handling.
            Case Keys.Delete
                If col = ColYear OrElse col = ColMonth OrElse col = ColDay Then
                    shtKanpuShisan(col, row).Value = Nothing
                    shtKanpuShisan(col, row).Text = String.Empty
                    shtKanpuShisan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EditClear)
                End If

            Case Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5
                If col = ColEra Then
                    ' Digit keys pick an era by position: key 1 stores 0, the first era combo
                    ' item, and key 5 stores 4. Any error mark on the era cell is cleared.
                    shtKanpuShisan(col, row).Value = CInt(e.KeyCode - Keys.D1)
                    If shtKanpuShisan.Controller.IsCellError(New Position(col, row)) Then
                        shtKanpuShisan.Controller.ClearCellError(New Position(col, row))
                    End If
                    shtKanpuShisan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EditClear)
                End If

            Case Keys.NumPad1, Keys.NumPad2, Keys.NumPad3, Keys.NumPad4, Keys.NumPad5
                If col = ColEra Then
                    shtKanpuShisan(col, row).Value = CInt(e.KeyCode - Keys.NumPad1)
                    If shtKanpuShisan.Controller.IsCellError(New Position(col, row)) Then
                        shtKanpuShisan.Controller.ClearCellError(New Position(col, row))
                    End If
                    shtKanpuShisan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EditClear)
                End If

            ' Other keys on the era column are matched against the shortcut table built in
            ' InitSheet; a match stores that table index as the era value.
            Case Else
                If col = ColEra Then
                    For i As Integer = 0 To shotcutKeys.GetUpperBound(0)
                        If e.KeyCode = shotcutKeys(i) Then
                            shtKanpuShisan(ColEra, row).Value = i
                            shtKanpuShisan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EditClear)
                            Exit For
                        End If
                    Next
                End If

        End Select

    End Sub

    ''' <summary>
    ''' On the era column the wheel ends editing instead of scrolling; elsewhere it scrolls through
    ''' the framework helper.
    ''' </summary>
    Private Sub shtKanpuShisan_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKanpuShisan.MouseWheel
        ' 和暦の場合
        If shtKanpuShisan.ActivePosition.Column = ColEra Then
            shtKanpuShisan.EditState = False

            ' 上記以外の場合
        Else
            Jalnorex.Ixvorio.Framework.UI.UIUtil.MouseWheelScroll(sender, e.Delta)
        End If
    End Sub

    Private Sub shtKanpuShisan_CellNotify(ByVal sender As Object, ByVal e As CellNotifyEventArgs) Handles shtKanpuShisan.CellNotify

        'セル通知イベント発生セル
        Select Case e.Name
            Case CellNotifyEvents.SheetClicked
                Dim activePos As Position = shtKanpuShisan.ActivePosition
                shtKanpuShisan.Redraw = False
                ' Casting the clicked cell's value to Boolean turns Nothing into False, so the
                ' continuation column always holds a Boolean before the row's date cells are
                ' enabled or greyed.
                shtKanpuShisan(ColKeizoku, activePos.Row).Value = CType(shtKanpuShisan.ActiveCell.Value, Boolean)
                SetEnabledColor(activePos.Row, CType(shtKanpuShisan(ColKeizoku, activePos.Row).Value, Boolean))
                shtKanpuShisan.Redraw = True
        End Select

    End Sub

    ''' <summary>
    ''' 日付の検証
    ''' </summary>
    ''' <remarks>
    '''             入力フィールドを離れた時に日付の検証を行う
    ''' </remarks>
    Private Sub shtKanpuShisan_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKanpuShisan.Leave
        HasCorrectionDateForActiveCell()
    End Sub

    ''' <summary>
    ''' SetFirstFocus and SetLastFocus place the cursor on the cell at each end of the sheet, which
    ''' are the same cells at which KeyDown hands focus to neighbouring controls.
    ''' </summary>
    Public Sub SetFirstFocus()
        shtKanpuShisan.Redraw = False
        shtKanpuShisan.ActivePosition = New Position(ColShisanShurui, 0)
        shtKanpuShisan.Redraw = True
    End Sub

    Public Sub SetLastFocus()
        shtKanpuShisan.Redraw = False
        shtKanpuShisan.ActivePosition = New Position(ColAddress, shtKanpuShisan.MaxRows - 1)
        shtKanpuShisan.Redraw = True
    End Sub

#End Region

#Region "データバインド"

    ''' <summary>
    ''' Ends an open era edit before scrolling a page, as the wheel handler also does.
    ''' </summary>
    Public Sub PageScroll(ByVal IsFoward As Boolean)
        ' 和暦の場合
        If shtKanpuShisan.ActivePosition.Column = ColEra Then
            shtKanpuShisan.EditState = False
        End If

        shtKanpuShisan.Redraw = False
        shtKanpuShisan.Controller.PageScroll(IsFoward)
        shtKanpuShisan.Redraw = True
    End Sub

    ''' <summary>
    ''' Record i of the sorted selection fills sheet row i; rows after the last record keep whatever
    ''' they held. Redraw is switched back on in Finally even when a value fails to load.
    ''' </summary>
    Public Sub SetData(ByVal KanpuShisanData As ShzKanpuShisanData, ByVal isNotShowDate As Boolean)
        Try
            shtKanpuShisan.Redraw = False
            Dim T_ShzKanpuShisan As ShzKanpuShisanData.T_ShzKanpuShisanDataTable
            T_ShzKanpuShisan = KanpuShisanData.T_ShzKanpuShisan
            
            Dim r() As ShzKanpuShisanData.T_ShzKanpuShisanRow
            ' Only records of this control's kind are used, in ascending Renban order. GetData
            ' writes Renban as 1, 2, 3 and so on, so the rows come back in sheet order.
            r = T_ShzKanpuShisan.Select("ShisanShubetsu = '" & ShisanShuBetsu & "'", "Renban ASC")

            If r.Length > 0 Then
                For i As Integer = 0 To r.Length - 1
                    shtKanpuShisan.Controller.SetDBValue(New Position(ColShisanShurui, i), r(i).NShisanShurui)
                    shtKanpuShisan.Controller.SetDBValue(New Position(ColKeizoku, i), r(i).KeizokuKbn)
                    SetEnabledColor(i, r(i).KeizokuKbn)

                    ' When isNotShowDate is True the date cells are not filled. Otherwise a row
                    ' whose date cells report an error keeps the values on screen instead of
                    ' taking the stored date.
                    If (isNotShowDate = False) Then
                        Dim errCol As Integer = ShzUICommon.GetDateErrorCol(shtKanpuShisan, ColEra, ColYear, ColMonth, ColDay, i)
                        If errCol = -1 Then
                            ShzUICommon.SetDate(shtKanpuShisan, ColEra, ColYear, ColMonth, ColDay, i, r(i).NTorihikiDate)
                        End If
                    End If
                    shtKanpuShisan.Controller.SetDBValue(New Position(ColKingaku, i), r(i).NTorihikiKingaku)
                    If r(i).NInvoiceNumber Is DBNull.Value Then
                        shtKanpuShisan.Controller.SetDBValue(New Position(ColInvoiceNumber2, i), DBNull.Value)
                    Else
                        ' The stored number carries a one-character prefix that Substring(1) drops
                        ' for display; GetData adds "T" back, so "T" followed by 13 digits shows
                        ' as the 13 digits.
                        shtKanpuShisan.Controller.SetDBValue(New Position(ColInvoiceNumber2, i), NullReplace.NStr(r(i).NInvoiceNumber).Substring(1))
                    End If
                    shtKanpuShisan.Controller.SetDBValue(New Position(ColName, i), r(i).NTorihikisakiName)
                    shtKanpuShisan.Controller.SetDBValue(New Position(ColAddress, i), r(i).NTorihikisakiAddress)
                Next
            End If
        Catch ex As Exception
            Throw ex
        Finally
            shtKanpuShisan.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' Removes every record of this kind from the passed dataset, then appends fresh ones built
    ''' from the sheet, and returns the same dataset object.
    ''' </summary>
    Public Function GetData(ByVal KanpuShisanData As ShzKanpuShisanData) As ShzKanpuShisanData
        Dim T_ShzKanpuShisan As ShzKanpuShisanData.T_ShzKanpuShisanDataTable
        T_ShzKanpuShisan = KanpuShisanData.T_ShzKanpuShisan

        'プロパティの譲渡/取得/消費税課税取引金額でないデータを全て抽出
        For k As Integer = KanpuShisanData.T_ShzKanpuShisan.Count - 1 To 0 Step -1
            If T_ShzKanpuShisan(k).ShisanShubetsu = ShisanShuBetsu.ToString Then
                KanpuShisanData.T_ShzKanpuShisan.RemoveT_ShzKanpuShisanRow(T_ShzKanpuShisan(k))
            End If
        Next

        'フォーカスを持っているなら，日付の検証
        'return されている可能性がある KanpuShisanData には，
        '取得日等の日付データに補正日付が含まれており，
        '保存を行うのか保存をせずに閉じるのかを判断できないので，
        '検証が終わっていないのに無条件で補正日付は消されてしまう．
        '
        'そのため，アクティブセルがフォーカスを持っていない場合は
        '日付の検証を行わない．
        '（上の hook の影響で，補正日付はそのままの値を引き継ぐ）
        If shtKanpuShisan.Focused Then
            HasCorrectionDateForActiveCell()
        End If

        Dim i As Integer = 1            '連番用変数
        Dim DateUtil1 As New DateUtil   '日付コンバート用
        Dim Date1 As Date

        ' A record is added for every sheet row, empty ones included, so a 10-row sheet always
        ' yields 10 records with Renban 1 to 10.
        For row As Integer = 0 To shtKanpuShisan.MaxRows - 1

            Dim nRow As ShzKanpuShisanData.T_ShzKanpuShisanRow
            nRow = KanpuShisanData.T_ShzKanpuShisan.NewT_ShzKanpuShisanRow
            nRow.JimushoID = UserContext.JimushoID
            nRow.NaibuID = UserContext.Komonsaki.NaibuID
            nRow.NShisanShubetsu = ShisanShuBetsu
            nRow.NRenban = i
            nRow.NShisanShurui = shtKanpuShisan.Controller.GetDBValue(New Position(ColShisanShurui, row))
            nRow.NKeizokuKbn = shtKanpuShisan.Controller.GetDBValue(New Position(ColKeizoku, row))
            nRow.SetTorihikiDateNull()
            ' The era cell's text is matched against the era names. The combo item index j is
            ' zero-based, so j + 1 is passed to ToChristianEra as the era number.
            For j As Integer = 0 To DateUtil1.JapaneseEraInfoCollectionCount - 1
                If shtKanpuShisan(ColEra, row).Text = DateUtil1.JapaneseEraInfoCollectionInfo(j).Name Then
                    ' If any of year, month or day is empty, TorihikiDate stays null as set above;
                    ' the same holds when no era name matches.
                    If shtKanpuShisan(ColYear, row).Text = String.Empty _
                            OrElse shtKanpuShisan(ColMonth, row).Text = String.Empty _
                            OrElse shtKanpuShisan(ColDay, row).Text = String.Empty Then

                        Exit For
                    End If

                    Date1 = DateUtil1.ToChristianEra(j + 1, CType(shtKanpuShisan(ColYear, row).Text, Integer), CType(shtKanpuShisan(ColMonth, row).Text, Integer), CType(shtKanpuShisan(ColDay, row).Text, Integer)).Date

                    nRow.NTorihikiDate = Date1
                    Exit For
                End If
            Next
            nRow.NTorihikiKingaku = shtKanpuShisan.Controller.GetDBValue(New Position(ColKingaku, row))
            ' An empty invoice cell becomes DBNull; otherwise the digits are stored with a leading
            ' "T", reversing the Substring(1) in SetData.
            If NullReplace.NStr(shtKanpuShisan.Controller.GetDBValue(New Position(ColInvoiceNumber2, row))) = String.Empty Then
                nRow.NInvoiceNumber = DBNull.Value
            Else
                nRow.NInvoiceNumber = "T" & NullReplace.NStr(shtKanpuShisan.Controller.GetDBValue(New Position(ColInvoiceNumber2, row)))
            End If
            nRow.NTorihikisakiName = shtKanpuShisan.Controller.GetDBValue(New Position(ColName, row))
            nRow.NTorihikisakiAddress = shtKanpuShisan.Controller.GetDBValue(New Position(ColAddress, row))
            T_ShzKanpuShisan.AddT_ShzKanpuShisanRow(nRow)
            i = i + 1
        Next
        Return KanpuShisanData
    End Function

#Region "共通処理"

    ''' <summary>
    '''付表2シート（共通処理）の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitSheet()
        ' Builds the era combo and shortcut table from DateUtil's era list, sizes the sheet, and
        ' sets every era cell to the era of the client's starting business year.
        shtKanpuShisan.Redraw = False

        objComboEditor = New SuperiorComboEditor
        Dim DateUtil11 As New DateUtil
        ' ReDim discards the previous table, so calling InitSheet again through MaxRows rebuilds
        ' it from scratch.
        ReDim shotcutKeys(ColInvoiceNumber2 - 1)
        For i As Integer = 0 To DateUtil11.JapaneseEraInfoCollectionCount - 1
            objComboEditor.Items.Add(New ComboItem(0, Nothing, DateUtil11.JapaneseEraInfoCollectionInfo(i).Name, String.Empty, String.Empty))
            shotcutKeys = ShzUICommon.SetShortcutKeys(shotcutKeys, DateUtil11.JapaneseEraInfoCollectionInfo(i).Symbol.ToString, i)
        Next
        objComboEditor.Editable = False
        objComboEditor.HighlightText = Editors.HighlightText.EntireText
        objComboEditor.ItemHeight = 15

        shtKanpuShisan.MaxRows = MaxRows

        ' EraNumber is one-based and the combo value is a zero-based item index, hence the minus
        ' one.
        Dim eraNumber As Integer = DateUtil11.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo).EraNumber
        For i As Integer = 0 To shtKanpuShisan.MaxRows - 1
            shtKanpuShisan(ColEra, i).Editor = objComboEditor
            shtKanpuShisan(ColEra, i).Value = eraNumber - 1
        Next

        ' The controller is initialised after the cells have been set up, and Tab and Enter focus
        ' movement is turned off because KeyDown handles those keys.
        shtKanpuShisan.Controller.InitCell()
        shtKanpuShisan.Controller.IsMoveOnTab = False
        shtKanpuShisan.Controller.IsFocusMoveOnEnter = False

        shtKanpuShisan.Redraw = True
    End Sub
#End Region

#End Region

#Region "行操作"

    ''' <summary>
    ''' AddRow and InsertRow do nothing while the active invoice cell holds an invalid number.
    ''' </summary>
    Public Sub AddRow()
        If IsErrorNumber() = True Then Return
        ShzUICommon.AddRow(shtKanpuShisan, ColShisanShurui, ColEra, ColYear, ColMonth, ColDay)
    End Sub
    Public Sub InsertRow()
        If IsErrorNumber() = True Then Return
        ShzUICommon.InsertRow(shtKanpuShisan, ColShisanShurui, ColEra, ColYear, ColMonth, ColDay)
        SetEnabledColorAll()
    End Sub

    ''' <summary>
    ''' Deleting, copying or inserting shifts rows, so the enabled state of every row is re-applied
    ''' afterwards.
    ''' </summary>
    Public Sub DeleteRow()
        ShzUICommon.DeleteRow(UserContext, shtKanpuShisan, ColShisanShurui, ColEra, ColYear, ColMonth, ColDay)
        SetEnabledColorAll()
    End Sub

    Public Sub CopyRow()
        ShzUICommon.CopyRow(shtKanpuShisan, ColShisanShurui, ColEra, ColYear, ColMonth, ColDay)
        SetEnabledColorAll()
    End Sub

#End Region

#Region "チェック処理"
    Public Function IsErrorDate() As Boolean
        Return ShzUICommon.IsErrorDate(shtKanpuShisan, ColEra, ColYear, ColMonth, ColDay)
    End Function
#End Region

#Region "セル色変え"
    ''' <summary>
    ''' A True continuation flag disables columns 2 to 8 of the row. The fore colour is set equal to
    ''' the back colour, so values in those cells become invisible while disabled. Kind "2" is
    ''' skipped entirely.
    ''' </summary>
    Private Sub SetEnabledColor(ByVal setRow As Integer, ByVal isDisable As Boolean)

        If m_ShisanShuBetsu <> "2" Then
            For col As Integer = ColEra To 8
                If isDisable = True Then
                    shtKanpuShisan(col, setRow).Enabled = False
                    shtKanpuShisan(col, setRow).DisabledBackColor = SystemColors.Control
                    shtKanpuShisan(col, setRow).DisabledForeColor = SystemColors.Control
                Else
                    shtKanpuShisan(col, setRow).Enabled = True
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Casting the continuation value to Boolean turns Nothing into False and writes it back before
    ''' the row's enabled state is applied.
    ''' </summary>
    Private Sub SetEnabledColorAll()

        If m_ShisanShuBetsu <> "2" Then
            shtKanpuShisan.Redraw = False
            For i As Integer = 0 To shtKanpuShisan.MaxRows - 1

                shtKanpuShisan(ColKeizoku, i).Value = CType(shtKanpuShisan(ColKeizoku, i).Value, Boolean)
                SetEnabledColor(i, CType(shtKanpuShisan(ColKeizoku, i).Value, Boolean))

            Next
            shtKanpuShisan.Redraw = True
        End If

    End Sub

#End Region

#Region "アクティブセルの日付チェック"
    ''' <summary>
    ''' Only a cursor on the era column triggers the date check here; a cursor on year, month or day
    ''' skips it.
    ''' </summary>
    Private Sub HasCorrectionDateForActiveCell()
        '日付の検証
        Dim activePos As Position = shtKanpuShisan.ActivePosition
        '和暦チェック
        If (activePos.Column = ColEra) Then
            ShzUICommon.HasCorrectionDate(shtKanpuShisan, ColEra, ColYear, ColMonth, ColDay, activePos.Row, -1)
        End If
    End Sub
#End Region

#Region "登録番号チェック"

    ''' <summary>
    ''' Acts only when the cursor is on ColInvoiceNumber2; in any other column it returns False
    ''' straight away.
    ''' </summary>
    Public Function IsErrorNumber() As Boolean
        If ColInvoiceNumber2 = shtKanpuShisan.ActivePosition.Column Then
            ' EditClear runs before GetDBValue reads the cell's stored value.
            shtKanpuShisan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EditClear)
            Dim RegistrationNumber As String = NullReplace.NStr(shtKanpuShisan.GetDBValue(shtKanpuShisan.ActivePosition))
            ' An empty number is accepted. A non-empty one must pass the check-digit test with
            ' CheckDigitKbn.OK, or the cell is marked "入力エラー", refocused and its tip shown, and
            ' True is returned.
            If RegistrationNumber <> String.Empty AndAlso MyNumber.IsCheckDigitCalcErr(RegistrationNumber, True) <> FwkConst.CheckDigitKbn.OK Then
                shtKanpuShisan.Controller.SetCellError(shtKanpuShisan.ActivePosition, "入力エラー", "入力した登録番号が正しいか確認してください。")
                shtKanpuShisan.Focus()
                ' The active position is assigned to the same cell so that the sheet, just
                ' refocused, settles on the error cell before ShowTip.
                shtKanpuShisan.ActivePosition = New Position(shtKanpuShisan.ActivePosition.Column, shtKanpuShisan.ActivePosition.Row)
                shtKanpuShisan.Controller.ShowTip(shtKanpuShisan.ActivePosition)
                Return True
            End If
            ' A valid or empty number clears any error mark left from an earlier failed check.
            shtKanpuShisan.Controller.ClearCellError(shtKanpuShisan.ActivePosition)
        End If
        Return False
    End Function

#End Region

End Class
