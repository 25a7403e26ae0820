Partial Public Class frmChooseCompany

    ''' <summary>
    ''' New Company: a new save is copied into Company\ from the blank save beside the exe (Player 1
    ''' and Pilot 1, no Company row), and the start-company wizard runs on it so the player names
    ''' the company and picks its first base. A save the wizard made a company in is named after the
    ''' company, as the AH1 import names its saves, listed, and opened as a new game; one it did not
    ''' (cancelled, or not enough cash) is deleted again.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        If Not System.IO.Directory.Exists(myAppPath & "\Company") Then System.IO.Directory.CreateDirectory(myAppPath & "\Company")
        Dim newDBPath As String = myAppPath & "\Company\NewCompany" & Now.ToString("yyyyMMddHHmmss") & ".db"
        Try
            System.IO.File.Copy(myAppPath & "blankPlayer.db", newDBPath)
        Catch ex As Exception
            XtraMessageBox.Show("An error occured saving the company file!", "Error saving company file", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' Company_do_start and what it calls work on the save that myPlayerConnectionString names.
        Dim oldConnectionString As String = myPlayerConnectionString
        myPlayerConnectionString = "data source=" & newDBPath
        ' The list shows a save only in the mode (XP, MFS) it was made for.
        If is_XP Then Env_Save_Value("FSVer", "XP")
        If is_MFS Then Env_Save_Value("FSVer", "MFS")

        Company_do_start()

        Dim sqlCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()
        Dim newName As Object = New Devart.Data.SQLite.SQLiteCommand("SELECT CompanyName FROM Company WHERE CompanyId = 1", sqlCon).ExecuteScalar
        sqlCon.Close()
        myPlayerConnectionString = oldConnectionString
        Devart.Data.SQLite.SQLiteConnection.ClearAllPools(True)

        If newName Is Nothing OrElse IsDBNull(newName) Then
            Kill(newDBPath)
            Exit Sub
        End If

        Dim CompanyFileName As String = newName.ToString & Now.ToLongTimeString
        For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
            CompanyFileName = CompanyFileName.Replace(c, "")
        Next
        If Not System.IO.File.Exists(myAppPath & "\Company\" & CompanyFileName & ".db") Then
            System.IO.File.Move(newDBPath, myAppPath & "\Company\" & CompanyFileName & ".db")
            newDBPath = myAppPath & "\Company\" & CompanyFileName & ".db"
        End If

        populate_table()
        selectedCompany = newDBPath
        playerDBPath = newDBPath
        hasNewGame = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Company saves are plain SQLite files: the chooser's connections name SQLiteCrypt but give no
    ''' password, and there is no key here to open a save that is encrypted. So there is nothing to
    ''' convert; a file in Company\ that is not a plain SQLite database is left as it is (the list
    ''' skips it) and named on the console.
    ''' </summary>
    Private Sub do_encryption_check()
        If Not System.IO.Directory.Exists(myAppPath & "\Company") Then Exit Sub
        For Each myFile As String In System.IO.Directory.GetFiles(myAppPath & "\Company")
            Dim myHeader(15) As Byte
            Try
                Using myStream As System.IO.FileStream = System.IO.File.OpenRead(myFile)
                    myStream.Read(myHeader, 0, 16)
                End Using
            Catch
            End Try
            If System.Text.Encoding.ASCII.GetString(myHeader) <> "SQLite format 3" & ControlChars.NullChar Then
                Console.WriteLine("Not a plain SQLite company save: " & myFile)
            End If
        Next
    End Sub

End Class
