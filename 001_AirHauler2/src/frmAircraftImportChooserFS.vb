' Lists the aircraft.cfg files found under the simulator folder whose title is not yet in the
' Aircraft table, and imports one of them. The user can pick a list entry, browse to a specific
' .cfg file, or run a live SimConnect import form. On load in WideFS mode with no stored path, the
' form asks for the simulator executable and derives its folder into FSPath, which the scan then
' reads. The import button passes the chosen config path to parse_aircraft_FS, opens the details
' form on success and closes the chooser.
Imports System.IO
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Public Class frmAircraftImportChooserFS
    Structure ImportListTemplate
        Public ConfigPath As String
        Public AircraftName As String
        Public AircraftManufacturer As String
    End Structure

    ''' <summary>
    ''' Starts with one empty element that ReDim Preserve grows as unimported aircraft are found;
    ''' ListBox1 is filled from it.
    ''' </summary>
    Dim myCustomPlanes(0) As ImportListTemplate

    Dim FSPath As String = ""


    Private Sub frmAircraftImportChooserFS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FSPath = myFSPath

        If isWideFS = True Then
            If myFSPath = "" Then
                ' Cancelling here, or in the file dialog below, leaves the form open with an empty
                ' list because the scan is never run.
                If MsgBox("AirHauler will now ask you for your Flight Simulator installation path on the network", MsgBoxStyle.OkCancel, AppName) = MsgBoxResult.Cancel Then Exit Sub
                OpenFileDialog1.Title = "Select FS EXE File path"
                If myFSVer = "X" Then
                    OpenFileDialog1.FileName = "fsx.exe"
                ElseIf myFSVer = "XP" Then
                    OpenFileDialog1.FileName = "X-Plane.exe"
                End If

                OpenFileDialog1.InitialDirectory = "C:\"
                OpenFileDialog1.Filter = "Executable Files (*.exe)|*.exe"
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    FSPath = OpenFileDialog1.FileName
                Else
                    Exit Sub
                End If

                If Not File.Exists(FSPath) Then
                    MsgBox("Flight Simulator path invalid - aborting import!", MsgBoxStyle.Exclamation, AppName & " - incorrect path!")
                    Exit Sub
                End If
                ' Keeps the path up to and including the last backslash, so "C:\FS\fsx.exe"
                ' becomes "C:\FS\", which is also saved to wideFSPath.
                FSPath = Microsoft.VisualBasic.Left(FSPath, InStrRev(FSPath, "\", , CompareMethod.Binary))
                If Microsoft.VisualBasic.Right(FSPath, 1) <> "\" Then FSPath = FSPath & "\"
                wideFSPath = FSPath
            Else

            End If
        End If

        populate_custom_aircraft_list()
    End Sub

    Public Sub populate_custom_aircraft_list()
        Cursor.Current = Cursors.WaitCursor
        Dim myFSAircraftLocation As String = ""
        myFSAircraftLocation = FSPath & "\"
        Dim iPlane As Integer = 0

        ' A missing folder returns at once and the list stays empty.
        If Not Directory.Exists(myFSAircraftLocation) Then Exit Sub
        Dim outFile As String = Nothing
        ' Searches the whole folder tree recursively, so every aircraft.cfg at any depth is
        ' checked.
        Dim myFiles = Directory.GetFiles(myFSAircraftLocation, "aircraft.cfg", SearchOption.AllDirectories)
        Dim di As New IO.DirectoryInfo(myFSAircraftLocation)
        Dim diar1 As IO.FileInfo
        Dim mylines(2) As String
        Dim cfg As String

        ' A single connection serves every duplicate lookup in the loop and is closed once the
        ' scan finishes.
        Dim sqlConnection1 As New SQLiteConnection(myStaticConnectionString)
        sqlConnection1.Open()

        For Each outFile In myFiles
            Console.WriteLine("FILE FOUND: " & outFile)


            mylines = New String(3) {}
            mylines = get_aircraft_details_FS(outFile)
            cfg = Replace(outFile, FSPath, "")
            cfg = outFile

            If mylines(0) = "" Or mylines(2) = "0" Then 'if no aircraft title found in config file we ignore as corrupt file
            Else

                Dim isAlreadyImported As Boolean = False
                ' Takes the title from the [fltsim.0] section and removes double quotes, so it
                ' compares with AircraftTitle as stored.
                Dim myTitle As String = Trim(getIniString("[fltsim." & 0 & "]", "title", cfg, 0))
                myTitle = Replace(myTitle, """", "")
                Dim cmd5 As SQLiteCommand = New SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftTitle = @mytitle", sqlConnection1)
                cmd5.Parameters.AddWithValue("@mytitle", myTitle)
                Dim dr5 As SQLiteDataReader = cmd5.ExecuteReader
                ' Any matching row marks the aircraft as imported already, and it is left out of
                ' the list.
                If dr5.HasRows Then isAlreadyImported = True
                dr5.Close()
                cmd5 = Nothing
                dr5 = Nothing

                If Not isAlreadyImported Then
                    ' iPlane counts the stored entries, so each new aircraft extends the array by
                    ' exactly one slot.
                    ReDim Preserve myCustomPlanes(iPlane)
                    myCustomPlanes(iPlane).ConfigPath = outFile
                    myCustomPlanes(iPlane).AircraftName = Trim(mylines(0))
                    myCustomPlanes(iPlane).AircraftManufacturer = Trim(mylines(1))
                    iPlane = iPlane + 1
                End If
            End If
        Next

        sqlConnection1.Close()

        Dim i1 As Integer = 0
        For i1 = 0 To myCustomPlanes.Length - 1
            ' Slots whose manufacturer is Nothing, such as the initial empty element when nothing
            ' was found, are not listed.
            If Not IsNothing(myCustomPlanes(i1).AircraftManufacturer) Then
                ' Pads the manufacturer to 70 characters and adds a tab before the name, so the
                ' names line up in a column.
                ListBox1.Items.Add(myCustomPlanes(i1).AircraftManufacturer.PadRight(70) & Chr(9) & myCustomPlanes(i1).AircraftName)
            End If
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If System.IO.Directory.Exists(myFSPath) Then
            OpenFileDialog1.InitialDirectory = myFSPath & "\"
        Else
            OpenFileDialog1.InitialDirectory = myFSPath
        End If
        OpenFileDialog1.Filter = "Aircraft Config (*.cfg)|*.cfg"
        OpenFileDialog1.FileName = ""
        Dim myfile As String = ""
        Dim r As DialogResult = OpenFileDialog1.ShowDialog()
        If r = System.Windows.Forms.DialogResult.OK Then
            ' Choosing a file also selects the specific-file option, so the import button reads
            ' txtConfigPath instead of the list.
            RadioSpecific.Checked = True
            myfile = OpenFileDialog1.FileName
            txtConfigPath.Text = myfile
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim myResult As Integer = 0
        ' Resets the shared myAirImport array before parsing.
        ReDim myAirImport(0)

        If RadioList.Checked Then
            If ListBox1.SelectedIndex < 0 Then
                MsgBox("Please select an aircraft to import!", MsgBoxStyle.Exclamation, AppName)
                Exit Sub
            Else
                myResult = parse_aircraft_FS(myCustomPlanes(ListBox1.SelectedIndex).ConfigPath)
            End If
        Else
            myResult = parse_aircraft_FS(txtConfigPath.Text)
        End If

        ' A positive result is passed to frmStaticAircraftDetails as its first argument. Zero
        ' shows a failure message, and any other value shows no message, but the chooser closes in
        ' every case.
        If myResult > 0 Then
            MessageBox("Aircraft Imported Sucessfully!" & vbCrLf & vbCrLf & "Please review Aircraft details and " &
                       "adjust as necessary!", "Import Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Dim frmSACDetails As New frmStaticAircraftDetails(myResult, 1, False, Nothing)
            frmSACDetails.StartPosition = FormStartPosition.CenterParent
            Dim dialog As DialogResult = frmSACDetails.ShowDialog()
            frmSACDetails.Dispose()

            ' Refreshes the buy-aircraft list, if that form is open, so the new aircraft appears
            ' there.
            If isMyBuyAircraftOpen Then
                myBuyAircraft.populate_aircraft_list()
            End If
        ElseIf myResult = 0 Then
            MessageBox("Unable to import Aircraft! Sorry!" & vbCrLf & vbCrLf & "Check your file path, and please check the AirHauler2 Forums for hints about importing this aircraft", "Import Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub RadioSpecific_CheckedChanged(sender As Object, e As EventArgs) Handles RadioSpecific.CheckedChanged

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' The SimConnect form is disposed whether or not it returns OK, but the aircraft form is
        ' refreshed only after OK.
        If MessageBox("Please start Microsoft Flight Simulator and load your chosen Aircraft for import." & vbCrLf &
               vbCrLf & "When in the cockpit, in MFS, press Ok here to open the import screen!", "Import From Simconnect", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
            Dim frmImport As New MFS_ACF_Import()
            frmImport.StartPosition = FormStartPosition.CenterParent
            Dim dialog As DialogResult = frmImport.ShowDialog()

            If dialog = Windows.Forms.DialogResult.OK Then
                frmImport.Dispose()

                If isMyAircraftOpen Then
                    myAircraftForm.populate_aircraft()
                End If
            Else
                frmImport.Dispose()
            End If

        End If
    End Sub
End Class
