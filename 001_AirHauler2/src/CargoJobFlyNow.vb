' Runs the "fly now" sequence for a cargo job: the pilot picks an aircraft, the aircraft is
' checked, cargo is loaded and a flight is planned, then simulator files and briefings are written
' and a flight tracker is opened. do_fly_now drives the whole sequence through modal dialogs and
' returns False as soon as any dialog is cancelled or any check or required file step fails. It
' calls populate_fuel_array and populate_Cargo_array after loading, so both reflect the cargo just
' chosen. Module fields myGate and myRoute carry the plan form's results into the file builders,
' and is_XP and is_MFS decide which files are built and which tracker opens.
Imports DevExpress.XtraEditors

Module CargoJobFlyNow
    Private myJobId As Integer
    ''' <summary>
    ''' Set from the plan form on each run before it is read.
    ''' </summary>
    Private myGate As Integer
    ''' <summary>
    ''' Route returned by the plan form; the same value is passed unchanged to every flight plan,
    ''' flight file and briefing builder below.
    ''' </summary>
    Private myRoute As Array
    ''' <summary>
    ''' Never changed in this module, so the branch that launches the simulator depends only on
    ''' isWideFS and the aircraft's ReqNetworkedMode flag.
    ''' </summary>
    Dim LOCAL_WIDEFS As Boolean = False
    ''' <summary>
    ''' Returns True only after the tracker has been shown or opened and the open maps have been
    ''' redrawn. Each earlier exit returns False, including cancelled dialogs, a missing type
    ''' rating, failed maintenance, poor condition and failed required file steps. The return type
    ''' is untyped, so callers receive Boolean values boxed as Object.
    ''' </summary>
    Public Function do_fly_now(ByVal JobId As Integer)
        Dim myAircraftId As Integer
        Dim myFleetId As Integer
        ' Placeholder departure time, always replaced later by either a random date or the plan
        ' form's date and time.
        Dim lastpostime As DateTime = Now.ToUniversalTime
        ' A job id of 0 is treated as "no job" and stops before any dialog opens.
        If JobId = 0 Then
            Return False
        End If

        ' The start and end ICAO codes drive every later step: the aircraft location check, cargo
        ' destination, flight plan endpoints and tracker destination.
        Dim start_icao As String = CargoJob_get_StartICAO(JobId)
        Dim end_icao As String = CargoJob_get_EndICAO(JobId)

' Jump target for the Cancel answer on the wrong-location warning, so the pilot can choose another
' aircraft without starting over.
StartHere:

        ' The chooser receives the job's start ICAO among its arguments; whatever aircraft the
        ' pilot picks is read back through GetSelectedId.
        Dim f As New frmSDFleetChooser2(0, 1, False, True, True, start_icao, False)
        f.StartPosition = FormStartPosition.CenterParent
        Dim result As DialogResult

        ' Any result other than OK, such as closing the window, counts as a cancel and ends the
        ' run.
        result = f.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
        Else
            f.Dispose()
            Return False
        End If
        myFleetId = f.GetSelectedId
        f.Dispose()
        ' Current location of the chosen aircraft; it becomes the departure argument for the
        ' flight plan files, which may differ from start_icao when the pilot accepts an off-site
        ' aircraft.
        Dim myAC As String = fleet_getLocation(myFleetId)
        If myFleetId = 0 Then
            Return False
        End If
        ' Loaded once here and reused for the rating, maintenance, condition and position checks
        ' and for the position writes further down.
        Dim MyFleet As New FleetAircraft(myFleetId)

        '// Is the pilot TYPE RATED for this aircraft?
        Dim mypilot = New Pilot(1)
        If mypilot.CanFly(MyFleet.FlightSimType) = False Then
            XtraMessageBox.Show("You do not have a Type Rating for this aircraft!", "Not rated!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            result = XtraMessageBox.Show("Take the Type Rating test for this aircraft now?", "Not Type Rated!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.Yes Then
                ' Reuses the open personal form if there is one; otherwise it creates a maximised
                ' MDI child before starting the rating test for this fleet id.
                If isMyPersonalOpen = True Then
                    myPersonalFrm.BringToFront()
                Else
                    myPersonalFrm = New frmPersonal
                    myPersonalFrm.MdiParent = myMainForm
                    myPersonalFrm.WindowState = FormWindowState.Maximized
                    myPersonalFrm.Show()

                End If
                ' Starting the test does not resume the flight; the function still returns False,
                ' so the pilot must launch the job again after passing.
                myPersonalFrm.do_type_rating(myFleetId)
            End If
            Return False
        End If

        ' Check_Maintenance returns False to block the flight; any message to the pilot comes from
        ' that method, not from this one.
        If MyFleet.Check_Maintenance = False Then
            Return False
        End If


        ' Strict threshold: a condition of 29 is refused, while 30 passes.
        If MyFleet.Condition < 30 Then
            MessageBox("This aircraft is not airworthy!  Please repair it!", "Aircraft Needs Repairs!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Only a warning: OK continues with the aircraft where it is, while Cancel jumps back to
        ' the chooser.
        If myAC <> start_icao Then
            result = XtraMessageBox.Show("This aircraft is not at the job start location - remember to position it first!", "Aircraft at other location", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            If result = Windows.Forms.DialogResult.Cancel Then
                GoTo StartHere
            End If

        End If
' Jump target used when the pilot declines to fly with no cargo, which reopens the loading dialog.
SelectCargo:
        'Cargo Loading
        Dim myLoading As CargoLoading = New CargoLoading(myFleetId, False, False, "", 0, False, 0, False, Nothing)
        myLoading.StartPosition = FormStartPosition.CenterParent
        myLoading.myToICAO = end_icao
        result = myLoading.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
        Else
            myLoading.Dispose()
            Return False
        End If

        myLoading.Dispose()
        ' Answering No returns to the loading dialog; Yes continues with an empty hold.
        If MyFleet.hasCargo = False Then
            Dim result5 As DialogResult = MessageBox("There is no cargo loaded on this aircraft, continue?", "No Cargo Loaded?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result5 = Windows.Forms.DialogResult.No Then
                GoTo SelectCargo
            End If
        End If

        ' Both arrays are built only after loading has finished, so the tank fill and cargo
        ' stations reflect the current fuel and cargo on board.
        Dim myFuelArray = populate_fuel_array(myFleetId)

        Dim myCargoArray = populate_Cargo_array(myFleetId)

        ' Default cruise altitude in case nothing overwrites it; the plan form's alt replaces it
        ' on the OK path.
        Dim myAlt As Double = 8000

        Dim random_time As Boolean = False
        Dim mytime As DateTime = Now()
        Dim currentpos As Boolean = False
        Dim vfr_route As Boolean = False

        Dim gallons As Integer

        ' The payload shown to the plan form is the sum of every cargo station, including the
        ' fixed 170 placed at station 0 by populate_Cargo_array.
        Dim myPayload As Double = 0.0
        Dim lineweight As Double

        For Each lineweight In myCargoArray
            myPayload += lineweight
        Next


        'Plan Flight Form
        Dim fPlan1 As New frmPlanFlight(myAC, start_icao, end_icao, False, 0, myFleetId, 0, myPayload)
        fPlan1.StartPosition = FormStartPosition.CenterParent
        If fPlan1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' These values are read while the form is still alive; fPlan1 is disposed later, after
            ' its date and time pickers have also been read.
            myRoute = fPlan1.route
            myAlt = fPlan1.alt
            myGate = fPlan1.gate
            If fPlan1.type = "VFR" Then
                vfr_route = True
            End If
            If fPlan1.chkRandomTime.Checked = True Then
                random_time = True
            End If
            If fPlan1.chkLastPos.Checked = True Then
                currentpos = True
            End If

        Else
            fPlan1.Dispose()
            Return False
        End If

        ' A gate of 0 means the plan form chose no gate. Aircraft that already have a position
        ' keep it, and only unplaced aircraft get a starting point here.
        If myGate = 0 Then

            Dim myAirport = New Airport(start_icao)

            '// If this is a brand new aircraft - LAT/LON will be 0.  Set aircraft lat/lon to a random ramp/gate
            If MyFleet.Lat = 0 And MyFleet.Lon = 0 Then

                Dim DBConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                DBConn.Open()
                ' ORDER BY RANDOM() plus a single Read picks one random gate. Only its id is
                ' stored, in myGate, so the aircraft's lat and lon stay 0 when a gate is found.
                Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT GateId FROM Gate WHERE GateType <> 'Fuel' " & _
                                                                " AND GateAirport = @id ORDER BY RANDOM()", DBConn)
                cmd.Parameters.AddWithValue("@id", myAirport.ID)
                Dim myRead As Devart.Data.SQLite.SQLiteDataReader
                myRead = cmd.ExecuteReader
                If myRead.HasRows = True Then
                    myRead.Read()
                    myGate = myRead("GateId")
                End If
                myRead.Close()
                ' Reached only when the airport has no non-fuel gate. The same command object is
                ' reused with its parameters cleared, and the start ICAO is bound instead of the
                ' airport ID.
                If myGate = 0 Then 'NO GATES - get a random runway
                    'Pick a random runway for starting point
                    cmd.Parameters.Clear()
                    cmd.CommandText = "SELECT * FROM Runway WHERE RunwayAirportICAO = @icao ORDER BY RANDOM()"
                    cmd.Parameters.AddWithValue("@icao", start_icao)
                    myRead = cmd.ExecuteReader
                    If myRead.HasRows = True Then
                        myRead.Read()
                        MyFleet.Lat = myRead("RunwayLat")
                        MyFleet.Lon = myRead("RunwayLon")
                        MyFleet.Heading = myRead("RunwayHeading")
                        ' Runway coordinates and heading are saved at once, so a later run finds a
                        ' non-zero position and skips this whole block.
                        MyFleet.Save()
                    End If
                    myRead.Close()
                End If

                ' Also runs after a gate was found, because a gate does not set the position. In
                ' that case the aircraft gets the airport reference point as well as the gate id.
                If MyFleet.Lat = 0 And MyFleet.Lon = 0 Then 'No gates or runways - set the position to airport location
                    MyFleet.Lon = myAirport.Lon
                    MyFleet.Lat = myAirport.Lat
                    MyFleet.Save()
                End If
                DBConn.Close()
            End If

        End If

        ' Random mode builds the departure time from random parts in the current year; otherwise
        ' the plan form's date and time pickers are used.
        If random_time = True Then

            Dim myday As Integer
            Dim mymonth As Integer
            Dim myyear As Integer
            Dim myhour As Integer
            Dim myminute As Integer

            Dim strmymonth As String = ""
            Dim mydate As DateTime

            ' Days are limited to 28 so that any random month gives a valid date, including
            ' February.
            myday = fn_getRandom(1, 28)
            mymonth = fn_getRandom(1, 12)
            myyear = Now.Year
            myhour = fn_getRandom(0, 23)
            myminute = fn_getRandom(1, 59)

            Select Case mymonth
                Case = 1
                    strmymonth = "JAN"
                Case = 2
                    strmymonth = "FEB"
                Case = 3
                    strmymonth = "MAR"
                Case = 4
                    strmymonth = "APR"
                Case = 5
                    strmymonth = "MAY"
                Case = 6
                    strmymonth = "JUN"
                Case = 7
                    strmymonth = "JUL"
                Case = 8
                    strmymonth = "AUG"
                Case = 9
                    strmymonth = "SEP"
                Case = 10
                    strmymonth = "OCT"
                Case = 11
                    strmymonth = "NOV"
                Case = 12
                    strmymonth = "DEC"
            End Select


            ' The DateTime is built from the numeric parts, so it does not depend on the current culture.
            mydate = New Date(myyear, mymonth, myday, myhour, myminute, 0)
            lastpostime = mydate
        Else
            ' The date part of one picker and the time part of the other are joined as text and
            ' converted back to a DateTime on assignment.
            lastpostime = CDate(fPlan1.date1.EditValue).ToShortDateString & " " & CDate(fPlan1.time1.EditValue).ToShortTimeString
        End If
        ' Disposal waits until here because date1 and time1 are read in the branch above.
        fPlan1.Dispose()

        Dim simType As Integer = 0

        '//Overrides
        Dim create_xml As Boolean = True
        Dim OptimizePos As Boolean = False
        ' Choosing to start from the last position discards any gate, including one just picked at
        ' random above, so the files use the aircraft's stored position.
        If currentpos = True Then myGate = 0

        ' Three output paths. When is_MFS is set, only the HTML briefing is written; when is_XP is
        ' set, X-Plane files are written; otherwise the PLN and FLT files are written.
        If Not is_MFS Then
            '//Create FS PLN File
            If is_XP = False Then
                ' The two flight plan formats and the flight file must all succeed. A failure in
                ' any of them ends the run before the simulator or tracker starts.
                create_xml = create_PLN(myAC, end_icao, myRoute, myAlt, OptimizePos, vfr_route)

                If create_xml = False Then
                    Return False
                End If
                create_xml = create_PLN_X(myAC, end_icao, myRoute, myAlt, myGate, OptimizePos, vfr_route)
                If create_xml = False Then
                    Return False
                End If
                '//Create Flight File
                create_xml = create_FLT(myAC, end_icao, myFleetId, myGate, myFuelArray, myCargoArray, lastpostime, myRoute, myAlt, OptimizePos, False)
                If create_xml = False Then
                    Return False
                End If

                '//Create HTML Briefing - default text
                create_xml = create_briefing(myAC, end_icao, myCargoArray, myRoute, OptimizePos, "", False, False)
                If create_xml = False Then
                End If

                '//Create HTML Briefing - to document folder
                Dim myHTMLFile As String = "FlightPlan\AH2.htm"
                create_xml = create_briefing(myAC, end_icao, myCargoArray, myRoute, False, myHTMLFile, False, False)
                If create_xml = False Then
                End If


            Else
                '//X-Plane
                create_xml = create_XP_FMS(myAC, end_icao, myRoute, myAlt, OptimizePos, vfr_route)
                If create_xml = False Then
                End If

                '//Create Flight File
                create_xml = create_XP_FLT(start_icao, end_icao, myFleetId, myGate, myFuelArray, myCargoArray, lastpostime, myRoute, myAlt, False, currentpos)
                If create_xml = False Then
                    Return False
                End If

                '//Create HTML Briefing - to document folder
                Dim myHTMLFile As String = "FlightPlan\AH2.htm"
                create_xml = create_briefing(myAC, end_icao, myCargoArray, myRoute, False, myHTMLFile, False, False)
                If create_xml = False Then
                End If
            End If
        Else
            '//Create HTML Briefing - to document folder
            Dim myHTMLFile As String = "FlightPlan\AH2.htm"
            create_xml = create_briefing(myAC, end_icao, myCargoArray, myRoute, False, myHTMLFile, False, False)
            If create_xml = False Then
            End If

        End If

        ' Aircraft type data, used only for its ReqNetworkedMode flag in the branch decision
        ' below.
        Dim myACdata = New Aircraft(MyFleet.AircraftId)

        '----------------------------------------------------------------------------- Adding or updating info about the extra weight - passengers, food, luggage
        Dim SQLite_Conn5 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        SQLite_Conn5.Open()
        Dim SQLite_Comm5 As New Devart.Data.SQLite.SQLiteCommand("SELECT (SUM(FleetPaxWeight) + SUM(FleetPaxTotalLuggage)) AS MyWeight FROM FleetPax WHERE FleetPaxFleetId = @myid", SQLite_Conn5)
        SQLite_Comm5.Parameters.AddWithValue("@myid", myFleetId)
        ' With no FleetPax rows both SUMs are NULL, so the scalar is DBNull and the payload stays
        ' unchanged.
        Dim mypaxWeight As Object = SQLite_Comm5.ExecuteScalar
        If Not IsDBNull(mypaxWeight) Then
            myPayload += mypaxWeight
        End If
        SQLite_Conn5.Close()

        '//Message about fuel and cargo for X-Plane network connectivity
        If isWideFS = False And LOCAL_WIDEFS = False And myACdata.ReqNetworkedMode = False Then

            '//Determine if X-Plane is already running or not.  Loading fuel and payload before X-Plane starts can screw up files
            If is_XP = True Then

                Dim xplaneRUNNING As Boolean = False
                ' A process named X-Plane counts as running. In that case the files are not loaded
                ' into it, so the pilot is told to load fuel and cargo manually.
                Dim px() As Process = System.Diagnostics.Process.GetProcessesByName("X-Plane")
                If px.Count > 0 Then
                    xplaneRUNNING = True
                Else

                End If
                If xplaneRUNNING = True Then

                    '//Ensure fleet fuel and cargo are up to date in XML
                    Dim fleetHere As New FleetAircraft(MyFleet.ID)
                    Dim myFuel = fleetHere.FuelCurrentLBS


                    Dim msg0 As String
                    ' Pounds are converted to kilograms with the factor 0.453592; for example, a
                    ' 1,000 lb payload shows as 454 Kgs.
                    msg0 = "Load the aircraft with:" & vbCrLf & vbCrLf & "Cargo: " & FormatNumber(myPayload, 0) & " Lbs, " & FormatNumber(myPayload * 0.453592, 0) & " Kgs" & vbCrLf
                    msg0 = msg0 & vbCrLf & "Fuel: " & FormatNumber(myFuel, 0) & " Lbs, " & FormatNumber((myFuel * 0.453592), 0) & " Kgs"

                    XtraMessageBox.Show("X-Plane 11 is already running!" & vbCrLf & vbCrLf & "AH2 will connect to X-Plane but you are responsible for loading fuel and Cargo." & vbCrLf & vbCrLf & "Ensure your aircraft is at " & fleet_getLocation(myFleetId) & vbCrLf & vbCrLf & msg0, "X-Plane 11 already running!", MessageBoxButtons.OK)
                Else

                    ' If the simulator cannot be launched, the run ends before any tracker opens.
                    If load_FLIGHT_SIM("") = False Then
                        Return False
                    End If

                End If


            Else
                If load_FLIGHT_SIM("") = False Then
                    Return False
                End If

            End If
        Else
            '//Display message regarding manually loading fuel/cargo

            Dim currentTotalGallons As Integer = 0
            Dim currentTotalPounds As Double = 0
            For i As Integer = 0 To myFuelArray.length - 1
                currentTotalPounds += myFuelArray(i).TankFuel
            Next
            Dim myGallons As Double

            ' AvGas uses 6.02 lbs and 2.72 kg per gallon, and any other fuel type uses 6.7 and
            ' 3.07. For example, 100 USG of AvGas shows as 602 Lbs and 272 Kgs.
            Dim klbsPerGallon As Double = 6.02
            Dim KGsPergal As Double = 2.72

            If MyFleet.FuelType <> FuelTypeEnum.AvGas Then
                klbsPerGallon = 6.7
                KGsPergal = 3.07
            End If

            Dim myFSDir As String = myFSPath
            If FLTOverridePath <> "" Then
                myFSDir = FLTOverridePath
            End If

            ' Reloaded so that the gallons shown match the fuel set during cargo loading.
            Dim myPCAircraft As New FleetAircraft(MyFleet.ID)

            myGallons = myPCAircraft.FuelCurrentUSG

            If is_XP Then

            Else
            End If
            Dim myMsg As New NetworkModeDialog
            myMsg.StartPosition = FormStartPosition.CenterParent
            myMsg.txtAircraft.Text = MyFleet.FlightSimType & ", " & MyFleet.Desc
            myMsg.txtDep.Text = fleet_getLocation(myFleetId)
            myMsg.txtTime.Text = "User Selectable - no specific required"
            ' If the aircraft is not at the job start, the dialog's arrival field shows start_icao
            ' instead of the job destination.
            Dim strArrival As String = end_icao
            If fleet_getLocation(myFleetId) = start_icao Then

            Else
                strArrival = start_icao
            End If
            myMsg.txtArr.Text = strArrival

            ' Each unit is rounded separately by FormatNumber with 0 decimals, so the three
            ' figures may not convert exactly into one another.
            myMsg.txtFuel.Text = FormatNumber(myGallons * klbsPerGallon, 0) & " Lbs " & vbCrLf & vbCrLf & FormatNumber(myGallons, 0) & " USG" & vbCrLf & vbCrLf & FormatNumber(myGallons * KGsPergal, 0) & " Kgs"
            myMsg.txtPayload.Text = FormatNumber(myPayload, 0) & " Lbs, " & FormatNumber(myPayload * 0.453592, 0) & " Kgs"
            myMsg.ShowDialog()
            myMsg.Dispose()
        End If


        ' Both trackers get the same arguments: fleet id, current location, fuel array, departure
        ' time and end ICAO.
        If Not is_XP Then
            ' Exceptions from building or showing the SimConnect tracker are caught, shown to the
            ' pilot and the function returns False. The X-Plane branch has no such handler.
            Try
                'Start FRM 
                myFlightTracker = New frmFlightTrackerSimConnect(myFleetId, MyFleet.Location, myFuelArray, False, lastpostime, 0, False, 0, False, end_icao, False)
                myFlightTracker.StartPosition = FormStartPosition.CenterParent
                ' When modalToggle is True the tracker opens modeless, and the code below runs at
                ' once while the tracker stays open. Otherwise the code waits for the tracker to
                ' close and disposes it.
                If modalToggle = True Then
                    myFlightTracker.Show()
                Else
                    myFlightTracker.ShowDialog()
                    myFlightTracker.Dispose()
                End If


            Catch ex As Exception
                XtraMessageBox.Show(ex.Message, "Flight Tracker", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        Else
            myFlightTrackerXP = New frmFlightTracker_XP(myFleetId, MyFleet.Location, myFuelArray, False, lastpostime, 0, False, 0, False, end_icao, False)
            myFlightTrackerXP.StartPosition = FormStartPosition.CenterParent
            If modalToggle = True Then
                myFlightTrackerXP.Show()
            Else
                myFlightTrackerXP.ShowDialog()
                myFlightTrackerXP.Dispose()
            End If
        End If

        ' Runs after the tracker is shown or closed, according to modalToggle, so new missions are
        ' generated once the flight has been handed off.
        Housekeeping_Functions.Housekeeping_Generate_Missions(False)

        ' Each map is redrawn only if its form is open, as reported by the matching is...Open
        ' flag.
        If isMyOverviewOpen = True Then
            myOverview.redraw_map(False)
        End If

        If isMyOpsOpen = True Then
            myOps.redraw_map()
        End If

        If isMyFleetOpen = True Then
            myFleetFrm.redraw_map()
        End If

        ' Reached only when every required step succeeded and the tracker was opened without an
        ' exception.
        Return True
    End Function
    ''' <summary>
    ''' Spreads the aircraft's current fuel across its tanks in a fixed order: Center1, Center2,
    ''' Center3, then the main, aux, tip and external pairs. Each stage fills its tanks up to
    ''' capacity and passes the rest to the next stage, and each tank found is added to the returned
    ''' array with its capacity and fill. Fuel left after the last stage is not placed anywhere.
    ''' </summary>
    Public Function populate_fuel_array(ByVal myfleetId)
        '//Check if this fleet aircraft has fuel loaded
        '//Get fuel amount at this airport and compare to fuel needed and fuel available in each tank
        '//Populate a tank array 
        'CREATE A MULTI-DIMENTIONAL ARRAY WITH FUEL LOADING INFO
        Dim FuelArrayList(0) As FuelArray
        Dim myacId As Integer = fleet_getAircraftId_From_FleetId(myfleetId)
        Dim myfuelneeded As Double = 0.0
        Dim myAvailableFuel As Double = fleet_Get_CurrentFuelLBS(myfleetId)

        ' The fuel in pounds is divided by 6 for fuel type 1 and by 6.7 otherwise. For example,
        ' 1,200 lbs of type 1 gives 200, which is then compared directly with each tank's
        ' Aircraft_Fuel_Amount.
        If fleet_get_fuel_type(myfleetId) = 1 Then
            myfuelneeded = myAvailableFuel / 6
        Else
            myfuelneeded = myAvailableFuel / 6.7    'This is the weight of Jet A (6.7 lbs per gallon)
        End If

        Dim idx As Integer = 0
        Dim myindex As Integer = 0
        Dim bolCENTER1 As Boolean = False
        Dim bolCENTER2 As Boolean = False
        Dim bolCENTER3 As Boolean = False
        Dim bolLEFTMAIN As Boolean = False
        Dim bolRIGHTMAIN As Boolean = False
        Dim bolLEFTAUX As Boolean = False
        Dim bolRIGHTAUX As Boolean = False
        Dim bolLEFTTIP As Boolean = False
        Dim bolRIGHTTIP As Boolean = False
        Dim enCENTER1 As Double = 0.0
        Dim enCENTER2 As Double = 0.0
        Dim enCENTER3 As Double = 0.0
        Dim enLEFTMAIN As Double = 0.0
        Dim enRIGHTMAIN As Double = 0.0
        Dim enLEFTAUX As Double = 0.0
        Dim enRIGHTAUX As Double = 0.0
        Dim enLEFTTIP As Double = 0.0
        Dim enRIGHTTIP As Double = 0.0
        Dim CENTER1_AMOUNT As Double = 0.0
        Dim RIGHTMAIN_AMOUNT As Double = 0.0
        Dim CENTER2_AMOUNT As Double = 0.0
        Dim CENTER3_AMOUNT As Double = 0.0
        Dim LEFTMAIN_AMOUNT As Double = 0.0
        Dim RIGHTAUX_AMOUNT As Double = 0.0
        Dim LEFTAUX_AMOUNT As Double = 0.0
        Dim RIGHTTIP_AMOUNT As Double = 0.0
        Dim LEFTTIP_AMOUNT As Double = 0.0
        Dim center1_fuel As Double = 0.0
        Dim right_fuel As Double = 0.0
        Dim center2_fuel As Double = 0.0
        Dim center3_fuel As Double = 0.0
        Dim left_fuel As Double = 0.0
        Dim rightaux_fuel As Double = 0.0
        Dim leftaux_fuel As Double = 0.0
        Dim righttip_fuel As Double = 0.0
        Dim lefttip_fuel As Double = 0.0


        ' One connection and command are reused for every stage and closed at FuelDone. The same
        ' query is run again for each stage.
        Dim SQLite_Conn2 As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        SQLite_Conn2.Open()
        Dim SQLite_Comm2 As New Devart.Data.SQLite.SQLiteCommand("", SQLite_Conn2)
        SQLite_Comm2.CommandText = "SELECT * FROM Aircraft_Fuel WHERE Aircraft_Fuel_Aircraft = @acid"
        SQLite_Comm2.Parameters.AddWithValue("@acid", myacId)

        Dim SQLite_DR2 As Devart.Data.SQLite.SQLiteDataReader

        bolCENTER1 = False : bolRIGHTMAIN = False : CENTER1_AMOUNT = 0.0 : enCENTER1 = 0.0 : right_fuel = 0.0 : center1_fuel = 0.0

        SQLite_DR2 = SQLite_Comm2.ExecuteReader

        ' Every row is scanned for the station name. Matching ignores case, and if a station
        ' appears more than once the last row read sets the capacity.
        Do While SQLite_DR2.Read = True

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("Center1") Then
                bolCENTER1 = True
                enCENTER1 = SQLite_DR2("Aircraft_Fuel_Amount")
            End If

        Loop

        SQLite_DR2.Close()

        ' A tank takes its full capacity when more is needed than it holds; otherwise it takes the
        ' rest. For example, need 200 with capacity 50 gives a fill of 50, and 150 carries on.
        If bolCENTER1 = True Then
            If enCENTER1 > 0 Then
                If myfuelneeded > enCENTER1 Then
                    center1_fuel = enCENTER1
                    myfuelneeded = myfuelneeded - enCENTER1 'if empty wing still has value, deduct empty wing value "ENEMPTYWING" from "FUELNEEDED"
                Else
                    center1_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If
            End If
        End If

        ' A tank that exists is listed even when its capacity is 0 and it received no fuel.
        If bolCENTER1 = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "Center"
            FuelArrayList(idx).TankCapacity = enCENTER1
            FuelArrayList(idx).TankFuel = center1_fuel

            idx += 1

        End If

NextTank1:
        ' Negative remainders are clamped to 0, so the equality test below can end the
        ' distribution early.
        If myfuelneeded <= 0.0 Then

            myfuelneeded = 0.0

        End If

        ' Once all fuel is placed, the later stages are skipped entirely, and their tanks do not
        ' appear in the array at all.
        If myfuelneeded = 0.0 Then
            GoTo FuelDone
        End If


        ' Center2 follows the same fill rule as Center1 and is listed under the name "Center 2".
        bolCENTER2 = False : bolRIGHTMAIN = False : CENTER2_AMOUNT = 0.0 : enCENTER2 = 0.0 : right_fuel = 0.0 : center2_fuel = 0.0

        SQLite_DR2 = SQLite_Comm2.ExecuteReader

        Do While SQLite_DR2.Read = True

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("Center2") Then
                bolCENTER2 = True
                enCENTER2 = SQLite_DR2("Aircraft_Fuel_Amount")
            End If

        Loop

        SQLite_DR2.Close()

        If bolCENTER2 = True Then
            If enCENTER2 > 0 Then
                If myfuelneeded > enCENTER2 Then
                    center2_fuel = enCENTER2
                    myfuelneeded = myfuelneeded - enCENTER2 'if empty wing still has value, deduct empty wing value "ENEMPTYWING" from "FUELNEEDED"
                Else
                    center2_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If
            End If
        End If

        If bolCENTER2 = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "Center 2"
            FuelArrayList(idx).TankCapacity = enCENTER2
            FuelArrayList(idx).TankFuel = center2_fuel

            idx += 1

        End If

NextTank11:
        If myfuelneeded <= 0.0 Then

            myfuelneeded = 0.0

        End If

        If myfuelneeded = 0.0 Then
            GoTo FuelDone
        End If

        ' Center3 uses the same rule and is listed as "Center 3".
        bolCENTER3 = False : bolRIGHTMAIN = False : CENTER3_AMOUNT = 0.0 : enCENTER3 = 0.0 : right_fuel = 0.0 : center3_fuel = 0.0

        SQLite_DR2 = SQLite_Comm2.ExecuteReader

        Do While SQLite_DR2.Read = True

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("Center3") Then
                bolCENTER3 = True
                enCENTER3 = SQLite_DR2("Aircraft_Fuel_Amount")
            End If

        Loop

        SQLite_DR2.Close()

        If bolCENTER3 = True Then
            If enCENTER3 > 0 Then
                If myfuelneeded > enCENTER3 Then
                    center3_fuel = enCENTER3
                    myfuelneeded = myfuelneeded - enCENTER3 'if empty wing still has value, deduct empty wing value "ENEMPTYWING" from "FUELNEEDED"
                Else
                    center3_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If
            End If
        End If

        If bolCENTER3 = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "Center 3"
            FuelArrayList(idx).TankCapacity = enCENTER3
            FuelArrayList(idx).TankFuel = center3_fuel

            idx += 1

        End If

' No zero-remainder check precedes the main pair, so main tanks that exist are always listed, with
' a fill of 0 if the centre tanks took everything.
NextTank12:
        'next wing
        bolLEFTMAIN = False : bolRIGHTMAIN = False : LEFTMAIN_AMOUNT = 0.0 : RIGHTMAIN_AMOUNT = 0.0 : enLEFTMAIN = 0.0 : enRIGHTMAIN = 0.0 : left_fuel = 0.0 : right_fuel = 0.0

        SQLite_DR2 = SQLite_Comm2.ExecuteReader

        Do While SQLite_DR2.Read = True

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("LeftMain") Then
                bolLEFTMAIN = True
                enLEFTMAIN = SQLite_DR2("Aircraft_Fuel_Amount")

            End If

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("RightMain") Then
                bolRIGHTMAIN = True
                enRIGHTMAIN = SQLite_DR2("Aircraft_Fuel_Amount")
            End If

        Loop

        SQLite_DR2.Close()


        If bolLEFTMAIN = True And bolRIGHTMAIN = True Then
            ' With both capacities at 0 the fill is skipped, but both tanks are still added below
            ' with zero fuel.
            If enLEFTMAIN = 0 And enRIGHTMAIN = 0 Then
                GoTo NextTank13
            End If

            ' Equal tanks are either filled to capacity together or share the remainder evenly.
            ' For example, capacity 60 each with 150 needed gives 60 and 60, leaving 30. With 100
            ' needed, each gets 50.
            If enLEFTMAIN = enRIGHTMAIN Then
                If myfuelneeded > enLEFTMAIN + enRIGHTMAIN Then
                    left_fuel = enLEFTMAIN
                    right_fuel = enRIGHTMAIN
                    myfuelneeded = myfuelneeded - enLEFTMAIN - enRIGHTMAIN 'if empty wings still have values (T/O fuel check), deduct empty wing values "ENEMPTYWING" from "FUELNEEDED"
                Else
                    Dim mywingamount As Double = myfuelneeded / 2
                    left_fuel = mywingamount
                    right_fuel = mywingamount
                    myfuelneeded = 0.0
                End If
            Else
                ' Unequal tanks fill left first, then right. For example, left 40 and right 60
                ' with 70 needed gives 40 and 30.
                Dim centerFuel As Double = 0.0

                'take left main
                If myfuelneeded > enLEFTMAIN Then
                    left_fuel = enLEFTMAIN
                    myfuelneeded = myfuelneeded - enLEFTMAIN 'if empty wing still has value, deduct empty wing value "fuelneeded_left" from "FUELNEEDED"
                Else
                    left_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

                'take right main
                If myfuelneeded > 0 Then
                    If myfuelneeded > enRIGHTMAIN Then
                        right_fuel = enRIGHTMAIN
                        myfuelneeded = myfuelneeded - enRIGHTMAIN 'if empty wing still has value, deduct empty wing value "fuelneeded_right" from "FUELNEEDED"
                    Else
                        right_fuel = myfuelneeded
                        myfuelneeded = 0.0
                    End If
                End If

            End If


        Else
            ' When only one side exists, that side alone takes up to its capacity.
            If bolLEFTMAIN = True And bolRIGHTMAIN = False Then
                ' Take all fuel from left tank
                Dim leftFuel As Double = 0.0
                If myfuelneeded > enLEFTMAIN Then
                    left_fuel = enLEFTMAIN
                    myfuelneeded = myfuelneeded - enLEFTMAIN
                Else
                    left_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

            ElseIf bolLEFTMAIN = False And bolRIGHTMAIN = True Then

                If myfuelneeded > enRIGHTMAIN Then
                    right_fuel = enRIGHTMAIN
                    myfuelneeded = myfuelneeded - enRIGHTMAIN
                Else
                    right_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If
            Else
                ' Can't find tanks
            End If

        End If

NextTank13:

        ' Left is added before right, so paired tanks keep this order in the array.
        If bolLEFTMAIN = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "LeftMain"
            FuelArrayList(idx).TankCapacity = enLEFTMAIN
            FuelArrayList(idx).TankFuel = left_fuel

            idx += 1

        End If

        If bolRIGHTMAIN = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "RightMain"
            FuelArrayList(idx).TankCapacity = enRIGHTMAIN
            FuelArrayList(idx).TankFuel = right_fuel

            idx += 1

        End If


        If myfuelneeded <= 0.0 Then

            myfuelneeded = 0.0

        End If

        If myfuelneeded = 0.0 Then
            GoTo FuelDone
        End If


        ' The aux pair uses the same equal, unequal and single-side rules as the main pair, but
        ' only after a non-zero remainder check.
        bolLEFTAUX = False : bolRIGHTAUX = False : LEFTAUX_AMOUNT = 0.0 : RIGHTAUX_AMOUNT = 0.0 : enLEFTAUX = 0.0 : enRIGHTAUX = 0.0 : leftaux_fuel = 0.0 : rightaux_fuel = 0.0

        SQLite_DR2 = SQLite_Comm2.ExecuteReader

        Do While SQLite_DR2.Read = True

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("LeftAux") Then
                bolLEFTAUX = True
                enLEFTAUX = SQLite_DR2("Aircraft_Fuel_Amount")

            End If

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("RightAux") Then
                bolRIGHTAUX = True
                enRIGHTAUX = SQLite_DR2("Aircraft_Fuel_Amount")
            End If

        Loop

        SQLite_DR2.Close()


        ' For example, with 30 left over and aux tanks of 40 each, the 30 fits within 80 and is
        ' split 15 and 15.
        If bolLEFTAUX = True And bolRIGHTAUX = True Then
            If enLEFTAUX = 0 And enRIGHTAUX = 0 Then
                GoTo NextTank14
            End If

            If enLEFTAUX = enRIGHTAUX Then
                If myfuelneeded > enLEFTAUX + enRIGHTAUX Then
                    leftaux_fuel = enLEFTAUX
                    rightaux_fuel = enRIGHTAUX
                    myfuelneeded = myfuelneeded - enLEFTAUX - enRIGHTAUX 'if empty wings still have values (T/O fuel check), deduct empty wing values "ENEMPTYWING" from "FUELNEEDED"
                Else
                    Dim mywingamount As Double = myfuelneeded / 2
                    leftaux_fuel = mywingamount
                    rightaux_fuel = mywingamount
                    myfuelneeded = 0.0
                End If
            Else
                Dim centerFuel As Double = 0.0

                'take left aux
                If myfuelneeded > enLEFTAUX Then
                    leftaux_fuel = enLEFTAUX
                    myfuelneeded = myfuelneeded - enLEFTAUX 'if empty wing still has value, deduct empty wing value "fuelneeded_left" from "FUELNEEDED"
                Else
                    leftaux_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

                'take right aux
                If myfuelneeded > 0 Then
                    If myfuelneeded > enRIGHTAUX Then
                        rightaux_fuel = enRIGHTAUX
                        myfuelneeded = myfuelneeded - enRIGHTAUX 'if empty wing still has value, deduct empty wing value "fuelneeded_right" from "FUELNEEDED"
                    Else
                        rightaux_fuel = myfuelneeded
                        myfuelneeded = 0.0
                    End If
                End If

            End If


        Else
            If bolLEFTAUX = True And bolRIGHTAUX = False Then
                ' Take all fuel from left tank
                Dim leftFuel As Double = 0.0
                If myfuelneeded > enLEFTAUX Then
                    leftaux_fuel = enLEFTAUX
                    myfuelneeded = myfuelneeded - enLEFTAUX
                Else
                    leftaux_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

            ElseIf bolLEFTAUX = False And bolRIGHTAUX = True Then

                If myfuelneeded > enRIGHTAUX Then
                    rightaux_fuel = enRIGHTAUX
                    myfuelneeded = myfuelneeded - enRIGHTAUX
                Else
                    rightaux_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If
            Else
                ' Can't find tanks
            End If

        End If

NextTank14:

        If bolLEFTAUX = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "LeftAux"
            FuelArrayList(idx).TankCapacity = enLEFTAUX
            FuelArrayList(idx).TankFuel = leftaux_fuel

            idx += 1

        End If

        If bolRIGHTAUX = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "RightAux"
            FuelArrayList(idx).TankCapacity = enRIGHTAUX
            FuelArrayList(idx).TankFuel = rightaux_fuel

            idx += 1

        End If


        If myfuelneeded <= 0.0 Then

            myfuelneeded = 0.0

        End If

        If myfuelneeded = 0.0 Then
            GoTo FuelDone
        End If


        ' The tip pair follows the same rules and is listed as "LeftTip" and "RightTip".
        bolLEFTTIP = False : bolRIGHTTIP = False : LEFTTIP_AMOUNT = 0.0 : RIGHTTIP_AMOUNT = 0.0 : enLEFTTIP = 0.0 : enRIGHTTIP = 0.0 : lefttip_fuel = 0.0 : righttip_fuel = 0.0

        SQLite_DR2 = SQLite_Comm2.ExecuteReader

        Do While SQLite_DR2.Read = True

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("LeftTip") Then
                bolLEFTTIP = True
                enLEFTTIP = SQLite_DR2("Aircraft_Fuel_Amount")

            End If

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("RightTip") Then
                bolRIGHTTIP = True
                enRIGHTTIP = SQLite_DR2("Aircraft_Fuel_Amount")
            End If

        Loop

        SQLite_DR2.Close()


        If bolLEFTTIP = True And bolRIGHTTIP = True Then
            If enLEFTTIP = 0 And enRIGHTTIP = 0 Then
                GoTo NextTank15
            End If

            If enLEFTTIP = enRIGHTTIP Then
                If myfuelneeded > enLEFTTIP + enRIGHTTIP Then
                    lefttip_fuel = enLEFTTIP
                    righttip_fuel = enRIGHTTIP
                    myfuelneeded = myfuelneeded - enLEFTTIP - enRIGHTTIP 'if empty wings still have values (T/O fuel check), deduct empty wing values "ENEMPTYWING" from "FUELNEEDED"
                Else
                    Dim mywingamount As Double = myfuelneeded / 2
                    lefttip_fuel = mywingamount
                    righttip_fuel = mywingamount
                    myfuelneeded = 0.0
                End If
            Else
                Dim centerFuel As Double = 0.0

                'take left tip
                If myfuelneeded > enLEFTTIP Then
                    lefttip_fuel = enLEFTTIP
                    myfuelneeded = myfuelneeded - enLEFTTIP 'if empty wing still has value, deduct empty wing value "fuelneeded_left" from "FUELNEEDED"
                Else
                    lefttip_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

                'take right tip
                If myfuelneeded > 0 Then
                    If myfuelneeded > enRIGHTTIP Then
                        righttip_fuel = enRIGHTTIP
                        myfuelneeded = myfuelneeded - enRIGHTTIP 'if empty wing still has value, deduct empty wing value "fuelneeded_right" from "FUELNEEDED"
                    Else
                        righttip_fuel = myfuelneeded
                        myfuelneeded = 0.0
                    End If
                End If

            End If


        Else
            If bolLEFTTIP = True And bolRIGHTTIP = False Then
                ' Take all fuel from left tank
                Dim leftFuel As Double = 0.0
                If myfuelneeded > enLEFTTIP Then
                    lefttip_fuel = enLEFTTIP
                    myfuelneeded = myfuelneeded - enLEFTTIP
                Else
                    lefttip_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

            ElseIf bolLEFTTIP = False And bolRIGHTTIP = True Then

                If myfuelneeded > enRIGHTTIP Then
                    righttip_fuel = enRIGHTTIP
                    myfuelneeded = myfuelneeded - enRIGHTTIP
                Else
                    righttip_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If
            Else
                ' Can't find tanks
            End If

        End If

NextTank15:

        If bolLEFTTIP = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "LeftTip"
            FuelArrayList(idx).TankCapacity = enLEFTTIP
            FuelArrayList(idx).TankFuel = lefttip_fuel

            idx += 1

        End If

        If bolRIGHTTIP = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "RightTip"
            FuelArrayList(idx).TankCapacity = enRIGHTTIP
            FuelArrayList(idx).TankFuel = righttip_fuel

            idx += 1

        End If


        If myfuelneeded <= 0.0 Then

            myfuelneeded = 0.0

        End If

        If myfuelneeded = 0.0 Then
            GoTo FuelDone
        End If

        ' The tip variables are reset and reused for the External1 and External2 stations.
        ' Matches, fills and entries here refer to the external tanks, not the tips.
        bolLEFTTIP = False : bolRIGHTTIP = False : LEFTTIP_AMOUNT = 0.0 : RIGHTTIP_AMOUNT = 0.0 : enLEFTTIP = 0.0 : enRIGHTTIP = 0.0 : lefttip_fuel = 0.0 : righttip_fuel = 0.0

        SQLite_DR2 = SQLite_Comm2.ExecuteReader

        Do While SQLite_DR2.Read = True

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("External1") Then
                bolLEFTTIP = True
                enLEFTTIP = SQLite_DR2("Aircraft_Fuel_Amount")

            End If

            If UCase(SQLite_DR2("Aircraft_Fuel_Station")) = UCase("External2") Then
                bolRIGHTTIP = True
                enRIGHTTIP = SQLite_DR2("Aircraft_Fuel_Amount")
            End If

        Loop

        SQLite_DR2.Close()


        If bolLEFTTIP = True And bolRIGHTTIP = True Then
            If enLEFTTIP = 0 And enRIGHTTIP = 0 Then
                GoTo NextTank16
            End If

            If enLEFTTIP = enRIGHTTIP Then
                If myfuelneeded > enLEFTTIP + enRIGHTTIP Then
                    lefttip_fuel = enLEFTTIP
                    righttip_fuel = enRIGHTTIP
                    myfuelneeded = myfuelneeded - enLEFTTIP - enRIGHTTIP 'if empty wings still have values (T/O fuel check), deduct empty wing values "ENEMPTYWING" from "FUELNEEDED"
                Else
                    Dim mywingamount As Double = myfuelneeded / 2
                    lefttip_fuel = mywingamount
                    righttip_fuel = mywingamount
                    myfuelneeded = 0.0
                End If
            Else
                Dim centerFuel As Double = 0.0

                'take left tip
                If myfuelneeded > enLEFTTIP Then
                    lefttip_fuel = enLEFTTIP
                    myfuelneeded = myfuelneeded - enLEFTTIP 'if empty wing still has value, deduct empty wing value "fuelneeded_left" from "FUELNEEDED"
                Else
                    lefttip_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

                'take right tip
                If myfuelneeded > 0 Then
                    If myfuelneeded > enRIGHTTIP Then
                        righttip_fuel = enRIGHTTIP
                        myfuelneeded = myfuelneeded - enRIGHTTIP 'if empty wing still has value, deduct empty wing value "fuelneeded_right" from "FUELNEEDED"
                    Else
                        righttip_fuel = myfuelneeded
                        myfuelneeded = 0.0
                    End If
                End If

            End If


        Else
            If bolLEFTTIP = True And bolRIGHTTIP = False Then
                ' Take all fuel from left tank
                Dim leftFuel As Double = 0.0
                If myfuelneeded > enLEFTTIP Then
                    lefttip_fuel = enLEFTTIP
                    myfuelneeded = myfuelneeded - enLEFTTIP
                Else
                    lefttip_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If

            ElseIf bolLEFTTIP = False And bolRIGHTTIP = True Then

                If myfuelneeded > enRIGHTTIP Then
                    righttip_fuel = enRIGHTTIP
                    myfuelneeded = myfuelneeded - enRIGHTTIP
                Else
                    righttip_fuel = myfuelneeded
                    myfuelneeded = 0.0
                End If
            Else
                ' Can't find tanks
            End If

        End If

NextTank16:

        If bolLEFTTIP = True Then

            ReDim Preserve FuelArrayList(idx)
            ' Entries made from the reused variables are named "External 1" and "External 2", so
            ' the array names tell the tips and externals apart.
            FuelArrayList(idx).TankName = "External 1"
            FuelArrayList(idx).TankCapacity = enLEFTTIP
            FuelArrayList(idx).TankFuel = lefttip_fuel

            idx += 1

        End If

        If bolRIGHTTIP = True Then

            ReDim Preserve FuelArrayList(idx)
            FuelArrayList(idx).TankName = "External 2"
            FuelArrayList(idx).TankCapacity = enRIGHTTIP
            FuelArrayList(idx).TankFuel = righttip_fuel

            idx += 1

        End If


        If myfuelneeded <= 0.0 Then

            myfuelneeded = 0.0

        End If

        If myfuelneeded = 0.0 Then
            GoTo FuelDone
        End If

' Fuel still unplaced at this point is dropped, so the array's total fill can be less than the
' aircraft's current fuel.
FuelDone:
        SQLite_Conn2.Close()


        ' Entries appear in fill order. The returned array is what the flight file builders and
        ' trackers receive.
        Return FuelArrayList
    End Function

    ''' <summary>
    ''' Builds one weight per cargo station of the aircraft type. Station 0 holds a fixed 170, and
    ''' the stations after it share the onboard cargo weight, with any rounding shortfall added to
    ''' the last station. With no stations it returns a single element holding cargo plus 170.
    ''' </summary>
    Public Function populate_Cargo_array(ByVal myFleetId As Integer) As Array

        Dim myStation As Integer = 0
        Dim righttank As Boolean = False
        Dim fuel_array() As Double
        Dim total_weight As Single = 0.0
        ' The onboard cargo weight for this fleet aircraft is read once and split across the
        ' stations below.
        total_weight = Fleet_Get_Cargo_Onboard(myFleetId)

        Dim num_positions As Integer = 0


        Dim mynumber As Integer = 0
        Dim myfuellines As Integer = 0

        Dim SQLite_Conn2 As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        SQLite_Conn2.Open()
        Dim SQLite_Comm2 As New Devart.Data.SQLite.SQLiteCommand("", SQLite_Conn2)
        ' The number of cargo stations defined for the aircraft type sets the array size.
        SQLite_Comm2.CommandText = "SELECT Count(Aircraft_Cargo_Id) AS CargoPos FROM Aircraft_Cargo WHERE Aircraft_Cargo_Aircraft = @acid"
        SQLite_Comm2.Parameters.AddWithValue("@acid", fleet_getAircraftId_From_FleetId(myFleetId))

        myfuellines = SQLite_Comm2.ExecuteScalar

        SQLite_Conn2.Close()

        Dim sumnumber As Single = 0.0

        '// Allow one  position for each amount between 1 up to 60 (59 max pos)
        If myfuellines > 59 Then
            myfuellines = 59
        End If
        num_positions = myfuellines
        ' With no stations, everything goes into one element. For example, 500 of cargo gives an
        ' array holding 670.
        If myfuellines = 0 Then
            ReDim fuel_array(0) ' Create fuel array with 1 position.
            fuel_array(0) = total_weight + 170 ' Add weight of a passsenger into the empty airplane
            sumnumber = total_weight
        Else

            '// Determine weight for each position 
            If myfuellines > 0 Then
                ' Index 0 holds 170 and does not share in the cargo weight.
                ReDim fuel_array(myfuellines - 1) ' Create fuel array
                fuel_array(0) = 170

                ' Each station after 0 gets the cargo divided by the station count minus one,
                ' rounded by CInt. For example, 1,000 across 4 stations gives 333 each at indexes
                ' 1 to 3, a running sum of 999.
                For mynumber = 1 To UBound(fuel_array)
                    If myfuellines = 59 Then
                        ' At the cap the running sum adds the stored CInt share.
                        fuel_array(mynumber) = CInt(total_weight / (myfuellines - 1))
                        sumnumber = sumnumber + fuel_array(mynumber)
                    Else
                        fuel_array(mynumber) = CInt(total_weight / (myfuellines - 1))
                        sumnumber = sumnumber + fuel_array(mynumber)
                        ' Below the cap, the running sum is clamped to the total, so an upward
                        ' CInt rounding cannot produce a negative remainder.
                        If sumnumber >= total_weight Then
                            sumnumber = total_weight
                        End If
                    End If
                Next
                ' Any shortfall goes to the last station. Continuing the example, 1,000 - 999 = 1
                ' is added, so index 3 becomes 334.
                If sumnumber < total_weight Then
                    fuel_array(UBound(fuel_array)) = fuel_array(UBound(fuel_array)) + (total_weight - sumnumber)

                End If

            Else
                ReDim fuel_array(0) ' Create fuel array with 1 position.
                fuel_array(0) = Math.Floor(total_weight)
            End If
        End If

        ' At the 59-station cap the last station's load, remainder included, moves to station 57
        ' and the last station is zeroed, so cargo sits only in stations 1 to 57.
        If myfuellines = 59 Then
            fuel_array(57) = fuel_array(57) + fuel_array(58)
            fuel_array(58) = 0.0
        End If

        ' The caller sums this array as the payload passed to the plan form and hands it to the
        ' flight file builders.
        Return fuel_array
    End Function

    ''' <summary>
    ''' Value type for one route point: an identifier, latitude and longitude, an integer type code,
    ''' elevation, bearing and distance, all held as plain fields.
    ''' </summary>
    Public Structure waypoint
        Dim Ident As String
        Dim Lat As Double
        Dim Lon As Double
        Dim Type As Integer
        Dim Elev As Double
        Dim Bearing As Double
        Dim Distance As Double
    End Structure

End Module
