''' <summary>
''' Lists aircraft.cfg files found under the simulator's aircraft folder that are not yet in the
''' Aircraft table for the current simulator version, and imports the one the user picks. On load,
''' the simulator root is taken from myFSPath; under WideFS with no stored path, the user is asked
''' for the simulator executable instead. The folder is then scanned and the list filled. The import
''' button passes either the selected list entry or a typed or browsed path to parse_aircraft. A
''' positive result is treated as the new AircraftID and opens the details form in edit mode.
''' myCustomPlanes and ListBox1 share positions, so a list index selects the matching config path.
''' </summary>
Public Class frmAircraftImportChooser
    ''' <summary>
    ''' Starts with one empty slot that the first found aircraft reuses; if nothing is found, that
    ''' slot has no manufacturer and is never shown.
    ''' </summary>
    Private myCustomPlanes(0) As ImportListTemplate
    ''' <summary>
    ''' Simulator root folder ending in a backslash; the aircraft subfolder name is appended to it.
    ''' </summary>
    Private FSPath As String = ""

    Public Structure ImportListTemplate
        Public ConfigPath As String
        Public AircraftName As String
        Public AircraftManufacturer As String ' NOT type ICAO - because we're using freetext as Manufacturer may not be listed in the game, causing the final LEFT as ICAO to fail
    End Structure


    Private Sub frmAircraftImportChooser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FSPath = myFSPath
        If isWideFS = True Then
            ' The user is only asked when running under WideFS with no stored path; cancelling or
            ' choosing a missing file exits before the list is filled, leaving it empty.
            If myFSPath = "" Then
                If MsgBox("AirHauler will now ask you for your Flight Simulator installation path on the network", MsgBoxStyle.OkCancel, AppName) = MsgBoxResult.Cancel Then Exit Sub
                OpenFileDialog1.Title = "Select FS EXE File path"
                ' The executable name is only preset for X and XP; other versions keep whatever
                ' name the dialog already had.
                If myFSVer = "X" Then
                    OpenFileDialog1.FileName = "fsx.exe"
                ElseIf myFSVer = "XP" Then
                    OpenFileDialog1.FileName = "X-Plane.exe"
                End If
                OpenFileDialog1.InitialDirectory = "C:\"
                OpenFileDialog1.Filter = "Executable Files (*.exe)|*.exe"
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FSPath = OpenFileDialog1.FileName
                Else
                    Exit Sub
                End If
                If Not IO.File.Exists(FSPath) Then
                    MsgBox("Flight Simulator path invalid - aborting import!", MsgBoxStyle.Exclamation, AppName & " - incorrect path!")
                    Exit Sub
                End If
                ' convert looking like F:\Games\Microsoft Flight Simulator X\fsx.exe into F:\Games\Microsoft Flight Simulator X\
                FSPath = Strings.Left(FSPath, InStrRev(FSPath, "\"))
                ' Because InStrRev finds the last backslash and Left keeps it, the path normally
                ' already ends in one; this line only covers the case where it doesn't.
                If Not Strings.Right(FSPath, 1) = "\" Then FSPath = FSPath & "\"

                wideFSPath = FSPath
            Else
                ' do nothing - already have myFSPath
            End If
        End If
        ' Runs on every load path that doesn't exit early, including non-WideFS, where FSPath is
        ' simply myFSPath.
        populate_custom_aircraft_list()

    End Sub
    Public Sub populate_custom_aircraft_list()
        Dim myFullPath As String = ""
        ' Every FSX and P3D variant shares SimObjects\Airplanes and X-Plane uses Aircraft; an
        ' unrecognised version leaves the path empty, which the existence check below rejects.
        If myFSVer = "X" Then
            myFullPath = FSPath & "SimObjects\Airplanes\"
        ElseIf myFSVer = "X:SE" Then
            myFullPath = FSPath & "SimObjects\Airplanes\"
        ElseIf myFSVer = "P3D" Then
            myFullPath = FSPath & "SimObjects\Airplanes\"
        ElseIf myFSVer = "P3D2" Then
            myFullPath = FSPath & "SimObjects\Airplanes\"
        ElseIf myFSVer = "P3D3" Then
            myFullPath = FSPath & "SimObjects\Airplanes\"
        ElseIf myFSVer = "P3D4" Then
            myFullPath = FSPath & "SimObjects\Airplanes\"
        ElseIf myFSVer = "XP" Then
            myFullPath = FSPath & "Aircraft\"
        End If
        Dim myCounter As Integer = 0
        If Not IO.Directory.Exists(myFullPath) = True Then Exit Sub
        Dim di As IO.DirectoryInfo
        Dim di2 As New IO.DirectoryInfo(myFullPath)
        Dim dra As IO.FileInfo
        Dim filelist(2) As String
        Dim myConn As Devart.Data.SQLite.SQLiteConnection
        myConn = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()

        ' list the names of all files in the specified directory
        For Each di In di2.GetDirectories()
            Dim fileArray() As IO.FileInfo = di.GetFiles()
            For Each dra In fileArray
                ' check for "Aircraft.CFG" - if found, check it's validity and extract Manufacturer + Aircraft Name
                If UCase(dra.Name) = "AIRCRAFT.CFG" Then
                    ReDim filelist(2)
                    filelist = get_aircraft_details(dra.FullName)
                    ' An empty title from get_aircraft_details marks the config as unusable, and
                    ' it is skipped.
                    If filelist(0) = "" Then
                    Else
                        ' Here we have found an Aircraft.CFG, and it should have valid FS parsing values.
                        ' But first - check via the database if not already added.
                        ' If exists already, do not add and move on.
                        Dim IsAircraftExists As Boolean = False
                        Dim myCmd As Devart.Data.SQLite.SQLiteCommand
                        ' Duplicates are matched on simulator version, manufacturer and title,
                        ' using the untrimmed values, although the list stores trimmed ones.
                        myCmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftFSVersion = @fsver AND AircraftManufacturer = @manu AND AircraftTitle = @title", myConn)
                        myCmd.Parameters.AddWithValue("@fsver", myFSVer)
                        myCmd.Parameters.AddWithValue("@manu", filelist(1))
                        myCmd.Parameters.AddWithValue("@title", filelist(0))
                        Dim myRead As Devart.Data.SQLite.SQLiteDataReader
                        myRead = myCmd.ExecuteReader
                        If myRead.HasRows Then
                            IsAircraftExists = True
                        End If
                        myRead.Close()
                        myCmd = Nothing
                        myRead = Nothing
                        If IsAircraftExists = False Then
                            ' Grows the array by one per new aircraft; for example, a third find
                            ' sets myCounter 2 and the array to three slots.
                            ReDim Preserve myCustomPlanes(myCounter)
                            myCustomPlanes(myCounter).ConfigPath = dra.FullName
                            myCustomPlanes(myCounter).AircraftName = Trim(filelist(0))
                            myCustomPlanes(myCounter).AircraftManufacturer = Trim(filelist(1))
                            myCounter = myCounter + 1
                        End If
                    End If
                End If

            Next

        Next
        myConn.Close()
        Dim b As Integer = 0
        For b = 0 To myCustomPlanes.Length - 1
            If Not IsNothing(myCustomPlanes(b).AircraftManufacturer) Then
                ' PadRight(30) lines up the manufacturer column; longer names are not cut, so
                ' their tab position shifts.
                ListBox1.Items.Add(myCustomPlanes(b).AircraftManufacturer.PadRight(30) & vbTab & myCustomPlanes(b).AircraftName)
            End If
        Next


    End Sub

    ''' <summary>
    ''' Starts browsing in myFSPath's Aircraft folder rather than FSPath, so a path chosen under
    ''' WideFS on load is not used here.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If IO.Directory.Exists(myFSPath) Then
            OpenFileDialog1.InitialDirectory = myFSPath & "Aircraft\"
        Else
            OpenFileDialog1.InitialDirectory = "C:\"
        End If
        OpenFileDialog1.Filter = "Aircraft Config (*.cfg)|*.cfg"
        OpenFileDialog1.FileName = ""
        Dim myReturn As String = ""
        Dim myDialog As DialogResult = OpenFileDialog1.ShowDialog()
        If Not myDialog = Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Picking a file switches the import to the specific-path mode used in
        ' SimpleButton2_Click.
        RadioSpecific.Checked = True
        myReturn = OpenFileDialog1.FileName
        txtConfigPath.Text = myReturn
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim myReturn As Integer = 0
        ' Clears myAirImport to a single slot before parsing fills it.
        ReDim myAirImport(0)
        If RadioList.Checked Then
            If ListBox1.SelectedIndex < 0 Then
                MsgBox("Please select an aircraft to import!", MsgBoxStyle.Exclamation, AppName)
                Exit Sub
            End If
            ' Relies on list rows and myCustomPlanes sharing positions.
            myReturn = parse_aircraft(myCustomPlanes(ListBox1.SelectedIndex).ConfigPath)

        Else
            ' The text box path is passed as typed; checking it is left to parse_aircraft.
            myReturn = parse_aircraft(txtConfigPath.Text)
        End If
        ' Above zero means success with the new AircraftID, and zero means failure; a negative
        ' value shows neither message.
        If myReturn > 0 Then
            MessageBox("Aircraft Imported Sucessfully!" & vbNewLine & vbNewLine & _
                       "Please review Aircraft details and adjust as necessary!", "Import Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' now open frmStaticAircraftDetails to allow the 'ACTION=2 for EDIT mode
            Dim myDialog As DialogResult
            ' Arguments are the new AircraftID and action 2, which the existing comment marks as
            ' edit mode.
            Dim f As New frmStaticAircraftDetails(myReturn, 2, False, Nothing)
            ' * find myReturn = the AircraftID of the new Aircraft Added and parsed - in parse_aircraft()
            f.StartPosition = FormStartPosition.CenterParent
            myDialog = f.ShowDialog()
            f.Dispose()
            ' Refreshes the buy-aircraft list only while that form is open, so it shows the new
            ' aircraft.
            If isMyBuyAircraftOpen = True Then
                myBuyAircraft.populate_aircraft_list()
            End If
        ElseIf myReturn = 0 Then
            MessageBox("Unable to import Aircraft! Sorry!" & vbNewLine & vbNewLine & _
           "Check your file path, and please check the AirHauler2 Forums for hints about importing this aircraft", "Import Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' The list is refilled even though the form closes right after.
        populate_custom_aircraft_list()
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub RadioSpecific_CheckedChanged(sender As Object, e As EventArgs) Handles RadioSpecific.CheckedChanged
    End Sub
End Class
