' Lets the user pick an X-Plane .acf aircraft, either from a list built by scanning the
' simulator's Aircraft folder or by browsing to a file, and copies its parsed figures into the
' SQLite Aircraft and Aircraft_Fuel tables. Load fixes the simulator root in FSPath, then
' populate_custom_aircraft_list fills myCustomPlanes and ListBox1 with configs whose relative path
' is not yet stored. go_aircraft is the single parser: get_aircraft_details_XP wraps it for the
' list and parse_aircraft_xp wraps it for the import. The import returns the new aircraft id, 0
' for a duplicate or -1 for an unreadable file, and SimpleButton2_Click turns that code into
' messages before closing the form.
Imports System.IO
Imports Devart.Data.SQLite
Public Class frmAircraftImportXP
    ''' <summary>
    ''' Index i here is also the ListBox1 index used in SimpleButton2_Click, so items must be added
    ''' to the list in array order.
    ''' </summary>
    Dim myCustomPlanes(0) As ImportListTemplate
    ''' <summary>
    ''' Simulator root folder, always ending in a backslash when set from the dialog, because
    ''' "Aircraft\" is appended to it and it is stripped from full paths to form the stored
    ''' AircraftFilename.
    ''' </summary>
    Dim FSPath As String = ""
    ''' <summary>
    ''' One entry per listed config: the full .acf path to import plus the trimmed name and
    ''' manufacturer shown in ListBox1.
    ''' </summary>
    Public Structure ImportListTemplate
        Dim ConfigPath As String
        Dim AircraftName As String
        Dim AircraftManufacturer As String
    End Structure
    ''' <summary>
    ''' Aircraft record filled by go_aircraft and written column by column by parse_aircraft_xp; ID
    ''' stays 0 until the insert returns a row id.
    ''' </summary>
    Public Structure airData
        Dim ID As Integer 'aircraft id (db key)
        Dim Title As String 'aircraft title
        Dim Manufacturer As String 'aircraft manufacturer
        Dim Type As String 'aircraft icao type
        Dim UIVar As String 'aircraft variant
        Dim CruiseSpeed As Integer 'vno
        Dim FlapDamageSpeed As Integer 'vfe
        Dim GearDamageSpeed As Integer 'vle
        Dim MaxWeight As Double 'maxtakeoffweight/mtow
        Dim EmptyWeight As Double 'empty weight
        Dim MaxPax As Integer 'aircraft standard maximum passenger capacity
        Dim CargoPositions As Integer 'number of cargo positions in ground ops screen
        Dim TotalCargoCapacity As Double 'total capacity
        Dim FuelStations As Integer 'number of fuel stations available - wing and auxillary
        Dim NumEngines As Integer
        Dim MaxFuelGallons As Double
        Dim Range As Integer
        Dim FuelBurnPerHour As Double
        Dim FuelType As Integer 'specifies avgas(1), jet fuel(2)
        Dim CostNew As Double
        Dim isDefault As Integer 'if install default aircraft - not for sale will have value of 1, else 0
        Dim FSVersion As String
        Dim isRetractable As Integer
        Dim Size As String
        Dim Image As SQLiteBlob
        Dim isHelo As Integer
        Dim filename As String
        Dim Author As String
        '4-5-18
        Dim tankNum As Integer
        ''' <summary>
        ''' Per-tank ratio values read from acf/_tank_rat/ keys in file order, sized to ten entries
        ''' by go_aircraft; each positive entry becomes one Aircraft_Fuel row.
        ''' </summary>
        Dim tanks() As Double
    End Structure
    ''' <summary>
    ''' FSPath starts from the global myFSPath; only in the networked case with no known path does
    ''' the user pick X-Plane.exe, and cancelling or choosing a missing file leaves the list
    ''' unfilled.
    ''' </summary>
    Private Sub frmAircraftImportXP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FSPath = myFSPath
        If isWideFS Then
            If myFSPath = "" Then
                'get FS path from open file dialog
                If MsgBox("AirHauler will now ask you for your XPlane installation path on the network", MsgBoxStyle.OkCancel, AppName) = MsgBoxResult.Cancel Then Exit Sub
                OpenFileDialog1.Title = "Select FS EXE File path"
                OpenFileDialog1.FileName = "X-Plane.exe"
                OpenFileDialog1.InitialDirectory = "C:\"
                OpenFileDialog1.Filter = "Executable Files (*.exe)|*.exe"
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FSPath = OpenFileDialog1.FileName
                Else
                    Exit Sub
                End If
                If Not File.Exists(FSPath) Then
                    MsgBox("Flight Simulator path invalid - aborting import!", MsgBoxStyle.Exclamation, AppName & " - incorrect path!")
                    Exit Sub
                End If
                ' Keeps everything up to and including the last backslash, so "D:\XP\X-Plane.exe"
                ' becomes "D:\XP\"; the check below only adds a backslash if none was kept.
                FSPath = Strings.Left(FSPath, InStrRev(FSPath, "\"))
                If Strings.Right(FSPath, 1) <> "\" Then
                    FSPath = FSPath & "\"
                End If
                ' The chosen root is also handed to the global wideFSPath for use outside this
                ' form.
                wideFSPath = FSPath
            Else

            End If
        End If
        populate_custom_aircraft_list()
    End Sub
    ''' <summary>
    ''' Scans every .acf under the Aircraft folder and its subfolders, parses each one, and keeps
    ''' only those whose relative path has no Aircraft row, so an aircraft already in the database
    ''' never reappears in the list.
    ''' </summary>
    Sub populate_custom_aircraft_list()
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        'reads FS aircraft folder and creates a list for user to import - ensures only paths with .acf files will be added
        Dim myS As String = ""
        myS = FSPath & "Aircraft\"
        Dim i As Integer = 0
        ' With no Aircraft folder the list stays empty and myCustomPlanes keeps its single
        ' unfilled slot.
        If Not Directory.Exists(myS) Then
            Exit Sub
        End If
        ''get aircraft buy list items
        Dim aircraftList As Object = Directory.GetFiles(myS, "*.acf", SearchOption.AllDirectories)
        Dim aircraftListDir As New DirectoryInfo(myS)
        Dim fiActual As FileInfo
        Dim airInfo(2) As String
        ' One connection is shared by all duplicate lookups in the loop and closed after it.
        Dim myConnection As New SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        For Each aircraft As String In aircraftList
            airInfo = New String(2) {}
            airInfo = get_aircraft_details_XP(aircraft)
            ' The relative path is the duplicate key; parse_aircraft_xp and
            ' check_aircraft_imported derive it with the same Replace, so lookups match only while
            ' FSPath is the same.
            Dim simplifiedPath As String = Replace(aircraft, FSPath, "") 'strip off disk path for saving in db
            ' A parse failure leaves airInfo(0) as Nothing, which VB compares equal to an empty
            ' string, so unreadable configs are skipped here as well as configs with an empty
            ' name.
            If airInfo(0) = "" Then
                'error in aircraft details - should not import
            Else
                'proceed with checking for, and importing if no record exists for it
                Dim isImported As Boolean = False
                'check if aircraft is imported
                Dim myCheck As New SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftFilename = @myfilename", myConnection)
                myCheck.Parameters.AddWithValue("@myfilename", simplifiedPath)
                Dim myCheckReader As SQLiteDataReader = myCheck.ExecuteReader()
                If myCheckReader.HasRows Then
                    'aircraft imported
                    isImported = True
                End If
                myCheckReader.Close()
                myCheck = Nothing
                myCheckReader = Nothing
                'add to the list
                If Not isImported Then
                    ' i counts only accepted planes, so the array grows one slot per new aircraft
                    ' and stays dense.
                    ReDim Preserve myCustomPlanes(i)
                    myCustomPlanes(i).ConfigPath = aircraft
                    ' Trim returns an empty string for Nothing, so a missing manufacturer is
                    ' stored as "" rather than Nothing.
                    myCustomPlanes(i).AircraftName = Trim(airInfo(0))
                    myCustomPlanes(i).AircraftManufacturer = Trim(airInfo(1))
                    i = i + 1
                End If
            End If
        Next

        myConnection.Close()
        Dim myj As Integer = 0
        For myi = 0 To myCustomPlanes.Length - 1
            ' Since accepted entries always carry a non-Nothing manufacturer, this skips only the
            ' unfilled initial slot left when no aircraft qualified.
            If Not IsNothing(myCustomPlanes(myi).AircraftManufacturer) Then
                ' Manufacturer is padded to 30 characters before a tab so names line up in the
                ' list; the list index still equals the array index.
                ListBox1.Items.Add(myCustomPlanes(myi).AircraftManufacturer.PadRight(30) & vbTab & myCustomPlanes(myi).AircraftName)
            End If
        Next myi
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Returns a three-slot array with title in slot 0 and manufacturer in slot 1; any exception
    ''' from go_aircraft is swallowed, leaving both slots Nothing so the caller skips the file.
    ''' </summary>
    Function get_aircraft_details_XP(ByVal myFilename As String)
        Dim myData(2) As String
        Dim i As Integer
        Dim myLine As String = ""
        Try
            Dim airData As airData
            airData = go_aircraft(myFilename)
            myData(0) = airData.Title
            myData(1) = airData.Manufacturer
        Catch ex As Exception
            'nothing to do
        End Try
        Return myData
    End Function
    ''' <summary>
    ''' Reads the whole config and fills an airData from lines whose first space-separated token is
    ''' "P", then derives tank count, cargo capacity, fuel type default, cost and a title fallback;
    ''' read or conversion errors propagate to the caller.
    ''' </summary>
    Function go_aircraft(ByVal myfilename) As airData
        Dim myFilename2 As Object = myfilename
        Dim strArray() As String = File.ReadAllLines(myFilename2)
        Dim myair As New airData
        Dim myCtr As Integer
        myCtr = 0
        ' Ten tank slots; fuelCounter advances once per acf/_tank_rat/ line, including lines whose
        ' ratio is zero.
        myair.tanks = New Double(9) {}
        Dim fuelCounter As Integer = 0
        'loop through and populate
        For j As Integer = 0 To strArray.Count - 1
            Dim myline As String
            myline = ""
            Dim myReturn As String
            myline = tidy_line(strArray(j))
            Dim myArray() As String = Split(myline, " ")
            ' Only the first two tokens identify a parameter; numeric values are read from the
            ' third token.
            If myArray(0) = "P" Then 'parameters
                If Trim(myArray(1)) = "acf/_descrip" Then
                    'UI variant
                    Dim uivar As String = Trim(Mid(myline, InStr("acf/_descrip", myline) + 16))
                    myair.UIVar = uivar
                ElseIf Trim(myArray(1)) = "acf/_manufacturer" Then
                    Dim manufacturer As String = Trim(Mid(myline, InStr("acf/_manufacturer", myline) + 21))
                    myair.Manufacturer = manufacturer
                ElseIf Trim(myArray(1)) = "acf/_ICAO" Then
                    Dim type As String = Trim(Mid(myline, InStr("acf/_ICAO", myline) + 12))
                    myair.Type = type
                ElseIf Trim(myArray(1)) = "acf/_name" Then
                    Dim title As String = Trim(Mid(myline, InStr("acf/_name", myline) + 12))
                    myair.Title = title
                ElseIf Trim(myArray(1)) = "acf/_author" Then
                    Dim author As String = Trim(Mid(myline, InStr("acf/_author", myline) + 14))
                    myair.Author = author
                ElseIf Trim(myArray(1)) = "acf/_Vno_kts" Then
                    myair.CruiseSpeed = CInt(myArray(2))
                ElseIf Trim(myArray(1)) = "acf/_Vfem_kts" Then
                    myair.FlapDamageSpeed = CInt(myArray(2))
                ElseIf Trim(myArray(1)) = "acf/_Vle_kts" Then
                    myair.GearDamageSpeed = CInt(myArray(2))
                    ' Gear speeds above 800 are stored as 0.
                    If myair.GearDamageSpeed > 800 Then
                        myair.GearDamageSpeed = 0
                    End If
                ElseIf Trim(myArray(1)) = "acf/_m_max" Then
                    myair.MaxWeight = CInt(myArray(2))
                ElseIf Trim(myArray(1)) = "acf/_m_empty" Then
                    myair.EmptyWeight = CInt(myArray(2))
                ElseIf Trim(myArray(1)) = "acf/_num_engn" Then
                    myair.NumEngines = CInt(myArray(2))
                ElseIf Trim(myArray(1)) = "acf/_m_fuel_max_tot" Then
                    Dim mf As Double = CDbl(myArray(2))
                    ' The maximum fuel mass is divided by 6.01 and rounded to two places, e.g.
                    ' 300.5 gives 50.
                    myair.MaxFuelGallons = Math.Round(mf / 6.01, 2)
                    'get retractable status
                ElseIf Trim(myArray(1)) = "_gear/0/_gear_can_retract" Then
                    myair.isRetractable = CInt(myArray(2))
                ElseIf Trim(myArray(1)) = "acf/_is_helicopter" Then
                    myair.isHelo = CInt(myArray(2))
                    'fuel quantity for each tank - mass supplied
                ElseIf Strings.Left(myArray(1), 14) = "acf/_tank_rat/" Then
                    If myArray(1) = "acf/_tank_rat/count" Then
                        'xplane version - do nothing
                    Else
                        Dim x As Integer = CInt(Strings.Right(myArray(1), 1))
                        Dim tankAmount As Double = CDbl(myArray(2))
                        myair.tanks(fuelCounter) = tankAmount
                        fuelCounter = fuelCounter + 1
                    End If
                ElseIf Trim(myArray(1)) = "acf/_is_general_aviation" Then
                    ' The general aviation and airliner flags set FuelType directly; if both are
                    ' 1, whichever line comes later wins.
                    If Trim(myArray(2)) = "1" Then
                        myair.FuelType = 1
                    End If
                ElseIf Trim(myArray(1)) = "acf/_is_airliner" Then
                    If Trim(myArray(2)) = "1" Then
                        myair.FuelType = 2
                    End If
                ElseIf Trim(myArray(1)) = "_engn/0/_type" Then
                    'get fuel type  if acf info not available
                    If myair.FuelType = 0 Then
                        Select Case Trim(myArray(2))
                            Case "ELE"
                                myair.FuelType = 2
                            Case "RCP_CRB"
                                myair.FuelType = 1
                            Case "RCP_INJ"
                                myair.FuelType = 1
                            Case "TRB_FRE"
                                myair.FuelType = 2
                            Case "TRB_FRE_n2"
                                myair.FuelType = 2
                            Case "TRB_FIX_n12"
                                myair.FuelType = 2
                            Case "TRB_FIX"
                                myair.FuelType = 2
                            Case "JET"
                                myair.FuelType = 2
                            Case "JET_2SPOOL"
                                myair.FuelType = 2
                            Case "ROC"
                                myair.FuelType = 2
                        End Select
                    End If
                End If
            End If
        Next
        'add up number of tanks
        Dim tankCount As Integer
        ' Only positive ratios count, so a tank listed with 0 adds no fuel station.
        For mytank As Integer = 0 To myair.tanks.Count - 1
            If myair.tanks(mytank) > 0 Then
                tankCount = tankCount + 1
            End If
        Next
        myair.tankNum = tankCount
        myair.FuelStations = tankCount
        'now join fuel tanks into one string
        Dim tempString As String
        For mytank As Integer = 0 To myair.tanks.Count - 1
            tempString = tempString & myair.tanks(mytank).ToString & " "
        Next
        ' Every aircraft imported here is marked with isDefault 1.
        myair.isDefault = 1
        '20190714 - new cargo capacity calc
        myair.TotalCargoCapacity = myair.MaxWeight - myair.EmptyWeight - (myair.MaxFuelGallons * 6.01)
        'new cost calc
        Dim fuelType As Integer = myair.FuelType
        Dim TotalDryWeight As Double = myair.MaxWeight - myair.EmptyWeight
        ' Dry weight plus empty weight is just MaxWeight, so this equals MaxWeight plus half the
        ' cargo capacity.
        Dim TotalWetWeight As Single = TotalDryWeight + (myair.TotalCargoCapacity / 2) + myair.EmptyWeight
        ' The local copy and the stored FuelType both fall back to 2 when nothing in the file set
        ' a type, so the cost below doubles for those aircraft.
        If fuelType = 0 Then
            fuelType = 2
        End If
        If myair.FuelType = 0 Then
            'for aircraft with no listed type - assume jet
            myair.FuelType = 2
        End If
        Dim factor As Single = TotalWetWeight / 2391
        ' Example: MaxWeight 2400, EmptyWeight 1600, 50 gallons gives cargo 499.5, wet weight
        ' 2649.75, factor about 1.108, and with fuel type 1 a cost of about 200000 × 1.1254 ≈
        ' 225,080.
        Dim newCost As Single = CInt(200000 * fuelType * (Math.Abs(factor) ^ 1.15))
        myair.CostNew = newCost 'new aircraft cost
        myair.filename = myfilename
        ' Title falls back to the ICAO type and then to "??", so the list and the insert always
        ' get a title.
        If IsNothing(myair.Title) Then
            myair.Title = myair.Type
        End If
        If IsNothing(myair.Title) Then
            myair.Title = "??"
        End If
        Return (myair)
    End Function

    ''' <summary>
    ''' Browsing starts in the simulator's Aircraft folder when the global path exists; choosing a
    ''' file switches to RadioSpecific so SimpleButton2 imports txtConfigPath instead of the list
    ''' selection.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        'open a dialog to browse for folder
        If Directory.Exists(myFSPath) Then
            OpenFileDialog1.InitialDirectory = myFSPath & "Aircraft\"
        Else
            OpenFileDialog1.InitialDirectory = "C:\"
        End If
        OpenFileDialog1.Filter = "Aircraft Config (*.acf)|*.acf"
        OpenFileDialog1.FileName = ""
        Dim myfilepath As String = ""
        Dim myDr As DialogResult = OpenFileDialog1.ShowDialog()
        If myDr = Windows.Forms.DialogResult.OK Then
            RadioSpecific.Checked = True
            myfilepath = OpenFileDialog1.FileName
            txtConfigPath.Text = myfilepath
        Else
        End If
    End Sub
    ''' <summary>
    ''' The import source depends on the radio choice: the selected list entry's ConfigPath, or the
    ''' typed/browsed path. A missing selection or empty path exits without closing the form.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim myresult As Integer = 0
        Dim buyAircraft() As Integer
        ReDim buyAircraft(0)
        ' The global myAirImport is reset to a fresh one-element array before each import attempt.
        myAirImport = buyAircraft
        If RadioList.Checked Then
            If ListBox1.SelectedIndex < 0 Then
                MsgBox("Please select an aircraft to import!", MsgBoxStyle.Exclamation, AppName)
                Exit Sub
            End If
            If myCustomPlanes(ListBox1.SelectedIndex).ConfigPath = "" Then
                Exit Sub
            End If
            myresult = parse_aircraft_xp(myCustomPlanes(ListBox1.SelectedIndex).ConfigPath)
        Else
            'move up to import
            If txtConfigPath.Text = "" Then
                Exit Sub
            End If
            myresult = parse_aircraft_xp(txtConfigPath.Text)
        End If
        ' Any result above 0 is the new AircraftId, so the details form opens on the inserted
        ' record for editing before the buy list is refreshed.
        If myresult > 0 Then
            MessageBox("Aircraft Imported Sucessfully!" & vbCrLf & vbCrLf &
                              "Please review Aircraft details and adjust as necessary!", "Import Complete",
                              Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Dim myDr As DialogResult
            Dim frmSA As New frmStaticAircraftDetails(myresult, 0, False, Nothing)
            frmSA.StartPosition = FormStartPosition.CenterParent
            myDr = frmSA.ShowDialog()
            frmSA.Dispose()
            'update ai list in buy form if open
            If isMyBuyAircraftOpen Then
                myBuyAircraft.populate_aircraft_list()
            End If
        ElseIf myresult = 0 Then
            MessageBox("Aircraft Already Imported!", "Import Failed!",
                              Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
        End If
        ' The form closes after every attempt that reached parse_aircraft_xp, whatever the
        ' outcome.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Parsing runs before the duplicate check, so an unreadable config is reported and returns -1
    ''' before the database is touched.
    ''' </summary>
    Function parse_aircraft_xp(ByVal mypath) 'mypath is masterpath\pathway in FS installation
        ' Stays Nothing only if the import path runs; it ends as 0 for a duplicate or the new id
        ' after insertion.
        Dim myresult As Object 'airId from successfully imported aircraft
        Dim mypath2 As Object = mypath
        Dim myai As airData
        Try
            myai = go_aircraft(mypath2)
        Catch ex As Exception
            MsgBox("Unable to read aircraft config - aborting import!", MsgBoxStyle.Exclamation, AppName)
            Return (-1)
        End Try
        Dim imported As Boolean = False
        ' The duplicate check uses the same relative-path key as the list scan, so a file browsed
        ' to directly is also refused if it was imported before.
        If Not check_aircraft_imported(mypath) Then
            'not imported - proceed with import
        Else
            imported = True
            myresult = 0
        End If
        If Not imported Then
            'proceed with the import process
            Dim myConnection As New SQLiteConnection(myStaticConnectionString)
            myConnection.Open()
            Dim mySQL As String = "INSERT INTO Aircraft (AircraftTitle, AircraftManufacturer, AircraftType, AircraftUIVar, AircraftCruiseSpeed, AircraftFlapDamageSpeed, AircraftGearDamageSpeed, AircraftMaxWeight, AircraftEmptyWeight, AircraftMaxPax, AircraftCargoPositions, AircraftTotalCargoCapacity, AircraftFuelStations, AircraftNumEngines, AircraftMaxFuelGallons, AircraftRange, AircraftFuelBurnPerHour, AircraftFuelType, AircraftCostNew, AircraftIsDefault, AircraftIsDeluxe, AircraftFSVersion, AircraftRetractable, AircraftIsHelo, AircraftAuthor, AircraftFilename) "
            mySQL = mySQL & " VALUES (@title, @manufacturer, @type, @uiVar, @cruiseSpeed, @flapDamageSpeed, @gearDamageSpeed, @maxWeight, @emptyWeight, @maxPax, @cargoPositions, @totalCargoCapacity, @fuelStations, @numEngines, @maxFuelGallons, @range, @fuelBurnPerHour, @fuelType, @costNew, @isDefault, @isDeluxe, @FSVersion, @retractable, @isHelo, @author, @filename)"
            Dim myFilename As String
            ' The stored filename is the path with the simulator root removed; a file outside
            ' FSPath keeps its full path.
            myFilename = Replace(mypath, FSPath, "")
            Dim mList As New SQLiteCommand(mySQL, myConnection)
            mList.Parameters.AddWithValue("@title", myai.Title)
            mList.Parameters.AddWithValue("@manufacturer", myai.Manufacturer)
            mList.Parameters.AddWithValue("@type", myai.Type)
            mList.Parameters.AddWithValue("@uiVar", myai.UIVar)
            mList.Parameters.AddWithValue("@cruiseSpeed", myai.CruiseSpeed)
            mList.Parameters.AddWithValue("@flapDamageSpeed", myai.FlapDamageSpeed)
            mList.Parameters.AddWithValue("@gearDamageSpeed", myai.GearDamageSpeed)
            mList.Parameters.AddWithValue("@maxWeight", myai.MaxWeight)
            mList.Parameters.AddWithValue("@emptyWeight", myai.EmptyWeight)
            mList.Parameters.AddWithValue("@maxPax", myai.MaxPax)
            mList.Parameters.AddWithValue("@cargoPositions", myai.CargoPositions)
            mList.Parameters.AddWithValue("@totalCargoCapacity", myai.TotalCargoCapacity)
            mList.Parameters.AddWithValue("@fuelStations", myai.FuelStations)
            mList.Parameters.AddWithValue("@numEngines", myai.NumEngines)
            mList.Parameters.AddWithValue("@maxFuelGallons", myai.MaxFuelGallons)
            mList.Parameters.AddWithValue("@range", myai.Range)
            mList.Parameters.AddWithValue("@fuelBurnPerHour", myai.FuelBurnPerHour)
            mList.Parameters.AddWithValue("@fuelType", myai.FuelType)
            mList.Parameters.AddWithValue("@costNew", myai.CostNew)
            mList.Parameters.AddWithValue("@isDefault", myai.isDefault)
            ' Imported aircraft are flagged deluxe and tagged with the version "XP" rather than
            ' any value read from the file.
            mList.Parameters.AddWithValue("@isDeluxe", 1)
            mList.Parameters.AddWithValue("@FSVersion", "XP")
            mList.Parameters.AddWithValue("@retractable", myai.isRetractable)
            mList.Parameters.AddWithValue("@isHelo", myai.isHelo)
            mList.Parameters.AddWithValue("@author", myai.Author)
            mList.Parameters.AddWithValue("@filename", myFilename)
            mList.ExecuteNonQuery()
            mList.Parameters.Clear()
            'get id of inserted record
            mList.CommandText = "SELECT last_insert_rowid()"
            Dim myresult2 As Object = mList.ExecuteScalar
            If Not IsDBNull(myresult2) Then
                myai.ID = myresult2
            End If
            Dim k As Integer = 0
            ' Station numbers follow the slot position, so a zero-ratio tank between two others
            ' leaves a gap; e.g. 50 gallons with ratios 0.5, 0, 0.5 gives stations 1 and 3 with 25
            ' gallons each.
            For k = 0 To myai.tanks.Count - 1
                If myai.tanks(k) > 0 Then
                    Dim myTankAmount As Double = myai.MaxFuelGallons * myai.tanks(k)
                    mList.Parameters.Clear()
                    mList.CommandText = "INSERT INTO Aircraft_Fuel (Aircraft_Fuel_Aircraft, Aircraft_Fuel_Station, Aircraft_Fuel_Amount) VALUES (@id, @station, @amount)"
                    mList.Parameters.AddWithValue("@id", myai.ID)
                    mList.Parameters.AddWithValue("@station", k + 1)
                    mList.Parameters.AddWithValue("@amount", myTankAmount)
                    mList.ExecuteNonQuery()
                End If
            Next k
            ' The image step opens its own connection, so this one is closed first.
            myConnection.Close()
            Application.DoEvents()
            'search directory for .png file and convert to insert as image
            Dim myImgFile As String = ""
            ' Only the top level of the config's own folder is searched, and the first file whose
            ' name ends in icon11.png is used; without one the aircraft keeps no image.
            Dim myAircraftPath As String = Strings.Left(mypath, InStrRev(mypath, "\"))
            Dim dirFilesC() As String = Directory.GetFiles(myAircraftPath)
            For Each ffile In dirFilesC
                If Strings.Right(ffile, 10) = "icon11.png" Then
                    myImgFile = ffile
                    Exit For
                End If
            Next
            If myImgFile <> "" Then
                Dim myImg As New Bitmap(myImgFile)
                Dim myConnection2 As New SQLiteConnection(myStaticConnectionString)
                myConnection2.Open()
                Dim myImageCommand As New SQLiteCommand("UPDATE Aircraft SET AircraftImage = @image WHERE AircraftId = @id", myConnection2)
                myImageCommand.Parameters.Add(ImageToBlob("@image", myImg))
                myImageCommand.Parameters.Add("@id", myai.ID)
                myImageCommand.ExecuteNonQuery()
                myImageCommand.Dispose()
                myImg.Dispose()
                myConnection2.Close()
            End If
            ' The returned id is the one read back after the insert, or 0 if that read gave
            ' DBNull.
            myresult = myai.ID
        Else

        End If
        Return (myresult)
    End Function
    ''' <summary>
    ''' True only when a row with the same relative filename exists and its AircraftId is not null;
    ''' only the first matching row is read.
    ''' </summary>
    Function check_aircraft_imported(ByVal mypath As String) As Boolean
        'checks aircraft path name against aircraft table for installed aircraft
        Dim result As Boolean = False
        Dim myconnection As New SQLiteConnection(myStaticConnectionString)
        myconnection.Open()
        Dim myCheck As New SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftFilename = @myfilename", myconnection)
        Dim myfilename As String = Replace(mypath, FSPath, "")
        myCheck.Parameters.AddWithValue("@myfilename", myfilename)
        Dim myCheckReader As SQLiteDataReader = myCheck.ExecuteReader()
        If myCheckReader.HasRows Then
            myCheckReader.Read()
            If Not IsDBNull(myCheckReader("AircraftId")) Then
                result = True
            End If
        End If
        myCheckReader.Close()
        myconnection.Close()
        Return (result)
    End Function
End Class
