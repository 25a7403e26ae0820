' The program keeps its state in modules and opens windows: its tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What frmMain's Load sets up after the licence check (which always refuses here), so tests
''' begin behind it: the paths beside the program, a fresh copy of the shipped static data and a
''' company save made from the shipped blank save, their connection strings, then INI_load_company,
''' update_schema and Initial_company_setup, as go_Load runs them. Modal windows (dialogs, message
''' boxes) are answered through Answer and AnswerMessageBoxes; the main window is shown as the
''' screens' MDI host through ShowMain, and a test's windows are closed by CloseWindows.
''' </summary>
Public Module TestEnv
    Public ReadOnly BinDir As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & "/"

    ''' <summary>A new company save from blankPlayer.db (player 1 and pilot 1, no company yet).</summary>
    Public Function NewSave() As String
        ' Answers an earlier test left waiting would take this one's windows.
        ForgetAnswers()
        BoxCaptions.Clear()
        BoxTexts.Clear()
        FreshDataFiles()
        NavDBPath = myAppPath & "NavDB.db"
        NPCDBPath = myAppPath & "NPC.db"
        myNavConnectionString = "Data Source=" & NavDBPath
        myNPCConnectionString = "Data Source=" & NPCDBPath
        myMainForm.set_up_static_data()
        myMainForm.set_up_data()
        INI_load_company()
        update_schema()
        Initial_company_setup()
        Return playerDBPath
    End Function

    ''' <summary>
    ''' Paths, the folders beside the program (AppPathDirectoryCheck) and fresh copies of StaticTemp.db
    ''' and blankPlayer.db, as frmMain's Load leaves them before set_up_static_data; no connection
    ''' string is built and no data step is run.
    ''' </summary>
    Public Sub FreshDataFiles()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ah2-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        myAppPath = BinDir
        If myMainForm Is Nothing OrElse myMainForm.IsDisposed Then myMainForm = New frmMain
        staticDBPath = Path.Combine(dir, "static.db")
        File.Copy(BinDir & "StaticTemp.db", staticDBPath)
        playerDBPath = Path.Combine(dir, "company.db")
        File.Copy(BinDir & "blankPlayer.db", playerDBPath)
        myMainForm.AppPathDirectoryCheck()
    End Sub

    ''' <summary>A new save with a company, made through the start-company wizard as the chooser does.</summary>
    Public Function NewCompany(Optional name As String = "Test Air", Optional icao As String = "KAWO") As String
        NewSave()
        StartCompany(name, icao)
        Return playerDBPath
    End Function

    ' Runs the start-company wizard on the open save, answered with a name and a first base.
    Public Sub StartCompany(name As String, icao As String)
        Answer(Of frmStartCompany)(Sub(f)
                                       f.txtCompanyName.Text = name
                                       f.cboICAO.EditValue = icao
                                       f.DialogResult = DialogResult.OK
                                   End Sub)
        ' The wizard ends by offering a transfer of personal cash to the company: declined here.
        Answer(Of frmTransferPersonalCash)(Sub(f) f.DialogResult = DialogResult.Cancel)
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        Company_do_start()
        AnswerMessageBoxes()
    End Sub

    ''' <summary>
    ''' Shows frmMain as its Load leaves it once the licence check has passed, without that Load
    ''' (whose first step is the check, which always refuses here; what follows it NewSave has
    ''' done): the screens the ribbon opens are its MDI children, and those show only inside a
    ''' shown parent.
    ''' </summary>
    Public Function ShowMain() As frmMain
        Dim main = myMainForm
        If Not main.Visible Then
            Dim load = GetType(frmMain).GetMethod("Main_Load", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            RemoveHandler main.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), main, load), EventHandler)
            main.RibbonControl1.Enabled = True
            main.Show()
        End If
        Application.DoEvents()
        Return main
    End Function

    ' Clicks a bar or ribbon item as the user does, raising its ItemClick, and lets the windows it
    ' opens show.
    Public Sub ClickItem(item As DevExpress.XtraBars.BarItem)
        item.GetType().GetMethod("PerformItemClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(item, {Nothing})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a ribbon item of the main window, shown as the MDI host behind the licence check.</summary>
    Public Sub ClickRibbon(item As DevExpress.XtraBars.BarItem)
        ShowMain()
        ClickItem(item)
    End Sub

    ''' <summary>Clicks a ribbon item of the main window and returns the one window of type T it opened.</summary>
    Public Function OpenFromRibbon(Of T As Form)(item As DevExpress.XtraBars.BarItem) As T
        ClickRibbon(item)
        Return OpenWindow(Of T)()
    End Function

    ''' <summary>The one open window of type T (the one the program just opened).</summary>
    Public Function OpenWindow(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Closes every window but the main one (the main one's screens too) and hides the main one
    ''' again; message boxes are no longer answered and answers still waiting are dropped.
    ''' </summary>
    Public Sub CloseWindows()
        ForgetAnswers()
        Dim open = Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot myMainForm)
        If myMainForm IsNot Nothing AndAlso Not myMainForm.IsDisposed Then open = open.Union(myMainForm.MdiChildren)
        For Each f In open.ToList()
            f.Close()
            f.Dispose()
        Next
        If myMainForm IsNot Nothing AndAlso Not myMainForm.IsDisposed Then myMainForm.Hide()
        Application.DoEvents()
    End Sub

    Private ReadOnly waiting As New List(Of Timer)

    ''' <summary>
    ''' When a window of type T opens, act on it once (set its fields, click, close). Where ready
    ''' is given, the window is left until ready(f) holds (one that fills itself after it opens), or
    ''' 30 seconds have passed, so the test fails rather than waits. A dialog the act leaves without
    ''' a result is then cancelled, so a broken step fails instead of waiting. An answer still
    ''' waiting when the test ends is dropped (CloseWindows, NewSave): it cannot take a later
    ''' test's window.
    ''' </summary>
    Public Sub Answer(Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Dim timer As New Timer With {.Interval = 50}
        Dim giveUp As Date = Date.MaxValue
        waiting.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   If ready IsNot Nothing Then
                                       If giveUp = Date.MaxValue Then giveUp = Now.AddSeconds(30)
                                       If Not ready(f) AndAlso Now < giveUp Then Return
                                   End If
                                   timer.Stop()
                                   waiting.Remove(timer)
                                   timer.Dispose()
                                   act(f)
                                   If Not f.IsDisposed AndAlso f.Modal AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers the next airport chooser: searches for icao and takes it.</summary>
    Public Sub ChooseAirport(icao As String)
        Answer(Of frmSDAirportChooser)(Sub(f)
                                           f.txtICAO.Text = icao
                                           f.btnSearch.PerformClick()
                                           f.btnOK.PerformClick()
                                       End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next fleet chooser once its list has loaded: the ids of the aircraft it offers
    ''' go into offered, and fleetId is taken.
    ''' </summary>
    Public Sub ChooseFleetAircraft(fleetId As Integer, offered As List(Of Integer))
        Answer(Of frmSDFleetChooser2)(Sub(c)
                                          For r = 0 To c.GridView1.RowCount - 1
                                              offered.Add(CInt(c.GridView1.GetRowCellValue(r, "ID")))
                                              If offered.Last() = fleetId Then c.GridView1.FocusedRowHandle = r
                                          Next
                                          c.SimpleButton1.PerformClick()
                                      End Sub, Function(c) c.GridView1.RowCount > 0)
    End Sub

    ''' <summary>The caption and the text of each message box answered since NewSave, in turn.</summary>
    Public ReadOnly BoxCaptions As New List(Of String)
    Public ReadOnly BoxTexts As New List(Of String)
    Private answering As Timer

    ' Answers every message box that opens with the first of the given buttons it has (closing it
    ' where it has none), until called again with none.
    Public Sub AnswerMessageBoxes(ParamArray results() As DialogResult)
        If results.Length = 0 Then
            AnswerBoxesWith(Nothing)
        Else
            AnswerBoxesWith(Function(caption) results)
        End If
    End Sub

    ' As above, with the button chosen by each box's caption (OK where the box has no such button).
    Public Sub AnswerMessageBoxes(byCaption As Func(Of String, DialogResult))
        AnswerBoxesWith(Function(caption) {byCaption(caption), DialogResult.OK})
    End Sub

    Private Sub AnswerBoxesWith(choose As Func(Of String, DialogResult()))
        If answering IsNot Nothing Then answering.Dispose()
        answering = Nothing
        If choose Is Nothing Then Return
        answering = New Timer With {.Interval = 50}
        AddHandler answering.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" Then
                                               BoxCaptions.Add(f.Text)
                                               BoxTexts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
                                               Dim buttons = AllControls(f).OfType(Of Button)().ToList()
                                               Dim b = choose(f.Text).Select(Function(r) buttons.FirstOrDefault(Function(x) x.DialogResult = r OrElse x.Text.Replace("&", "") = r.ToString())).FirstOrDefault(Function(x) x IsNot Nothing)
                                               If b IsNot Nothing Then b.PerformClick() Else f.Close()
                                           End If
                                       Next
                                   End Sub
        answering.Start()
    End Sub

    ' Stops answering message boxes and drops the answers still waiting.
    Private Sub ForgetAnswers()
        AnswerBoxesWith(Nothing)
        For Each t In waiting.ToList()
            t.Dispose()
        Next
        waiting.Clear()
    End Sub

    ''' <summary>A control and everything inside it.</summary>
    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Runs the message loop for a while.</summary>
    Public Sub Pump(ms As Integer)
        PumpUntil(Function() False, ms / 1000)
    End Sub

    ''' <summary>Runs the message loop until done() or the seconds have passed.</summary>
    Public Sub PumpUntil(done As Func(Of Boolean), Optional seconds As Double = 10)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Writes what the screen (the Xvfb display) shows of a window to a PNG in the folder
    ''' named by AH2_SCREENSHOTS, when it is set.</summary>
    Public Sub Screenshot(f As Form, name As String)
        Dim dir As String = Environment.GetEnvironmentVariable("AH2_SCREENSHOTS")
        If String.IsNullOrEmpty(dir) Then Return
        f.BringToFront()
        Pump(500)
        Dim r As Drawing.Rectangle = Drawing.Rectangle.Intersect(f.Bounds, Screen.PrimaryScreen.Bounds)
        Using bmp As New Drawing.Bitmap(r.Width, r.Height)
            Using g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
                g.CopyFromScreen(r.Location, Drawing.Point.Empty, r.Size)
            End Using
            bmp.Save(Path.Combine(dir, name), Drawing.Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>One value from the open company save; @p0, @p1… take the values.</summary>
    Public Function PlayerScalar(sql As String, ParamArray values() As Object) As Object
        Return OnPlayerSave(sql, values, Function(cmd) cmd.ExecuteScalar())
    End Function

    ''' <summary>Runs one statement on the open company save (for time that has to pass, or a change the program has no function for); @p0, @p1… take the values.</summary>
    Public Sub PlayerExecute(sql As String, ParamArray values() As Object)
        OnPlayerSave(sql, values, Function(cmd) cmd.ExecuteNonQuery())
    End Sub

    ' Runs the statement with its values on a connection of its own to the open company save.
    Private Function OnPlayerSave(sql As String, values() As Object, run As Func(Of Devart.Data.SQLite.SQLiteCommand, Object)) As Object
        Using con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            con.Open()
            Using cmd As New Devart.Data.SQLite.SQLiteCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return run(cmd)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A fleet aircraft of catalogue type aircraftId (1 is the C172) at icao, as the purchase
    ''' screens add it (config 1 cargo, 2 passengers), the company's unless it is the player's own
    ''' or a VA's; rated: the player holds a type rating for it. Returns its FleetId.
    ''' </summary>
    Public Function AddAircraft(icao As String, Optional aircraftId As Integer = 1, Optional config As Integer = 1, Optional personal As Boolean = False, Optional va As Boolean = False, Optional rated As Boolean = False) As Integer
        Dim id As Integer = New Aircraft(aircraftId).Add_to_Fleet(icao, 0, Now, config, 0, personal, va)
        If rated Then Call New Pilot(1).Add_Type_Rating(New FleetAircraft(id).FlightSimType, Now.AddDays(-1))
        Return id
    End Function

    ''' <summary>A port of this machine that nothing listens on.</summary>
    Public Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>A mission contact generated at icao, as the housekeeping does. Returns its NPCId.</summary>
    Public Function NewContact(icao As String) As Integer
        NPC_Generate_for_ICAO(icao)
        Return CInt(PlayerScalar("SELECT NPCId FROM NPC WHERE NPCDefaultICAO = @p0", icao))
    End Function

    ''' <summary>Accepts a cargo job as the job screens do once the player says yes: in progress, its goods waiting at its departure airport.</summary>
    Public Sub AcceptJob(jobId As Integer)
        PlayerExecute("UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = @p0", jobId)
        CargoJob_Move_JobGoods_to_BaseCargo(jobId)
    End Sub
End Module

''' <summary>A test that opens windows: they are closed after it, and answers it left waiting are dropped.</summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        CloseWindows()
    End Sub
End Class

''' <summary>
''' The online-service stand-in (stubs/OnlineService), started with mono for one test on a free
''' port of this machine, with its shipped seed or the records given; the open company save is
''' pointed at it through its Env rows (VAURL, AH2WebURL, StockQuoteURL) and Initial_company_setup. Dispose stops it.
''' </summary>
Public NotInheritable Class OnlineServiceStandIn
    Implements IDisposable

    Private ReadOnly service As Process
    Private ReadOnly seedDir As String
    Public ReadOnly Port As Integer

    ''' <summary>seed: table name to its records, one record a line in the stand-in's layout; none: the shipped seed.</summary>
    Public Sub New(Optional seed As IDictionary(Of String, String()) = Nothing)
        ' Built beside the tests, under the same configuration (tests/bin/<config>/net48/).
        Dim config As String = New DirectoryInfo(BinDir).Parent.Name
        Dim exe As String = Path.GetFullPath(Path.Combine(BinDir, "../../../../../stubs/OnlineService/bin", config, "net48/OnlineService.exe"))
        If Not File.Exists(exe) Then Throw New FileNotFoundException("OnlineService.exe is not built", exe)

        Port = FreePort()

        Dim args As String = """" & exe & """ " & Port
        If seed IsNot Nothing Then
            seedDir = Path.Combine(Path.GetTempPath(), "ah2-va-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(seedDir)
            For Each t In seed
                File.WriteAllLines(Path.Combine(seedDir, t.Key & ".txt"), t.Value)
            Next
            args &= " """ & Path.Combine(Path.GetDirectoryName(exe), "www") & """ """ & seedDir & """"
        End If
        service = Process.Start(New ProcessStartInfo("mono", args) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        AddHandler service.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing Then Console.WriteLine("[va] " & e.Data)
        AddHandler service.ErrorDataReceived, Sub(s, e) If e.Data IsNot Nothing Then Console.WriteLine("[va!] " & e.Data)
        service.BeginOutputReadLine()
        service.BeginErrorReadLine()
        WaitUntilListening()

        Env_Save_Value("VAURL", "http://127.0.0.1:" & Port & "/AH2/")
        Env_Save_Value("AH2WebURL", "http://127.0.0.1:" & Port & "/")
        Env_Save_Value("StockQuoteURL", "http://127.0.0.1:" & Port & "/")
        Initial_company_setup()
    End Sub

    Private Sub WaitUntilListening()
        Dim until As Date = Now.AddSeconds(20)
        Do
            Try
                Using client As New Net.Sockets.TcpClient()
                    client.Connect(Net.IPAddress.Loopback, Port)
                    Return
                End Using
            Catch ex As Net.Sockets.SocketException
                If service.HasExited OrElse Now > until Then Throw New InvalidOperationException("the online-service stand-in did not start")
                Threading.Thread.Sleep(50)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not service.HasExited Then service.Kill()
        service.WaitForExit(5000)
        service.Dispose()
        If seedDir IsNot Nothing Then Directory.Delete(seedDir, True)
    End Sub
End Class
