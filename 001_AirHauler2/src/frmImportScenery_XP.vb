' Imports X-Plane airport scenery into the SQLite game database: it reads ILS entries from
' earth_nav.dat, parses each selected apt.dat into in-memory airport, runway and gate lists, then
' writes those lists in one transaction. do_import_scenery fixes the order: build SceneryList from
' the checkboxes and the custom-scenery dialog, load Nav through process_ILS, run process_file
' over each folder, then call write_data. The form-level lists are the shared state between
' parsing and writing, and Nav must be filled before parsing because each airport's ILS flag is
' looked up in it as the airport is parsed. New airports get generated opening cost, rent, landing
' fee and fuel prices, while airports already in the table are updated in place and keep their
' existing financial columns.
Imports Devart.Data.SQLite
Public Class frmImportScenery_XP
    ''' <summary>
    ''' One ILS entry from earth_nav.dat; process_ILS fills the ICAO, the runway and a frequency
    ''' string such as 110.30, and find_in_nav compares only the ICAO.
    ''' </summary>
    Public Structure NavData
        Dim ICAO As String
        Dim HasILS As Boolean
        Dim Runway As String
        Dim Frequency As String
    End Structure

    ''' <summary>
    ''' Aircraft record; tanks() is an array field, so a new airData holds Nothing there until an
    ''' array is assigned to it.
    ''' </summary>
    Public Structure airData
        Dim ID As Integer
        Dim Title As String
        Dim Manufacturer As String
        Dim Type As String
        Dim UIVar As String
        Dim CruiseSpeed As Integer
        Dim FlapDamageSpeed As Integer
        Dim GearDamageSpeed As Integer
        Dim MaxWeight As Double
        Dim EmptyWeight As Double
        Dim MaxPax As Integer
        Dim CargoPositions As Integer
        Dim TotalCargoCapacity As Double
        Dim FuelStations As Integer
        Dim NumEngines As Integer
        Dim MaxFuelGallons As Double
        Dim Range As Integer
        Dim FuelBurnPerHour As Double
        Dim FuelType As Integer
        Dim CostNew As Double
        Dim isDefault As Integer
        Dim FSVersion As String
        Dim isRetractable As Integer
        Dim Size As String
        Dim Image As SQLiteBlob
        Dim isHelo As Integer
        Dim filename As String
        Dim Author As String
        Dim tankNum As Integer
        Dim tanks() As Double
    End Structure

    ''' <summary>
    ''' Parsed airport. Lat and Lon stay 0 until a datum row or a runway end sets them, and 0 is
    ''' what the rest of the code treats as unset. Runways, Gates, LongestRunway, hasLights and
    ''' hasILS are built up while the airport's block of rows is scanned.
    ''' </summary>
    Structure aptData
        Dim ICAO As String
        Dim Name As String
        Dim City As String
        Dim Region As String
        Dim Country As String
        Dim State As String
        Dim Lat As Double
        Dim Lon As Double
        Dim Runways As Integer
        Dim Gates As Integer
        Dim Alt As Integer
        Dim LongestRunway As Double
        Dim hasLights As Boolean
        Dim hasILS As Boolean

        ''' <summary>
        ''' Set only in write_data for airports not yet in the table, from the runway and gate
        ''' counts plus random factors; nothing here is read from the file.
        ''' </summary>
        Dim OpeningCost As Double
        Dim MonthlyRental As Double
        Dim LandingFee As Double
        Dim USG_JetA As Double
        Dim USG_100LL As Double

        ''' <summary>
        ''' Derived from the fuel prices in write_data and, at the end of that step, overwritten
        ''' with the prices rounded to two places.
        ''' </summary>
        Dim USG_JetA_Index As Double
        Dim USG_100LL_Index As Double

    End Structure

    ''' <summary>
    ''' Parking spot from a row 15 or 1300; Number counts from 1 within each airport, across both
    ''' row types together.
    ''' </summary>
    Structure gateData
        Dim ICAO As String
        Dim GateType As String
        Dim Number As Integer
        Dim Lat As Double
        Dim Lon As Double
        Dim heading As Double
        Dim GateDesc As String
    End Structure

    ''' <summary>
    ''' One runway, water runway or helipad. Number and Recip are the numeric part of the end
    ''' identifiers with any letter removed, Length is in metres (distance between the two ends, or
    ''' the pad length from the file), and Surface holds the code produced by the mapping in
    ''' process_file.
    ''' </summary>
    Structure runData
        Dim ICAO As String
        Dim Number As Integer
        Dim Recip As Integer
        Dim Designator As String 'C,R,L,S,W,N,E,T,Null
        Dim Length As Double
        Dim Width As Double
        Dim Heading As Integer
        Dim Lat As Double
        Dim Lon As Double
        Dim Surface As Integer
        Dim Lights As Boolean
        Dim Alt As Integer
        Dim VASI As Boolean
        Dim ILS As Boolean
        Dim ILSFreq As String
        Dim ILSFreqRecip As String
        Dim isHelipad As Boolean
    End Structure


    ''' <summary>
    ''' Filled by process_file and consumed by write_data. do_import_scenery clears only SceneryList
    ''' and Nav, so Airports, Runways and Gates keep growing across calls unless something else
    ''' clears them.
    ''' </summary>
    Public Airports As New List(Of aptData)
    Public Runways As New List(Of runData)
    Public Gates As New List(Of gateData)
    Public Aircraft As New List(Of airData)
    Public Nav As New List(Of NavData)
    Public SceneryList As New List(Of String)
    ''' <summary>
    ''' Asks for confirmation, then disables the button before importing. The import calls
    ''' Application.DoEvents throughout, so without disabling it a second click could start a nested
    ''' import over the same lists.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim warn As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("If importing scenery after removing scenery from XPlane, ensure aircraft are no longer at removed airports!", "Before you import!", Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        If warn <> DialogResult.OK Then Return
        Me.SimpleButton1.Enabled = False

        do_import_scenery()
    End Sub

    ''' <summary>
    ''' Builds the list of scenery folders relative to myFSPath, loads ILS data, parses every folder
    ''' in list order, then writes. Each entry must end in a separator because process_file appends
    ''' "Earth nav data\apt.dat". Default scenery is listed before custom folders, so where the same
    ''' ICAO occurs in both, the later custom data updates the airport row and replaces its runways
    ''' and gates when written.
    ''' </summary>
    Sub do_import_scenery()
        SceneryList.Clear()
        ' Clear All forces default scenery in, since the tables are about to be emptied. The
        ' "default apt dat" folder is preferred when present; otherwise Global Airports is used,
        ' and if neither exists no default entry is added.
        If chkDefault.Checked = True Or chkClearAll.Checked = True Then 'Default XP11 airports
            If IO.Directory.Exists(myFSPath & "Resources\default scenery\default apt dat\") Then
                'Use 'default apt dat'
                SceneryList.Add("Resources\default scenery\default apt dat\")
            Else
                'Use Global Airports
                If IO.Directory.Exists(myFSPath & "Global Scenery\Global Airports\") Then SceneryList.Add("Global Scenery\Global Airports\")
            End If

        End If

        'check custom
        If chkCustom.Checked = False Then
            'Do Nothing
        Else
            ' Nothing when the selection dialog is cancelled; see get_custom_list.
            Dim custom() As String = get_custom_list()
            If IsNothing(custom) Then
                'Do Nothing
            Else
                For Each s As String In custom
                    SceneryList.Add(s)
                Next s

            End If
        End If


        ' Must run before process_file: each airport's hasILS is looked up in Nav while the
        ' airport is being parsed.
        process_ILS()

        For Each s As String In SceneryList
            process_file(myFSPath & s)
        Next

        ' process_file leaves the wait cursor on, so it is reset here before writing starts.
        Me.Cursor = Cursors.Default
        write_data()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads ILS localizer rows (row code 4) from earth_nav.dat into Nav, choosing the file by the
    ''' same folder test as do_import_scenery. If neither folder exists the path stays empty, the
    ''' read fails, a warning is shown and Nav stays empty, so every airport then gets hasILS False.
    ''' </summary>
    Sub process_ILS()
        Nav.Clear()
        Dim mynavfile As String = ""
        If IO.Directory.Exists(myFSPath & "Resources\default scenery\default apt dat\") Then
            'Use 'default apt dat'
            mynavfile = myFSPath & "Resources\Default Data\earth_nav.dat"

        Else
            'Use Global Airports
            If IO.Directory.Exists(myFSPath & "Global Scenery\Global Airports\Earth nav data\") Then
                'Use 'default apt dat'
                mynavfile = myFSPath & "Global Scenery\Global Airports\Earth nav data\earth_nav.dat"
            End If
        End If

        Dim fileReader()
        Try
            ' ReadAllLines loads the whole file at once; a missing file or an empty path ends up
            ' in the Catch.
            fileReader = IO.File.ReadAllLines(mynavfile)
        Catch ex As Exception
            MessageBox("Scenery file not found: " & mynavfile, "Scenery APT.DAT not found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End Try

        Me.lblCurrentFile.Text = mynavfile
        ProgressBarControl1.Properties.Minimum = 0
        ' The bar's range is the number of lines, and the loop below sets EditValue to the current
        ' line index.
        ProgressBarControl1.Properties.Maximum = fileReader.Count - 1
        Dim count As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        Me.lblCurrentFile.Text = "Loading ILS Data"

        For a = 0 To fileReader.Count - 1
            ' tidy_line turns tabs and runs of spaces into single spaces so that Split on one
            ' space gives one entry per column.
            Dim line As String = tidy_line(Trim(fileReader(a)))

            Dim splits() As String = Split(line, " ")
            ' Fields used: 4 frequency, 8 airport ICAO, 10 runway, 11 name; only rows whose name
            ' starts with "ILS" are kept.
            If splits(0) = "4" Then 'navaids
                If Strings.Left(splits(11), 3) = "ILS" Then
                    Dim sNav As New NavData
                    sNav.ICAO = splits(8)
                    sNav.Runway = splits(10)
                    ' The file gives the frequency in hundredths of a MHz: 11030 / 100 gives
                    ' 110.3, formatted with two decimals as "110.30".
                    sNav.Frequency = FormatNumber(CDbl(splits(4)) / 100, 2)
                    sNav.HasILS = True
                    Nav.Add(sNav)

                End If
            End If
            ProgressBarControl1.EditValue = a
            Label1.Text = "NavData Entries: " & a.ToString
            ' DoEvents repaints the progress bar and label during the long loop; it also lets
            ' other UI events run, which is why the import button is disabled first.
            Application.DoEvents()
        Next


    End Sub

    ''' <summary>
    ''' Parses one apt.dat. With overridepath False, myfile is a scenery folder and "Earth nav
    ''' data\apt.dat" is appended; with True, myfile is used as the full path. Each airport header
    ''' starts an inner scan that collects metadata, runways and gates until the next header or the
    ''' end of the file, then the outer loop resumes at that next header. Results are appended to
    ''' Airports, Runways and Gates.
    ''' </summary>
    Sub process_file(myfile As String, Optional overridepath As Boolean = False)
        Dim i As Double
        Dim ProcessedLines As Double = 0
        Dim filename As String = ""
        If overridepath = False Then
            filename = myfile & "Earth nav data\apt.dat"
        Else
            filename = myfile
        End If


        Dim fileReader()
        Try
            fileReader = IO.File.ReadAllLines(filename)
        Catch ex As Exception
            MessageBox("Scenery file not found: " & filename, "Scenery APT.DAT not found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End Try

        Me.lblCurrentFile.Text = filename
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = fileReader.Count - 1
        Dim count As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        For i = 0 To fileReader.Count - 1
            Dim searchstr As String = ""
            Dim line As String = tidy_line(fileReader(i))
            Dim splits() As String = Split(line, " ")

            ' Headers of row code 1, 16 or 17 are all handled the same way; any other row reached
            ' by the outer loop is skipped.
            If Trim(splits(0)) = "1" Or Trim(splits(0)) = "16" Or Trim(splits(0)) = "17" Then
                Dim sAirport As New aptData
                count = 0

                'get name and ICAO
                Dim icounter As Integer = 6

                ' Header fields are code, elevation, two other fields, ICAO, then the name, whose
                ' words were split apart and are joined back into splits(5). For "1 123 0 0 KABC
                ' Some Field" the ICAO is KABC and the name becomes "Some Field".
                If splits.Count > 5 Then
                    For icounter = 6 To splits.Count - 1
                        splits(5) += " " & splits(icounter)
                    Next
                End If
                sAirport.ICAO = Trim(splits(4))
                sAirport.Name = Trim(splits(5))
                ' The elevation string converts implicitly to Integer; every runway of this
                ' airport copies it as its Alt.
                sAirport.Alt = Trim(splits(1))

                Dim x As Double
                ' x walks the rows after the header; at the end of the block it is copied back
                ' into i.
                x = (i + 1)
                ' The trailing space in each prefix matters: "1 " matches an airport header but
                ' not rows 100, 1300 or 1302, and "16 " and "17 " likewise do not match longer
                ' codes starting with those digits.
                Do While Strings.Left(tidy_line(fileReader(x)), 2) <> "1 " And Strings.Left(tidy_line(fileReader(x)), 3) <> "16 " And Strings.Left(tidy_line(fileReader(x)), 3) <> "17 "

                    'get city/state
                    Dim line2 As String = tidy_line(fileReader(x))
                    Dim splits2 As String() = Split(line2, " ")
                    ' 1302 rows are key and value metadata. City, country, region_code and state
                    ' join all remaining fields so that multi-word values stay whole.
                    If Trim(splits2(0)) = "1302" Then
                        ' splits2(1) is the key and the value starts at splits2(2); a row with no
                        ' value (fewer than three fields) leaves the field unchanged.
                        Select Case splits2(1)
                            Case "city"
                                If splits2.Length < 3 Then
                                Else
                                    sAirport.City = Trim(String.Join(" ", splits2, 2, splits2.Length - 2))
                                End If
                            Case "country"
                                If splits2.Length < 3 Then
                                Else
                                    Dim idx As Integer 'check for split city names
                                    If splits2.Count > 2 Then
                                        For idx = 3 To splits2.Count - 1
                                            splits2(2) = splits2(2) & " " & splits2(idx)
                                        Next
                                    End If
                                    sAirport.Country = Trim(splits2(2))
                                End If
                            ' datum_lat overwrites any value, while the runway fallback only fills
                            ' a zero, so the datum wins whichever comes first in the block; a
                            ' blank value leaves Lat alone.
                            Case "datum_lat"
                                If splits2.Length < 3 Then
                                Else
                                    If Trim(splits2(2)) <> "" Then sAirport.Lat = Trim(splits2(2))
                                End If
                            Case "datum_lon"
                                If splits2.Length < 3 Then
                                Else
                                    If Trim(splits2(2)) <> "" Then sAirport.Lon = Trim(splits2(2))
                                End If
                            Case "region_code"
                                If splits2.Length < 3 Then
                                Else
                                    Dim idx As Integer 'check for split names
                                    If splits2.Count > 2 Then
                                        For idx = 3 To splits2.Count - 1
                                            splits2(2) = splits2(2) & " " & splits2(idx)
                                        Next
                                    End If
                                    sAirport.Region = Trim(splits2(2))
                                End If
                            Case "state"
                                If splits2.Length < 3 Then
                                Else
                                    Dim idx As Integer 'check for split names
                                    If splits2.Count > 2 Then
                                        For idx = 3 To splits2.Count - 1
                                            splits2(2) = splits2(2) & " " & splits2(idx)
                                        Next
                                    End If
                                    sAirport.State = Trim(splits2(2))
                                End If
                        End Select

                    ElseIf Trim(splits2(0)) = "100" Then 'runway
                        ' Fields used: 1 width, 2 surface code, 5 and 6 lighting codes, 8 to 10
                        ' the first end's id and position, 14 a first-end code that sets VASI, 17
                        ' to 19 the second end's id and position.
                        sAirport.Runways += 1
                        'XP Runways have a start and end of 1 full runway.

                        Dim sRunway As New runData
                        sRunway.ICAO = sAirport.ICAO
                        sRunway.Width = splits2(1)
                        ' X-Plane surface codes map to the program's codes, e.g. 1 to 4, 2 to 0, 3
                        ' to 1, 13 to 2; any code not listed falls back to 4, the same as code 1.
                        Select Case CInt(splits2(2))
                            Case 1
                                sRunway.Surface = 4
                            Case 2
                                sRunway.Surface = 0
                            Case 3
                                sRunway.Surface = 1
                            Case 4
                                sRunway.Surface = 12
                            Case 5
                                sRunway.Surface = 14
                            Case 12
                                sRunway.Surface = 7
                            Case 13
                                sRunway.Surface = 2
                            Case 14
                                sRunway.Surface = 8
                            Case Else
                                sRunway.Surface = 4
                        End Select
                        ' Either lighting field non-zero marks both the runway and its airport as
                        ' lit; hasLights is never set back to False within an airport.
                        If splits2(5) <> "0" Or splits2(6) <> "0" Then
                            sRunway.Lights = True
                            sAirport.hasLights = True
                        End If

                        'build runway number


                        If InStr(splits2(8), "C") > 0 Then
                            sRunway.Number = Replace(splits2(8), "C", "")
                            sRunway.Designator = "C"
                        ElseIf InStr(splits2(8), "L") > 0 Then
                            sRunway.Number = Replace(splits2(8), "L", "")
                            sRunway.Designator = "L"
                        ElseIf InStr(splits2(8), "R") > 0 Then
                            sRunway.Number = Replace(splits2(8), "R", "")
                            sRunway.Designator = "R"
                        ElseIf InStr(splits2(8), "T") > 0 Then
                            sRunway.Number = Replace(splits2(8), "T", "")
                            sRunway.Designator = "T"
                        ElseIf InStr(splits2(8), "S") > 0 Then
                            sRunway.Number = Replace(splits2(8), "S", "")
                            sRunway.Designator = "S"
                        ElseIf InStr(splits2(8), "W") > 0 Then
                            sRunway.Number = Replace(splits2(8), "W", "")
                            sRunway.Designator = "W"
                        ElseIf InStr(splits2(8), "E") > 0 Then
                            sRunway.Number = Replace(splits2(8), "E", "")
                            sRunway.Designator = "E"
                        ElseIf InStr(splits2(8), "N") > 0 Then
                            sRunway.Number = Replace(splits2(8), "N", "")
                            sRunway.Designator = "N"
                        Else
                            sRunway.Number = splits2(8)
                        End If

                        'build recip

                        If InStr(splits2(17), "C") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "C", "")

                        ElseIf InStr(splits2(17), "L") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "L", "")
                        ElseIf InStr(splits2(17), "R") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "R", "")

                        ElseIf InStr(splits2(17), "T") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "T", "")

                        ElseIf InStr(splits2(17), "S") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "S", "")
                        ElseIf InStr(splits2(17), "W") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "W", "")
                        ElseIf InStr(splits2(17), "E") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "E", "")
                        ElseIf InStr(splits2(17), "N") > 0 Then
                            sRunway.Recip = Replace(splits2(17), "N", "")

                        Else
                            sRunway.Recip = splits2(17)
                        End If

                        sRunway.Lat = splits2(9)
                        sRunway.Lon = splits2(10)

                        ' Comparing a Double to Nothing tests for 0, so the runway's first end
                        ' fills the airport position only when no datum has set it yet.
                        If sAirport.Lat = Nothing Then sAirport.Lat = sRunway.Lat
                        If sAirport.Lon = Nothing Then sAirport.Lon = sRunway.Lon

                        ' GetDistanceTo gives the distance in metres between the two runway ends,
                        ' rounded here to whole metres; the result also feeds LongestRunway.
                        Dim pt1 As Device.Location.GeoCoordinate = New Device.Location.GeoCoordinate(sRunway.Lat, sRunway.Lon)
                        Dim pt2 As Device.Location.GeoCoordinate = New Device.Location.GeoCoordinate(CDbl(splits2(18)), CDbl(splits2(19)))
                        sRunway.Length = Math.Round(pt1.GetDistanceTo(pt2), 0)
                        sRunway.Alt = sAirport.Alt

                        ' Any non-zero value in field 14 sets VASI; zero leaves the default False.
                        If Trim(splits2(14)) = "0" Then
                        Else
                            sRunway.VASI = True
                        End If

                        Dim dbStr As String = "RUNW" & vbTab & sRunway.ICAO & vbTab & sRunway.Number & vbTab & sRunway.Designator & vbTab & sRunway.Recip & vbTab & sRunway.Width & vbTab & sRunway.Length & vbTab & sRunway.Lights & vbTab & sRunway.Surface
                        If sRunway.Length > sAirport.LongestRunway Then sAirport.LongestRunway = sRunway.Length
                        Runways.Add(sRunway)


                    ElseIf Trim(splits2(0)) = "101" Then 'water runway

                        'Check for wateronly
                        If Me.chkIgnoreWater.Checked = True Then
                            'Ignore Water Runway
                        Else
                            sAirport.Runways += 1


                            Dim sRunway As New runData
                            sRunway.ICAO = sAirport.ICAO
                            sRunway.Width = splits2(1)
                            ' Water runways get surface code 13 and no lights, whatever the row
                            ' contains.
                            sRunway.Surface = 13 'lake?
                            sRunway.Lights = False

                            'build runway number


                            If InStr(splits2(3), "C") > 0 Then
                                sRunway.Number = Replace(splits2(3), "C", "")
                                sRunway.Designator = "C"
                            ElseIf InStr(splits2(3), "L") > 0 Then
                                sRunway.Number = Replace(splits2(3), "L", "")
                                sRunway.Designator = "L"
                            ElseIf InStr(splits2(3), "R") > 0 Then
                                sRunway.Number = Replace(splits2(3), "R", "")
                                sRunway.Designator = "R"
                            ElseIf InStr(splits2(3), "T") > 0 Then
                                sRunway.Number = Replace(splits2(3), "T", "")
                                sRunway.Designator = "T"
                            ElseIf InStr(splits2(3), "S") > 0 Then
                                sRunway.Number = Replace(splits2(3), "S", "")
                                sRunway.Designator = "S"
                            ElseIf InStr(splits2(3), "W") > 0 Then
                                sRunway.Number = Replace(splits2(3), "W", "")
                                sRunway.Designator = "W"
                            ElseIf InStr(splits2(3), "E") > 0 Then
                                sRunway.Number = Replace(splits2(3), "E", "")
                                sRunway.Designator = "E"
                            Else
                                sRunway.Number = splits2(3)
                            End If

                            'build recip

                            If InStr(splits2(6), "C") > 0 Then
                                sRunway.Recip = Replace(splits2(6), "C", "")

                            ElseIf InStr(splits2(6), "L") > 0 Then
                                sRunway.Recip = Replace(splits2(6), "L", "")
                            ElseIf InStr(splits2(6), "R") > 0 Then
                                sRunway.Recip = Replace(splits2(6), "R", "")

                            ElseIf InStr(splits2(6), "T") > 0 Then
                                sRunway.Recip = Replace(splits2(6), "T", "")

                            ElseIf InStr(splits2(6), "S") > 0 Then
                                sRunway.Recip = Replace(splits2(6), "S", "")

                            ElseIf InStr(splits2(6), "W") > 0 Then
                                sRunway.Recip = Replace(splits2(6), "W", "")
                            ElseIf InStr(splits2(6), "E") > 0 Then
                                sRunway.Recip = Replace(splits2(6), "E", "")
                            Else
                                sRunway.Recip = splits2(6)
                            End If

                            sRunway.Lat = splits2(4)
                            sRunway.Lon = splits2(5)

                            If sAirport.Lat = Nothing Then sAirport.Lat = sRunway.Lat
                            If sAirport.Lon = Nothing Then sAirport.Lon = sRunway.Lon

                            ' Length is the distance between the two ends in metres, as for land
                            ' runways.
                            Dim pt1 As Device.Location.GeoCoordinate = New Device.Location.GeoCoordinate(sRunway.Lat, sRunway.Lon)
                            Dim pt2 As Device.Location.GeoCoordinate = New Device.Location.GeoCoordinate(CDbl(splits2(7)), CDbl(splits2(8)))
                            sRunway.Length = Math.Round(pt1.GetDistanceTo(pt2), 0)
                            sRunway.Alt = sAirport.Alt


                            Dim dbStr As String = "WATR" & vbTab & sRunway.ICAO & vbTab & sRunway.Number & vbTab & sRunway.Designator & vbTab & sRunway.Recip & vbTab & sRunway.Width & vbTab & sRunway.Length & vbTab & sRunway.Lights & vbTab & sRunway.Surface
                            If sRunway.Length > sAirport.LongestRunway Then sAirport.LongestRunway = sRunway.Length
                            Runways.Add(sRunway)
                        End If

                    ElseIf Trim(splits2(0)) = "102" Then 'Helipad

                        ' Row 102 fields: 1 designator, 2 and 3 position, 5 length, 6 width, 7
                        ' surface, 11 edge lighting. The length comes straight from the file
                        ' instead of from two ends.
                        If Me.chkIgnoreHeli.Checked = True Then
                            'ignore heliports
                        Else

                            sAirport.Runways += 1

                            Dim sRunway As New runData
                            sRunway.ICAO = sAirport.ICAO
                            sRunway.Width = splits2(6)
                            sRunway.Length = splits2(5)
                            sRunway.isHelipad = True

                            ' Surface codes map exactly as for row 100.
                            Select Case CInt(splits2(7))
                                Case 1
                                    sRunway.Surface = 4
                                Case 2
                                    sRunway.Surface = 0
                                Case 3
                                    sRunway.Surface = 1
                                Case 4
                                    sRunway.Surface = 12
                                Case 5
                                    sRunway.Surface = 14
                                Case 12
                                    sRunway.Surface = 7
                                Case 13
                                    sRunway.Surface = 2
                                Case 14
                                    sRunway.Surface = 8
                                Case Else
                                    sRunway.Surface = 4
                            End Select


                            If splits2(11) <> "0" Then 'lights
                                sRunway.Lights = True
                                sAirport.hasLights = True
                            End If

                            'build runway number


                            If splits2(1) = "H" Then
                                sRunway.Number = 1
                                sRunway.Recip = 1
                            Else
                                sRunway.Number = Replace(splits2(1), "H", "")
                                sRunway.Recip = Replace(splits2(1), "H", "")
                            End If
                            sRunway.Designator = "H"

                            sRunway.Lat = splits2(2)
                            sRunway.Lon = splits2(3)

                            If sAirport.Lat = Nothing Then sAirport.Lat = sRunway.Lat
                            If sAirport.Lon = Nothing Then sAirport.Lon = sRunway.Lon

                            sRunway.Alt = sAirport.Alt

                            Dim dbStr As String = "HELI" & vbTab & sRunway.ICAO & vbTab & sRunway.Number & vbTab & sRunway.Designator & vbTab & sRunway.Recip & vbTab & sRunway.Width & vbTab & sRunway.Length & vbTab & sRunway.Lights & vbTab & sRunway.Surface

                            If sRunway.Length > sAirport.LongestRunway Then sAirport.LongestRunway = sRunway.Length
                            Runways.Add(sRunway)

                        End If

                    ElseIf Trim(splits2(0)) = "15" Then 'general aviation

                        ' Row 15 is a startup location: 1 and 2 position, 3 heading, then the
                        ' name, whose first word becomes GateType and GateDesc. count was reset to
                        ' 0 at the header, so numbers run 1, 2, 3 within each airport.
                        Dim sGate As New gateData
                        count += 1
                        sAirport.Gates += 1
                        sGate.Number = count
                        sGate.ICAO = sAirport.ICAO
                        sGate.Lat = Trim(splits2(1))
                        sGate.Lon = Trim(splits2(2))
                        sGate.heading = Trim(splits2(3))
                        sGate.GateType = Trim(splits2(4))

                        'commuter 737 / commuter 737 - aircraft that can be used
                        sGate.GateDesc = Trim(splits2(4))
                        Gates.Add(sGate)


                    ElseIf Trim(splits2(0)) = "1300" Then 'ramp location

                        'ramp location - Large Type B|2B|3B
                        Dim sGate As New gateData
                        ' Row 1300 is a ramp start: 1 and 2 position, 3 heading, 4 kind, 5
                        ' pipe-separated aircraft classes, 6 name. It shares count with row 15, so
                        ' mixed rows are numbered continuously.
                        count += 1
                        sAirport.Gates += 1
                        sGate.Number = count
                        sGate.ICAO = sAirport.ICAO
                        sGate.Lat = Trim(splits2(1))
                        sGate.Lon = Trim(splits2(2))
                        sGate.heading = Trim(splits2(3))
                        ' Example: kind "gate" with classes "jets|turboprops" gives GateType "gate
                        ' - jets / turboprops".
                        sGate.GateType = Trim(splits2(4)) & " - " & Replace(Trim(splits2(5)), "|", " / ")
                        If splits2.Length < 7 Then
                        Else
                            sGate.GateDesc = splits2(6)
                        End If
                        Gates.Add(sGate)


                    End If

                    ' Stop on the last line; otherwise the next loop test would read fileReader(x)
                    ' past the end of the array.
                    If x = (fileReader.Count - 1) Then Exit Do
                    x += 1
                Loop

                'find ils in navdata
                sAirport.hasILS = find_in_nav(sAirport.ICAO)

                ' Airports with no counted runways are not added, but their gates are already in
                ' Gates and are written later only if an Airport row with that ICAO already exists
                ' in the table.
                If sAirport.Runways > 0 Then
                    Airports.Add(sAirport)
                End If
                ' x now points at the next header, or at the last line; the For loop's step then
                ' moves i to x, so the outer loop handles that header next.
                i = (x - 1)

            Else
            End If

            ProcessedLines += 1
            If ProcessedLines > 1000 Then
                ProcessedLines = 0
            End If


            ' i is the outer line index, so the bar follows the position in the file even after
            ' the jump over an airport block.
            ProgressBarControl1.EditValue = i
            Me.Label1.Text = "Airports: " & Airports.Count.ToString & ", Runways: " & Runways.Count.ToString & ", Gates: " & Gates.Count.ToString
            Application.DoEvents()

        Next

        Me.Cursor = Cursors.WaitCursor

    End Sub

    ''' <summary>
    ''' Linear scan of Nav: any ILS entry for the ICAO makes the airport count as having ILS,
    ''' whatever its runway. Parameter and result are untyped, so both are late-bound Objects, and
    ''' the caller stores the Boolean in hasILS. It runs once per airport, so the cost grows with
    ''' the size of Nav.
    ''' </summary>
    Function find_in_nav(ICAO)
        Dim sNav As NavData

        For Each sNav In Nav
            If sNav.ICAO = ICAO Then
                Return True
            End If
        Next
        Return False

    End Function

    ''' <summary>
    ''' Turns tabs into spaces and collapses runs of spaces, longest run first, so fields split
    ''' cleanly on one space. A run of nine spaces becomes three after the seven-space pass and one
    ''' after the three-space pass; leading and trailing spaces remain, which callers handle with
    ''' Trim.
    ''' </summary>
    Function tidy_line(myline As String) As String
        myline = Replace(myline, vbTab, " ")
        myline = Replace(myline, "       ", " ")
        myline = Replace(myline, "      ", " ")
        myline = Replace(myline, "     ", " ")
        myline = Replace(myline, "    ", " ")
        myline = Replace(myline, "   ", " ")
        myline = Replace(myline, "  ", " ")

        Return myline
    End Function

    ''' <summary>
    ''' Writes the parsed lists inside one transaction on one connection, in three passes: airports
    ''' (insert or update), then runways, then gates. Airports must come first because each runway
    ''' and gate is inserted only when an Airport row with its ICAO exists. Nothing is committed
    ''' until all three passes finish, and disposing the transaction at the end of Using without a
    ''' commit rolls it back.
    ''' </summary>
    Sub write_data()

        ' cSQL carries the transaction, all writes and the airport existence lookup.
        Dim cSQL As New SQLiteConnection(myStaticConnectionString)
        cSQL.Open()

        Dim sqlTrans As SQLiteTransaction
        sqlTrans = cSQL.BeginTransaction

        Using sqlTrans

            'clear records
            Me.lblCurrentFile.Text = "Clearing Airport Data - do not quit AH2"
            ' Clear All empties all three tables first, so every airport afterwards takes the
            ' insert path and gets fresh financial data.
            If chkClearAll.Checked = True Then
                Dim deletecmd As New SQLiteCommand("DELETE FROM Airport", cSQL)
                deletecmd.Transaction = sqlTrans
                deletecmd.ExecuteNonQuery()
                deletecmd.CommandText = "DELETE FROM Gate"
                deletecmd.ExecuteNonQuery()
                deletecmd.CommandText = "DELETE FROM Runway"
                deletecmd.ExecuteNonQuery()

            End If
            'build data

            Me.lblCurrentFile.Text = "Writing Data - do not quit AH2"
            Dim sSQL As String = "INSERT INTO Airport (AirportICAO, AirportName, AirportCity, AirportRegion, AirportCountry, AirportState, AirportLat, AirportLon, " & _
                "AirportAlt, AirportRunways, AirportLongestRunway, AirportGates, AirportHasLights, AirportHasILS, " & _
                "AirportBaseOpeningCost, AirportBaseMonthlyRental, AirportLandingFee, AirportGallon100LL, AirportGallonJetA, AirportFSDefault) " & _
                "VALUES (@icao, @name, @city, @region, @country, @state, @lat, @lon, @alt, @runways, @longestRunway, @gates, @hasLights, @hasILS, @openingCost, @monthlyRental, @landingFee, @100LL, @JetA, 1)"

            ' One command object is reused for every insert; the parameters are created here with
            ' placeholder values, and only their Value is changed for each row. AirportFSDefault
            ' is written as the literal 1.
            Dim sqlCmdWrite = New SQLiteCommand(sSQL, cSQL)
            sqlCmdWrite.Transaction = sqlTrans
            sqlCmdWrite.Parameters.AddWithValue("@icao", " ")
            sqlCmdWrite.Parameters.AddWithValue("@name", " ")
            sqlCmdWrite.Parameters.AddWithValue("@city", " ")
            sqlCmdWrite.Parameters.AddWithValue("@region", " ")
            sqlCmdWrite.Parameters.AddWithValue("@country", " ")
            sqlCmdWrite.Parameters.AddWithValue("@state", " ")
            sqlCmdWrite.Parameters.AddWithValue("@lat", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@lon", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@alt", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@runways", 1)
            sqlCmdWrite.Parameters.AddWithValue("@longestRunway", 6000)
            sqlCmdWrite.Parameters.AddWithValue("@gates", 1)
            sqlCmdWrite.Parameters.AddWithValue("@hasLights", False)
            sqlCmdWrite.Parameters.AddWithValue("@hasILS", False)
            sqlCmdWrite.Parameters.AddWithValue("@openingCost", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@monthlyRental", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@landingFee", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@100LL", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@JetA", 1.0)

            ProgressBarControl1.Properties.Maximum = Airports.Count - 1
            ProgressBarControl1.Properties.Minimum = 0
            ProgressBarControl1.EditValue = 0
            ProgressBarControl1.Text = "Airports"
            SimpleButton1.Text = "Write Airports..."

            Dim missing As Integer = 0
            Dim sAirport As New aptData

            'LOOP AIRPORTS
            For Each sAirport In Airports

                'find if it's in the database
                Dim mycheck As New SQLiteCommand("SELECT AirportId FROM Airport WHERE AirportICAO = @icao", cSQL)
                mycheck.Transaction = sqlTrans
                mycheck.Parameters.AddWithValue("@icao", sAirport.ICAO)
                ' The lookup runs inside the transaction, so an airport inserted earlier in this
                ' same loop is found; a repeated ICAO from a later scenery folder therefore
                ' updates the row written for the earlier one.
                Dim myid As Object = mycheck.ExecuteScalar

                ' A found AirportId means update. With no matching row ExecuteScalar returns
                ' Nothing, which compares as 0, so the insert branch runs.
                If myid > 0 Then
                    ' The update rewrites location, counts and flags but not the financial or fuel
                    ' columns, so prices generated on the first import stay as they were.
                    Dim updateStr As String = "UPDATE Airport SET AirportICAO = @icao, AirportName = @name, AirportCity = @city, AirportRegion = @region, AirportCountry = @country, AirportState = @state, AirportLat = @lat, " & _
                                         "AirportLon = @lon, AirportAlt = @alt, AirportRunways = @runways, AirportLongestRunway = @longestRunway, AirportGates = @gates, AirportHasLights = @hasLights, AirportHasILS = @hasILS WHERE AirportId = @id"

                    Dim sqlUpdate As New SQLiteCommand(updateStr, cSQL)
                    sqlUpdate.Parameters.AddWithValue("@icao", sAirport.ICAO)
                    sqlUpdate.Parameters.AddWithValue("@name", sAirport.Name)
                    sqlUpdate.Parameters.AddWithValue("@city", sAirport.City)
                    sqlUpdate.Parameters.AddWithValue("@region", sAirport.Region)
                    sqlUpdate.Parameters.AddWithValue("@country", sAirport.Country)
                    sqlUpdate.Parameters.AddWithValue("@state", sAirport.State)
                    sqlUpdate.Parameters.AddWithValue("@lat", sAirport.Lat)
                    sqlUpdate.Parameters.AddWithValue("@lon", sAirport.Lon)
                    sqlUpdate.Parameters.AddWithValue("@alt", sAirport.Alt)
                    sqlUpdate.Parameters.AddWithValue("@runways", sAirport.Runways)
                    sqlUpdate.Parameters.AddWithValue("@longestRunway", sAirport.LongestRunway)
                    sqlUpdate.Parameters.AddWithValue("@gates", sAirport.Gates)
                    sqlUpdate.Parameters.AddWithValue("@hasLights", sAirport.hasLights)
                    sqlUpdate.Parameters.AddWithValue("@hasILS", sAirport.hasILS)
                    sqlUpdate.Parameters.AddWithValue("@id", myid)
                    ' A failed update is written to the console and the loop carries on; the
                    ' transaction is not aborted.
                    Try
                        sqlUpdate.ExecuteNonQuery()
                    Catch ex As Exception
                        Console.WriteLine(ex.Message)
                    End Try

                Else

                    'get financial data

                    'now write financial data
                    'GET REVENUE INDEX
                    If sAirport.Lat <> Nothing And sAirport.Lon <> Nothing Then
                        'Gather financial data
                        'randomisation


                        sAirport.OpeningCost = 5000 + (((sAirport.Runways + sAirport.Gates) * 5) * 1000)
                        ' Opening cost is 5000 plus 5000 per runway or gate, plus 50000 with ILS:
                        ' 2 runways and 4 gates give 5000 + 6 * 5 * 1000 = 35000, or 85000 with
                        ' ILS.
                        If sAirport.hasILS = True Then
                            sAirport.OpeningCost = sAirport.OpeningCost + 50000
                        End If
                        ' Rent is the opening cost / 11 raised by a random percentage from
                        ' fn_getRandom(0, 100): 35000 / 11 = 3181.8, times 1.5 for a draw of 50
                        ' gives 4772.7, stored as 4773 after CInt below.
                        Dim myrandom As Integer = fn_getRandom(0, 100)
                        sAirport.MonthlyRental = (sAirport.OpeningCost / 11) * (1 + (myrandom / 100))

                        myrandom = fn_getRandom(0, 100)
                        ' The landing fee is the opening cost / 350 with its own random
                        ' percentage: 35000 / 350 = 100, or 150 for a draw of 50; it is not
                        ' rounded.
                        sAirport.LandingFee = (sAirport.OpeningCost / 350) * (1 + (myrandom / 100))

                        'AvGas
                        Dim usggal_100LL As Double = 1.0

                        ' The local Gates shadows the form's Gates list within this block; capping
                        ' it at 30 means larger airports get no further fuel discount.
                        Dim Gates As Integer = sAirport.Gates
                        If sAirport.Gates > 30 Then Gates = 30

                        Dim ApModifier As Integer = 110 - Gates 'higher num of gates means lower fuel prices.  110 - 30 (our adjusted max) = 80 (lowest price)

                        ' Example: 4 gates give a modifier of 106, so the base of 1.0 becomes
                        ' 1.06, then a fn_getRandom(1, 20) draw of 10 multiplies by (10 + 90) /
                        ' 100 = 1.00.
                        usggal_100LL *= ApModifier / 100
                        usggal_100LL *= ((fn_getRandom(1, 20) + 90) / 100)

                        'randomly between 90% and 110%

                        sAirport.USG_100LL = usggal_100LL
                        ' JetA starts at 80% of the 100LL figure with its own random factor: 1.06
                        ' * 0.8 * 1.00 = 0.848.
                        sAirport.USG_JetA = usggal_100LL * 0.8 * ((fn_getRandom(1, 20) + 90) / 100)

                        'scale it down to 0.5 to 1.8.  100 is closed.
                        sAirport.USG_100LL_Index = Math.Round(4.78 / sAirport.USG_100LL / 5, 2)
                        ' With the example prices: 4.78 / 1.06 / 5 rounds to 0.90 for 100LL and
                        ' 4.78 / 0.848 / 5 rounds to 1.13 for JetA; the 100LL value is then
                        ' divided by 10 to 0.09.
                        sAirport.USG_JetA_Index = Math.Round(4.78 / sAirport.USG_JetA / 5, 2)

                        sAirport.USG_100LL_Index = sAirport.USG_100LL_Index / 10
                        sAirport.USG_JetA_Index = sAirport.USG_JetA_Index

                        ' The cap applies only when the JetA price is below about 0.32, since 4.78
                        ' / 5 / 0.32 is just under 3.
                        If sAirport.USG_JetA_Index > 3 Then
                            sAirport.USG_JetA_Index = 1.8
                            sAirport.USG_100LL_Index = 2

                        End If

                        ' When the JetA index is the higher one, the two prices and the two
                        ' indices trade places. In the example 1.13 > 0.09, so the stored 100LL
                        ' price becomes 0.848 and the JetA price 1.06.
                        If sAirport.USG_JetA_Index > sAirport.USG_100LL_Index Then
                            Dim swap_format As Double = sAirport.USG_JetA_Index
                            Dim swap_num As Double = sAirport.USG_JetA
                            sAirport.USG_JetA = sAirport.USG_100LL
                            sAirport.USG_100LL = swap_num

                            sAirport.USG_JetA_Index = sAirport.USG_100LL_Index
                            sAirport.USG_100LL_Index = swap_format

                        End If

                        ' Opening cost and rent are rounded to whole numbers, and the index fields
                        ' are then replaced by the prices rounded to two places.
                        sAirport.OpeningCost = CInt(sAirport.OpeningCost)
                        sAirport.MonthlyRental = CInt(sAirport.MonthlyRental)
                        sAirport.USG_100LL_Index = Math.Round(sAirport.USG_100LL, 2)
                        sAirport.USG_JetA_Index = Math.Round(sAirport.USG_JetA, 2)


                        'write it to the table
                        sqlCmdWrite.Parameters("@icao").Value = sAirport.ICAO
                        ' Only the parameter values change for each airport; the financial values
                        ' come from this branch, so a new row always carries freshly generated
                        ' prices.
                        sqlCmdWrite.Parameters("@name").Value = sAirport.Name
                        sqlCmdWrite.Parameters("@city").Value = sAirport.City
                        sqlCmdWrite.Parameters("@region").Value = sAirport.Region
                        sqlCmdWrite.Parameters("@country").Value = sAirport.Country
                        sqlCmdWrite.Parameters("@state").Value = sAirport.State
                        sqlCmdWrite.Parameters("@lat").Value = sAirport.Lat
                        sqlCmdWrite.Parameters("@lon").Value = sAirport.Lon
                        sqlCmdWrite.Parameters("@alt").Value = sAirport.Alt
                        sqlCmdWrite.Parameters("@runways").Value = sAirport.Runways
                        sqlCmdWrite.Parameters("@longestRunway").Value = sAirport.LongestRunway
                        sqlCmdWrite.Parameters("@gates").Value = sAirport.Gates
                        sqlCmdWrite.Parameters("@hasLights").Value = sAirport.hasLights
                        sqlCmdWrite.Parameters("@hasILS").Value = sAirport.hasILS
                        sqlCmdWrite.Parameters("@openingCost").Value = sAirport.OpeningCost
                        sqlCmdWrite.Parameters("@monthlyRental").Value = sAirport.MonthlyRental
                        sqlCmdWrite.Parameters("@landingFee").Value = sAirport.LandingFee
                        sqlCmdWrite.Parameters("@100LL").Value = sAirport.USG_100LL
                        sqlCmdWrite.Parameters("@JetA").Value = sAirport.USG_JetA
                        Try
                            ' A failed insert is written to the console and the next airport is
                            ' tried; earlier writes stay in the transaction.
                            sqlCmdWrite.ExecuteNonQuery()
                        Catch ex As Exception
                            Console.WriteLine(ex.Message)
                        End Try

                    Else
                        ' missing counts airports skipped for lack of coordinates, and only the
                        ' console reports it.
                        missing += 1
                        Console.WriteLine("MISSING DATA: " & missing.ToString & " - " & sAirport.ICAO)
                    End If


                End If



                ' EditValue advances once per airport, whether it was updated, inserted or
                ' skipped, matching Maximum = Count - 1.
                ProgressBarControl1.EditValue += 1
                Me.Label1.Text = "Writing Airports: " & ProgressBarControl1.EditValue.ToString
                Application.DoEvents()
            Next

            'Add Runways
            Dim lastICAO As String = ""


            Dim clearrunways As Boolean = True
            ProgressBarControl1.Properties.Maximum = Me.Runways.Count - 1
            ProgressBarControl1.Properties.Minimum = 0
            ProgressBarControl1.EditValue = 0
            ProgressBarControl1.Text = "Runways"
            SimpleButton1.Text = "Write Runways..."
            ' The insert command is repurposed for runways: the old parameters are cleared and new
            ' ones created for the new SQL before any values are set.
            sqlCmdWrite.Parameters.Clear()
            sqlCmdWrite.CommandText = "INSERT INTO Runway (RunwayAirportICAO, RunwayNumber, RunwayRecip, RunwayDesignator, RunwayLength, RunwayWidth, " &
                    "RunwayHeading, RunwayLat, RunwayLon, RunwaySurface, RunwayLights, RunwayVASI, RunwayAlt) " & vbCrLf &
                    "        VALUES (@icao, @number, @recip, @designator, @length, @width, @heading, @lat, @lon, @surface, @lights, @vasi, @alt)"



            sqlCmdWrite.Parameters.AddWithValue("@icao", "")
            sqlCmdWrite.Parameters.AddWithValue("@number", "")
            sqlCmdWrite.Parameters.AddWithValue("@recip", "")
            sqlCmdWrite.Parameters.AddWithValue("@designator", "")
            sqlCmdWrite.Parameters.AddWithValue("@length", 100)
            sqlCmdWrite.Parameters.AddWithValue("@width", 100)
            sqlCmdWrite.Parameters.AddWithValue("@heading", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@lat", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@lon", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@surface", 1)
            sqlCmdWrite.Parameters.AddWithValue("@lights", False)
            sqlCmdWrite.Parameters.AddWithValue("@vasi", False)
            sqlCmdWrite.Parameters.AddWithValue("@alt", 1000)

            lastICAO = ""
            Dim sRunway As New runData
            ' Runways come grouped by airport because process_file appends them in file order. On
            ' each change of ICAO the airport's existing rows are deleted first, so a re-imported
            ' airport does not gain duplicate runways; if the same ICAO appears again after
            ' another airport, the second delete removes what the first group inserted, leaving
            ' the later group.
            For Each sRunway In Runways

                'detect new ICAO and clear runway data if necessary
                If sRunway.ICAO <> lastICAO Then
                    'clear all current runway data
                    Dim runwaydelete As New SQLiteCommand("DELETE FROM Runway WHERE RunwayAirportICAO = @icao", cSQL)
                    runwaydelete.Parameters.AddWithValue("@icao", sRunway.ICAO)
                    runwaydelete.ExecuteNonQuery()
                    lastICAO = sRunway.ICAO
                End If

                'make sure it's in the airports table
                Dim gcheck As New SQLiteCommand("SELECT AirportICAO FROM Airport WHERE AirportICAO = @icao", cSQL)
                gcheck.Parameters.AddWithValue("@icao", sRunway.ICAO)
                ' myid1 is Nothing when the airport has no row, for example one skipped in the
                ' first pass for missing coordinates.
                Dim myid1 As Object = gcheck.ExecuteScalar

                sqlCmdWrite.Parameters("@icao").Value = sRunway.ICAO
                sqlCmdWrite.Parameters("@number").Value = sRunway.Number
                sqlCmdWrite.Parameters("@recip").Value = sRunway.Recip
                sqlCmdWrite.Parameters("@designator").Value = sRunway.Designator
                sqlCmdWrite.Parameters("@length").Value = sRunway.Length
                sqlCmdWrite.Parameters("@width").Value = sRunway.Width
                sqlCmdWrite.Parameters("@heading").Value = sRunway.Heading
                sqlCmdWrite.Parameters("@lat").Value = sRunway.Lat
                sqlCmdWrite.Parameters("@lon").Value = sRunway.Lon
                sqlCmdWrite.Parameters("@surface").Value = sRunway.Surface
                sqlCmdWrite.Parameters("@lights").Value = sRunway.Lights
                sqlCmdWrite.Parameters("@vasi").Value = sRunway.VASI
                sqlCmdWrite.Parameters("@alt").Value = sRunway.Alt

                ' A runway is inserted only with non-zero coordinates and an existing airport row;
                ' otherwise it is reported on the console as skipped, and runways at a zero
                ' coordinate are dropped without a message.
                If sRunway.Lat <> 0 And sRunway.Lon <> 0 Then
                    If myid1 Is Nothing Or IsDBNull(myid1) Or myid1 = "" Then
                        Console.WriteLine("Runway skip - " & sRunway.ICAO)
                    Else
                        sqlCmdWrite.ExecuteNonQuery()
                    End If
                End If

                ProgressBarControl1.EditValue += 1
                Me.Label1.Text = "Writing Runways: " & ProgressBarControl1.EditValue.ToString
                Application.DoEvents()
            Next

            'Add Gates
            clearrunways = True

            ' Gates follow the same pattern as runways: delete the airport's existing gates on
            ' each change of ICAO, check for the airport row, and insert only with non-zero
            ' coordinates.
            ProgressBarControl1.Properties.Maximum = Me.Gates.Count - 1
            ProgressBarControl1.Properties.Minimum = 0
            ProgressBarControl1.EditValue = 0
            ProgressBarControl1.Text = "Gates"
            SimpleButton1.Text = "Write Gates..."
            sqlCmdWrite.Parameters.Clear()
            ' GateIsManual is written as 0 for imported gates, and @rawLat and @rawLon keep their
            ' empty placeholder values.
            sqlCmdWrite.CommandText = "INSERT INTO Gate (GateICAO, GateType, GateNumber, GateLat, GateLon, GateHeading, GateRawLat, GateRawLon, GateIsManual) VALUES (@icao, @type, @number, @lat, @lon, @heading, @rawLat, @rawLon, 0)"
            sqlCmdWrite.Parameters.AddWithValue("@icao", "")
            sqlCmdWrite.Parameters.AddWithValue("@type", "")
            sqlCmdWrite.Parameters.AddWithValue("@number", "")
            sqlCmdWrite.Parameters.AddWithValue("@lat", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@lon", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@heading", 1.0)
            sqlCmdWrite.Parameters.AddWithValue("@rawLat", "")
            sqlCmdWrite.Parameters.AddWithValue("@rawLon", "")

            lastICAO = ""
            Dim sGate As New gateData
            For Each sGate In Gates

                'detect new ICAO and clear gate data if necessary
                If sGate.ICAO <> lastICAO Then
                    'clear all current gate data
                    Dim gatedelete As New SQLiteCommand("DELETE FROM Gate WHERE GateICAO = @icao", cSQL)
                    gatedelete.Parameters.AddWithValue("@icao", sGate.ICAO)
                    gatedelete.ExecuteNonQuery()
                    lastICAO = sGate.ICAO
                End If

                'make sure it's in the airports table
                Dim gcheck As New SQLiteCommand("SELECT AirportICAO FROM Airport WHERE AirportICAO = @icao", cSQL)
                gcheck.Parameters.AddWithValue("@icao", sGate.ICAO)
                ' As for runways, Nothing here means no airport row with this ICAO.
                Dim myid1 As Object = gcheck.ExecuteScalar

                sqlCmdWrite.Parameters("@icao").Value = sGate.ICAO
                sqlCmdWrite.Parameters("@type").Value = sGate.GateType
                sqlCmdWrite.Parameters("@number").Value = sGate.Number
                sqlCmdWrite.Parameters("@heading").Value = sGate.heading
                sqlCmdWrite.Parameters("@lat").Value = sGate.Lat
                sqlCmdWrite.Parameters("@lon").Value = sGate.Lon
                If sGate.Lat <> 0 And sGate.Lon <> 0 Then
                    If myid1 Is Nothing Or IsDBNull(myid1) Or myid1 = "" Then
                        Console.WriteLine("Gate skip - " & sGate.ICAO)
                    Else
                        sqlCmdWrite.ExecuteNonQuery()
                    End If
                End If
                ProgressBarControl1.EditValue += 1
                Me.Label1.Text = "Writing Gates: " & ProgressBarControl1.EditValue.ToString
                Application.DoEvents()
            Next
            ' Commit happens once, after all three passes; an exception escaping before this line
            ' leaves the transaction uncommitted when Using disposes it.
            sqlTrans.Commit()
        End Using
        cSQL.Close()
        MessageBox("Scenery Importing Complete", "Scenery Import", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Setting DialogResult closes the form when it was shown with ShowDialog, returning OK to
        ' the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Shows the scenery picker modally and returns its list when the user confirms; on cancel
    ''' custom is never assigned, so Nothing is returned and do_import_scenery adds no custom
    ''' folders. The picker is disposed either way.
    ''' </summary>
    Function get_custom_list() As System.Array
        Dim custom() As String
        Dim frm As New XP_ScenerySelect
        frm.StartPosition = FormStartPosition.CenterParent
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then custom = frm.getlist
        frm.Dispose()
        Return custom
    End Function

    ''' <summary>
    ''' Imports a single apt.dat from the fixed path C:\apt.dat, bypassing the folder layout. Only
    ''' Airports is cleared first; Runways and Gates keep anything from an earlier run, and Nav is
    ''' not reloaded, so hasILS reflects whatever Nav already holds.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Airports.Clear()
        process_file("C:\apt.dat", True)
        write_data()
    End Sub
    ''' <summary>
    ''' Shows a warning only when chkClearAll becomes ticked; the option itself takes effect in
    ''' do_import_scenery and write_data.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkClearAll.CheckedChanged
        If chkClearAll.Checked = True Then
            MessageBox("Selecting the Clear All option will force AH2 to DELETE all scenery information, prior to import!" & vbCrLf & vbCrLf & "Use with Caution.  Using this will include Default scenery on the import, by default!", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub frmImportScenery_XP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
