Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Xunit

' The screen tests share process-wide state (Application.OpenForms, FormController.Instance, the
' IXVORIO_REPORT_DIR variable, the office-wide output lock): test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Output jobs of the Shz menu, opened as the menu opens them (FormController with GeneralData "1"):
''' 21 submission output of each form generation, 22 output for several clients, 31 payment slip
''' input and output. The report engine writes each printed form to a file in IXVORIO_REPORT_DIR.
''' </summary>
Public Class JobOutputTests

    Private Const Jimusho As String = "Jalnorex00"

    ''' <summary>The single-row tables the output screens read for a client (row 0 of each).</summary>
    Private Shared ReadOnly ClientTables() As String = ( _
        "T_Shz10PerFhyo1_1Ippan T_Shz10PerFhyo1_2Ippan T_Shz10PerFhyo2_1Ippan T_Shz10PerFhyo2_2Ippan T_Shz10PerFhyo4_1Kani " & _
        "T_Shz10PerFhyo4_2Kani T_Shz10PerFhyo5_1Kani T_Shz10PerFhyo5_2Kani T_Shz10PerKazeiFudosan T_Shz10PerKazeiJigyo " & _
        "T_Shz10PerKazeiNogyo T_Shz10PerKazeiShiire T_Shz10PerKazeiUriage T_Shz10PerKazeihyojun T_Shz10PerShinkokushoIppan " & _
        "T_Shz10PerShinkokushoKani T_Shz10PerT05x01x T_Shz10PerT05x02x T_Shz10PerT05x03x T_Shz6ShuFhyo5Kani T_Shz6ShuFhyo5_2Kani " & _
        "T_Shz6ShuShinkokushoKani T_Shz8perFhyo1Ippan T_Shz8perFhyo2Ippan T_Shz8perFhyo2_2Ippan T_Shz8perFhyo4Kani T_Shz8perFhyo5Kani " & _
        "T_Shz8perFhyo5_2Kani T_Shz8perFudosanKazei T_Shz8perJigyoKazei T_Shz8perKazeiShiire T_Shz8perKazeiUriage T_Shz8perNogyoKazei " & _
        "T_Shz8perShinkokushoIppan T_Shz8perShinkokushoKani T_ShzFhyo2Ippan T_ShzFhyo5Kani T_ShzFudosanKazei T_ShzJigyoKazei " & _
        "T_ShzKanpuMeisaisho T_ShzKazeiShiire T_ShzKazeiUriage T_ShzKentoInfo T_ShzNogyoKazei T_ShzShiireKojo " & _
        "T_ShzShiireKojoHojin T_ShzShinkokushoIppan T_ShzShinkokushoKani T_ShzV272Fhyo1Ippan T_ShzV272Fhyo2Ippan T_ShzV272Fhyo2_2Ippan " & _
        "T_ShzV272FudosanKazei T_ShzV272JigyoKazei T_ShzV272KazeiShiire T_ShzV272KazeiUriage T_ShzV272NogyoKazei T_ShzV272ShinkokushoIppan " & _
        "T_ShzV272TokuKazeiShiire T_ShzVR030Fhyo1_3Ippan T_ShzVR030Fhyo2_1Ippan T_ShzVR030Fhyo2_2Ippan T_ShzVR030Fhyo2_3Ippan " & _
        "T_ShzVR030Fhyo4_3Kani T_ShzVR030Fhyo5_3Kani T_ShzVR051Fhyo2_1Ippan T_ShzVR051Fhyo2_2Ippan T_ShzVR051Fhyo2_3Ippan T_ShzVR051Fhyo6x " & _
        "T_ShzVR051ShinkokushoIppan T_ShzVR051ShinkokushoKani T_ShzVR060KazeiFudosan T_ShzVR060KazeiJigyo T_ShzVR060KazeiNogyo " & _
        "T_ShzVR060KazeiShiire T_ShzVR060KazeiUriage").Split(" "c)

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

    ''' <summary>
    ''' Works like Exec but opens and closes its own connection and returns only the first column of
    ''' the first row. ExecuteScalar returns Nothing when no row matches and DBNull.Value when the
    ''' column is NULL. The locked-client test relies on the NULL case through Nofusho.
    ''' </summary>
    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using con As SqlConnection = Connect(), cmd As SqlCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' A corporate client of FY 2025-04-01..2026-03-31 on the given form generation, general
    ''' taxation, with a key row in every single-row table, using the subsystem and open to User01.
    ''' </summary>
    Private Shared Function StoreClient(ByVal naibuID As Integer, ByVal name As String, ByVal yoshikiKbn As String) As UserContextData
        ' All seeding shares this one connection and runs statement by statement with no
        ' transaction. If a statement fails, seeding stops there, and the earlier statements stay
        ' applied.
        Using con As SqlConnection = Connect()
            ' Deleting before inserting makes seeding repeatable, so rerunning with the same
            ' NaibuID replaces the client's rows instead of failing on a duplicate key. Each
            ' inserted row carries only key and audit columns, and every other column takes its
            ' table default.
            For Each table As String In ClientTables
                Exec(con, "DELETE FROM " & table & " WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID)
                Exec(con, "INSERT INTO " & table & " (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p1, @p2, getdate())", Jimusho, naibuID, "User01")
            Next
            ' These four tables are only cleared here because their rows are inserted below with
            ' specific column values.
            For Each table As String In New String() {"M_CmmKomonsakiInfo", "M_CmmKomonsakiShoriKbn", "T_ShzBase", "T_ShzNofusho"}
                Exec(con, "DELETE FROM " & table & " WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID)
            Next
            ' Permission rows are keyed by the client code "J4" followed by NaibuID; NaibuID 64201
            ' gives "J464201". AnswerClientSelection matches rows against this same code.
            Exec(con, "DELETE FROM T_FwkKomonsakiPermission WHERE JimushoID = @p0 AND KomonsakiID = @p1", Jimusho, "J4" & naibuID.ToString())
            ' Both the business-year and taxable-period ranges take @p4 and @p5, 2025-04-01 to
            ' 2026-03-31. Tests that need another kind of client change HojinKojinKbn, KazeiKbn,
            ' Tel1 or ZipCode afterwards with an UPDATE, not through parameters here.
            Exec(con, "INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FukushaKbn, ShuseishinkokuKbn, " & _
                      "FukusuJigyoKbn, ParentKbn, ParentNaibuID, GroupID, FromJigyoNendo, ToJigyoNendo, FromKazeiKikan, ToKazeiKikan, Kisu, KazeiKbn, " & _
                      "ShinkokushoShuruiKbn, ShohizeiShoriHoho, JigyobunruiKbn, TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, DaihyoshaName, " & _
                      "JunzuruWariai, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p1, @p2, @p3, 0, 0, 0, 0, 0, 0, 0, @p4, @p5, @p4, @p5, 1, N'0', " & _
                      "N'0', N'1', 0, N'01101', N'札幌中', @p6, 0, N'User01', getdate())", _
                 Jimusho, naibuID, "J4" & naibuID.ToString(), name, New Date(2025, 4, 1), New Date(2026, 3, 31), "出力 太郎")
            ' Enables subsystem "Shz" for the same year range with DataVersion 2005, the value
            ' also put in ctx.SubSystemVersion below.
            Exec(con, "INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion, " & _
                      "ShorijokyoKbn, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p1, N'Shz', 1, @p2, @p3, 2005, N'0', N'User01', getdate())", _
                 Jimusho, naibuID, New Date(2025, 4, 1), New Date(2026, 3, 31))
            ' Grants User01, the user the returned context runs as, access to the client code
            ' built above.
            Exec(con, "INSERT INTO T_FwkKomonsakiPermission (JimushoID, KomonsakiID, UserID, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p1, N'User01', N'User01', getdate())", _
                 Jimusho, "J4" & naibuID.ToString())
            ' yoshikiKbn goes into ShinkokushoYoshikiKbn. The tests pair each value "0" to "6"
            ' with that generation's screen, for example "6" with frmShzVR051TeiOut.
            Exec(con, "INSERT INTO T_ShzBase (JimushoID, NaibuID, KanpuYoshikiKbn, ShinkokushoYoshikiKbn, FuhyoYoshikiKbn, YoshikiMessageKbn, KeigenTokurei5_1Kbn, " & _
                      "KeigenTokurei5_2Kbn, KeigenTokurei5_3Kbn, NiwaritokureiKbn, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p1, N'0', @p2, N'1', 0, 0, 0, 0, 0, N'User01', getdate())", _
                 Jimusho, naibuID, yoshikiKbn)
            ' The slip row holds only its key, so every slip amount starts NULL until a screen
            ' saves one.
            Exec(con, "INSERT INTO T_ShzNofusho (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p1, N'User01', getdate())", Jimusho, naibuID)
        End Using
        ' The context mirrors the seeded rows: office, subsystem, version, user and year range.
        ' Both the basic and the subsystem year pairs are set because the exclusion parameters in
        ' the lock test read each pair separately.
        Dim ctx As New UserContextData
        ctx.JimushoID = Jimusho
        ctx.SubSystemID = "Shz"
        ctx.SubSystemVersion = 2005
        ctx.User.UserID = "User01"
        ctx.Komonsaki.NaibuID = naibuID
        ctx.Komonsaki.FromJigyoNendo = New Date(2025, 4, 1)
        ctx.Komonsaki.ToJigyoNendo = New Date(2026, 3, 31)
        ctx.Komonsaki.FromBasicJigyoNendo = New Date(2025, 4, 1)
        ctx.Komonsaki.ToBasicJigyoNendo = New Date(2026, 3, 31)
        Return ctx
    End Function

    ''' <summary>
    ''' Runs a job with the report folder emptied and a watchdog that notes and closes every message
    ''' box (Mono's MessageBox is a form in Application.OpenForms). Returns the messages seen.
    ''' </summary>
    Private Shared Function RunJob(ByVal folder As String, ByVal job As Action, Optional ByVal answer As DialogResult = DialogResult.None) As List(Of String)
        ' Wiping and recreating the folder means any file found after the job was written by this
        ' job alone. The recursive delete also clears files left by earlier runs.
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        ' The previous value is restored in Finally. Restoring Nothing removes the variable again.
        Dim saved As String = Environment.GetEnvironmentVariable("IXVORIO_REPORT_DIR")
        Environment.SetEnvironmentVariable("IXVORIO_REPORT_DIR", folder)
        ' The timer thread fills this list and the caller reads it after the timer is disposed;
        ' the SyncLock guards each Add.
        Dim messages As New List(Of String)
        ' The timer fires every 1.5 s, so a box that is still open would be seen again on the next
        ' tick. Keeping each box here makes sure it is recorded and answered only once.
        Dim seen As New HashSet(Of Form)
        ' A thread-pool timer that first fires after 1500 ms and then every 1500 ms. It keeps
        ' running while the UI thread sits inside the modal loop of a message box.
        Dim watchdog As New System.Threading.Timer( _
            Sub(state)
                Try
                    ' Takes a snapshot of the open forms first, because the UI thread can open or
                    ' close forms during the walk. If the live collection changes, enumerating it
                    ' throws the InvalidOperationException caught below.
                    Dim forms As New List(Of Form)
                    For Each f As Form In Application.OpenForms
                        forms.Add(f)
                    Next
                    For Each f As Form In forms
                        ' Skips any form that is not a message box, and any box already recorded,
                        ' since HashSet.Add returns False for a repeat.
                        If f.GetType().Name <> "MessageBoxForm" OrElse Not seen.Add(f) Then Continue For
                        ' Mono's message box form keeps its text in a private field.
                        Dim field As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        ' Each record is the caption, a bar, then the body text, such as
                        ' "Caption|Body". The body is empty when the private field is absent.
                        ' Tests check for a substring, not the whole record.
                        Dim text As String = f.Text & "|" & If(field Is Nothing, "", CStr(field.GetValue(f)))
                        SyncLock messages
                            messages.Add(text)
                        End SyncLock
                        ' A question is answered with the given button; anything else is closed.
                        Dim button As Button = Nothing
                        ' The button text is compared with the DialogResult name after removing
                        ' mnemonic ampersands, so "&No" matches DialogResult.No. When answer is
                        ' None, no button is picked and the box is closed.
                        For Each c As Control In f.Controls
                            If TypeOf c Is Button AndAlso answer <> DialogResult.None AndAlso c.Text.Replace("&", "") = answer.ToString() Then button = DirectCast(c, Button)
                        Next
                        If button Is Nothing Then
                            ' BeginInvoke queues Close or PerformClick onto the UI thread that
                            ' owns the box, because this callback runs on a pool thread.
                            f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                        Else
                            f.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
                        End If
                    Next
                Catch ex As InvalidOperationException
                    ' The list of open forms changed meanwhile: looked at again on the next tick.
                End Try
            End Sub, Nothing, 1500, 1500)
        Try
            job()
        Finally
            ' Disposing the timer first stops further ticks before the variable is put back, even
            ' when the job throws.
            watchdog.Dispose()
            Environment.SetEnvironmentVariable("IXVORIO_REPORT_DIR", saved)
            ' Walks backwards because Dispose removes a form from OpenForms and would shift the
            ' later indexes. A report output window left open would otherwise still be there for
            ' the next test.
            For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                If TypeOf Application.OpenForms(i) Is frmFwkReportOutput Then
                    Application.OpenForms(i).Dispose()
                End If
            Next
        End Try
        ' Holds only the boxes caught by ticks that ran before the timer was disposed.
        Return messages
    End Function

    ''' <summary>Opens a menu screen as the menu does (GeneralData "1").</summary>
    Private Shared Function OpenFromMenu(ByVal ctx As UserContextData, ByVal formId As String) As Form
        ' FormController.Instance is shared by the whole process, so this context stays current
        ' until the next open sets another one.
        FormController.Instance.UserContext = ctx
        Dim holder As New GeneralDataHolder
        holder.GeneralData.Add("1")
        ' No parent is passed. The screen may close itself while opening, for example on a lock
        ' message or a declined question, so callers check IsDisposed before using it.
        Dim frm As Form = FormController.Instance.Open(formId, Nothing, holder)
        ' DoEvents lets queued messages from opening the screen run before the caller inspects its
        ' controls.
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Sub PressKey(ByVal frm As Form, ByVal key As Integer)
        ' Searches all nested children for the function bar named "uclFunction" and presses
        ' function key number key, for example 9 for F9. Find(...)(0) throws if the form has no
        ' such control.
        DirectCast(frm.Controls.Find("uclFunction", True)(0), JalnorexFunctionControl).PerformKey(key, False)
        Application.DoEvents()
    End Sub

    Private Shared Function OutputFiles(ByVal folder As String) As String()
        Dim files() As String = Directory.GetFiles(folder)
        ' Directory.GetFiles gives no set order. Sorting by full path keeps the order stable, and
        ' the slip tests rely on that when they read files(0).
        Array.Sort(files)
        Return files
    End Function

    Private Shared Function FormsOf(ByVal files() As String) As List(Of String)
        Dim forms As New List(Of String)
        For Each f As String In files
            For Each l As String In File.ReadAllLines(f)
                ' A line "Form", tab, name contributes the text after those five characters. Each
                ' name is kept once, in first-seen order across the sorted files, so
                ' "Form<tab>CorShzX" yields "CorShzX".
                If l.StartsWith("Form" & vbTab) AndAlso Not forms.Contains(l.Substring(5)) Then forms.Add(l.Substring(5))
            Next
        Next
        Return forms
    End Function

    ''' <summary>
    ''' Menu 21 for each form generation: the screen the menu targets lists the client's forms, and F9
    ''' prints each listed form with the client's stored data; no message box comes up.
    ''' </summary>
    <Theory>
    <InlineData("frmShzTeiOut", "0", 64100, "T_ShzShinkokushoIppan", "CorShzShinkokushoIppanHojin")>
    <InlineData("frmShz8PerTeiOut", "1", 64101, "T_Shz8perShinkokushoIppan", "CorShz8PerShinkokushoIppanHojin")>
    <InlineData("frmShz6ShuTeiOut", "2", 64102, "T_Shz8perShinkokushoIppan", "CorShz8PerShinkokushoIppanHojin")>
    <InlineData("frmShzV272TeiOut", "3", 64103, "T_ShzV272ShinkokushoIppan", "CorShzV272ShinkokushoIppanHojin")>
    <InlineData("frmShz10PerTeiOut", "4", 64104, "T_Shz10PerShinkokushoIppan", "CorShz10PerShinkokushoIpnHojin")>
    <InlineData("frmShzVR030TeiOut", "5", 64105, "T_Shz10PerShinkokushoIppan", "CorShzVR050ShinkokushoIpnHojin")>
    <InlineData("frmShzVR051TeiOut", "6", 64106, "T_ShzVR051ShinkokushoIppan", "CorShzVR051ShinkokushoIpnHojin")>
    Public Sub Menu21F9PrintsTheListedFormsOfEachGeneration(ByVal formId As String, ByVal yoshikiKbn As String, ByVal naibuID As Integer, ByVal returnTable As String, ByVal returnForm As String)
        ' The client name joins a fixed prefix with yoshikiKbn, so generation "4" gives 出力商事4,
        ' which is checked later in YAGO-2.
        Dim ctx As UserContextData = StoreClient(naibuID, "出力商事" & yoshikiKbn, yoshikiKbn)
        ' The base-period taxable sales typed on the return.
        Using con As SqlConnection = Connect()
            ' 4,321,000 is expected to print with grouping; the check below only looks for the
            ' substring "4,321" in the URIAGE-KIN line.
            Exec(con, "UPDATE " & returnTable & " SET KijunkikanKazeiuriage = @p2 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID, 4321000D)
        End Using
        ' Each screen gets its own folder under the temp path, so the theory's cases never read
        ' each other's files.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutput" & formId)
        Dim listed As Integer = 0
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Dim frm As Form = OpenFromMenu(ctx, formId)
                Try
                    ' If the screen closed itself while opening, listed stays 0 and the listed > 0
                    ' assertion fails.
                    If frm.IsDisposed Then Return
                    ' MaxRows of the report list grid is taken as the count of forms the screen
                    ' lists.
                    listed = DirectCast(frm.Controls.Find("ReportListSheet", True)(0), ReportListGrid).MaxRows
                    PressKey(frm, 9)
                Finally
                    ' Closing in Finally keeps a screen from being left open when the key press
                    ' throws.
                    frm.Close()
                End Try
            End Sub)

        ' The joined messages become the failure text, so any unexpected box shows what it said.
        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        Assert.True(listed > 0)
        Dim files() As String = OutputFiles(folder)
        Dim forms As List(Of String) = FormsOf(files)
        Assert.True(files.Length > 0, String.Join(",", forms))
        ' A prefix match, so a recorded form name that merely begins with returnForm also counts.
        Assert.True(forms.Exists(Function(f) f.StartsWith(returnForm)), String.Join(",", forms))
        ' Picks the first file holding an exact "Form<tab>returnForm" line. Array.Find returns
        ' Nothing if no file has it, and ReadAllLines would then throw.
        Dim returnCopy() As String = File.ReadAllLines(Array.Find(files, Function(f) Array.IndexOf(File.ReadAllLines(f), "Form" & vbTab & returnForm) >= 0))
        ' Output lines are "Text", field name and value separated by tabs. The client name is
        ' expected whole in YAGO-2.
        Assert.Contains("Text" & vbTab & "YAGO-2" & vbTab & "出力商事" & yoshikiKbn, returnCopy)
        Assert.Contains(returnCopy, Function(l) l.StartsWith("Text" & vbTab & "URIAGE-KIN" & vbTab) AndAlso l.Contains("4,321"))
    End Sub

    ''' <summary>
    ''' Menu 21 F9 for a client whose phone number and postal code are stored as plain digits: the
    ''' return prints the whole number in its first box and the rest of its fields, and no error
    ''' comes up.
    ''' </summary>
    <Theory>
    <InlineData("frmShzTeiOut", "0", 64110, "CorShzShinkokushoIppanHojin")>
    <InlineData("frmShz8PerTeiOut", "1", 64111, "CorShz8PerShinkokushoIppanHojin")>
    <InlineData("frmShzV272TeiOut", "3", 64113, "CorShzV272ShinkokushoIppanHojin")>
    <InlineData("frmShz10PerTeiOut", "4", 64114, "CorShz10PerShinkokushoIpnHojin")>
    <InlineData("frmShzVR051TeiOut", "6", 64116, "CorShzVR051ShinkokushoIpnHojin")>
    Public Sub Menu21F9PrintsAPhoneStoredWithoutHyphens(ByVal formId As String, ByVal yoshikiKbn As String, ByVal naibuID As Integer, ByVal returnForm As String)
        Dim ctx As UserContextData = StoreClient(naibuID, "出力商事" & yoshikiKbn, yoshikiKbn)
        Using con As SqlConnection = Connect()
            ' The phone (10 digits) and postal code (7 digits) are stored with no separators.
            Exec(con, "UPDATE M_CmmKomonsakiInfo SET Tel1 = @p2, ZipCode = @p3 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID, "0312345678", "1000001")
        End Using
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputTel" & formId)
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Dim frm As Form = OpenFromMenu(ctx, formId)
                Try
                    If frm.IsDisposed Then Return
                    PressKey(frm, 9)
                Finally
                    frm.Close()
                End Try
            End Sub)

        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        Dim files() As String = OutputFiles(folder)
        Dim returnFile As String = Array.Find(files, Function(f) Array.IndexOf(File.ReadAllLines(f), "Form" & vbTab & returnForm) >= 0)
        ' When no file holds the return, the failure text lists every form that was printed.
        Assert.True(returnFile IsNot Nothing, String.Join(",", FormsOf(files)))
        Dim returnCopy() As String = File.ReadAllLines(returnFile)
        ' The full 10-digit number must appear unsplit as one TEL-1 value.
        Assert.Contains("Text" & vbTab & "TEL-1" & vbTab & "0312345678", returnCopy)
        ' The fields after the phone are printed too.
        Assert.Contains("Text" & vbTab & "YAGO-2" & vbTab & "出力商事" & yoshikiKbn, returnCopy)
    End Sub

    ''' <summary>
    ''' Answers the client selection that a screen opens modally in its Load: selects the rows of
    ''' the given client IDs and decides them with F10.
    ''' </summary>
    Private Shared Function AnswerClientSelection(ByVal komonsakiIDs() As String) As System.Windows.Forms.Timer
        ' A Windows Forms timer ticks on the UI thread, including inside the modal loop of a
        ' dialog shown during Load. That lets it work on the selection form while OpenFromMenu is
        ' still blocked.
        Dim timer As New System.Windows.Forms.Timer
        timer.Interval = 200
        AddHandler timer.Tick, _
            Sub()
                For Each f As Form In Application.OpenForms
                    ' Acts only once the selection form is visible. Stopping the timer first means
                    ' the selection is answered once.
                    If TypeOf f Is Jalnorex.Ixvorio.Shz.UI2005.frmShzKomonsakiSelect AndAlso f.Visible Then
                        timer.Stop()
                        Dim sheet As DataGridView = DirectCast(f.Controls.Find("shtKomonsakiList", True)(0), DataGridView)
                        ' Clears the default selection so that exactly the rows matching
                        ' komonsakiIDs end up selected.
                        sheet.ClearSelection()
                        For Each row As DataGridViewRow In sheet.Rows
                            Dim view As DataRowView = TryCast(row.DataBoundItem, DataRowView)
                            ' Rows not bound to a DataRowView are skipped. Trim removes
                            ' surrounding spaces from the stored code before it is compared.
                            If view IsNot Nothing AndAlso Array.IndexOf(komonsakiIDs, CStr(view("KomonsakiID")).Trim()) >= 0 Then row.Selected = True
                        Next
                        ' F10 confirms the selection and ends the modal dialog, so opening the
                        ' screen can continue.
                        PressKey(f, 10)
                        Return
                    End If
                Next
            End Sub
        timer.Start()
        ' The caller disposes the timer with Using after the screen has closed.
        Return timer
    End Function

    ''' <summary>
    ''' Menu 22: the screen asks for the clients first (multi-select); F9 prints each chosen client's
    ''' forms of its own generation with its data, one copy each of the listed kinds.
    ''' </summary>
    <Fact>
    Public Sub Menu22F9PrintsTheFormsOfEveryChosenClient()
        ' Two clients on generations "1" and "6". ctx is the second client, but the selection made
        ' in the dialog decides which clients are listed.
        StoreClient(64201, "一括出力一", "1")
        Dim ctx As UserContextData = StoreClient(64202, "一括出力二", "6")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputFukusu")
        Dim listed As Integer = 0
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Using timer As System.Windows.Forms.Timer = AnswerClientSelection(New String() {"J464201", "J464202"})
                    Dim frm As Form = OpenFromMenu(ctx, "frmShzTeiFukusuOut")
                    Try
                        If frm.IsDisposed Then Return
                        ' Each KomonsakiList row is a chosen client, so both selected clients
                        ' should give 2 rows.
                        listed = DirectCast(frm, frmFwkPrintShijiMultiBase).KomonsakiList.Rows.Count
                        PressKey(frm, 9)
                    Finally
                        frm.Close()
                    End Try
                End Using
            End Sub)

        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        Assert.Equal(2, listed)
        Dim first As New List(Of String)
        Dim second As New List(Of String)
        ' Files are grouped by their "Komonsaki<tab>NaibuID" line. A file that names both clients
        ' adds its lines to both lists.
        For Each f As String In OutputFiles(folder)
            Dim lines() As String = File.ReadAllLines(f)
            If Array.IndexOf(lines, "Komonsaki" & vbTab & "64201") >= 0 Then first.AddRange(lines)
            If Array.IndexOf(lines, "Komonsaki" & vbTab & "64202") >= 0 Then second.AddRange(lines)
        Next
        ' Generation "1" prints the same return form as frmShz8PerTeiOut in the Menu 21 theory,
        ' and "6" the same as frmShzVR051TeiOut.
        Assert.Contains("Form" & vbTab & "CorShz8PerShinkokushoIppanHojin", first)
        Assert.Contains("Text" & vbTab & "YAGO-2" & vbTab & "一括出力一", first)
        Assert.Contains("Form" & vbTab & "CorShzVR051ShinkokushoIpnHojin", second)
        Assert.Contains("Text" & vbTab & "YAGO-2" & vbTab & "一括出力二", second)
    End Sub

    ''' <summary>
    ''' Menu 22 with every copy count of the chosen client cleared: F9 shows the code's message
    ''' (no client to output) and prints nothing.
    ''' </summary>
    <Fact>
    Public Sub Menu22F9WithNoCopiesShowsTheMessageAndPrintsNothing()
        Dim ctx As UserContextData = StoreClient(64203, "一括出力三", "6")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputFukusuNone")
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Using timer As System.Windows.Forms.Timer = AnswerClientSelection(New String() {"J464203"})
                    Dim frm As Form = OpenFromMenu(ctx, "frmShzTeiFukusuOut")
                    Try
                        ' Zeroing all four copy columns on every row leaves the screen no copy to
                        ' print.
                        For Each row As DataRow In DirectCast(frm, frmFwkPrintShijiMultiBase).KomonsakiList.Rows
                            For Each column As String In New String() {"Teishutsu", "Etc1", "Hikae", "JimushoHikae"}
                                row(column) = 0
                            Next
                        Next
                        PressKey(frm, 9)
                    Finally
                        frm.Close()
                    End Try
                End Using
            End Sub)

        ' Nothing is written, and exactly one box comes up.
        Assert.Empty(OutputFiles(folder))
        Assert.Equal(1, messages.Count)
        Assert.Contains("出力する顧問先と部数を指定してください。", messages(0))
    End Sub

    Private Shared Function Nofusho(ByVal naibuID As Integer, ByVal column As String) As Object
        ' column is concatenated into the SQL, and the tests pass fixed column names. A NULL
        ' column comes back as DBNull.Value.
        Return Scalar("SELECT " & column & " FROM T_ShzNofusho WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, naibuID)
    End Function

    Private Shared Function Field(ByVal frm As Form, ByVal name As String) As Control
        ' Returns the first control with that name anywhere in the form, and throws if there is
        ' none.
        Return frm.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Menu 31: amounts typed on the payment slip are saved when the screen closes and shown on the
    ''' next opening; F9 saves and opens the slip output, whose F9 prints the slip with them.
    ''' </summary>
    <Fact>
    Public Sub Menu31PaymentSlipIsSavedShownAgainAndPrinted()
        Dim ctx As UserContextData = StoreClient(64301, "納付書商事", "6")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputNofusho")
        Dim shownAgain As String = Nothing
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Dim frm As Form = OpenFromMenu(ctx, "frmShzNofushoInput")
                ' The amounts are set through Value directly, with no typing.
                DirectCast(Field(frm, "txtEntaizei"), JalnorexNumericEditor).Value = 5000D
                DirectCast(Field(frm, "txtRisiZei"), JalnorexNumericEditor).Value = 700D
                ' Closing this first instance is what writes the amounts. The second open below
                ' reads them back from the database.
                frm.Close()

                frm = OpenFromMenu(ctx, "frmShzNofushoInput")
                Try
                    ' Text holds the formatted value; the check below looks for "5,000" in it.
                    shownAgain = Field(frm, "txtEntaizei").Text
                    ' F9 opens the slip output as a dialog: print there, then close it.
                    Dim timer As New System.Windows.Forms.Timer
                    timer.Interval = 200
                    AddHandler timer.Tick, _
                        Sub()
                            For Each f As Form In Application.OpenForms
                                If TypeOf f Is Jalnorex.Ixvorio.Shz.UI2005.frmShzNofushoOut AndAlso f.Visible Then
                                    timer.Stop()
                                    PressKey(f, 9)
                                    PressKey(f, 12)
                                    Return
                                End If
                            Next
                        End Sub
                    timer.Start()
                    Using timer
                        ' This screen's function bar has a different name from the one PressKey
                        ' searches for, so it is found and pressed here directly.
                        DirectCast(Field(frm, "JalnorexFunctionControl1"), JalnorexFunctionControl).PerformKey(9, False)
                    End Using
                Finally
                    frm.Close()
                End Try
            End Sub)

        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        ' Both typed amounts must be stored in T_ShzNofusho, in NofushoEntaigaku and
        ' NofushoRishigaku.
        Assert.Equal(5000D, Convert.ToDecimal(Nofusho(64301, "NofushoEntaigaku")))
        Assert.Equal(700D, Convert.ToDecimal(Nofusho(64301, "NofushoRishigaku")))
        Assert.Contains("5,000", shownAgain)
        Dim files() As String = OutputFiles(folder)
        Assert.NotEmpty(files)
        Dim lines() As String = File.ReadAllLines(files(0))
        Assert.Contains("Class" & vbTab & "ShzNofushoOutputEdit", lines)
        ' The suffix (01) is the first copy. The third tab-separated field is parsed as a decimal,
        ' so the check compares numbers rather than text.
        Assert.Contains(lines, Function(l) l.StartsWith("Text" & vbTab & "NofushoEntaigaku(01)" & vbTab) AndAlso CDec(l.Split(vbTab(0))(2)) = 5000D)
        ' The total is worked out on the screen (tax 0 + delinquency 5,000 + interest 700).
        Assert.Equal(5700D, Convert.ToDecimal(Nofusho(64301, "NofushoGokeigaku")))
        ' The printed total carries a leading backslash and no grouping, unlike the amount shown
        ' on screen.
        Assert.Contains("Text" & vbTab & "NofushoTotal(01)" & vbTab & "\5700", lines)
    End Sub

    ''' <summary>
    ''' Menu 31 while another user holds the client: the screen shows the lock message, closes and
    ''' saves nothing.
    ''' </summary>
    <Fact>
    Public Sub Menu31OnAClientLockedByAnotherUserShowsTheMessageAndSavesNothing()
        Dim ctx As UserContextData = StoreClient(64302, "納付書排他", "6")
        ' A copy of the client's context running as User02 takes the lock, so the screen opened as
        ' User01 meets a lock held by someone else.
        Dim other As UserContextData = FormController.Instance.Copy2NewUserContext(ctx)
        other.User.UserID = "User02"
        ' Declared without New, so this is a value type whose fields are filled in place.
        Dim p As ExclusionResultData.ExclusionParameters
        p.ExclusionGuid = Guid.NewGuid().ToString()
        p.JimushoID = Jimusho
        p.UserID = "User02"
        p.NaibuID = 64302
        p.FromNendo = ctx.Komonsaki.FromBasicJigyoNendo
        p.ToNendo = ctx.Komonsaki.ToBasicJigyoNendo
        p.SystemFromNendo = ctx.Komonsaki.FromJigyoNendo
        p.SystemToNendo = ctx.Komonsaki.ToJigyoNendo
        p.SubSystemID = "Shz"
        p.DetailesFuncID = "ShzF"
        Dim controller As New ExclusionController
        ' The lock is taken at client level before the screen opens. Asserting CheckResult makes
        ' sure the lock really exists, so the message checked later comes from it.
        Assert.True(controller.ExclusionRegister(other, p, ExclusionResultData.ExclusionLevel.FwkKomonsaki, False).CheckResult)
        Dim stillOpen As Boolean = True
        Dim messages As List(Of String)
        ' Finally releases the lock even if the job throws, so the client is not left locked for
        ' later runs.
        Try
            messages = RunJob(Path.Combine(Path.GetTempPath(), "JobOutputNofushoLocked"), _
                Sub()
                    Dim frm As Form = OpenFromMenu(ctx, "frmShzNofushoInput")
                    ' Records whether the screen was still up after opening. A screen disposed
                    ' during opening counts as not open.
                    stillOpen = Not frm.IsDisposed AndAlso frm.Visible
                    If Not frm.IsDisposed Then frm.Close()
                End Sub)
        Finally
            controller.ExclusionRelease(other, p, True)
        End Try

        ' Exactly one box, with the text checked next, must have come up.
        Assert.Equal(1, messages.Count)
        Assert.Contains("この顧問先は他のユーザーが使用中のため、処理できません。", messages(0))
        Assert.False(stillOpen)
        ' The key row the client had is left as it was (nothing written over it).
        Assert.True(IsDBNull(Nofusho(64302, "NofushoGokeigaku")))
    End Sub

    ''' <summary>
    ''' Menu 21 of the current generation for a simplified-method client whose sales on the return
    ''' are over 50 million yen: the screen asks to confirm on opening; answering No closes it.
    ''' </summary>
    <Fact>
    Public Sub Menu21AsksAboutSimplifiedSalesOverFiftyMillionAndNoClosesTheScreen()
        Dim ctx As UserContextData = StoreClient(64107, "簡易売上超", "6")
        Using con As SqlConnection = Connect()
            ' KazeiKbn '1' makes the client use the simplified method. KaniKingaku16 is set to
            ' 50,000,001, one yen above 50,000,000, so the confirmation is triggered.
            Exec(con, "UPDATE M_CmmKomonsakiInfo SET KazeiKbn = N'1' WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, 64107)
            Exec(con, "UPDATE T_ShzVR051ShinkokushoKani SET KaniKingaku16 = @p2 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, 64107, 50000001D)
        End Using
        Dim closed As Boolean = False
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputKaniOver")
        ' Passing DialogResult.No makes the watchdog click the No button of the question instead
        ' of just closing the box.
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Dim frm As Form = OpenFromMenu(ctx, "frmShzVR051TeiOut")
                ' Xvfb has no window manager to activate the new window; the check runs on Activated.
                GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, New Object() {EventArgs.Empty})
                ' Pumps messages for up to 5 s so the close caused by the No answer gets
                ' processed. The watchdog ticks every 1.5 s, so the answer arrives within the
                ' first few ticks.
                Dim until As Date = Date.Now.AddSeconds(5)
                While Not frm.IsDisposed AndAlso frm.Visible AndAlso Date.Now < until
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                closed = frm.IsDisposed OrElse Not frm.Visible
                If Not frm.IsDisposed Then frm.Close()
            End Sub, DialogResult.No)

        Assert.Equal(1, messages.Count)
        Assert.Contains("簡易課税は適用できません。このまま続けますか？", messages(0))
        Assert.True(closed)
        ' Declining must also keep anything from being printed.
        Assert.Empty(OutputFiles(folder))
    End Sub

    ''' <summary>
    ''' Menu 21: 印刷 is chosen where the 出力方法 choices show (the control under the pointer there is
    ''' the option itself), and F9 sends every listed form to the printer.
    ''' </summary>
    <Fact>
    Public Sub Menu21PrintsWithPrintChosenFromTheShownChoices()
        Dim ctx As UserContextData = StoreClient(64110, "印刷商事", "6")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputPrintOut")
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Dim frm As Form = OpenFromMenu(ctx, "frmShzVR051TeiOut")
                Try
                    Dim opt As Control = Field(frm, "optPrintOut")
                    ' The option's centre in screen coordinates; for a 100 by 20 control that is
                    ' client point (50, 10).
                    Dim pt As Drawing.Point = opt.PointToScreen(New Drawing.Point(opt.Width \ 2, opt.Height \ 2))
                    Dim hit As Control = frm
                    ' Descends from the form through GetChildAtPoint to the innermost control at
                    ' that point. The cast below fails unless that control is a RadioButton, so
                    ' the test also checks that nothing covers the option.
                    While hit.GetChildAtPoint(hit.PointToClient(pt)) IsNot Nothing
                        hit = hit.GetChildAtPoint(hit.PointToClient(pt))
                    End While
                    DirectCast(hit, RadioButton).PerformClick()
                    ' F9 with the print option chosen.
                    PressKey(frm, 9)
                Finally
                    frm.Close()
                End Try
            End Sub)

        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        Dim files() As String = OutputFiles(folder)
        Assert.NotEmpty(files)
        ' Every written file must record output method "1 印刷", not only some of them.
        Assert.All(files, Sub(f) Assert.Contains("Output" & vbTab & "1 印刷", File.ReadAllLines(f)))
    End Sub

    ''' <summary>
    ''' Menu 22: with every copy count of the chosen clients cleared, 全選択 selects them all again
    ''' on the client list the screen shows, and F9 prints each client.
    ''' </summary>
    <Fact>
    Public Sub Menu22SelectAllSelectsEveryClient()
        StoreClient(64204, "全選択一", "6")
        Dim ctx As UserContextData = StoreClient(64205, "全選択二", "6")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputFukusuAll")
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Using timer As System.Windows.Forms.Timer = AnswerClientSelection(New String() {"J464204", "J464205"})
                    Dim frm As Form = OpenFromMenu(ctx, "frmShzTeiFukusuOut")
                    Try
                        For Each row As DataRow In DirectCast(frm, frmFwkPrintShijiMultiBase).KomonsakiList.Rows
                            ' Clears three copy columns on each row and leaves Etc1 as it was, so
                            ' the select-all button is what brings the clients back.
                            row("Teishutsu") = 0 : row("Hikae") = 0 : row("JimushoHikae") = 0
                        Next
                        DirectCast(Field(frm, "btnAllSelect"), Button).PerformClick()
                        PressKey(frm, 9)
                    Finally
                        frm.Close()
                    End Try
                End Using
            End Sub)

        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        Dim lines As New List(Of String)
        For Each f As String In OutputFiles(folder)
            lines.AddRange(File.ReadAllLines(f))
        Next
        ' Each chosen client's NaibuID must appear in at least one output file.
        Assert.Contains("Komonsaki" & vbTab & "64204", lines)
        Assert.Contains("Komonsaki" & vbTab & "64205", lines)
    End Sub

    ''' <summary>
    ''' Menu 31 for an individual client (HojinKojinKbn 1, as the seed's 000001) whose return row was
    ''' made key-only: F9 in the slip output prints the slip and the file list shows its file.
    ''' </summary>
    <Fact>
    Public Sub Menu31IndividualPaymentSlipPrintsAndListsItsFile()
        Dim ctx As UserContextData = StoreClient(64303, "納付 個人", "6")
        Using con As SqlConnection = Connect()
            ' Changes only the client kind. The return and slip rows stay key-only from seeding.
            Exec(con, "UPDATE M_CmmKomonsakiInfo SET HojinKojinKbn = 1 WHERE JimushoID = @p0 AND NaibuID = @p1", Jimusho, 64303)
        End Using
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputNofushoKojin")
        Dim listed As New List(Of String)
        Dim f12Inside As Boolean
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Dim frm As Form = OpenFromMenu(ctx, "frmShzNofushoOut")
                Try
                    ' The twelfth child of the function bar, counting from index 0, is taken as
                    ' F12.
                    Dim f12 As Control = Field(frm, "uclFunction").Controls(11)
                    ' Converts F12's screen rectangle into the dialog's client coordinates and
                    ' checks that the whole rectangle fits inside.
                    f12Inside = frm.ClientRectangle.Contains(frm.RectangleToClient(f12.RectangleToScreen(f12.ClientRectangle)))
                    PressKey(frm, 9)
                    ' The report output window is still open after F9 here. Its second child is
                    ' the file list box, read before RunJob disposes the window.
                    For Each f As Form In Application.OpenForms
                        If TypeOf f Is frmFwkReportOutput Then
                            For Each item As Object In DirectCast(f.Controls(1), ListBox).Items
                                listed.Add(CStr(item))
                            Next
                        End If
                    Next
                Finally
                    frm.Close()
                End Try
            End Sub)

        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        Dim files() As String = OutputFiles(folder)
        Assert.NotEmpty(files)
        ' Assert.Equal compares the arrays element by element in order, so the list box must show
        ' exactly the sorted file paths.
        Assert.Equal(files, listed.ToArray())
        Assert.Contains("Class" & vbTab & "ShzNofushoOutputEdit", File.ReadAllLines(files(0)))
        ' The function bar's F12 lies within the dialog.
        Assert.True(f12Inside)
    End Sub

    ''' <summary>
    ''' Menu 31 for a client whose slip holds no year yet: the slip prints the era year of the
    ''' business year's end (令和8 for 2026-03-31) on all three copies.
    ''' </summary>
    <Fact>
    Public Sub Menu31PaymentSlipWithoutAYearPrintsTheBusinessYearsEraYear()
        Dim ctx As UserContextData = StoreClient(64304, "納付 年度", "6")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "JobOutputNofushoNendo")
        Dim messages As List(Of String) = RunJob(folder, _
            Sub()
                Dim frm As Form = OpenFromMenu(ctx, "frmShzNofushoOut")
                Try
                    PressKey(frm, 9)
                Finally
                    frm.Close()
                End Try
            End Sub)

        Assert.True(messages.Count = 0, String.Join(vbLf, messages))
        ' Only the first sorted file is read; the slip's three copies are expected to be in that
        ' one file.
        Dim lines() As String = File.ReadAllLines(OutputFiles(folder)(0))
        For Each copy As String In New String() {"(01)", "(02)", "(03)"}
            ' Each of the three copies, (01) to (03), must carry the year as the two-digit "08".
            Assert.Contains("Text" & vbTab & "NofushoNendo" & copy & vbTab & "08", lines)
        Next
    End Sub

End Class
