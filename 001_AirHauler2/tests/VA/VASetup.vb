Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The online-service stand-in (stubs/OnlineService) for the VA tests: started with mono on a free
''' port of this machine with a seed folder written here, the open company save pointed at it
''' through its Env rows (VAURL, AH2WebURL) and Initial_company_setup, and stopped by Dispose.
''' </summary>
Public NotInheritable Class VAServiceStandIn
    Implements IDisposable

    Private ReadOnly service As Process
    Private ReadOnly seedDir As String
    Public ReadOnly Port As Integer

    ''' <summary>seed: table name to its records, one record a line in the stand-in's layout.</summary>
    Public Sub New(Optional seed As IDictionary(Of String, String()) = Nothing)
        Dim exe As String = FindServiceExe()
        seedDir = Path.Combine(Path.GetTempPath(), "ah2-va-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(seedDir)
        If seed IsNot Nothing Then
            For Each t In seed
                File.WriteAllLines(Path.Combine(seedDir, t.Key & ".txt"), t.Value)
            Next
        End If

        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()

        Dim www As String = Path.Combine(Path.GetDirectoryName(exe), "www")
        service = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & Port & " """ & www & """ """ & seedDir & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        AddHandler service.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing Then Console.WriteLine("[va] " & e.Data)
        AddHandler service.ErrorDataReceived, Sub(s, e) If e.Data IsNot Nothing Then Console.WriteLine("[va!] " & e.Data)
        service.BeginOutputReadLine()
        service.BeginErrorReadLine()
        WaitUntilListening()

        Env_Save_Value("VAURL", "http://127.0.0.1:" & Port & "/AH2/")
        Env_Save_Value("AH2WebURL", "http://127.0.0.1:" & Port & "/")
        Initial_company_setup()
    End Sub

    Private Shared Function FindServiceExe() As String
        Dim dir As New DirectoryInfo(BinDir)
        While dir IsNot Nothing
            Dim exe As String = Path.Combine(dir.FullName, "stubs", "OnlineService", "bin", "Debug", "net48", "OnlineService.exe")
            If File.Exists(exe) Then Return exe
            dir = dir.Parent
        End While
        Throw New FileNotFoundException("OnlineService.exe is not built")
    End Function

    Private Sub WaitUntilListening()
        Dim until As Date = Now.AddSeconds(20)
        Do
            Try
                Using client As New TcpClient()
                    client.Connect(IPAddress.Loopback, Port)
                    Return
                End Using
            Catch ex As SocketException
                If service.HasExited OrElse Now > until Then Throw New InvalidOperationException("the online-service stand-in did not start")
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    ''' <summary>Stops the stand-in; windows the program left on the hidden main window (a test
    ''' that failed before showing them) are closed with it.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In myMainForm.MdiChildren
            f.Close()
            f.Dispose()
        Next
        If Not service.HasExited Then service.Kill()
        service.WaitForExit(5000)
        service.Dispose()
        Directory.Delete(seedDir, True)
    End Sub
End Class

''' <summary>Seed records, sign-in and windows for the VA tests.</summary>
Public Module VASetup
    ' The seeded pilot: user 1 (ann, ann@example.com, password pw), founder and admin of VA 1
    ' "Ann Air" (cash 100,000, PIN 1234, home KAWO). User 2 (bob, bob@example.com, pw) is seeded
    ' where a test needs a second pilot.
    Public Const SeedUser As String = "1;ann;ann@example.com;pw;Seattle;Cadet;1"
    Public Const SeedBob As String = "2;bob;bob@example.com;pw;Spokane;Cadet;1"
    Public Const SeedCompany As String = "1;Ann Air;100000;ann;1;KAWO;1234;;0;0;0;0;None;0;;0;True"
    Public Const SeedBase As String = "KAWO;0;1000;5000;1"

    ''' <summary>A pilot record of a VA: all permissions True or all False, with the pay held.</summary>
    Public Function SeedPilot(userId As Integer, name As String, company As Integer, admin As Boolean, Optional payHeld As Double = 0) As String
        Dim flag As String = If(admin, "True", "False")
        Return userId & ";" & name & ";1;0;0;0;0;2024-01-01 00:00:00;;" & String.Join(";", Enumerable.Repeat(flag, 3)) &
            ";0;2024-01-01 00:00:00;" & String.Join(";", Enumerable.Repeat(flag, 10)) & ";" & company & ";" & payHeld
    End Function

    ''' <summary>A VA aircraft record (47 fields) of VA 1 at KAWO, free or booked out to a user.</summary>
    Public Function SeedAircraft(id As Integer, registry As String, Optional bookedTo As Integer = 0) As String
        Dim f(46) As String
        For i As Integer = 0 To 46
            f(i) = ""
        Next
        f(0) = id.ToString : f(1) = "1" : f(2) = "Caravan " & registry : f(3) = registry : f(4) = "C208" : f(6) = "Cessna Caravan"
        f(7) = "8000" : f(8) = "4500" : f(9) = "2200" : f(10) = "900" : f(12) = "3000" : f(13) = "3000" : f(14) = "100" : f(15) = "1000"
        f(17) = If(bookedTo > 0, "True", "False") : f(18) = bookedTo.ToString : f(21) = "1500000" : f(23) = "1" : f(24) = "KAWO" : f(46) = "FSX"
        Return String.Join(";", f)
    End Function

    ''' <summary>The seed of VA 1 with ann as its founder, plus the records given.</summary>
    Public Function AnnAirSeed(ParamArray more() As KeyValuePair(Of String, String())) As Dictionary(Of String, String())
        Dim seed As New Dictionary(Of String, String()) From {
            {"users", {SeedUser}},
            {"companies", {SeedCompany}},
            {"pilots", {SeedPilot(1, "ann", 1, True)}},
            {"bases", {SeedBase}}}
        For Each t In more
            If seed.ContainsKey(t.Key) Then seed(t.Key) = seed(t.Key).Concat(t.Value).ToArray() Else seed(t.Key) = t.Value
        Next
        Return seed
    End Function

    Public Function SeedTable(name As String, ParamArray records() As String) As KeyValuePair(Of String, String())
        Return New KeyValuePair(Of String, String())(name, records)
    End Function

    ''' <summary>Stores a VA login (and company) in the open save, as frmLogin and a join do.</summary>
    Public Sub SignIn(userId As Integer, user As String, company As Integer)
        Dim p As New Player
        p.VAUserId = userId
        p.VAUserName = user
        p.VAEmailAddress = user & "@example.com"
        p.VAUserPassword = "pw"
        p.VACompanyID = company
        p.Save()
    End Sub

    ''' <summary>The reply of a VA server route, through the program's own poster.</summary>
    Public Function VAPost(route As String, data As String) As String
        Return CStr(post_text_to_web(VAURL & route, data))
    End Function

    ''' <summary>Field i of VA 1's details record as ann reads it (1 name, 2 cash, 4 advert, 8 min
    ''' rank, 11 payout %, 12 hiring); "ERROR" when there is no such VA.</summary>
    Public Function AnnAirDetail(i As Integer) As String
        Dim s As String = VAPost("VA/getVADetails.aspx", "1;ann@example.com;pw;")
        If s = "ERROR" Then Return s
        Return Split(s, ";")(i)
    End Function

    Private host As Form

    ''' <summary>
    ''' The window of type T that the program opened as an MDI child of the main window. The main
    ''' window stays hidden behind the licence check, which keeps its children from showing, so the
    ''' child moves to a visible MDI window of the test's own and shows there (its Load runs then).
    ''' CloseMdiChild closes both.
    ''' </summary>
    Public Function ShowMdiChild(Of T As Form)() As T
        Dim f As T = myMainForm.MdiChildren.OfType(Of T)().Single()
        host = New Form With {.IsMdiContainer = True, .StartPosition = FormStartPosition.Manual, .Bounds = Screen.PrimaryScreen.WorkingArea, .Text = "MDI host"}
        host.Show()
        f.MdiParent = host
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Closes a window ShowMdiChild showed (unless it closed itself) and its host.</summary>
    Public Sub CloseMdiChild(f As Form)
        If Not f.IsDisposed Then f.Close() : f.Dispose()
        If host IsNot Nothing Then host.Close() : host.Dispose()
        host = Nothing
    End Sub

    ''' <summary>The VA dashboard as the Company Info button opens it for a signed-in member.</summary>
    Public Function OpenDashboard() As frmVA_Main
        myMainForm.Do_VA_Company()
        Return ShowMdiChild(Of frmVA_Main)()
    End Function

    ''' <summary>
    ''' As Answer; a dialog the act leaves without a result is then cancelled, so a step that
    ''' breaks fails the test instead of leaving the dialog waiting.
    ''' </summary>
    Public Sub AnswerOrCancel(Of T As Form)(act As Action(Of T))
        Answer(Of T)(Sub(f)
                         act(f)
                         If Not f.IsDisposed AndAlso f.Modal AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                     End Sub)
    End Sub

    Private noting As Timer

    ''' <summary>
    ''' As AnswerMessageBoxes, and adds the text of each message box it answers to seen. Called
    ''' with no results it stops.
    ''' </summary>
    Public Sub NoteMessageBoxes(seen As List(Of String), ParamArray results() As DialogResult)
        If noting IsNot Nothing Then noting.Dispose()
        noting = Nothing
        If results.Length = 0 Then Return
        noting = New Timer With {.Interval = 50}
        AddHandler noting.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" Then
                                            seen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
                                            Dim buttons = f.Controls.OfType(Of Button)().ToList()
                                            Dim b = results.Select(Function(r) buttons.FirstOrDefault(Function(x) x.DialogResult = r OrElse x.Text.Replace("&", "") = r.ToString())).FirstOrDefault(Function(x) x IsNot Nothing)
                                            If b IsNot Nothing Then b.PerformClick() Else f.Close()
                                        End If
                                    Next
                                End Sub
        noting.Start()
    End Sub

    ''' <summary>Writes what the screen (the Xvfb display) shows of a window to a PNG in the folder
    ''' named by AH2_SCREENSHOTS, when it is set.</summary>
    Public Sub Screenshot(f As Form, name As String)
        Dim dir As String = Environment.GetEnvironmentVariable("AH2_SCREENSHOTS")
        If String.IsNullOrEmpty(dir) Then Return
        f.BringToFront()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next
        Dim r As Drawing.Rectangle = Drawing.Rectangle.Intersect(f.Bounds, Screen.PrimaryScreen.Bounds)
        Using bmp As New Drawing.Bitmap(r.Width, r.Height)
            Using g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
                g.CopyFromScreen(r.Location, Drawing.Point.Empty, r.Size)
            End Using
            bmp.Save(Path.Combine(dir, name), Drawing.Imaging.ImageFormat.Png)
        End Using
    End Sub
End Module
