Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Xunit

''' <summary>
''' The start and the menu jobs as Ixvorio.exe joins them: the Shz client selection, the start itself
''' (selection, then the menu of the chosen client until it closes), the menu's button targets, menu 01
''' form-style selection and menu 02 data import from the individual settlement system.
''' Clients of their own office (StandInJ1) are stored in the database stand-in; their single-row T_Shz*
''' tables are copied from the seed client (Jalnorex00, NaibuID 1). Run under xvfb-run.
''' </summary>
Public Class JobMenuTests

    Private Const Jimusho As String = "StandInJ1"
    Private Const User As String = "J1User"

    Private Shared ReadOnly StoreLock As New Object
    Private Shared m_Stored As Boolean

    Private Shared Function Connect() As SqlConnection
        Dim con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
        con.Open()
        Return con
    End Function

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ByVal ParamArray values() As Object)
        Using cmd As SqlCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using con As SqlConnection = Connect()
            Using cmd As SqlCommand = con.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Stores one client: its info, its Shz registration for the fiscal year, its base row (form
    ''' generation 6) and key-only rows in every single-row T_Shz* table the seed client has.
    ''' </summary>
    Private Shared Sub StoreClient(ByVal con As SqlConnection, ByVal tables As List(Of String), ByVal naibuID As Integer, _
                                   ByVal kojin As Boolean, ByVal zeimusho As String, ByVal kazeiKbn As String, _
                                   ByVal fromNendo As Date, ByVal toNendo As Date, ByVal permitted As Boolean)
        Dim komonsakiID As String = "J" & naibuID.ToString()
        Exec(con, "INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FukusuJigyoKbn, ParentKbn, " & _
                  "ParentNaibuID, GroupID, FromJigyoNendo, ToJigyoNendo, KazeiKbn, ShinkokushoShuruiKbn, TeishutsusakiZeimushoName, AoiroShinkokuKbn) " & _
                  "VALUES (@p0, @p1, @p2, @p3, @p4, 0, 0, 0, 0, @p5, @p6, @p7, @p8, @p9, 1)", _
             Jimusho, naibuID, komonsakiID, "顧問先" & komonsakiID, kojin, fromNendo, toNendo, kazeiKbn, "0", zeimusho)
        Exec(con, "INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion) " & _
                  "VALUES (@p0, @p1, N'Shz', 1, @p2, @p3, 2005)", Jimusho, naibuID, fromNendo, toNendo)
        If permitted Then
            Exec(con, "INSERT INTO T_FwkKomonsakiPermission (JimushoID, KomonsakiID, UserID) VALUES (@p0, @p1, @p2)", Jimusho, komonsakiID, User)
        End If
        Exec(con, "INSERT INTO T_ShzBase (JimushoID, NaibuID, KanpuYoshikiKbn, ShinkokushoYoshikiKbn, FuhyoYoshikiKbn, YoshikiMessageKbn, " & _
                  "KeigenTokurei5_1Kbn, KeigenTokurei5_2Kbn, KeigenTokurei5_3Kbn, NiwaritokureiKbn, TokuKazeiShiireKbn) " & _
                  "VALUES (@p0, @p1, N'0', N'6', N'1', 0, 0, 0, 0, 0, 0)", Jimusho, naibuID)
        For Each table As String In tables
            Exec(con, "INSERT INTO " & table & " (JimushoID, NaibuID) SELECT @p0, @p1 FROM " & table & _
                      " WHERE JimushoID = N'Jalnorex00' AND NaibuID = 1", Jimusho, naibuID)
        Next
    End Sub

    ''' <summary>
    ''' The office's clients, stored once: 1101 (individual, 札幌中, general tax), 1102 (individual, 函館,
    ''' simplified tax), 1103 (individual, 札幌中, no permission for the user), 1104 (corporate),
    ''' all for fiscal year 2025, 1105 (individual, general tax, fiscal year 2023) and 1106 (individual,
    ''' general tax (2), fiscal year 2025, with individual settlement (Koj) data) and 1107 (corporate, form
    ''' style 5 with the style message on).
    ''' </summary>
    Private Shared Sub StoreOffice()
        SyncLock StoreLock
            If m_Stored Then Return
            Using con As SqlConnection = Connect()
                Dim tables As New List(Of String)
                Using cmd As SqlCommand = con.CreateCommand()
                    cmd.CommandText = "SELECT name FROM sysobjects WHERE xtype = 'U'"
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            Dim name As String = reader.GetString(0)
                            If name.StartsWith("T_Shz", StringComparison.OrdinalIgnoreCase) AndAlso Not name.Equals("T_ShzBase", StringComparison.OrdinalIgnoreCase) Then
                                tables.Add(name)
                            End If
                        End While
                    End Using
                End Using
                Dim cleared As New List(Of String)(tables)
                cleared.AddRange(New String() {"M_CmmKomonsakiInfo", "M_CmmKomonsakiShoriKbn", "T_FwkKomonsakiPermission", "T_ShzBase", "T_FwkExclusion", _
                                               "T_KojBase", "T_KojSonekiKamoku"})
                For Each table As String In cleared
                    Exec(con, "DELETE FROM " & table & " WHERE JimushoID = @p0", Jimusho)
                Next
                Dim fy2025 As Date = New Date(2025, 1, 1)
                StoreClient(con, tables, 1101, True, "札幌中", "0", fy2025, New Date(2025, 12, 31), True)
                StoreClient(con, tables, 1102, True, "函館", "1", fy2025, New Date(2025, 12, 31), True)
                StoreClient(con, tables, 1103, True, "札幌中", "0", fy2025, New Date(2025, 12, 31), False)
                StoreClient(con, tables, 1104, False, "札幌中", "0", New Date(2025, 4, 1), New Date(2026, 3, 31), True)
                StoreClient(con, tables, 1105, True, "札幌中", "0", New Date(2023, 1, 1), New Date(2023, 12, 31), True)
                Exec(con, "UPDATE T_ShzBase SET ShinkokushoYoshikiKbn = N'4' WHERE JimushoID = @p0 AND NaibuID = 1102", Jimusho)
                StoreClient(con, tables, 1106, True, "札幌中", "2", fy2025, New Date(2025, 12, 31), True)
                Exec(con, "INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion) " & _
                          "VALUES (@p0, 1106, N'Koj', 1, @p1, @p2, 2005)", Jimusho, fy2025, New Date(2025, 12, 31))
                Exec(con, "INSERT INTO T_KojBase (JimushoID, NaibuID, FudosanBesshiKbn, FudosanSu, GenkaBesshikbn, GenkaSu) VALUES (@p0, 1106, 0, 0, 0, 0)", Jimusho)
                Exec(con, "INSERT INTO T_KojSonekiKamoku (JimushoID, NaibuID, Renban, KanjoName, KanjoKingaku) VALUES (@p0, 1106, 1, N'売上（収入）金額', 5000000)", Jimusho)
                Exec(con, "INSERT INTO T_KojSonekiKamoku (JimushoID, NaibuID, Renban, KanjoName, KanjoKingaku) VALUES (@p0, 1106, 25, N'会議費', 12000)", Jimusho)
                StoreClient(con, tables, 1107, False, "札幌中", "0", New Date(2025, 4, 1), New Date(2026, 3, 31), True)
                Exec(con, "UPDATE T_ShzBase SET ShinkokushoYoshikiKbn = N'5', YoshikiMessageKbn = 1 WHERE JimushoID = @p0 AND NaibuID = 1107", Jimusho)
            End Using
            m_Stored = True
        End SyncLock
    End Sub

    ''' <summary>The start's user context (Program.Main): office, user, Shz 2005, individual clients of a fiscal year.</summary>
    Private Shared Function StartContext(ByVal year As Integer) As UserContextData
        Dim ctx As New UserContextData
        ctx.JimushoID = Jimusho
        ctx.SubSystemID = "Shz"
        ctx.SubSystemVersion = 2005
        ctx.User.UserID = User
        ctx.Komonsaki.FromJigyoNendo = New Date(year, 1, 1)
        ctx.Komonsaki.ToJigyoNendo = New Date(year, 12, 31)
        ctx.Komonsaki.BusinessKbn = "K"
        Return ctx
    End Function

    ''' <summary>The context after choosing a client, as the selection leaves it.</summary>
    Private Shared Function ClientContext(ByVal naibuID As Integer, ByVal fromNendo As Date, ByVal toNendo As Date) As UserContextData
        Dim ctx As UserContextData = StartContext(fromNendo.Year)
        ctx.Komonsaki.NaibuID = naibuID
        ctx.Komonsaki.FromJigyoNendo = fromNendo
        ctx.Komonsaki.ToJigyoNendo = toNendo
        ctx.Komonsaki.FromBasicJigyoNendo = fromNendo
        ctx.Komonsaki.ToBasicJigyoNendo = toNendo
        Return ctx
    End Function

    ''' <summary>The text the message master gives a message ID.</summary>
    Private Shared Function MessageText(ByVal messageID As String) As String
        Return New Jalnorex.Ixvorio.Framework.UI.ServiceGateway.FwkMessageInfoLogicGW().GetMessageInfo(StartContext(2025), messageID, "", "", "", "", "", "").MessageContents
    End Function

    Private Shared Function Find(Of T As Control)(ByVal frm As Form, ByVal name As String) As T
        Return DirectCast(frm.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function FunctionKeys(ByVal frm As Form) As JalnorexFunctionControl
        Return DirectCast(frm, FormBase).FunctionControl
    End Function

    Private Shared Function ListedIDs(ByVal frm As Form) As List(Of String)
        Dim ids As New List(Of String)
        For Each row As DataGridViewRow In Find(Of DataGridView)(frm, "shtKomonsakiList").Rows
            Dim view As DataRowView = TryCast(row.DataBoundItem, DataRowView)
            If view IsNot Nothing Then ids.Add(CStr(view("KomonsakiID")))
        Next
        Return ids
    End Function

    ''' <summary>
    ''' Closes every message box the screens raise (Mono's MessageBox is a form in Application.OpenForms)
    ''' and keeps its text.
    ''' </summary>
    Private NotInheritable Class MessageWatch
        Implements IDisposable

        Public ReadOnly Messages As New List(Of String)
        Private ReadOnly m_Timer As System.Threading.Timer

        Public Sub New()
            m_Timer = New System.Threading.Timer(AddressOf Tick, Nothing, 500, 500)
        End Sub

        Private Sub Tick(ByVal state As Object)
            Try
                For Each f As Form In Application.OpenForms
                    If f.GetType().Name = "MessageBoxForm" Then
                        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        Dim text As String = If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
                        SyncLock Messages
                            If Not Messages.Contains(text) Then Messages.Add(text)
                        End SyncLock
                        f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                    End If
                Next
            Catch ex As InvalidOperationException
                ' the form list changed while it was read; the next tick reads it again
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Timer.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Job 1: the selection lists the fiscal year's individual Shz clients the user has rights to (the
    ''' refused client 1103 and the corporate client 1104 are not listed); the tax-office and return-kind
    ''' combos filter the list; F10 sets the chosen client on the screen's UserContext.
    ''' </summary>
    <Fact>
    Public Sub ClientSelectionListsThePermittedClientsFiltersByTheCombosAndSetsTheChosenClient()
        StoreOffice()
        FormController.Instance.UserContext = StartContext(2025)
        Dim frm As Form = FormController.Instance.Open("frmShzKomonsakiSelect", Nothing, Nothing)
        Try
            Dim sel As KomonsakiSelectBase = Assert.IsAssignableFrom(Of KomonsakiSelectBase)(frm)
            Assert.Equal(New String() {"J1101", "J1102", "J1106"}, ListedIDs(frm).ToArray())

            Dim zeimusho As ComboBox = Find(Of ComboBox)(frm, "cboZeimusho")
            ' The offices are sorted in the Japanese (ja-JP) order: 札幌中 before 函館.
            Assert.Equal(New String() {"すべて", "札幌中", "函館"}, zeimusho.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray())
            zeimusho.SelectedItem = "函館"
            Assert.Equal(New String() {"J1102"}, ListedIDs(frm).ToArray())
            zeimusho.SelectedItem = "すべて"
            Find(Of ComboBox)(frm, "cboShinkokuShurui").SelectedItem = "免税"
            Assert.Equal(New String() {"J1101"}, ListedIDs(frm).ToArray())

            Assert.True(FunctionKeys(frm).PerformKey(10, False))
            Assert.Equal(DialogResult.OK, sel.DialogResult)
            Assert.Equal(1101, sel.UserContext.Komonsaki.NaibuID)
            Assert.Equal(New Date(2025, 1, 1), sel.UserContext.Komonsaki.FromJigyoNendo)
            Assert.Equal(New Date(2025, 12, 31), sel.UserContext.Komonsaki.ToJigyoNendo)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>Enter in a control, as the keyboard raises it.</summary>
    Private Shared Sub PressEnter(ByVal ctl As Control)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' Job 1, error paths: the ID of the client the user has no rights to (J1103), typed into the search
    ''' box, finds no row (a listed client's ID does); and with no client listed (no Shz client in fiscal
    ''' year 2019) F10 chooses nothing: the screen stays open and the context keeps no client.
    ''' </summary>
    <Fact>
    Public Sub ClientSelectionFindsNoRefusedClientAndChoosesNothingWhenNoneIsListed()
        StoreOffice()
        FormController.Instance.UserContext = StartContext(2025)
        Dim frm As Form = FormController.Instance.Open("frmShzKomonsakiSelect", Nothing, Nothing)
        Try
            Dim list As DataGridView = Find(Of DataGridView)(frm, "shtKomonsakiList")
            Dim search As TextBox = Find(Of TextBox)(frm, "txtKomonsakiSelect")
            search.Text = "J1103"
            PressEnter(search)
            Assert.Equal(0, list.CurrentRow.Index)
            search.Text = "J1102"
            PressEnter(search)
            Assert.Equal(1, list.CurrentRow.Index)
        Finally
            frm.Close()
        End Try

        FormController.Instance.UserContext = StartContext(2019)
        frm = FormController.Instance.Open("frmShzKomonsakiSelect", Nothing, Nothing)
        Try
            Dim sel As KomonsakiSelectBase = DirectCast(frm, KomonsakiSelectBase)
            Assert.Empty(ListedIDs(frm))
            FunctionKeys(frm).PerformKey(10, False)
            Assert.Equal(DialogResult.None, sel.DialogResult)
            Assert.True(frm.Visible)
            Assert.Equal(0, sel.UserContext.Komonsaki.NaibuID)
            Assert.Equal(0, sel.KomonsakiSelectCollection.Count)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>What a run of Ixvorio.exe's Main showed: per client selection its list, per menu its type, client and input target.</summary>
    Private NotInheritable Class StartRun
        Public Result As Integer
        Public ReadOnly Listed As New List(Of List(Of String))
        Public ReadOnly Menus As New List(Of String)
        Public Messages As List(Of String)
    End Class

    ''' <summary>
    ''' Runs Ixvorio.exe's Main in this process (its settings are the test config's appSettings). On the
    ''' n-th client selection it searches picks(n) by its ID and presses F10 (no pick: F12, cancel); the
    ''' n-th menu is noted and left by its header's 顧問先変更 while picks remain, else by F12.
    ''' </summary>
    Private Shared Function RunStart(ByVal ParamArray picks() As String) As StartRun
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ixvorio.exe")
        If Not File.Exists(exe) Then
            exe = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "Start", "bin", "Debug", "net48", "Ixvorio.exe"))
        End If
        Dim main As MethodInfo = [Assembly].LoadFrom(exe).GetType("Jalnorex.Ixvorio.Program").GetMethod("Main")

        Dim run As New StartRun
        Dim seen As New HashSet(Of Form)
        Dim shown As New HashSet(Of Form)
        Dim driver As New Timer
        driver.Interval = 300
        AddHandler driver.Tick, _
            Sub(sender As Object, e As EventArgs)
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Not f.Visible OrElse seen.Contains(f) Then Continue For
                    If TypeOf f Is KomonsakiSelectBase Then
                        seen.Add(f)
                        run.Listed.Add(ListedIDs(f))
                        Dim n As Integer = run.Listed.Count - 1
                        If n < picks.Length Then
                            Dim search As TextBox = Find(Of TextBox)(f, "txtKomonsakiSelect")
                            search.Text = picks(n)
                            PressEnter(search)
                            FunctionKeys(f).PerformKey(10, False)
                        Else
                            FunctionKeys(f).PerformKey(12, False)
                        End If
                    ElseIf TypeOf f Is MenuBase Then
                        ' The start looks once, right after opening the menu, whether it closed itself; the
                        ' menu is worked from the tick after the one that first shows it.
                        If shown.Add(f) Then Continue For
                        seen.Add(f)
                        run.Menus.Add(f.GetType().Name & " " & DirectCast(f, MenuBase).UserContext.Komonsaki.NaibuID.ToString() & " " & _
                                      Find(Of JalnorexMenuButton)(f, "btnHonsokuKaniInput").FormID)
                        If run.Menus.Count < picks.Length Then
                            Find(Of Control)(f, "uclBaseHeader").Controls.OfType(Of Button)().Single(Function(b) b.Text = "顧問先変更").PerformClick()
                        Else
                            FunctionKeys(f).PerformKey(12, False)
                        End If
                    End If
                Next
            End Sub
        Dim guard As New System.Threading.Timer( _
            Sub(state)
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                Next
            End Sub, Nothing, 60000, System.Threading.Timeout.Infinite)
        Dim watch As New MessageWatch
        Try
            driver.Start()
            run.Result = CInt(main.Invoke(Nothing, New Object() {New String() {}}))
        Finally
            driver.Dispose()
            guard.Dispose()
            watch.Dispose()
        End Try
        run.Messages = watch.Messages
        Return run
    End Function

    ''' <summary>
    ''' Job 2: Ixvorio.exe's Main reads its settings (office StandInJ1, individual clients of 2025), shows
    ''' the client selection, opens frmShzMenu for the chosen client and returns when the menu closes.
    ''' </summary>
    <Fact>
    Public Sub TheStartOpensTheMenuOfTheChosenClientAndEndsWhenTheMenuCloses()
        StoreOffice()
        Dim run As StartRun = RunStart("J1101")
        Assert.True(run.Messages.Count = 0, String.Join(vbLf, run.Messages))
        Assert.Equal(0, run.Result)
        Assert.Equal(New String() {"J1101", "J1102", "J1106"}, run.Listed.Single().ToArray())
        Assert.Equal(New String() {"frmShzMenu 1101 frmShzVR051HonsokuInput"}, run.Menus.ToArray())
        ' The menu's submenu lock is given back when it closes.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM T_FwkExclusion WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
    End Sub

    ''' <summary>
    ''' Job 2: the menu header's 顧問先変更 closes the menu and goes back to the client selection; the
    ''' menu of the next client chosen follows.
    ''' </summary>
    <Fact>
    Public Sub TheMenusChangeClientButtonGoesBackToTheClientSelection()
        StoreOffice()
        Dim run As StartRun = RunStart("J1101", "J1102")
        Assert.True(run.Messages.Count = 0, String.Join(vbLf, run.Messages))
        Assert.Equal(0, run.Result)
        Assert.Equal(2, run.Listed.Count)
        Assert.Equal(New String() {"frmShzMenu 1101 frmShzVR051HonsokuInput", "frmShzMenu 1102 frmShz10PerKaniInput"}, run.Menus.ToArray())
    End Sub

    ''' <summary>Job 2, error path: no client chosen (F12 on the selection) ends the start without a menu.</summary>
    <Fact>
    Public Sub TheStartEndsWithoutAMenuWhenNoClientIsChosen()
        StoreOffice()
        Dim run As StartRun = RunStart()
        Assert.True(run.Messages.Count = 0, String.Join(vbLf, run.Messages))
        Assert.Equal(0, run.Result)
        Assert.Equal(1, run.Listed.Count)
        Assert.Empty(run.Menus)
    End Sub

    ''' <summary>
    ''' Job 3: the menu of client 1102 (simplified tax, form generation 4) targets the 10% simplified input
    ''' and output screens; button 02 opens its screen through FormController with the client's context;
    ''' when input screen 11 closes the menu reads the stored generation again and re-targets.
    ''' </summary>
    <Fact>
    Public Sub MenuTargetsTheClientsScreensOpensThemAndRetargetsWhenInputCloses()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1102, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim watch As New MessageWatch
        Dim menu As Form = FormController.Instance.Open("frmShzMenu", Nothing, Nothing)
        Try
            Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
            Dim input As JalnorexMenuButton = Find(Of JalnorexMenuButton)(menu, "btnHonsokuKaniInput")
            Assert.Equal("frmShz10PerKaniInput", input.FormID)
            Assert.Contains("簡易課税", input.Text)
            Assert.Equal("frmShz10PerTeiOut", Find(Of JalnorexMenuButton)(menu, "btnSinOut").FormID)

            Find(Of JalnorexMenuButton)(menu, "btnKojInyo").PerformClick()
            Dim child As FormBase = FormController.Instance.OpenForms.OfType(Of FormBase)().Single(Function(f) f.FormID = "frmShzKojInyoShiji")
            Assert.Equal(1102, child.UserContext.Komonsaki.NaibuID)
            Assert.Equal("1", CStr(DirectCast(child.DataHolder, GeneralDataHolder).GeneralData(0)))
            child.Close()

            Using con As SqlConnection = Connect()
                Exec(con, "UPDATE T_ShzBase SET ShinkokushoYoshikiKbn = N'5' WHERE JimushoID = @p0 AND NaibuID = 1102", Jimusho)
            End Using
            DirectCast(menu, MenuBase).ChildFormClosed("frmShz10PerKaniInput")
            Assert.Equal("frmShzVR030KaniInput", input.FormID)
            Assert.Equal("frmShzVR030TeiOut", Find(Of JalnorexMenuButton)(menu, "btnSinOut").FormID)
        Finally
            menu.Close()
            watch.Dispose()
            Using con As SqlConnection = Connect()
                Exec(con, "UPDATE T_ShzBase SET ShinkokushoYoshikiKbn = N'4' WHERE JimushoID = @p0 AND NaibuID = 1102", Jimusho)
            End Using
        End Try
        Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
    End Sub

    ''' <summary>
    ''' Job 3, error path: while another user holds the client's menu lock the menu shows the code's
    ''' message (Exclusion_Err_Submenu), closes and leaves the other user's lock in place; the start then
    ''' shows the client selection again.
    ''' </summary>
    <Fact>
    Public Sub MenuOfAClientLockedByAnotherUserShowsTheMessageAndCloses()
        StoreOffice()
        Dim ctx As UserContextData = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim other As UserContextData = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        other.User.UserID = "J1Other"
        Dim lock As ExclusionResultData.ExclusionParameters
        lock.ExclusionGuid = Guid.NewGuid().ToString()
        lock.JimushoID = Jimusho
        lock.UserID = other.User.UserID
        lock.NaibuID = 1101
        lock.FromNendo = other.Komonsaki.FromBasicJigyoNendo
        lock.ToNendo = other.Komonsaki.ToBasicJigyoNendo
        lock.SystemFromNendo = other.Komonsaki.FromJigyoNendo
        lock.SystemToNendo = other.Komonsaki.ToJigyoNendo
        lock.SubSystemID = "Shz"
        lock.DetailesFuncID = "ShzM"
        Dim controller As New ExclusionController
        Assert.True(controller.ExclusionRegister(other, lock, ExclusionResultData.ExclusionLevel.Submenu, False).CheckResult)
        Try
            FormController.Instance.UserContext = ctx
            Using watch As New MessageWatch
                Dim menu As Form = FormController.Instance.Open("frmShzMenu", Nothing, Nothing)
                Application.DoEvents()
                Assert.True(menu.IsDisposed OrElse Not menu.Visible)
                Assert.Equal(New String() {MessageText("Exclusion_Err_Submenu")}, watch.Messages.ToArray())
            End Using
            Assert.Equal("J1Other", CStr(Scalar("SELECT UserID FROM T_FwkExclusion WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
            ' From the start, the refused menu brings back the client selection, where another client is chosen.
            Dim run As StartRun = RunStart("J1101", "J1102")
            Assert.Equal(New String() {MessageText("Exclusion_Err_Submenu")}, run.Messages.ToArray())
            Assert.Equal(New String() {"frmShzMenu 1102 frmShz10PerKaniInput"}, run.Menus.ToArray())
        Finally
            controller.ExclusionRelease(other, lock, True)
        End Try
    End Sub

    ''' <summary>
    ''' Job 3, corporate: the corporate menu (frmShzMenuHojin) of client 1104 targets the corporate input
    ''' screen of its form generation and has no button 02 (individual settlement import).
    ''' </summary>
    <Fact>
    Public Sub CorporateMenuTargetsTheCorporateScreens()
        StoreOffice()
        Dim ctx As UserContextData = ClientContext(1104, New Date(2025, 4, 1), New Date(2026, 3, 31))
        ctx.Komonsaki.BusinessKbn = "H"
        FormController.Instance.UserContext = ctx
        Dim watch As New MessageWatch
        Dim menu As Form = FormController.Instance.Open("frmShzMenuHojin", Nothing, Nothing)
        Try
            Assert.Equal("frmShzVR051HonsokuInputHojin", Find(Of JalnorexMenuButton)(menu, "btnHonsokuKaniInput").FormID)
            Assert.Equal("frmShzVR051TeiOut", Find(Of JalnorexMenuButton)(menu, "btnTeiOut").FormID)
            Assert.Empty(menu.Controls.Find("btnKojInyo", True))
        Finally
            menu.Close()
            watch.Dispose()
        End Try
        Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
    End Sub

    ''' <summary>
    ''' Job 3/4: the corporate client 1107 keeps the 令和2年4月 form style (5) although its year (to
    ''' 2026-03-31) takes the 令和5年10月 style, with the style message on. The corporate menu asks on
    ''' opening (Shz_War_YoshikiSelect, with "do not show again"); answering はい with the box ticked turns
    ''' the message off and opens menu 01, which offers only the fitting style; confirming saves and
    ''' converts it, and the menu re-targets input 11 to the VR051 corporate screen.
    ''' </summary>
    <Fact>
    Public Sub MenuAsksForTheFormStyleThatFitsTheYearAndOpensTheSelection()
        StoreOffice()
        Dim ctx As UserContextData = ClientContext(1107, New Date(2025, 4, 1), New Date(2026, 3, 31))
        ctx.Komonsaki.BusinessKbn = "H"
        FormController.Instance.UserContext = ctx
        Dim asked As Boolean
        Dim driver As New Timer
        driver.Interval = 200
        AddHandler driver.Tick, _
            Sub(sender As Object, e As EventArgs)
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If f.GetType().Name = "CheckMessageForm" AndAlso f.Visible AndAlso Not asked Then
                        asked = True
                        f.Controls.OfType(Of CheckBox)().Single().Checked = True
                        f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "はい").PerformClick()
                    End If
                Next
            End Sub
        Dim watch As New MessageWatch
        Dim menu As Form = Nothing
        Try
            driver.Start()
            menu = FormController.Instance.Open("frmShzMenuHojin", Nothing, Nothing)
            Dim sel As Form = Nothing
            Dim until As Date = Date.Now.AddSeconds(20)
            While sel Is Nothing AndAlso Date.Now < until
                Application.DoEvents()
                sel = FormController.Instance.OpenForms.FirstOrDefault(Function(f) f.GetType().Name = "frmShzVR051YoshikiSelect")
            End While
            driver.Stop()
            Assert.True(asked)
            Assert.NotNull(sel)
            Assert.False(CBool(Scalar("SELECT YoshikiMessageKbn FROM T_ShzBase WHERE JimushoID = @p0 AND NaibuID = 1107", Jimusho)))

            Dim combo As GrapeCity.Win.Input.Combo = Find(Of GrapeCity.Win.Input.Combo)(sel, "cboShinkokushoYoshikiKbn")
            Assert.Equal("6", CStr(DirectCast(combo.SelectedItem, GrapeCity.Win.Input.ComboItem).Value))
            Find(Of Button)(sel, "btnAffirmation").PerformClick()
            Assert.True(sel.IsDisposed OrElse Not sel.Visible)
            Assert.Equal("6", CStr(Scalar("SELECT ShinkokushoYoshikiKbn FROM T_ShzBase WHERE JimushoID = @p0 AND NaibuID = 1107", Jimusho)))
            Assert.Equal("frmShzVR051HonsokuInputHojin", Find(Of JalnorexMenuButton)(menu, "btnHonsokuKaniInput").FormID)
        Finally
            driver.Dispose()
            If menu IsNot Nothing Then menu.Close()
            watch.Dispose()
        End Try
        Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
    End Sub

    ''' <summary>
    ''' Job 4: menu 01 opens the form-style selection; choosing the 2割特例 and confirming saves it on the
    ''' client's base row, the conversion (ShzOutputStyleConvertLogic) carries it into the VR051 general
    ''' return (with deduction calculation "8"), and the menu shows the new form style when the screen closes.
    ''' </summary>
    <Fact>
    Public Sub FormStyleSelectionSavesAndConvertsTheChoiceAndTheMenuFollows()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim watch As New MessageWatch
        Dim menu As Form = FormController.Instance.Open("frmShzMenu", Nothing, Nothing)
        Try
            Dim label As Control = Find(Of Control)(menu, "lblShinkokushoYoshiki")
            Dim before As String = label.Text
            Find(Of JalnorexMenuButton)(menu, "btnYoshikiSelect").PerformClick()
            Dim sel As Form = FormController.Instance.OpenForms.Single(Function(f) f.GetType().Name = "frmShzVR051YoshikiSelect")
            Find(Of CheckBox)(sel, "chkNiwaritokureiKbn").Checked = True
            Find(Of Button)(sel, "btnAffirmation").PerformClick()
            Assert.True(sel.IsDisposed OrElse Not sel.Visible)

            Assert.True(CBool(Scalar("SELECT NiwaritokureiKbn FROM T_ShzBase WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
            Assert.True(CBool(Scalar("SELECT NiwaritokureiKbn FROM T_ShzVR051ShinkokushoIppan WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
            Assert.Equal("8", CStr(Scalar("SELECT KoujoZeigakuCalc FROM T_ShzVR051ShinkokushoIppan WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
            Assert.NotEqual(before, label.Text)
            Assert.Equal("frmShzVR051HonsokuInput", Find(Of JalnorexMenuButton)(menu, "btnHonsokuKaniInput").FormID)
        Finally
            menu.Close()
            watch.Dispose()
        End Try
        Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
    End Sub

    ''' <summary>
    ''' Job 4 with a change of form generation: for a client of 2023 the selection offers the
    ''' 令和5年10月 and 令和2年4月 forms; choosing 令和2年4月 (5) and confirming saves it and converts the
    ''' stored returns, and the menu re-targets input 11 and output 21 to the VR030 screens.
    ''' </summary>
    <Fact>
    Public Sub FormGenerationChangeIsSavedAndTheMenuRetargetsItsButtons()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1105, New Date(2023, 1, 1), New Date(2023, 12, 31))
        Dim watch As New MessageWatch
        Dim menu As Form = FormController.Instance.Open("frmShzMenu", Nothing, Nothing)
        Try
            Assert.Equal("frmShzVR051HonsokuInput", Find(Of JalnorexMenuButton)(menu, "btnHonsokuKaniInput").FormID)
            Find(Of JalnorexMenuButton)(menu, "btnYoshikiSelect").PerformClick()
            Dim sel As Form = FormController.Instance.OpenForms.Single(Function(f) f.GetType().Name = "frmShzVR051YoshikiSelect")
            Dim combo As GrapeCity.Win.Input.Combo = Find(Of GrapeCity.Win.Input.Combo)(sel, "cboShinkokushoYoshikiKbn")
            Dim offered As New List(Of String)
            For Each item As GrapeCity.Win.Input.ComboItem In combo.Items
                If item.Visible Then offered.Add(CStr(item.Value))
            Next
            Assert.Equal(New String() {"6", "5"}, offered.ToArray())
            combo.SelectedIndex = combo.FindStringExact("5", -1, GrapeCity.Win.Input.TargetMember.Value)
            Find(Of Button)(sel, "btnAffirmation").PerformClick()
            Assert.True(sel.IsDisposed OrElse Not sel.Visible)

            Assert.Equal("5", CStr(Scalar("SELECT ShinkokushoYoshikiKbn FROM T_ShzBase WHERE JimushoID = @p0 AND NaibuID = 1105", Jimusho)))
            Assert.Equal("frmShzVR030HonsokuInput", Find(Of JalnorexMenuButton)(menu, "btnHonsokuKaniInput").FormID)
            Assert.Equal("frmShzVR030TeiOut", Find(Of JalnorexMenuButton)(menu, "btnSinOut").FormID)
        Finally
            menu.Close()
            watch.Dispose()
            Using con As SqlConnection = Connect()
                Exec(con, "UPDATE T_ShzBase SET ShinkokushoYoshikiKbn = N'6' WHERE JimushoID = @p0 AND NaibuID = 1105", Jimusho)
            End Using
        End Try
        Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
    End Sub

    ''' <summary>
    ''' Job 4, error path: for a general-tax client of 2023 choosing special rules 5-1 and 5-2 together is
    ''' refused with the code's message (Shz_Err_TokureiChofuku); the screen stays open and nothing is saved.
    ''' </summary>
    <Fact>
    Public Sub FormStyleSelectionRefusesSpecialRules51And52TogetherAndSavesNothing()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1105, New Date(2023, 1, 1), New Date(2023, 12, 31))
        Dim holder As New GeneralDataHolder
        holder.GeneralData.Add("1")
        Dim sel As Form = Nothing
        Using watch As New MessageWatch
            Try
                sel = FormController.Instance.Open("frmShzVR051YoshikiSelect", Nothing, holder)
                Find(Of RadioButton)(sel, "optKeigenTokurei5_1kbn1").Checked = True
                Find(Of RadioButton)(sel, "optKeigenTokurei5_2Kbn1").Checked = True
                Find(Of Button)(sel, "btnAffirmation").PerformClick()
                Assert.True(sel.Visible)
                Assert.Equal(New String() {MessageText("Shz_Err_TokureiChofuku")}, watch.Messages.ToArray())
            Finally
                If sel IsNot Nothing Then
                    Find(Of RadioButton)(sel, "optKeigenTokurei5_1kbn0").Checked = True
                    Find(Of RadioButton)(sel, "optKeigenTokurei5_2Kbn0").Checked = True
                    sel.Close()
                End If
            End Try
        End Using
        Assert.False(CBool(Scalar("SELECT KeigenTokurei5_1Kbn FROM T_ShzBase WHERE JimushoID = @p0 AND NaibuID = 1105", Jimusho)))
        Assert.False(CBool(Scalar("SELECT KeigenTokurei5_2Kbn FROM T_ShzBase WHERE JimushoID = @p0 AND NaibuID = 1105", Jimusho)))
    End Sub

    ''' <summary>
    ''' Job 5: client 1106 keeps its individual settlement (Koj) data for the same year. On menu 02
    ''' (frmShzKojInyoShiji) of client 1101 the reference button of the general slot opens the Koj client
    ''' selection (frmShzKomonsakiSelectKoj), which lists 1106 alone; choosing it fills the slot, and 確認
    ''' imports 1106's profit-and-loss amounts into 1101's business income sheet of its form generation
    ''' (T_ShzVR060KazeiJigyo) and closes the screen.
    ''' </summary>
    <Fact>
    Public Sub KojImportCopiesTheChosenSettlementAmountsIntoTheBusinessIncomeSheet()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim holder As New GeneralDataHolder
        holder.GeneralData.Add("1")
        Dim listed As List(Of String) = Nothing
        Dim driver As New Timer
        driver.Interval = 300
        AddHandler driver.Tick, _
            Sub(sender As Object, e As EventArgs)
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If f.GetType().Name = "frmShzKomonsakiSelectKoj" AndAlso listed Is Nothing AndAlso f.Visible Then
                        listed = ListedIDs(f)
                        FunctionKeys(f).PerformKey(10, False)
                    End If
                Next
            End Sub
        Using watch As New MessageWatch
            Dim frm As Form = FormController.Instance.Open("frmShzKojInyoShiji", Nothing, holder)
            Try
                Assert.Equal("", Find(Of Control)(frm, "txtKomonsakiID1").Text)
                driver.Start()
                Find(Of Button)(frm, "btnSanko1").PerformClick()
                driver.Stop()
                Assert.Equal(New String() {"J1106"}, listed.ToArray())
                Assert.Equal("J1106", Find(Of Control)(frm, "txtKomonsakiID1").Text)
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
                Assert.True(frm.IsDisposed OrElse Not frm.Visible)
            Finally
                driver.Dispose()
                If Not frm.IsDisposed Then frm.Close()
            End Try
            Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
        End Using
        Assert.Equal(5000000D, CDec(Scalar("SELECT JigyoKazei1A FROM T_ShzVR060KazeiJigyo WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
        Assert.Equal(12000D, CDec(Scalar("SELECT JigyoKazei25A FROM T_ShzVR060KazeiJigyo WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
        Assert.Equal("会議費", CStr(Scalar("SELECT JigyoKazeiName25 FROM T_ShzVR060KazeiJigyo WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
    End Sub

    ''' <summary>
    ''' Job 5, error paths: menu 02 (frmShzKojInyoShiji) with no client number entered refuses the import
    ''' with its message; a client number that names no client shows Shz_Err_NotFoundClient and clears the
    ''' slot. Nothing is imported.
    ''' </summary>
    <Fact>
    Public Sub KojImportWithoutAValidClientNumberShowsTheMessageAndImportsNothing()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim before As Object = Scalar("SELECT JigyoKazei1A FROM T_ShzVR060KazeiJigyo WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)
        Dim holder As New GeneralDataHolder
        holder.GeneralData.Add("1")
        Dim frm As Form = Nothing
        Using watch As New MessageWatch
            Try
                frm = FormController.Instance.Open("frmShzKojInyoShiji", Nothing, holder)
                Dim slot As Control = Find(Of Control)(frm, "txtKomonsakiID1")
                Assert.Equal("", slot.Text)
                Find(Of Button)(frm, "btnAffirmation").PerformClick()
                Assert.True(frm.Visible)
                Assert.Equal(New String() {"顧問先No.を入力してください。"}, watch.Messages.ToArray())

                slot.Text = "99999"
                GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(slot, New Object() {EventArgs.Empty})
                Assert.Equal("", slot.Text)
                Assert.Equal(MessageText("Shz_Err_NotFoundClient"), watch.Messages.Last())
                Assert.True(frm.Visible)
            Finally
                If frm IsNot Nothing Then frm.Close()
            End Try
        End Using
        Assert.Equal(before, Scalar("SELECT JigyoKazei1A FROM T_ShzVR060KazeiJigyo WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho))
    End Sub

    ''' <summary>
    ''' Job 4, styles the year excludes: for a client of 2025 menu 01 lists the 令和5年10月 form alone (the
    ''' excluded ones take no room in the list), Down and End in the style combo reach no excluded style,
    ''' and confirming keeps 令和5年10月 (6).
    ''' </summary>
    <Fact>
    Public Sub FormStyleSelectionOffersNoStyleTheYearExcludes()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim holder As New GeneralDataHolder
        holder.GeneralData.Add("1")
        Using watch As New MessageWatch
            Dim sel As Form = FormController.Instance.Open("frmShzVR051YoshikiSelect", Nothing, holder)
            Dim combo As GrapeCity.Win.Input.Combo = Find(Of GrapeCity.Win.Input.Combo)(sel, "cboShinkokushoYoshikiKbn")
            Dim listed As New List(Of String)
            For i As Integer = 0 To combo.Items.Count - 1
                If combo.GetItemHeight(i) > 0 Then listed.Add(CStr(DirectCast(combo.Items(i), GrapeCity.Win.Input.ComboItem).Value))
            Next
            Assert.Equal(New String() {"6"}, listed.ToArray())
            For Each key As Keys In New Keys() {Keys.Down, Keys.End}
                GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(combo, New Object() {New KeyEventArgs(key)})
                Assert.Equal("6", CStr(combo.Value))
            Next
            Find(Of Button)(sel, "btnAffirmation").PerformClick()
            Assert.True(sel.IsDisposed OrElse Not sel.Visible)
            Assert.Empty(watch.Messages)
        End Using
        Assert.Equal("6", CStr(Scalar("SELECT ShinkokushoYoshikiKbn FROM T_ShzBase WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho)))
    End Sub

    ''' <summary>The menu's header (uclBaseHeader) button of the given text.</summary>
    Private Shared Function HeaderButton(ByVal frm As Form, ByVal text As String) As Button
        Return Find(Of Control)(frm, "uclBaseHeader").Controls.OfType(Of Button)().Single(Function(b) b.Text = text)
    End Function

    ''' <summary>
    ''' The header of the menu of client 1101 shows the client; its 届出 opens the notification input
    ''' (menu 41's screen) through FormController for that client, whose header shows it too.
    ''' </summary>
    <Fact>
    Public Sub TheHeadersTodokedeOpensTheNotificationInputOfTheClientItShows()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim watch As New MessageWatch
        Dim menu As Form = FormController.Instance.Open("frmShzMenu", Nothing, Nothing)
        Try
            Assert.Contains(Find(Of Control)(menu, "uclBaseHeader").Controls.OfType(Of Label)(), Function(l) l.Text = "J1101 顧問先J1101")
            HeaderButton(menu, "届出").PerformClick()
            Dim child As FormBase = FormController.Instance.OpenForms.OfType(Of FormBase)().Single(Function(f) f.FormID = "frmShzTodokedeInput")
            Assert.Equal(1101, child.UserContext.Komonsaki.NaibuID)
            Assert.Contains(Find(Of Control)(child, "JalnorexHeaderControl1").Controls.OfType(Of Label)(), Function(l) l.Text = "J1101 顧問先J1101")
            child.Close()
        Finally
            menu.Close()
            watch.Dispose()
        End Try
        Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
    End Sub

    ''' <summary>
    ''' The menu's e-Tax button does the e-Tax program's part (its stand-in): client 1101's e-Tax data, made
    ''' by the subsystem's ShzEtaxDataControl, is written by the report stand-in with the amount typed on
    ''' the return (base-period taxable sales).
    ''' </summary>
    <Fact>
    Public Sub TheEtaxButtonWritesTheReturnsEtaxDataWithTheTypedAmount()
        StoreOffice()
        Using con As SqlConnection = Connect()
            Exec(con, "UPDATE T_ShzVR051ShinkokushoIppan SET KijunkikanKazeiuriage = @p1 WHERE JimushoID = @p0 AND NaibuID = 1101", Jimusho, 4321000D)
        End Using
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobMenuEtax")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Dim saved As String = Environment.GetEnvironmentVariable("IXVORIO_REPORT_DIR")
        Environment.SetEnvironmentVariable("IXVORIO_REPORT_DIR", folder)
        FormController.Instance.UserContext = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim watch As New MessageWatch
        Dim menu As Form = FormController.Instance.Open("frmShzMenu", Nothing, Nothing)
        Try
            Find(Of Control)(menu, "uclDssMenu").Controls.OfType(Of Button)().Single(Function(b) b.Text = "e-Tax").PerformClick()
        Finally
            Environment.SetEnvironmentVariable("IXVORIO_REPORT_DIR", saved)
            For Each f As Form In Application.OpenForms.OfType(Of Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkReportOutput)().ToArray()
                f.Dispose()
            Next
            menu.Close()
            watch.Dispose()
        End Try
        Assert.True(watch.Messages.Count = 0, String.Join(vbLf, watch.Messages))
        Assert.Contains(Directory.GetFiles(folder).SelectMany(Function(f) File.ReadAllLines(f)), _
                        Function(l) l.StartsWith("Text" & vbTab & "URIAGE-KIN" & vbTab) AndAlso l.Contains("4,321"))
    End Sub

    ''' <summary>
    ''' F1 ヘルプ on the menu, which handles no F1 itself, looks the focused item up in the help map through
    ''' HelpController (Mono's Help.ShowHelp shows nothing; the help files and map are the maker's): with the
    ''' map taken away, the lookup's failure comes from HelpController.
    ''' </summary>
    <Fact>
    Public Sub MenuF1LooksTheItemHelpUpThroughHelpController()
        StoreOffice()
        FormController.Instance.UserContext = ClientContext(1101, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Dim menu As Form = FormController.Instance.Open("frmShzMenu", Nothing, Nothing)
        Dim con As SqlConnection = Connect()
        Try
            Exec(con, "ALTER TABLE M_FwkHelpMap RENAME TO M_FwkHelpMapAway")
            Dim ex As Exception = Record.Exception(Sub() FunctionKeys(menu).PerformKey(1, False))
            Assert.Contains("HelpController.ShowItemHelp", If(ex Is Nothing, "", ex.StackTrace))
        Finally
            Exec(con, "ALTER TABLE M_FwkHelpMapAway RENAME TO M_FwkHelpMap")
            con.Dispose()
            menu.Close()
        End Try
    End Sub

End Class
