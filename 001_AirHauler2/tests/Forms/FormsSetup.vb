''' <summary>
''' Points the open company at the online-service stand-in on this machine (started once per test
''' run, in the tests' own process), as the Env rows VAURL and AH2WebURL do; makes the player a
''' member of a new virtual airline through the program's own dialogs.
''' </summary>
Public Module FormsSetup
    Private serviceUrl As String

    Public Sub UseOnlineService()
        If serviceUrl Is Nothing Then
            Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            listener.Start()
            Dim port As Integer = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
            listener.Stop()
            ' The stand-in is built beside the tests' own configuration (bin/<Configuration>/net48);
            ' it serves from a background thread of this process, so it ends with the run.
            Dim config As String = Path.GetFileName(Path.GetDirectoryName(BinDir.TrimEnd("/"c)))
            Dim home As String = Path.GetFullPath(Path.Combine(BinDir, "..", "..", "..", "..", "..", "stubs", "OnlineService", "bin", config, "net48"))
            Dim main = Reflection.Assembly.LoadFrom(Path.Combine(home, "OnlineService.exe")).EntryPoint
            Dim args As String() = {port.ToString(), Path.Combine(home, "www"), Path.Combine(home, "seed")}
            Dim server As New Threading.Thread(Sub() main.Invoke(Nothing, New Object() {args})) With {.IsBackground = True}
            server.Start()
            serviceUrl = "http://127.0.0.1:" & port & "/"
            ' Ready once it answers.
            For i = 1 To 100
                Try
                    Using c As New Net.WebClient
                        c.DownloadString(serviceUrl & "Server.txt")
                    End Using
                    Exit For
                Catch ex As Net.WebException
                    Threading.Thread.Sleep(100)
                End Try
            Next
        End If
        Using con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            con.Open()
            For Each row In {({"VAURL", serviceUrl & "AH2/"}), ({"AH2WebURL", serviceUrl})}
                Using cmd As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Env (EnvItem, EnvStr, EnvValue, EnvBool) VALUES (@item, @str, 0, 0)", con)
                    cmd.Parameters.AddWithValue("@item", row(0))
                    cmd.Parameters.AddWithValue("@str", row(1))
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        VAURL = serviceUrl & "AH2/"
        AH2WebURL = serviceUrl
    End Sub

    ' The player registers with the service (frmNewVAUser) and founds a VA at KAWO with no capital
    ' (frmNewVACompany), as the VA menu's new-user and new-company dialogs do. Returns its id.
    Public Function JoinNewVA() As Integer
        Dim name As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 8)
        AnswerMessageBoxes(DialogResult.OK)
        Answer(Of frmNewVAUser)(Sub(f)
                                    f.txtUsername.Text = name
                                    f.txtPassword.Text = "secret"
                                    f.txtConfPassword.Text = "secret"
                                    f.txtEmail.Text = name & "@example.org"
                                    f.txtConfEmail.Text = name & "@example.org"
                                    f.txtLocation.Text = "KAWO"
                                    f.SimpleButton1.PerformClick()
                                    If f.DialogResult <> DialogResult.OK Then f.DialogResult = DialogResult.Cancel
                                End Sub)
        Using f As New frmNewVAUser
            f.ShowDialog()
        End Using
        Answer(Of frmNewVACompany)(Sub(f)
                                       f.txtCompany.Text = name & " Air"
                                       f.txtICAO.Text = "KAWO"
                                       f.txtPin.Text = "1234"
                                       f.SimpleButton1.PerformClick()
                                       If f.DialogResult <> DialogResult.OK Then f.DialogResult = DialogResult.Cancel
                                   End Sub)
        Using f As New frmNewVACompany
            f.ShowDialog()
        End Using
        AnswerMessageBoxes()
        Return New Player().VACompanyID
    End Function
End Module
