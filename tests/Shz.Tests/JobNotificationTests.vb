Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Xunit

''' <summary>
''' Jobs: menu 41 notification input (frmShzTodokedeInput), menu 42 review input
''' (frmShzKentouInput), and the classes other programs call (ShzEtaxDataControl, the gateways with no
''' caller here, ShzTopMenuConvertLogic). The screens are opened through FormController as the menu
''' does; message boxes are closed by a watchdog that records their text. Each test uses its own
''' client (NaibuID 511xx .. 514xx) in office Jalnorex00 of the database stand-in.
''' </summary>
Public Class JobNotificationTests

    ''' <summary>
    ''' Office ID for every test except the conversion test, which uses its own office; each test
    ''' also picks its own NaibuID so the rows it deletes and inserts never overlap another test's.
    ''' </summary>
    Private Const Jimusho As String = "Jalnorex00"

    ''' <summary>
    ''' A new object is built on each call, so a test may change a field (the conversion test
    ''' replaces JimushoID) without affecting other tests. The current and basic fiscal years are
    ''' set to the same calendar year, which the seeded client rows below also use.
    ''' </summary>
    Private Shared Function Context(ByVal naibuID As Integer) As UserContextData
        Dim ctx As New UserContextData
        ctx.JimushoID = Jimusho
        ctx.SubSystemID = "Shz"
        ctx.SubSystemVersion = 2005
        ctx.User.UserID = "User01"
        ctx.Komonsaki.NaibuID = naibuID
        ctx.Komonsaki.FromJigyoNendo = New Date(2025, 1, 1)
        ctx.Komonsaki.ToJigyoNendo = New Date(2025, 12, 31)
        ctx.Komonsaki.FromBasicJigyoNendo = New Date(2025, 1, 1)
        ctx.Komonsaki.ToBasicJigyoNendo = New Date(2025, 12, 31)
        Return ctx
    End Function

    ''' <summary>
    ''' The caller owns the opened connection and must dispose it; Exec and Query do so through
    ''' Using.
    ''' </summary>
    Private Shared Function Connect() As SqlConnection
        Dim con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
        con.Open()
        Return con
    End Function

    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As SqlConnection = Connect(), cmd As SqlCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Parameters bind as in Exec. The whole result is loaded into the DataTable before the
    ''' connection closes, so rows can be read after return; an empty result gives a table with its
    ''' columns and no rows.
    ''' </summary>
    Private Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using con As SqlConnection = Connect(), cmd As SqlCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            Dim table As New DataTable
            Using reader As SqlDataReader = cmd.ExecuteReader()
                table.Load(reader)
            End Using
            Return table
        End Using
    End Function

    ''' <summary>
    ''' Runs a step with a watchdog that closes each message box (or answers it with answer)
    ''' and returns the boxes shown as "[buttons] caption: text".
    ''' </summary>
    Private Shared Function WithMessages(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.None) As List(Of String)
        ' Filled on the timer thread and read by the caller only after the timer is disposed; the
        ' SyncLock below guards the adds.
        Dim messages As New List(Of String)
        ' Both FieldInfo lookups are made on the first message box seen and then reused on later
        ' ticks.
        Dim field As FieldInfo = Nothing
        Dim buttons As FieldInfo = Nothing
        ' The callback runs on a thread-pool thread every 1000 ms, starting after the first 1000
        ' ms. A message box opened by action blocks the test thread in its modal loop, so only
        ' this second thread can see the box and end it.
        Dim watchdog As New System.Threading.Timer( _
            Sub(state)
                Dim forms As New List(Of Form)
                Try
                    ' OpenForms is read from a thread that does not own the forms, so the list is
                    ' copied first and the copy is used below.
                    For Each f As Form In Application.OpenForms
                        forms.Add(f)
                    Next
                Catch ex As InvalidOperationException
                    Return ' the list changed while read: look again on the next tick
                End Try
                For Each f As Form In forms
                    ' Forms are matched by type name only; every other open form is left
                    ' untouched.
                    If f.GetType().Name = "MessageBoxForm" Then
                        If field Is Nothing Then field = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                        If buttons Is Nothing Then buttons = f.GetType().GetField("msgbox_buttons", BindingFlags.Instance Or BindingFlags.NonPublic)
                        SyncLock messages
                            ' Gives entries such as "[YesNo] 確認: text", as the menu 42 test
                            ' asserts; other tests use EndsWith on ": text" so they do not depend
                            ' on the caption or buttons.
                            messages.Add("[" & buttons.GetValue(f).ToString() & "] " & f.Text & ": " & CStr(field.GetValue(f)))
                        End SyncLock
                        ' With the default None the box is simply closed. Otherwise setting
                        ' DialogResult ends the modal loop with the given answer, so every box in
                        ' that step gets the same answer.
                        If answer = DialogResult.None Then
                            ' BeginInvoke posts the call to the form's own UI thread, because the
                            ' timer thread must not touch the form directly.
                            f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                        Else
                            f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = answer))
                        End If
                    End If
                Next
            End Sub, Nothing, 1000, 1000)
        Try
            ' Runs on the test thread. Any modal box that action shows keeps this call from
            ' returning until the watchdog ends the box.
            action()
            ' Handles posted messages, such as pending closes, before the timer stops.
            Application.DoEvents()
        Finally
            ' Disposed in Finally, so a failing assertion inside action does not leave a timer
            ' closing the boxes of later tests.
            watchdog.Dispose()
        End Try
        ' An empty list means no box appeared; tests assert on the count and on the text of each
        ' entry.
        Return messages
    End Function

    ''' <summary>
    ''' Opens a screen by its menu FormID as frmShzMenu does: the owner (standing in for the menu)
    ''' hands its user context on, so the shared FormController.UserContext is left alone.
    ''' </summary>
    Private Shared Function OpenByMenu(ByVal ctx As UserContextData, ByVal formID As String) As Form
        ' A bare FormBase stands in for the menu form; the opened screen takes its UserContext
        ' from this owner.
        Dim menu As New FormBase
        menu.UserContext = ctx
        Dim holder As New GeneralDataHolder
        ' Every screen opened here gets the same single general item "1".
        holder.GeneralData.Add("1")
        ' The form returned here is the one the tests read controls from and close.
        Dim frm As Form = FormController.Instance.Open(formID, menu, holder)
        ' Lets load-time handlers run, along with any box they show, before the caller looks at
        ' the form. The no-period-number test relies on this to find the form already disposed
        ' once the open returns.
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Drops locks a broken earlier run may have left on the client.</summary>
    Private Shared Sub Unlock(ByVal naibuID As Integer)
        ' Lock rows are keyed by office and client. Deleting them lets the screen open even if an
        ' aborted earlier run left a lock behind; every screen test calls this first.
        Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID)
    End Sub

    ''' <summary>
    ''' Searches the whole control tree (searchAllChildren True) and takes the first match. A
    ''' missing name throws IndexOutOfRangeException and a wrong type throws InvalidCastException,
    ''' so the test fails at that point.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal frm As Form, ByVal name As String) As T
        Return DirectCast(frm.Controls.Find(name, True)(0), T)
    End Function

#Region "menu 41 届出情報入力"

    ''' <summary>Types into a cell as a user does: moves there (leaving the last cell) and enters the text.</summary>
    Private Shared Sub TypeIn(ByVal sht As JalnorexSheet, ByVal col As Integer, ByVal row As Integer, ByVal text As String)
        ' Moving the position first runs the sheet's leave-cell handling for the previous cell;
        ' the date-range test relies on that handling to validate the date.
        sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(col, row)
        sht(col, row).Text = text
    End Sub

    ''' <summary>
    ''' A date occupies the era cell and the cells at +1 (year), +3 (month) and +5 (day). For eraCol
    ''' 1 these are columns 1, 2, 4 and 6, the same four cells the missing-date test clears; the
    ''' applicable date starts at column 8.
    ''' </summary>
    Private Shared Sub TypeDate(ByVal sht As JalnorexSheet, ByVal eraCol As Integer, ByVal row As Integer, ByVal era As String, ByVal y As Integer, ByVal m As Integer, ByVal d As Integer)
        TypeIn(sht, eraCol, row, era)
        TypeIn(sht, eraCol + 1, row, y.ToString())
        TypeIn(sht, eraCol + 3, row, m.ToString())
        TypeIn(sht, eraCol + 5, row, d.ToString())
    End Sub

    ''' <summary>
    ''' Ordered by Renban, so Rows(0) is the first sheet row, as the assertions expect.
    ''' </summary>
    Private Shared Function StoredNotices(ByVal naibuID As Integer) As DataTable
        Return Query("SELECT Renban, TodokedeName, TeishutsuDate, TekiyoDate, TantoshaName, KakuninshaName FROM M_CmmKomonsakiShohizeiTodokeInfo " & _
                     "WHERE JimushoID = @p0 AND NaibuID = @p1 ORDER BY Renban", Jimusho, naibuID)
    End Function

    <Fact>
    Public Sub Menu41NotificationsEnteredOnTheSheetAreSavedOnConfirmAndShownOnReopening()
        Const naibu As Integer = 51101
        ' Starts with no lock and no stored notices, so the screen opens with the single blank row
        ' asserted below.
        Unlock(naibu)
        Exec("DELETE FROM M_CmmKomonsakiShohizeiTodokeInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Dim ctx As UserContextData = Context(naibu)

        Dim messages As List(Of String) = WithMessages( _
            Sub()
                Dim frm As Form = OpenByMenu(ctx, "frmShzTodokedeInput")
                Dim sht As JalnorexSheet = Find(Of JalnorexSheet)(frm, "shtTodokedeInput")
                ' A new client shows one blank row; F6 with the sheet focused reuses it.
                Assert.Equal(1, sht.MaxRows)
                ' Sheet columns as the stored checks below map them: 0 is the notice name, 1 to 6
                ' the filing date, 8 to 13 the applicable date, 15 TantoshaName and 16
                ' KakuninshaName.
                TypeIn(sht, 0, 0, "消費税簡易課税制度選択届出書")
                ' 令和 year 6, month 12, day 20 is stored below as TeishutsuDate of row 0, which
                ' shows that the screen converts the era date to a Gregorian date on save.
                TypeDate(sht, 1, 0, "令和", 6, 12, 20)
                TypeDate(sht, 8, 0, "令和", 7, 1, 1)
                TypeIn(sht, 15, 0, "税理 太郎")
                ' F6 adds a second row for the election to be a taxable business.
                Dim fkeys As JalnorexFunctionControl = Find(Of JalnorexFunctionControl)(frm, "uclFunctionControl")
                Assert.Equal("追加", fkeys.F6KeyText)
                ' The key reports success and the sheet grows to two rows, so the second notice
                ' goes into a new row.
                Assert.True(fkeys.PerformKey(6, False))
                Assert.Equal(2, sht.MaxRows)
                TypeIn(sht, 0, 1, "消費税課税事業者選択届出書")
                ' The era by its shortcut key (R for 令和), as the screen's KeyDown handles it.
                sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 1)
                ' OnKeyDown is protected, so reflection calls it to raise KeyDown on the sheet as
                ' if R had been pressed.
                GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(sht, New Object() {New KeyEventArgs(Keys.R)})
                Assert.Equal("令和", sht(1, 1).Text)
                ' Only year, month and day are typed here (columns 2, 4, 6), because the era was
                ' set by the key.
                TypeIn(sht, 2, 1, "7")
                TypeIn(sht, 4, 1, "3")
                TypeIn(sht, 6, 1, "10")
                TypeDate(sht, 8, 1, "令和", 8, 1, 1)
                TypeIn(sht, 16, 1, "確認 花子")
                ' This year's simplified-taxation election is in force from 2025-01-01.
                Dim honnen As JalnorexSheet = Find(Of JalnorexSheet)(frm, "shtHonnendoInfo")
                ' Checked before confirming, so the year sheet is updated while rows are entered,
                ' not only on save.
                Assert.Equal("適用", honnen(1, 1).Text)
                ' Confirm saves and closes the screen. IsDisposed, together with the empty message
                ' list below, shows that no box interrupted it.
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
                Assert.True(frm.IsDisposed)
            End Sub)
        Assert.Empty(messages)

        ' Read on a fresh connection after the screen closed, so it shows only what the screen
        ' committed.
        Dim stored As DataTable = StoredNotices(naibu)
        Assert.Equal(2, stored.Rows.Count)
        Assert.Equal("消費税簡易課税制度選択届出書", stored.Rows(0)("TodokedeName"))
        Assert.Equal(New Date(2024, 12, 20), stored.Rows(0)("TeishutsuDate"))
        Assert.Equal(New Date(2025, 1, 1), stored.Rows(0)("TekiyoDate"))
        Assert.Equal("税理 太郎", stored.Rows(0)("TantoshaName"))
        Assert.Equal("消費税課税事業者選択届出書", stored.Rows(1)("TodokedeName"))
        Assert.Equal(New Date(2025, 3, 10), stored.Rows(1)("TeishutsuDate"))
        Assert.Equal(New Date(2026, 1, 1), stored.Rows(1)("TekiyoDate"))
        Assert.Equal("確認 花子", stored.Rows(1)("KakuninshaName"))

        ' Reopening with the same context reloads the stored rows into the sheet.
        messages = WithMessages( _
            Sub()
                Dim frm As Form = OpenByMenu(ctx, "frmShzTodokedeInput")
                Try
                    Dim sht As JalnorexSheet = Find(Of JalnorexSheet)(frm, "shtTodokedeInput")
                    ' Exactly the two stored rows come back, with no extra blank row appended.
                    Assert.Equal(2, sht.MaxRows)
                    Assert.Equal("消費税簡易課税制度選択届出書", sht(0, 0).Text)
                    ' Era and year come back as they were typed, so the stored Gregorian date is
                    ' turned back into era form on load.
                    Assert.Equal("令和", sht(1, 0).Text)
                    Assert.Equal("6", sht(2, 0).Text)
                    Assert.Equal("12", sht(4, 0).Text)
                    Assert.Equal("20", sht(6, 0).Text)
                    Assert.Equal("確認 花子", sht(16, 1).Text)
                    ' The year sheets: the taxable-business election applies from next year only.
                    Dim honnen As JalnorexSheet = Find(Of JalnorexSheet)(frm, "shtHonnendoInfo")
                    Dim yokunen As JalnorexSheet = Find(Of JalnorexSheet)(frm, "shtYokunendoInfo")
                    ' Row 0 of the current-year sheet is blank, while row 0 of the next-year sheet
                    ' shows 適用 with its starting date in column 3.
                    Assert.Equal("", honnen(1, 0).Text)
                    Assert.Equal("適用", honnen(1, 1).Text)
                    Assert.Equal("適用", yokunen(1, 0).Text)
                    Assert.Equal(New Date(2026, 1, 1), yokunen(3, 0).Value)
                Finally
                    ' Closed in Finally, so a failing assertion does not leave the form and its
                    ' lock open; Unlock at the start of the test covers an aborted run.
                    frm.Close()
                End Try
            End Sub)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub Menu41ApplicableDateWithoutFilingDateShowsTheMessageKeepsTheScreenAndSavesNothing()
        Const naibu As Integer = 51102
        Unlock(naibu)
        Exec("DELETE FROM M_CmmKomonsakiShohizeiTodokeInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        ' Seeds one row with both dates, so the screen loads a filled row whose filing date can
        ' then be removed.
        Exec("INSERT INTO M_CmmKomonsakiShohizeiTodokeInfo (JimushoID, NaibuID, Renban, TodokedeName, TeishutsuDate, TekiyoDate) VALUES (@p0, @p1, 0, @p2, @p3, @p4)", _
             Jimusho, naibu, "消費税課税事業者選択届出書", New Date(2024, 11, 1), New Date(2025, 1, 1))
        Dim ctx As UserContextData = Context(naibu)
        Dim frm As Form = Nothing
        ' Recorded in Finally and asserted only after the main checks, so a failure of the main
        ' checks is reported first.
        Dim closedAfterFix As Boolean

        Dim messages As List(Of String) = WithMessages( _
            Sub()
                frm = OpenByMenu(ctx, "frmShzTodokedeInput")
                Dim sht As JalnorexSheet = Find(Of JalnorexSheet)(frm, "shtTodokedeInput")
                ' The filing date (required) is cleared as the Delete key does, the applicable date is kept.
                For Each col As Integer In New Integer() {1, 2, 4, 6}
                    sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(col, 0)
                    ' Clears the four filing-date cells one by one after moving to each; the
                    ' applicable date in columns 8 to 13 stays filled.
                    sht(col, 0).Value = Nothing
                Next
                TypeIn(sht, 15, 0, "税理 太郎")
                ' Confirm with the date missing shows one box and leaves the screen open.
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
            End Sub)
        Try
            Assert.Equal(1, messages.Count)
            ' EndsWith is used because each entry starts with the buttons and caption.
            Assert.EndsWith(": 適用開始日を入力した行には、税務署への提出日を入力してください。", messages(0))
            Assert.False(frm.IsDisposed)
            Dim stored As DataTable = StoredNotices(naibu)
            Assert.Equal(1, stored.Rows.Count)
            ' The seeded filing date is unchanged and TantoshaName is still null although it was
            ' typed, so the refused confirm wrote nothing.
            Assert.Equal(CObj(New Date(2024, 11, 1)), stored.Rows(0)("TeishutsuDate"))
            Assert.True(IsDBNull(stored.Rows(0)("TantoshaName")))
        Finally
            ' Filling the date again lets the screen close (and release its lock).
            If Not frm.IsDisposed Then
                messages = WithMessages(Sub()
                                 TypeDate(Find(Of JalnorexSheet)(frm, "shtTodokedeInput"), 1, 0, "令和", 6, 11, 1)
                                 frm.Close()
                             End Sub)
            End If
            closedAfterFix = frm.IsDisposed
            ' If the form still refused to close, it is disposed anyway so it does not linger into
            ' later tests.
            If Not frm.IsDisposed Then frm.Dispose()
        End Try
        Assert.Empty(messages)
        Assert.True(closedAfterFix)
    End Sub


    <Fact>
    Public Sub Menu41FilingDateBeforeTheFormsStartIsMarkedKeepsTheScreenAndSavesNothing()
        Const naibu As Integer = 51103
        Unlock(naibu)
        Exec("DELETE FROM M_CmmKomonsakiShohizeiTodokeInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Dim ctx As UserContextData = Context(naibu)
        Dim frm As Form = Nothing
        Dim closedAfterFix As Boolean
        Dim sht As JalnorexSheet = Nothing

        Dim messages As List(Of String) = WithMessages( _
            Sub()
                frm = OpenByMenu(ctx, "frmShzTodokedeInput")
                sht = Find(Of JalnorexSheet)(frm, "shtTodokedeInput")
                TypeIn(sht, 0, 0, "消費税課税事業者選択届出書")
                ' The sheet takes dates from 2009/1/1 on; 平成20年 is 2008.
                TypeDate(sht, 1, 0, "平成", 20, 5, 1)
                ' Leaving for column 15 triggers the leave-cell validation of the date just typed.
                sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(15, 0)
                ' Leaving the date sends the caret back to it, marked, with the date as typed.
                Assert.Equal(1, sht.ActivePosition.Column)
                Assert.True(sht.Controller.IsCellError(New GrapeCity.Win.ElTabelle.Position(1, 0)))
                Assert.Equal("平成", sht(1, 0).Text)
                Assert.Equal("20", sht(2, 0).Text)
                ' Confirm with the cell marked shows no box (the list stays empty) and saves
                ' nothing.
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
            End Sub)
        Try
            Assert.Empty(messages)
            Assert.False(frm.IsDisposed)
            Assert.Equal(0, StoredNotices(naibu).Rows.Count)
        Finally
            If Not frm.IsDisposed Then
                messages = WithMessages(Sub()
                                 ' 平成 year 21 is inside the accepted range, so the Close that
                                 ' follows passes the check and saves.
                                 TypeDate(sht, 1, 0, "平成", 21, 5, 1)
                                 frm.Close()
                             End Sub)
            End If
            closedAfterFix = frm.IsDisposed
            If Not frm.IsDisposed Then frm.Dispose()
        End Try
        Assert.Empty(messages)
        Assert.True(closedAfterFix)
        ' The corrected row was saved by Close: 平成21 is stored as 2009.
        Assert.Equal(CObj(New Date(2009, 5, 1)), StoredNotices(naibu).Rows(0)("TeishutsuDate"))
    End Sub

    ''' <summary>A key as the keyboard sends it to the sheet: WM_KEYDOWN, then its WM_CHAR, then WM_KEYUP.</summary>
    Private Shared Sub PressKey(ByVal sht As Control, ByVal key As Keys, ByVal ch As Char)
        ' WndProc is protected; calling it through reflection feeds the messages straight to the
        ' sheet, bypassing the input queue.
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' For key-down and key-up the virtual key code goes in wParam; the char message carries
        ' the UTF-16 code of ch.
        wndProc.Invoke(sht, New Object() {Message.Create(sht.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero)})
        wndProc.Invoke(sht, New Object() {Message.Create(sht.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)})
        wndProc.Invoke(sht, New Object() {Message.Create(sht.Handle, &H101, New IntPtr(CInt(key)), IntPtr.Zero)})
        ' Runs any work that the handlers posted in response to the messages.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Menu 41, the era key: R typed into a filing date's era cell goes to the screen's KeyDown, which
    ''' sets 令和 and moves on (no text is typed into the cell); the date is saved in 令和.
    ''' </summary>
    <Fact>
    Public Sub Menu41EraKeyTypedIntoTheEraCellSetsReiwa()
        Const naibu As Integer = 51104
        Unlock(naibu)
        Exec("DELETE FROM M_CmmKomonsakiShohizeiTodokeInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Dim messages As List(Of String) = WithMessages( _
            Sub()
                Dim frm As Form = OpenByMenu(Context(naibu), "frmShzTodokedeInput")
                Dim sht As JalnorexSheet = Find(Of JalnorexSheet)(frm, "shtTodokedeInput")
                TypeIn(sht, 0, 0, "消費税課税事業者選択届出書")
                sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 0)
                ' The assertion below that the cell is not in edit mode shows that the 'r'
                ' character did not start editing; only the era was set.
                PressKey(sht, Keys.R, "r"c)
                Assert.False(sht.IsCurrentCellInEditMode)
                Assert.Equal("令和", sht(1, 0).Text)
                TypeIn(sht, 2, 0, "7")
                TypeIn(sht, 4, 0, "3")
                TypeIn(sht, 6, 0, "10")
                TypeIn(sht, 15, 0, "税理 太郎")
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
                Assert.True(frm.IsDisposed)
            End Sub)
        Assert.Empty(messages)
        ' 令和 year 7 with month 3 and day 10 is saved as the matching Gregorian date.
        Assert.Equal(CObj(New Date(2025, 3, 10)), StoredNotices(naibu).Rows(0)("TeishutsuDate"))
    End Sub

#End Region

#Region "menu 42 消費税検討情報入力"

    ''' <summary>
    ''' An individual client in its 5th period (2025) on the general method, registered for the
    ''' accounting subsystem (Zai) for the same year, with no review data yet.
    ''' </summary>
    Private Shared Sub StoreReviewClient(ByVal naibuID As Integer)
        ' Clears every table the review tests touch, including M_CmmKomonsakiEigyoSeiseki and
        ' T_ShzKentoInfo where the screen saves, so each test starts with the same data.
        Unlock(naibuID)
        For Each table As String In New String() {"M_CmmKomonsakiInfo", "M_CmmKomonsakiShoriKbn", "M_CmmKomonsakiEigyoSeiseki", "T_ShzKentoInfo", "M_CmmKomonsakiShohizeiTodokeInfo"}
            Exec("DELETE FROM " & table & " WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID)
        Next
        ' KomonsakiID is "K" plus the NaibuID, for example "K51201"; Kisu 5 is the period number
        ' the screen shows in txtKi3.
        Exec("INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FromJigyoNendo, ToJigyoNendo, Kisu, KazeiKbn) " & _
             "VALUES (@p0, @p1, @p2, @p3, 1, @p4, @p5, 5, '2')", Jimusho, naibuID, "K" & naibuID.ToString(), "検討 一郎", New Date(2025, 1, 1), New Date(2025, 12, 31))
        ' A 'Zai' registration for the same year range; the F9 quote in the first review test goes
        ' through the Zai gateway.
        Exec("INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion) " & _
             "VALUES (@p0, @p1, 'Zai', 1, @p2, @p3, 2005)", Jimusho, naibuID, New Date(2025, 1, 1), New Date(2025, 12, 31))
    End Sub

    ''' <summary>
    ''' Returned as Object so the tests can set Value, DBValue, Checked and Text through late
    ''' binding without naming control types; a misspelled property fails only at run time.
    ''' </summary>
    Private Shared Function Ctl(ByVal frm As Form, ByVal name As String) As Object
        Return frm.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub Menu42ReviewFiguresAreSavedOnConfirmAndShownOnReopeningAndF9QuotesFromTheAccountingSubsystem()
        Const naibu As Integer = 51201
        StoreReviewClient(naibu)
        Dim ctx As UserContextData = Context(naibu)

        Dim messages As List(Of String) = WithMessages( _
            Sub()
                Dim frm As Form = OpenByMenu(ctx, "frmShzKentouInput")
                ' This year's column comes from the client master.
                Assert.Equal(5, CInt(Ctl(frm, "txtKi3").Value))
                Assert.Equal(New Date(2025, 1, 1), CDate(Ctl(frm, "txtJi3").Value))
                ' F9 asks, then quotes through Zai.Sh.UI.ServiceGateway.dll loaded by name.
                Assert.True(Find(Of JalnorexFunctionControl)(frm, "JalnorexFunctionControl1").PerformKey(9, False))
                ' The gateway assembly is loaded by name at run time; its presence in the
                ' AppDomain shows that the quote took that path.
                Assert.Contains(AppDomain.CurrentDomain.GetAssemblies(), Function(a) a.GetName().Name = "Zai.Sh.UI.ServiceGateway")
                Ctl(frm, "optHonsoku3").Checked = True
                ' These current-year amounts are read back from M_CmmKomonsakiEigyoSeiseki and
                ' from the reopened screen below.
                Ctl(frm, "txtKazeiUriage3").DBValue = 12000000D
                Ctl(frm, "txtKariukeShz3").DBValue = 960000D
                ' The previous-year column is filled by hand with period 4; it is saved as the
                ' first row when rows are ordered by Kisu.
                Ctl(frm, "txtKi2").Value = 4
                Ctl(frm, "txtJi2").DBValue = New Date(2024, 1, 1)
                Ctl(frm, "txtItaru2").DBValue = New Date(2024, 12, 31)
                Ctl(frm, "txtKazeiUriage2").DBValue = 9000000D
                Ctl(frm, "cboHanteiTanto").Text = "税理 太郎"
                Ctl(frm, "optYo").Checked = True
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
                Assert.True(frm.IsDisposed)
            End Sub, DialogResult.Yes)
        Assert.Equal(1, messages.Count)
        ' The question comes from the message master with the Yes/No buttons of a question.
        Assert.Equal("[YesNo] 確認: 当年のデータを財務会計システム（または顧問先情報）から引用します。よろしいですか？", messages(0))

        Dim seiseki As DataTable = Query("SELECT Kisu, KishuHiduke, KimatsuHiduke, KazeiKbn, KazeiUriage, KariukeShohizei FROM M_CmmKomonsakiEigyoSeiseki WHERE JimushoID = @p0 AND NaibuID = @p1 ORDER BY Kisu", Jimusho, naibu)
        ' One row per filled column: period 4 from column 2 and period 5 from column 3.
        Assert.Equal(2, seiseki.Rows.Count)
        Assert.Equal(4, CInt(seiseki.Rows(0)("Kisu")))
        Assert.Equal(9000000D, CDec(seiseki.Rows(0)("KazeiUriage")))
        Assert.Equal(5, CInt(seiseki.Rows(1)("Kisu")))
        Assert.Equal(New Date(2025, 12, 31), CDate(seiseki.Rows(1)("KimatsuHiduke")))
        ' The stored KazeiKbn for period 5 equals the value seeded in the client master.
        Assert.Equal("2", CStr(seiseki.Rows(1)("KazeiKbn")))
        Assert.Equal(12000000D, CDec(seiseki.Rows(1)("KazeiUriage")))
        Assert.Equal(960000D, CDec(seiseki.Rows(1)("KariukeShohizei")))
        Dim kento As DataTable = Query("SELECT HanteiTantosha, YohiKbn FROM T_ShzKentoInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Assert.Equal("税理 太郎", CStr(kento.Rows(0)("HanteiTantosha")))
        ' optYo being checked is saved as a true YohiKbn.
        Assert.True(CBool(kento.Rows(0)("YohiKbn")))

        ' The reopened screen reloads both columns and the review fields from the stored rows.
        messages = WithMessages( _
            Sub()
                Dim frm As Form = OpenByMenu(ctx, "frmShzKentouInput")
                Try
                    Assert.Equal(12000000D, CDec(Ctl(frm, "txtKazeiUriage3").DBValue))
                    Assert.Equal(4, CInt(Ctl(frm, "txtKi2").Value))
                    Assert.Equal(9000000D, CDec(Ctl(frm, "txtKazeiUriage2").DBValue))
                    Assert.Equal("税理 太郎", CStr(Ctl(frm, "cboHanteiTanto").Text))
                    Assert.True(CBool(Ctl(frm, "optYo").Checked))
                Finally
                    frm.Close()
                End Try
            End Sub)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub Menu42FiscalYearOfAYearOrMoreShowsTheMessageKeepsTheScreenAndSavesNothing()
        Const naibu As Integer = 51202
        StoreReviewClient(naibu)
        Dim ctx As UserContextData = Context(naibu)
        Dim frm As Form = Nothing
        Dim closedAfterFix As Boolean

        Dim messages As List(Of String) = WithMessages( _
            Sub()
                frm = OpenByMenu(ctx, "frmShzKentouInput")
                ' The day after the seeded year end makes the current period longer than one year.
                Ctl(frm, "txtItaru3").DBValue = New Date(2026, 1, 1)
                Ctl(frm, "txtKazeiUriage3").DBValue = 5000000D
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
            End Sub)
        Try
            Assert.Equal(1, messages.Count)
            Assert.EndsWith(": 当年事業年度(自)～(至)には1年未満の日付を入力して下さい。", messages(0))
            Assert.False(frm.IsDisposed)
            ' Neither table has a row for the client, so the refused confirm wrote nothing to
            ' either.
            Assert.Equal(0, Query("SELECT Kisu FROM M_CmmKomonsakiEigyoSeiseki WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu).Rows.Count)
            Assert.Equal(0, Query("SELECT NaibuID FROM T_ShzKentoInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu).Rows.Count)
        Finally
            If Not frm.IsDisposed Then
                messages = WithMessages(Sub()
                                 ' Restores the seeded year end so that Close passes the same
                                 ' check.
                                 Ctl(frm, "txtItaru3").DBValue = New Date(2025, 12, 31)
                                 frm.Close()
                             End Sub)
            End If
            closedAfterFix = frm.IsDisposed
            If Not frm.IsDisposed Then frm.Dispose()
        End Try
        Assert.Empty(messages)
        Assert.True(closedAfterFix)
    End Sub

    ''' <summary>
    ''' While the screen stays open after a refused close, the client and the accounting subsystem
    ''' stay locked; the close that goes ahead releases both.
    ''' </summary>
    <Fact>
    Public Sub Menu42RefusedCloseKeepsTheClientLockedUntilTheScreenCloses()
        Const naibu As Integer = 51203
        StoreReviewClient(naibu)
        Dim ctx As UserContextData = Context(naibu)
        Dim frm As Form = Nothing
        Dim locksWhileOpen As Integer

        Dim messages As List(Of String) = WithMessages( _
            Sub()
                frm = OpenByMenu(ctx, "frmShzKentouInput")
                ' An invalid end date makes the confirm show its box and keeps the screen open.
                Ctl(frm, "txtItaru3").DBValue = New Date(2026, 1, 1)
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
            End Sub)
        Try
            Assert.Equal(1, messages.Count)
            Assert.False(frm.IsDisposed)
            ' Counted while the screen is still open; the expected two rows are the client lock
            ' and the accounting-subsystem lock.
            locksWhileOpen = Query("SELECT DetailesFuncID FROM T_FwkExclusion WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu).Rows.Count
        Finally
            If Not frm.IsDisposed Then
                messages = WithMessages(Sub()
                                 Ctl(frm, "txtItaru3").DBValue = New Date(2025, 12, 31)
                                 frm.Close()
                             End Sub)
            End If
            If Not frm.IsDisposed Then frm.Dispose()
        End Try
        ' Asserted after the Finally, so the form is closed first even when this check fails.
        Assert.Equal(2, locksWhileOpen)
        Assert.Empty(messages)
        ' After the close has gone ahead, no lock rows remain for the client.
        Assert.Equal(0, Query("SELECT DetailesFuncID FROM T_FwkExclusion WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu).Rows.Count)
    End Sub

    ''' <summary>
    ''' A client with no period number: the screen shows the message and closes without saving, so
    ''' the review notes stored before stay as they were and no lock is left.
    ''' </summary>
    <Fact>
    Public Sub Menu42ClientWithNoPeriodNumberClosesAndKeepsTheStoredReview()
        Const naibu As Integer = 51204
        StoreReviewClient(naibu)
        ' A zero period number is what triggers the message on open.
        Exec("UPDATE M_CmmKomonsakiInfo SET Kisu = 0 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        ' A stored review row is seeded so the test can show that the self-closing screen leaves
        ' it unchanged.
        Exec("INSERT INTO T_ShzKentoInfo (JimushoID, NaibuID, HanteiTantosha, YohiKbn) VALUES (@p0, @p1, @p2, 1)", Jimusho, naibu, "税理 太郎")
        Dim frm As Form = Nothing

        ' Only opens the screen; the screen shows its box and closes itself during the open.
        Dim messages As List(Of String) = WithMessages(Sub() frm = OpenByMenu(Context(naibu), "frmShzKentouInput"))
        Try
            Assert.Equal(1, messages.Count)
            Assert.EndsWith(": 顧問先の期数が登録されていないため、処理できません。", messages(0))
            Assert.True(frm.IsDisposed)
        Finally
            If Not frm.IsDisposed Then frm.Dispose()
        End Try
        Dim kento As DataTable = Query("SELECT HanteiTantosha, YohiKbn FROM T_ShzKentoInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Assert.Equal("税理 太郎", CStr(kento.Rows(0)("HanteiTantosha")))
        Assert.True(CBool(kento.Rows(0)("YohiKbn")))
        ' Because the screen closed during the open, it left no lock row behind.
        Assert.Equal(0, Query("SELECT DetailesFuncID FROM T_FwkExclusion WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu).Rows.Count)
    End Sub

#End Region

#Region "classes other programs call"

    ''' <summary>Deletes and inserts the given single-row tables of a client as key-only rows.</summary>
    Private Shared Sub StoreKeyRows(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ParamArray tables() As String)
        ' Only the key columns are inserted, so other columns take their defaults; tests then set
        ' the columns they need with UPDATE. Table names are concatenated into the SQL, so only
        ' the fixed names written in these tests are passed.
        For Each table As String In tables
            Exec("DELETE FROM " & table & " WHERE JimushoID = @p0 AND NaibuID = @p1", jimushoID, naibuID)
            Exec("INSERT INTO " & table & " (JimushoID, NaibuID) VALUES (@p0, @p1)", jimushoID, naibuID)
        Next
    End Sub

    ''' <summary>An individual client on the general method in the given form generation.</summary>
    Private Shared Sub StoreFilingClient(ByVal naibuID As Integer, ByVal yoshikiKbn As String)
        Exec("DELETE FROM M_CmmKomonsakiInfo WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID)
        ' @p3 is used twice, so the representative name equals the client name; the e-Tax output
        ' prints it under DAIHYO. The taxable period reuses the fiscal-year dates @p4 and @p5.
        Exec("INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FromJigyoNendo, ToJigyoNendo, FromKazeiKikan, ToKazeiKikan, Kisu, KazeiKbn, DaihyoshaName) " & _
             "VALUES (@p0, @p1, @p2, @p3, 1, @p4, @p5, @p4, @p5, 3, '0', @p3)", Jimusho, naibuID, "E" & naibuID.ToString(), "申告 三郎", New Date(2025, 1, 1), New Date(2025, 12, 31))
        StoreKeyRows(Jimusho, naibuID, "T_ShzBase")
        ' yoshikiKbn selects the form generation for the client; the tests pass "5" and "6".
        Exec("UPDATE T_ShzBase SET ShinkokushoYoshikiKbn = @p2, FuhyoYoshikiKbn = '0', KanpuYoshikiKbn = '0', NiwaritokureiKbn = 0 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID, yoshikiKbn)
    End Sub

    <Fact>
    Public Sub EtaxDataControlCalledThroughItsInterfaceAnswersFromTheStoredReturnAndWritesTheEtaxReports()
        Const naibu As Integer = 51301
        StoreFilingClient(naibu, "5")
        ' A client registered on the 2021 forms (VR030) holds a row in each of their tables.
        StoreKeyRows(Jimusho, naibu, "T_Shz10PerFhyo1_1Ippan", "T_Shz10PerFhyo1_2Ippan", "T_Shz10PerFhyo2_1Ippan", "T_Shz10PerFhyo2_2Ippan", _
                     "T_Shz10PerFhyo4_1Kani", "T_Shz10PerFhyo4_2Kani", "T_Shz10PerFhyo5_1Kani", "T_Shz10PerFhyo5_2Kani", _
                     "T_Shz10PerKazeiFudosan", "T_Shz10PerKazeiJigyo", "T_Shz10PerKazeiNogyo", "T_Shz10PerKazeiShiire", "T_Shz10PerKazeiUriage", _
                     "T_Shz10PerKazeihyojun", "T_Shz10PerShinkokushoIppan", "T_Shz10PerShinkokushoKani", "T_Shz10PerT05x01x", "T_Shz10PerT05x02x", "T_Shz10PerT05x03x", _
                     "T_ShzVR030Fhyo1_3Ippan", "T_ShzVR030Fhyo2_1Ippan", "T_ShzVR030Fhyo2_2Ippan", "T_ShzVR030Fhyo2_3Ippan", "T_ShzVR030Fhyo4_3Kani", "T_ShzVR030Fhyo5_3Kani", _
                     "T_ShzKanpuMeisaisho")
        ' These three flags on the general return are what the three interface calls below read
        ' back.
        Exec("UPDATE T_Shz10PerShinkokushoIppan SET CoronaKbn = 1, ShinkokushoYoshiki2Kbn = '1', KozaDoiKbn = 1 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Dim ctx As UserContextData = Context(naibu)

        ' The DSS menu of the system makes the class by name and calls it through the interface.
        Dim control As IEtaxDataControl = DirectCast(Activator.CreateInstance(Type.GetType("Jalnorex.Ixvorio.Shz.UI2005.ShzEtaxDataControl, Jalnorex.Ixvorio.Shz.UI2005", True)), IEtaxDataControl)
        Assert.True(control.JudgeNewCoronaKigenEncho(ctx))
        Assert.Equal("1", control.GetShinkokushoYoshiki2Kbn(ctx))
        Assert.True(control.GetKozaDoiKbn(ctx))

        ' The files written are the ones the output window lists to the user.
        Dim files As New List(Of String)
        ' A snapshot of the forms already open, so that only the output window opened by
        ' EtaxDataMake is picked up below.
        Dim before As New List(Of Form)
        For Each f As Form In Application.OpenForms
            before.Add(f)
        Next
        Dim messages As List(Of String) = WithMessages(Sub() control.EtaxDataMake(ctx))
        ' Iterates backwards because Dispose removes a form from OpenForms and shifts the forms
        ' after it.
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim f As Form = Application.OpenForms(i)
            If f.GetType().Name = "frmFwkReportOutput" AndAlso Not before.Contains(f) Then
                ' The first ListBox of the output window holds the paths of the written files.
                For Each item As Object In f.Controls.OfType(Of ListBox)().First().Items
                    files.Add(CStr(item))
                Next
                f.Dispose()
            End If
        Next
        Assert.Empty(messages)
        ' One e-Tax Excel output per form of the client's generation (VR030 general, individual).
        Dim forms As New List(Of String)
        Dim returnCopy As String() = Nothing
        For Each f As String In files
            ' Each file is read as lines of tab-separated fields, checked below.
            Dim lines() As String = System.IO.File.ReadAllLines(f)
            Assert.Contains("Etax" & vbTab & "True", lines)
            Assert.Contains("Output" & vbTab & "3 Excel", lines)
            ' Substring(5) drops "Form" and the tab; if a file has no Form line, Array.Find
            ' returns Nothing and the test fails here.
            Dim form As String = Array.Find(lines, Function(l) l.StartsWith("Form" & vbTab)).Substring(5)
            forms.Add(form)
            ' The return form's lines are kept for the representative-name and deadline-extension
            ' checks at the end.
            If form = "CorShzVR050ShinkokushoIpnKojin" Then returnCopy = lines
        Next
        ' Sorted so that the comparison does not depend on the order in which files were written.
        forms.Sort()
        Assert.Equal(New String() {"CorShzVR030Fuhyo13", "CorShzVR030Fuhyo23", "CorShzVR050KazeihyojunIpnKojin", "CorShzVR050ShinkokushoIpnKojin"}, forms.ToArray())
        Assert.Contains("Text" & vbTab & "DAIHYO" & vbTab & "申告 三郎", returnCopy)
        ' The deadline extension stored on the return is printed.
        Assert.Contains("Visible" & vbTab & "CORONA" & vbTab & "True", returnCopy)
    End Sub

    ''' <summary>
    ''' A client on the simplified method, whose return holds no general-method row: the e-Tax data
    ''' control answers the deadline extension and the second form type from its simplified return.
    ''' </summary>
    <Fact>
    Public Sub EtaxDataControlAnswersASimplifiedClientFromItsSimplifiedReturn()
        Const naibu As Integer = 51302
        StoreFilingClient(naibu, "5")
        ' Switches the client to the simplified method, and only the simplified return row is
        ' created, so the answers below can come only from that row.
        Exec("UPDATE M_CmmKomonsakiInfo SET KazeiKbn = '1' WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        StoreKeyRows(Jimusho, naibu, "T_Shz10PerShinkokushoKani")
        Exec("UPDATE T_Shz10PerShinkokushoKani SET CoronaKbn = 1, ShinkokushoYoshiki2Kbn = '1' WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Dim ctx As UserContextData = Context(naibu)

        Dim control As IEtaxDataControl = DirectCast(Activator.CreateInstance(Type.GetType("Jalnorex.Ixvorio.Shz.UI2005.ShzEtaxDataControl, Jalnorex.Ixvorio.Shz.UI2005", True)), IEtaxDataControl)
        Assert.True(control.JudgeNewCoronaKigenEncho(ctx))
        Assert.Equal("1", control.GetShinkokushoYoshiki2Kbn(ctx))
    End Sub

    <Fact>
    Public Sub GatewaysWithoutACallerHereReadAndWriteTheClientsReturn()
        Const naibu As Integer = 51401
        StoreFilingClient(naibu, "6")
        StoreKeyRows(Jimusho, naibu, "T_ShzVR051ShinkokushoIppan", "T_ShzVR051Fhyo2_3Ippan", "T_ShzFhyo2Ippan")
        ' IppanKingaku9 and IppanKingaku11 come back below as SashihikiZeigaku and NofuZeigaku.
        Exec("UPDATE T_ShzVR051ShinkokushoIppan SET IppanKingaku9 = 500000, IppanKingaku11 = 400000 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        ' 12345678 plus 1000000 is 13345678, which is 13345 in thousands rounded down, the sales
        ' figure asserted below.
        Exec("UPDATE T_ShzVR051Fhyo2_3Ippan SET Fhyo2_3Kingaku1C = 12345678, Fhyo2_3Kingaku2C = 1000000 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        ' Replaces the client's registration with a single Shz row, which the batch-printing read
        ' returns.
        Exec("DELETE FROM M_CmmKomonsakiShoriKbn WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibu)
        Exec("INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion) VALUES (@p0, @p1, 'Shz', 1, @p2, @p3, 2005)", _
             Jimusho, naibu, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim ctx As UserContextData = Context(naibu)

        ' Tax amounts quoted by another subsystem: sales in thousands (rounded down), the return's net tax.
        Dim inyo As New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzShohizeigakuInyoBusinessLogicGW
        Dim amounts As DataRow = inyo.GetShohizeigaku(ctx, ctx).Tables("C_ShzShohizeigaku").Rows(0)
        Assert.Equal(13345D, CDec(amounts("TokiKazeiUriagedaka")))
        Assert.Equal(500000D, CDec(amounts("SashihikiZeigaku")))
        Assert.Equal(400000D, CDec(amounts("NofuZeigaku")))

        ' The accounting subsystem reads the general-method tables and writes them back.
        Dim zaimu As New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzZaimuLogicGW
        Dim ds As DataSet = zaimu.GetShzTableIppan(ctx)
        Assert.Equal(1, ds.Tables("T_ShzVR051ShinkokushoIppan").Rows.Count)
        ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)("IppanKingaku9") = 654321D
        ' Writing back through one gateway and reading through another shows that the change was
        ' stored.
        zaimu.SetShzVR051TableIppan(ctx, ds)
        Assert.Equal(654321D, CDec(inyo.GetShohizeigaku(ctx, ctx).Tables("C_ShzShohizeigaku").Rows(0)("SashihikiZeigaku")))
        ' The Fhyo2_3 amount seeded earlier is unchanged by the write-back of the return table.
        Assert.Equal(12345678D, CDec(zaimu.GetShzTableIppan(ctx).Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)("Fhyo2_3Kingaku1C")))

        ' Batch printing reads the returns of every generation and the Shz registration.
        Dim ikkatsu As DataSet = New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzIkkatsuPrintOutLogicGW().GetData(ctx)
        Assert.Equal(654321D, CDec(ikkatsu.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)("IppanKingaku9")))
        Assert.Equal("E" & naibu.ToString(), CStr(ikkatsu.Tables("M_CmmKomonsakiInfo").Rows(0)("KomonsakiID")))
        Assert.Equal("Shz", CStr(ikkatsu.Tables("M_CmmKomonsakiShoriKbn").Rows(0)("SubSystemID")))
    End Sub

    <Fact>
    Public Sub TopMenuConvertRunsEveryScriptForTheOfficeInOneTransaction()
        ' An office of its own: the scripts change every client of the office.
        Const office As String = "J5Conv"
        ' Clears the office's tables so the conversion runs on exactly the two clients inserted
        ' below.
        For Each table As String In New String() {"T_ShzBase", "M_CmmKomonsakiInfo", "T_Shz8perFhyo1Ippan", "T_ShzVR060KazeiJigyo", "T_ShzVR051ShinkokushoIppan"}
            Exec("DELETE FROM " & table & " WHERE JimushoID = @p0", office)
        Next
        ' Client 1's year starts after the cut-off named in the comment below; client 2's year
        ' starts before it.
        Exec("INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, FromJigyoNendo, ToJigyoNendo) VALUES (@p0, 1, @p1, @p2)", office, New Date(2026, 10, 1), New Date(2027, 9, 30))
        Exec("INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, FromJigyoNendo, ToJigyoNendo) VALUES (@p0, 2, @p1, @p2)", office, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Exec("INSERT INTO T_ShzBase (JimushoID, NaibuID, NiwaritokureiKbn, YoshikiMessageKbn) VALUES (@p0, 1, 1, 0)", office)
        Exec("INSERT INTO T_ShzBase (JimushoID, NaibuID, NiwaritokureiKbn, YoshikiMessageKbn) VALUES (@p0, 2, 1, 0)", office)
        ' A second office with YoshikiMessageKbn 0, used to show that the conversion touches only
        ' the office in the context.
        Exec("DELETE FROM T_ShzBase WHERE JimushoID = 'J5Conv2'")
        Exec("INSERT INTO T_ShzBase (JimushoID, NaibuID, YoshikiMessageKbn) VALUES ('J5Conv2', 1, 0)")
        Dim ctx As UserContextData = Context(1)
        ' Context(1) gives client 1; the office is then replaced, so the conversion runs for
        ' office J5Conv.
        ctx.JimushoID = office

        ' The system's top menu runs every step in version order on its own connection and transaction.
        Dim logic As New Jalnorex.Ixvorio.Shz.BusinessLogic2005.ShzTopMenuConvertLogic
        Dim steps As New List(Of MethodInfo)
        For Each m As MethodInfo In logic.GetType().GetMethods()
            ' Collects every public method whose name starts with ConvertTo.
            If m.Name.StartsWith("ConvertTo") Then steps.Add(m)
        Next
        ' Sorts by the name after "ConvertTo" (9 characters), with underscores read as decimal
        ' points. For example, a suffix 3_1 becomes 3.1 and sorts after 3 and before 10, whereas
        ' string order would put 10 first.
        steps.Sort(Function(a, b) Decimal.Parse(a.Name.Substring(9).Replace("_", ".")).CompareTo(Decimal.Parse(b.Name.Substring(9).Replace("_", "."))))
        ' A conversion method added or removed changes this count.
        Assert.Equal(14, steps.Count)
        Using con As SqlConnection = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            ' All steps share one transaction; if any Invoke throws, Commit is skipped and
            ' disposing the connection rolls the open transaction back.
            Dim trans As SqlTransaction = con.BeginTransaction()
            For Each m As MethodInfo In steps
                ' Each step takes the context, the connection and the transaction, in that order.
                m.Invoke(logic, New Object() {ctx, con, trans})
            Next
            trans.Commit()
        End Using

        ' Ordered by NaibuID, so Rows(0) is client 1 and Rows(1) is client 2.
        Dim base As DataTable = Query("SELECT NaibuID, YoshikiMessageKbn, TokuKazeiShiireKbn, KeigenTokurei5_1Kbn, NiwaritokureiKbn, KanpuOutputKbn FROM T_ShzBase WHERE JimushoID = @p0 ORDER BY NaibuID", office)
        For Each row As DataRow In base.Rows
            Assert.True(CBool(row("YoshikiMessageKbn")))
            Assert.False(CBool(row("TokuKazeiShiireKbn")))
            Assert.False(CBool(row("KeigenTokurei5_1Kbn")))
            Assert.False(CBool(row("KanpuOutputKbn")))
        Next
        ' The 20% special rule ends for years starting after 2026/09/30 only.
        Assert.False(CBool(base.Rows(0)("NiwaritokureiKbn")))
        Assert.True(CBool(base.Rows(1)("NiwaritokureiKbn")))
        ' Each client got the rows of the newer form tables.
        For Each table As String In New String() {"T_Shz8perFhyo1Ippan", "T_ShzVR060KazeiJigyo", "T_ShzVR051ShinkokushoIppan"}
            ' Each table was cleared for the office beforehand, so two rows, one per client, show
            ' that the conversion created them.
            Assert.Equal(2, Query("SELECT NaibuID FROM " & table & " WHERE JimushoID = @p0", office).Rows.Count)
        Next
        ' Another office is left alone.
        Assert.False(CBool(Query("SELECT YoshikiMessageKbn FROM T_ShzBase WHERE JimushoID = 'J5Conv2'").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT NaibuID FROM T_Shz8perFhyo1Ippan WHERE JimushoID = 'J5Conv2'").Rows.Count)
    End Sub

#End Region

End Class
