''' <summary>
''' Set-up for the data tests: the shipped data files copied fresh, as go_Load finds them before
''' its data steps run, and the online service stand-in on this machine.
''' </summary>
Public Module DataSetup
    ''' <summary>
    ''' Paths and fresh copies of StaticTemp.db and blankPlayer.db, as frmMain's Load leaves them
    ''' before set_up_static_data; no connection string is built and no data step is run.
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
    End Sub

    ''' <summary>Every table and column of a database file, as its CREATE TABLE statements (the indexes are made by update_schema itself).</summary>
    Public Function Schema(file As String) As String
        Using con As New Devart.Data.SQLite.SQLiteConnection("Data Source=" & file)
            con.Open()
            Using cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT name || ': ' || sql FROM sqlite_master WHERE type = 'table' ORDER BY name", con)
                Using reader = cmd.ExecuteReader()
                    Dim lines As New List(Of String)
                    While reader.Read()
                        lines.Add(reader.GetString(0))
                    End While
                    Return String.Join(vbLf, lines)
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Starts the online service stand-in on a free port and points the open company at it
    ''' (Env rows VAURL and AH2WebURL, which Initial_company_setup reads).
    ''' </summary>
    Public Function StartOnlineService() As Process
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        ' Built beside the tests' own build, under the same configuration (tests/bin/<config>/net48/).
        Dim config As String = New DirectoryInfo(BinDir).Parent.Name
        Dim exe As String = Path.GetFullPath(Path.Combine(BinDir, "../../../../../stubs/OnlineService/bin", config, "net48/OnlineService.exe"))
        Dim service = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' It prints one line once it listens.
        service.StandardOutput.ReadLine()
        Env_Save_Value("VAURL", "http://127.0.0.1:" & port & "/AH2/")
        Env_Save_Value("AH2WebURL", "http://127.0.0.1:" & port & "/")
        Return service
    End Function
End Module
