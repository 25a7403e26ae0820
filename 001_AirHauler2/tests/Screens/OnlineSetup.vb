Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The online-service stand-in (stubs/OnlineService) for the VA screens: started on a free port
''' with a seed folder written here, the company pointed at it through its Env rows VAURL and
''' AH2WebURL (Initial_company_setup run again to read them), and the player signed in to a VA
''' account and associated with the VA it belongs to, as the login and VA check do.
''' </summary>
Public Module OnlineSetup
    Private service As Process

    ''' <summary>Starts the service with the given seed tables (table name to its records).</summary>
    Public Sub StartOnlineService(seed As Dictionary(Of String, String()))
        Dim seedDir As String = Path.Combine(Path.GetTempPath(), "ah2-seed-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(seedDir)
        For Each table In seed
            File.WriteAllLines(Path.Combine(seedDir, table.Key & ".txt"), table.Value)
        Next

        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()

        ' The stand-in is built beside the tests' project, in the same configuration.
        Dim config As String = New DirectoryInfo(BinDir).Parent.Name
        Dim exe As String = Path.GetFullPath(Path.Combine(BinDir, "../../../../../stubs/OnlineService/bin", config, "net48/OnlineService.exe"))
        service = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port & " """ & BinDir & "www"" """ & seedDir & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler service.OutputDataReceived, Sub(s, e) Return
        service.BeginOutputReadLine()
        Dim started As Date = Now
        Do
            Try
                Using c As New TcpClient("127.0.0.1", port)
                End Using
                Exit Do
            Catch ex As SocketException
                If (Now - started).TotalSeconds > 20 Then Throw
                Threading.Thread.Sleep(100)
            End Try
        Loop

        Env_Save_Value("VAURL", "http://127.0.0.1:" & port & "/AH2/")
        Env_Save_Value("AH2WebURL", "http://127.0.0.1:" & port & "/")
        Initial_company_setup()
    End Sub

    Public Sub StopOnlineService()
        If service Is Nothing Then Return
        If Not service.HasExited Then service.Kill()
        service.Dispose()
        service = Nothing
    End Sub

    ''' <summary>
    ''' Signs the player in to a VA account (as the login dialog stores it) and associates the save
    ''' with the one VA the account belongs to (as the VA check does, answered Yes).
    ''' </summary>
    Public Sub JoinVA(userId As Integer, userName As String, email As String, password As String)
        Dim p As New Player
        p.VAUserId = userId
        p.VAUserName = userName
        p.VAUserPassword = password
        p.VAEmailAddress = email
        p.Save()
        AnswerMessageBoxes(DialogResult.Yes)
        Assert.True(VA_Check_Existing_Company())
        AnswerMessageBoxes()
    End Sub
End Module
