Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Xunit

''' <summary>
''' Windows Forms integration tests for the simplified-method input screens, run against the
''' database named by the "Pap05DB" connection string. Each test seeds its own client rows under a
''' distinct NaibuID and opens a form through FormController. It drives the form by setting editor
''' values and tree selections, with Application.DoEvents after each step, then checks the screen,
''' the stored rows and that no message box appeared.
''' </summary>
Public Class JobKaniInputTests

    ''' <summary>
    ''' Every row the tests write or read is keyed by this JimushoID together with the per-test
    ''' NaibuID.
    ''' </summary>
    Private Const Jimusho As String = "Jalnorex00"

    ''' <summary>
    ''' A Hojin client gets the April-to-March period 2025-04-01 to 2026-03-31, otherwise the
    ''' calendar year 2025, and the Basic period copies the same dates. StoreClient writes these
    ''' dates into the client row, and the lock test builds its exclusion parameters from them.
    ''' </summary>
    Private Shared Function Context(ByVal naibuID As Integer, ByVal hojin As Boolean) As UserContextData
        Dim ctx As New UserContextData
        ctx.JimushoID = Jimusho
        ctx.SubSystemID = "Shz"
        ctx.SubSystemVersion = 2005
        ctx.User.UserID = "User01"
        ctx.Komonsaki.NaibuID = naibuID
        If hojin Then
            ctx.Komonsaki.FromJigyoNendo = New Date(2025, 4, 1)
            ctx.Komonsaki.ToJigyoNendo = New Date(2026, 3, 31)
        Else
            ctx.Komonsaki.FromJigyoNendo = New Date(2025, 1, 1)
            ctx.Komonsaki.ToJigyoNendo = New Date(2025, 12, 31)
        End If
        ctx.Komonsaki.FromBasicJigyoNendo = ctx.Komonsaki.FromJigyoNendo
        ctx.Komonsaki.ToBasicJigyoNendo = ctx.Komonsaki.ToJigyoNendo
        Return ctx
    End Function

    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
            con.Open()
            Using cmd As SqlCommand = con.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The single-row tables the client registration gives a key-only row (as the seed does).</summary>
    Private Shared ReadOnly KeyOnlyTables() As String = { _
        "T_Shz10PerFhyo1_1Ippan", "T_Shz10PerFhyo1_2Ippan", "T_Shz10PerFhyo2_1Ippan", "T_Shz10PerFhyo2_2Ippan", "T_Shz10PerFhyo4_1Kani", _
        "T_Shz10PerFhyo4_2Kani", "T_Shz10PerFhyo5_1Kani", "T_Shz10PerFhyo5_2Kani", "T_Shz10PerKazeiFudosan", "T_Shz10PerKazeiJigyo", _
        "T_Shz10PerKazeiNogyo", "T_Shz10PerKazeiShiire", "T_Shz10PerKazeiUriage", "T_Shz10PerKazeihyojun", "T_Shz10PerShinkokushoIppan", _
        "T_Shz10PerShinkokushoKani", "T_Shz10PerT05x01x", "T_Shz10PerT05x02x", "T_Shz10PerT05x03x", "T_Shz6ShuFhyo5Kani", _
        "T_Shz6ShuFhyo5_2Kani", "T_Shz6ShuShinkokushoKani", "T_Shz8perFhyo1Ippan", "T_Shz8perFhyo2Ippan", "T_Shz8perFhyo2_2Ippan", _
        "T_Shz8perFhyo4Kani", "T_Shz8perFhyo5Kani", "T_Shz8perFhyo5_2Kani", "T_Shz8perFudosanKazei", "T_Shz8perJigyoKazei", _
        "T_Shz8perKazeiShiire", "T_Shz8perKazeiUriage", "T_Shz8perNogyoKazei", "T_Shz8perShinkokushoIppan", "T_Shz8perShinkokushoKani", _
        "T_ShzFhyo2Ippan", "T_ShzFhyo5Kani", "T_ShzFudosanKazei", "T_ShzJigyoKazei", "T_ShzKanpuMeisaisho", "T_ShzKazeiShiire", _
        "T_ShzKazeiUriage", "T_ShzKentoInfo", "T_ShzNofusho", "T_ShzNogyoKazei", "T_ShzShiireKojo", "T_ShzShiireKojoHojin", _
        "T_ShzShinkokushoIppan", "T_ShzShinkokushoKani", "T_ShzV272Fhyo1Ippan", "T_ShzV272Fhyo2Ippan", "T_ShzV272Fhyo2_2Ippan", _
        "T_ShzV272FudosanKazei", "T_ShzV272JigyoKazei", "T_ShzV272KazeiShiire", "T_ShzV272KazeiUriage", "T_ShzV272NogyoKazei", _
        "T_ShzV272ShinkokushoIppan", "T_ShzV272TokuKazeiShiire", "T_ShzVR030Fhyo1_3Ippan", "T_ShzVR030Fhyo2_1Ippan", "T_ShzVR030Fhyo2_2Ippan", _
        "T_ShzVR030Fhyo2_3Ippan", "T_ShzVR030Fhyo4_3Kani", "T_ShzVR030Fhyo5_3Kani", "T_ShzVR051Fhyo2_1Ippan", "T_ShzVR051Fhyo2_2Ippan", _
        "T_ShzVR051Fhyo2_3Ippan", "T_ShzVR051Fhyo6x", "T_ShzVR051ShinkokushoIppan", "T_ShzVR051ShinkokushoKani", "T_ShzVR060KazeiFudosan", _
        "T_ShzVR060KazeiJigyo", "T_ShzVR060KazeiNogyo", "T_ShzVR060KazeiShiire", "T_ShzVR060KazeiUriage"}

    ''' <summary>
    ''' Rebuilds a client from scratch so every run starts from the same rows. It removes the client
    ''' row, base row, exclusion rows and all key-only rows, gives every KeyOnlyTables entry a row
    ''' holding just the two keys, then writes the client and base rows. Deleting before inserting
    ''' keeps reruns from duplicating rows and clears any lock left in T_FwkExclusion for this
    ''' NaibuID.
    ''' </summary>
    Private Shared Sub StoreClient(ByVal ctx As UserContextData, ByVal hojin As Boolean, ByVal yoshiki As String)
        Dim naibuID As Integer = ctx.Komonsaki.NaibuID
        ' LINQ Concat puts the three fixed tables ahead of the key-only list, so one loop clears
        ' them all.
        For Each table As String In New String() {"M_CmmKomonsakiInfo", "T_ShzBase", "T_FwkExclusion"}.Concat(KeyOnlyTables)
            Exec("DELETE FROM " & table & " WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID)
        Next
        For Each table As String In KeyOnlyTables
            Exec("INSERT INTO " & table & " (JimushoID, NaibuID) VALUES (@p0, @p1)", Jimusho, naibuID)
        Next
        ' HojinKojinKbn is stored as Not hojin, so it is True for the individual cases and False
        ' for the Hojin ones.
        Exec("INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, KazeiKbn, DaihyoshaName, FromJigyoNendo, ToJigyoNendo) " & _
             "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", _
             Jimusho, naibuID, "K" & naibuID.ToString(), "簡易テスト商店", Not hojin, "1", "簡易太郎", ctx.Komonsaki.FromJigyoNendo, ctx.Komonsaki.ToJigyoNendo)
        ' ShinkokushoYoshikiKbn takes the yoshiki argument, "0" to "6" in the Generations rows,
        ' which pairs each form with its generation. The other two flags are fixed at "1" and "0".
        Exec("INSERT INTO T_ShzBase (JimushoID, NaibuID, ShinkokushoYoshikiKbn, FuhyoYoshikiKbn, KanpuYoshikiKbn) VALUES (@p0, @p1, @p2, @p3, @p4)", _
             Jimusho, naibuID, yoshiki, "1", "0")
    End Sub

    ''' <summary>
    ''' Catches message boxes while a test runs. A thread-pool timer fires first after 1.5 s and
    ''' then every 1.5 s, records each box's caption plus its private msgbox_text field when that
    ''' field exists, and closes the box. Tests assert the list is empty, or holds exactly one entry
    ''' in the lock case, so any unexpected message fails the test. Callers must Dispose the timer
    ''' to stop it.
    ''' </summary>
    Private Shared Function StartWatchdog(ByVal messages As List(Of String)) As System.Threading.Timer
        Return New System.Threading.Timer( _
            Sub(state)
                For Each f As Form In Application.OpenForms
                    If f.GetType().Name = "MessageBoxForm" Then
                        Dim text As String = f.Text
                        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If fi IsNot Nothing Then text &= " | " & Convert.ToString(fi.GetValue(f))
                        ' The callback runs on a pool thread while the test thread reads the list,
                        ' so additions go under this lock.
                        SyncLock messages
                            messages.Add(text)
                        End SyncLock
                        ' BeginInvoke queues Close onto the form's own UI thread, since Windows
                        ' Forms controls may only be touched from the thread that created them.
                        f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                    End If
                Next
            End Sub, Nothing, 1500, 1500)
    End Function

    ''' <summary>
    ''' Supplies the rows for the first theory: for each of the seven generations, an individual row
    ''' and a Hojin row whose form ID adds "Hojin", 14 in all. Each row is formID, yoshiki, hojin,
    ''' naibuID, in the order of the test's parameters. NaibuIDs are 61300 + 2i for individuals and
    ''' 61301 + 2i for Hojin: frmShzVR051KaniInput (i = 6) gets 61312 and its Hojin form 61313, so
    ''' no two rows share a client.
    ''' </summary>
    Public Shared ReadOnly Property Generations() As IEnumerable(Of Object())
        Get
            Dim list As New List(Of Object())
            ' yoshiki(i) must stay aligned with names(i), because the loop reads both arrays by
            ' the same index.
            Dim yoshiki() As String = {"0", "1", "2", "3", "4", "5", "6"}
            Dim names() As String = {"frmShzKaniInput", "frmShz8PerKaniInput", "frmShz6ShuKaniInput", "frmShzV272KaniInput", "frmShz10PerKaniInput", "frmShzVR030KaniInput", "frmShzVR051KaniInput"}
            For i As Integer = 0 To names.Length - 1
                list.Add(New Object() {names(i), yoshiki(i), False, 61300 + i * 2})
                list.Add(New Object() {names(i) & "Hojin", yoshiki(i), True, 61301 + i * 2})
            Next
            Return list
        End Get
    End Property

    ''' <summary>Every node of the tree in display order.</summary>
    Private Shared Function AllNodes(ByVal nodes As TreeNodeCollection) As List(Of TreeNode)
        Dim result As New List(Of TreeNode)
        For Each n As TreeNode In nodes
            result.Add(n)
            result.AddRange(AllNodes(n.Nodes))
        Next
        Return result
    End Function

    ''' <summary>
    ''' Reads the non-public instance property treBase declared on TreeInputBase2 through
    ''' reflection, which gives the tests the form's tree for selecting pages.
    ''' </summary>
    Private Shared Function TreeOf(ByVal frm As Form) As TreeView
        Return DirectCast(GetType(TreeInputBase2).GetProperty("treBase", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm, Nothing), TreeView)
    End Function

    ''' <summary>The first amount field (a plain numeric editor, top to bottom) the page lets the user type in.</summary>
    Private Shared Function FirstAmountField(ByVal page As Control) As JalnorexNumericEditor
        Dim found As New List(Of JalnorexNumericEditor)
        ' The lambda is declared as Nothing first so that its body can call walk recursively.
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(c)
                   For Each child As Control In c.Controls
                       If child.GetType() Is GetType(JalnorexNumericEditor) AndAlso child.Enabled AndAlso child.Visible Then
                           found.Add(DirectCast(child, JalnorexNumericEditor))
                       End If
                       walk(child)
                   Next
               End Sub
        walk(page)
        ' Screen coordinates put editors nested in different panels on one scale: an editor at Y
        ' 300 comes before one at Y 420, whatever its container.
        Return found.OrderBy(Function(x) x.PointToScreen(Point.Empty).Y).ThenBy(Function(x) x.PointToScreen(Point.Empty).X).FirstOrDefault()
    End Function

    ''' <summary>
    ''' Sets the shared controller's UserContext before opening, so the form loads the client
    ''' described by ctx. The holder passes a single "1" to the form.
    ''' </summary>
    Private Shared Function Open(ByVal formID As String, ByVal ctx As UserContextData) As TreeInputBase2
        FormController.Instance.UserContext = ctx
        Dim holder As New GeneralDataHolder
        holder.GeneralData.Add("1")
        Dim frm As Form = FormController.Instance.Open(formID, Nothing, holder)
        ' DoEvents lets the new form handle its pending messages, such as loading and showing its
        ' first page, before the test touches it.
        Application.DoEvents()
        Return DirectCast(frm, TreeInputBase2)
    End Function

    ''' <summary>
    ''' Menu 11, simplified method, each form generation: the tree shows its pages; an amount typed
    ''' on the first page is kept while the user moves through every page (each page checked and
    ''' recalculated), saved on closing and shown again on the next opening.
    ''' </summary>
    <Theory>
    <MemberData(NameOf(Generations))>
    Public Sub TypedAmountIsKeptAcrossPagesSavedOnClosingAndShownAgain(ByVal formID As String, ByVal yoshiki As String, ByVal hojin As Boolean, ByVal naibuID As Integer)
        Dim ctx As UserContextData = Context(naibuID, hojin)
        StoreClient(ctx, hojin, yoshiki)
        Dim messages As New List(Of String)
        Dim watchdog = StartWatchdog(messages)
        Dim firstKey As String
        Dim fieldName As String
        Try
            Dim frm As TreeInputBase2 = Open(formID, ctx)
            Try
                Assert.False(frm.IsDisposed)
                Dim nodes As List(Of TreeNode) = AllNodes(TreeOf(frm).Nodes)
                Assert.True(nodes.Count >= 2)
                Dim first As TreePageBase2 = frm.CurrentPage
                Assert.NotNull(first)
                firstKey = first.NodeKey
                Dim field As JalnorexNumericEditor = FirstAmountField(first)
                Assert.NotNull(field)
                fieldName = field.Name
                ' Setting Value writes the editor directly without keyboard events; the page pass
                ' that follows is what must keep and recalculate it.
                field.Value = 1234000D

                ' Selecting each node in turn, with DoEvents after each, makes the form leave one
                ' page and show the next, so every page goes through its check and recalculation
                ' once.
                For Each n As TreeNode In nodes
                    TreeOf(frm).SelectedNode = n
                    Application.DoEvents()
                Next
                ' The last node of the pre-order list must end up as the current page, which shows
                ' no page change was refused on the way.
                Assert.Equal(nodes(nodes.Count - 1).Name, frm.CurrentPage.NodeKey)
                ' Back on the first page the amount is still there (kept and recalculated across the pages).
                TreeOf(frm).SelectedNode = nodes(0)
                Application.DoEvents()
                ' Both sides carry the page key and field name, so a failing assertion names the
                ' page and editor that lost the amount; only the number after "=" can differ.
                Assert.Equal(firstKey & "." & fieldName & "=1234000", firstKey & "." & fieldName & "=" & Convert.ToDecimal(field.Value).ToString("0"))
            Finally
                ' Closing in Finally releases the form even when an assertion fails, and closing
                ' is also where the amount is saved.
                frm.Close()
                Application.DoEvents()
            End Try
            ' A modeless form is disposed once Close completes, so this confirms closing was not
            ' cancelled.
            Assert.True(frm.IsDisposed)

            ' The second opening reads the stored data back. Field belongs to the disposed first
            ' form, so the editor is looked up again by name on the new page.
            Dim again As TreeInputBase2 = Open(formID, ctx)
            Try
                Assert.Equal(firstKey, again.CurrentPage.NodeKey)
                ' Controls.Find searches nested controls, and indexing (0) throws if the editor is
                ' missing on the reopened page.
                Dim shown As JalnorexNumericEditor = DirectCast(again.CurrentPage.Controls.Find(fieldName, True)(0), JalnorexNumericEditor)
                Assert.Equal(1234000D, Convert.ToDecimal(shown.Value))
            Finally
                again.Close()
                Application.DoEvents()
            End Try
        Finally
            watchdog.Dispose()
        End Try
        Assert.Empty(messages)
    End Sub

    ''' <summary>Closes the windows that show where the output went.</summary>
    Private Shared Sub CloseOutputWindows()
        ' Runs backwards because Dispose removes the form from Application.OpenForms, and a
        ' forward loop would skip the entry after it.
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            If TypeOf Application.OpenForms(i) Is Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkReportOutput Then
                Application.OpenForms(i).Dispose()
            End If
        Next
    End Sub

    ''' <summary>
    ''' F9 on a simplified-method input screen (the 10Per, VR030 and VR051 generations; the older ones have no preview) recalculates and previews its forms through the
    ''' report engine: the return and the schedules, with the amount typed on the first page.
    ''' </summary>
    <Theory>
    <InlineData("frmShzVR030KaniInputHojin", "5", True, 61321)>
    <InlineData("frmShzVR051KaniInput", "6", False, 61322)>
    Public Sub F9PreviewPrintsTheReturnWithTheTypedAmount(ByVal formID As String, ByVal yoshiki As String, ByVal hojin As Boolean, ByVal naibuID As Integer)
        Dim ctx As UserContextData = Context(naibuID, hojin)
        StoreClient(ctx, hojin, yoshiki)
        ' A fresh folder per run means every file found afterwards was written by this preview.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "IxvorioJobKaniInputTests")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        ' The previous value is put back in Finally. If it was unset, saved is Nothing, and
        ' restoring it removes the variable again.
        Dim saved As String = Environment.GetEnvironmentVariable("IXVORIO_REPORT_DIR")
        Environment.SetEnvironmentVariable("IXVORIO_REPORT_DIR", folder)
        Dim messages As New List(Of String)
        Dim watchdog = StartWatchdog(messages)
        Try
            Dim frm As TreeInputBase2 = Open(formID, ctx)
            Try
                FirstAmountField(frm.CurrentPage).Value = 1234000D
                ' Presses key 9 on the form's function-key control, the F9 of the summary.
                DirectCast(frm.Controls.Find("uclBaseFunction", True)(0), JalnorexFunctionControl).PerformKey(9, False)
                Application.DoEvents()
            Finally
                frm.Close()
                Application.DoEvents()
                ' Output windows can stay open after the input form closes, so they are disposed
                ' here.
                CloseOutputWindows()
            End Try
        Finally
            watchdog.Dispose()
            Environment.SetEnvironmentVariable("IXVORIO_REPORT_DIR", saved)
        End Try
        Assert.Empty(messages)
        ' Each output file is read line by line. A line beginning "Form" plus a tab names a
        ' printed form, and a "Text" line ending in "1,234,000" shows the typed amount with
        ' thousands separators.
        Dim files() As String = Directory.GetFiles(folder)
        Dim forms As New List(Of String)
        Dim typed As Boolean = False
        For Each f As String In files
            Dim lines() As String = File.ReadAllLines(f)
            forms.AddRange(lines.Where(Function(l) l.StartsWith("Form" & vbTab)))
            If lines.Any(Function(l) l.StartsWith("Text" & vbTab) AndAlso l.EndsWith("1,234,000")) Then typed = True
        Next
        Assert.Contains(forms, Function(l) l.Contains("Kani"))
        Assert.True(typed)
    End Sub

    ''' <summary>
    ''' The simplified tax of a client in one business type is the tax on its sales times the
    ''' deemed purchase rate of that type: a manufacturer (type 3, 70%) whose tax on sales is
    ''' typed as 1,000,000 on schedule 5 deducts 700,000, shown on the page and stored on closing.
    ''' </summary>
    <Fact>
    Public Sub SingleBusinessTypeDeductsTheDeemedPurchaseRateOfItsType()
        Dim ctx As UserContextData = Context(61330, True)
        StoreClient(ctx, True, "0")
        ' @p2 binds False to JigyobunruiKbn and @p3 binds True to JigyoKbn3, after the two keys,
        ' giving the one-type client of the summary.
        Exec("UPDATE M_CmmKomonsakiInfo SET JigyobunruiKbn = @p2, JigyoKbn3 = @p3 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, 61330, False, True)
        Dim messages As New List(Of String)
        Dim watchdog = StartWatchdog(messages)
        Try
            Dim frm As TreeInputBase2 = Open("frmShzKaniInputHojin", ctx)
            Try
                Dim fuhyo5 As TreePageBase2 = frm.CurrentPage
                Assert.Equal("Fuhyo5", fuhyo5.NodeKey)
                ' salesTax is typed Object, so .Value is resolved late, at run time.
                Dim salesTax As Object = fuhyo5.Controls.Find("txtKazeiHyojunShohizeigaku", True)(0)
                salesTax.Value = 1000000D
                ' Leaving the page and coming back shows the calculated deduction.
                TreeOf(frm).SelectedNode = AllNodes(TreeOf(frm).Nodes)(1)
                Application.DoEvents()
                TreeOf(frm).SelectedNode = AllNodes(TreeOf(frm).Nodes)(0)
                Application.DoEvents()
                Dim deduction As Object = fuhyo5.Controls.Find("txtKojoTaishoSiirezeigaku", True)(0)
                ' 1,000,000 times the 70% rate gives 700,000.
                Assert.Equal(700000D, Convert.ToDecimal(deduction.Value))
            Finally
                frm.Close()
                Application.DoEvents()
            End Try
        Finally
            watchdog.Dispose()
        End Try
        Assert.Empty(messages)

        ' After closing, T_ShzFhyo5Kani must hold the typed tax in Fhyo5Kingaku4 and the deduction
        ' in Fhyo5Kingaku5. Read succeeds because StoreClient gave this client one row there.
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
            con.Open()
            Using cmd As SqlCommand = con.CreateCommand()
                cmd.CommandText = "SELECT Fhyo5Kingaku4, Fhyo5Kingaku5 FROM T_ShzFhyo5Kani WHERE JimushoID = @p0 AND NaibuID = @p1"
                cmd.Parameters.AddWithValue("@p0", Jimusho)
                cmd.Parameters.AddWithValue("@p1", 61330)
                Using r As SqlDataReader = cmd.ExecuteReader()
                    Assert.True(r.Read())
                    Assert.Equal(1000000D, Convert.ToDecimal(r(0)))
                    Assert.Equal(700000D, Convert.ToDecimal(r(1)))
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The current style (VR051) for an individual in one business type (type 3, 70%): sales of
    ''' 5,500,000 on the business sheet give schedule 5-1 its tax on sales (row 4), and the deemed
    ''' purchase tax (row 5) is 70% of it, shown on the page beside that rate and stored in the
    ''' schedule and the return.
    ''' </summary>
    <Fact>
    Public Sub CurrentStyleSingleBusinessTypeDeductsTheDeemedPurchaseRateOfItsType()
        Dim ctx As UserContextData = Context(61350, False)
        StoreClient(ctx, False, "6")
        Exec("UPDATE M_CmmKomonsakiInfo SET JigyobunruiKbn = @p2, JigyoKbn3 = @p3 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, 61350, False, True)
        Dim messages As New List(Of String)
        Dim watchdog = StartWatchdog(messages)
        Try
            Dim frm As TreeInputBase2 = Open("frmShzVR051KaniInput", ctx)
            Try
                ' The amount is typed on the page the form opens on; it must reach schedule 5-1
                ' when that page is left.
                DirectCast(frm.CurrentPage.Controls.Find("txtJigyoKazei1A", True)(0), JalnorexNumericEditor).Value = 5500000D
                ' First throws if no node has that name.
                TreeOf(frm).SelectedNode = AllNodes(TreeOf(frm).Nodes).First(Function(n) n.Name = "frmShz10PerFuhyo51")
                Application.DoEvents()
                Dim page As TreePageBase2 = frm.CurrentPage
                Assert.Equal("frmShz10PerFuhyo51", page.NodeKey)
                ' Row 4 shows 390,000, and row 5 is 70% of it: 390,000 × 0.7 = 273,000.
                Assert.Equal(390000D, Convert.ToDecimal(DirectCast(page.Controls.Find("txtFhyo5_1Kingaku4E", True)(0), JalnorexNumericEditor).Value))
                Assert.Equal(273000D, Convert.ToDecimal(DirectCast(page.Controls.Find("txtFhyo5_1Kingaku5E", True)(0), JalnorexNumericEditor).Value))
                Assert.Equal("70%", page.Controls.Find("txtFhyo5_1Shiireritsu", True)(0).Text)
            Finally
                frm.Close()
                Application.DoEvents()
            End Try
        Finally
            watchdog.Dispose()
        End Try
        Assert.Empty(messages)

        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
            con.Open()
            Using cmd As SqlCommand = con.CreateCommand()
                ' Each table holds one row for this client, seeded by StoreClient, so the keyed
                ' join returns a single row. The deduction must match in the schedule and in the
                ' return's KaniKingaku4.
                cmd.CommandText = "SELECT F.Fhyo5_1Kingaku5E, S.KaniKingaku4 FROM T_Shz10PerFhyo5_1Kani F, T_ShzVR051ShinkokushoKani S " & _
                                  "WHERE F.JimushoID = @p0 AND F.NaibuID = @p1 AND S.JimushoID = @p0 AND S.NaibuID = @p1"
                cmd.Parameters.AddWithValue("@p0", Jimusho)
                cmd.Parameters.AddWithValue("@p1", 61350)
                Using r As SqlDataReader = cmd.ExecuteReader()
                    Assert.True(r.Read())
                    Assert.Equal(273000D, Convert.ToDecimal(r(0)))
                    Assert.Equal(273000D, Convert.ToDecimal(r(1)))
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' A client another user is editing: the input screen shows the lock message, closes at once
    ''' without loading or saving, and leaves the other user's lock in place.
    ''' </summary>
    <Fact>
    Public Sub ClientLockedByAnotherUserShowsTheMessageAndClosesWithoutSaving()
        Dim ctx As UserContextData = Context(61340, False)
        StoreClient(ctx, False, "6")
        ' A second context for the same client, differing only in UserID, stands for the other
        ' user.
        Dim other As UserContextData = Context(61340, False)
        other.User.UserID = "User02"
        ' p is filled field by field without New, which works because ExclusionParameters is a
        ' value type.
        Dim p As ExclusionResultData.ExclusionParameters
        p.ExclusionGuid = Guid.NewGuid().ToString()
        p.JimushoID = Jimusho
        p.UserID = other.User.UserID
        p.NaibuID = 61340
        p.FromNendo = other.Komonsaki.FromBasicJigyoNendo
        p.ToNendo = other.Komonsaki.ToBasicJigyoNendo
        p.SystemFromNendo = other.Komonsaki.FromJigyoNendo
        p.SystemToNendo = other.Komonsaki.ToJigyoNendo
        p.SubSystemID = "Shz"
        p.DetailesFuncID = "ShzF"
        Dim controller As New ExclusionController
        ' Registers the other user's lock at the Komonsaki level; the test stops here if that
        ' fails.
        Assert.True(controller.ExclusionRegister(other, p, ExclusionResultData.ExclusionLevel.Komonsaki, False).CheckResult)
        Dim messages As New List(Of String)
        Dim watchdog = StartWatchdog(messages)
        Try
            ' The form closes itself during opening, so after the next DoEvents it is disposed and
            ' no Close is needed.
            Dim frm As TreeInputBase2 = Open("frmShzVR051KaniInput", ctx)
            Application.DoEvents()
            Assert.True(frm.IsDisposed)
        Finally
            watchdog.Dispose()
        End Try
        Try
            ' The single entry is the lock message, closed by the watchdog.
            Assert.Equal(1, messages.Count)
            ' Nothing was written: the return keeps its key-only row, and the lock is still the other user's.
            Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
                con.Open()
                Using cmd As SqlCommand = con.CreateCommand()
                    cmd.CommandText = "SELECT LastUpdateUserID FROM T_ShzVR051ShinkokushoKani WHERE JimushoID = @p0 AND NaibuID = @p1"
                    cmd.Parameters.AddWithValue("@p0", Jimusho)
                    cmd.Parameters.AddWithValue("@p1", 61340)
                    ' StoreClient left LastUpdateUserID NULL in the key-only row, so a NULL here
                    ' shows the form never saved.
                    Assert.True(IsDBNull(cmd.ExecuteScalar()))
                End Using
            End Using
            ' A check for the current user still fails, so the other user's lock remains.
            Assert.False(controller.ExclusionCheck(ctx, p).CheckResult)
        Finally
            ' The lock is released in Finally whatever the assertions did.
            controller.ExclusionRelease(other, p, True)
        End Try
    End Sub

End Class
