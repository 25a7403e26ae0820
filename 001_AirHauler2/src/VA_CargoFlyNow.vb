' Runs a virtual-airline cargo job as a chain of modal dialogs, from picking an aircraft to flight
' tracking, and most of those dialogs end the run when cancelled. It maps the chosen aircraft to a
' player fleet row, lets the user load cargo and plan the flight, then writes simulator files and
' a briefing for the active simulator, or shows a networked-mode summary instead. The module
' fields myGate and myRoute carry the plan dialog's results to the gate fallback and the file
' writers, so planning must come before both. It ends by opening a tracker window and redrawing
' any open map views.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Module VA_CargoFlyNow
    ''' <summary>
    ''' Joins isWideFS and the aircraft's networked requirement in choosing the networked-mode path;
    ''' while it stays False it never selects that path on its own.
    ''' </summary>
    Dim LOCAL_WIDEFS As Boolean = False

    ''' <summary>
    ''' No return type is declared, so the result is Object: False for a zero job id, a cancelled
    ''' plan or a failed file write, True at the end, and Nothing on paths that leave with Exit
    ''' Function alone.
    ''' </summary>
    Public Function VA_cargo_do_fly_now(ByVal config As Integer, ByVal jobid As Integer)
        Dim mySeats As Integer = 0

        If jobid = 0 Then
            Return False
            Exit Function
        End If

        Dim myJob As Integer = jobid
        Dim myplayer As New Player
        Dim myVA As Integer = myplayer.VACompanyID
        ' The job is looked up with the player's VA id; its FromICAO feeds the chooser and later
        ' serves as the job origin.
        Dim myJobData As New VAJobs(jobid, myVA)
        Dim myDateTime As Date = Now
        Dim myFleetCount As Integer = 0
        Dim myFuelArray As Object
        Dim myCargoArray As Array
        Dim myPassArray As Array
        Dim myWeight As Double = 0
        Dim myFleetId As Integer = 0

        Dim ChooseFleet As New frmSD_VAChooseFleet(myVA, config, myJobData.FromICAO, "")
        ChooseFleet.StartPosition = FormStartPosition.CenterParent
        Dim SelectResult As New DialogResult
        SelectResult = ChooseFleet.ShowDialog
        If SelectResult = Windows.Forms.DialogResult.OK Then
        Else
            ChooseFleet.Dispose()
            Exit Function
        End If

        Dim FleetId As Integer = 0
        Dim isVa As Boolean = False

        ' A nonzero VA id means a VA aircraft was picked; FleetId then holds the VA aircraft id
        ' until the query below replaces it with a fleet id.
        If ChooseFleet.Get_Selected_VA_ID = 0 Then
            FleetId = ChooseFleet.Get_Selected_Fleet_ID
            isVa = False
        Else
            FleetId = ChooseFleet.Get_Selected_VA_ID
            isVa = True
        End If


        ChooseFleet.Dispose()

        If isVa = True Then

            'tell user can"t fly this
            Dim myAircraft As New VAAircraft(FleetId, myVA)
            ' An aircraft already assigned to this player skips booking; otherwise BookOut must
            ' succeed or the run stops.
            If myAircraft.AssignedToId = myplayer.VAUserId Then
            Else
                If myAircraft.BookOut() Then
                    XtraMessageBox.Show("Aircraft booked out to you!", "Booked out!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    XtraMessageBox.Show("Aircraft is not currently available", "Aircraft In Use!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Function
                End If
            End If


            ' Maps the VA aircraft to the player's local Fleet row through FleetVAAircraftId; with
            ' no row the function exits, so all later code works on a player fleet id.
            Dim AircraftDBconn As New SQLiteConnection(myPlayerConnectionString)
            AircraftDBconn.Open()
            Dim Aircraftcmd As New SQLiteCommand("SELECT FleetId FROM Fleet WHERE FleetVAAircraftId = @vaid", AircraftDBconn)
            Aircraftcmd.Parameters.AddWithValue("@vaid", FleetId)
            Dim Aircraftdr As SQLiteDataReader = Aircraftcmd.ExecuteReader
            If Aircraftdr.HasRows = True Then
                Aircraftdr.Read()
                FleetId = Aircraftdr("FleetId")

            Else
                Aircraftdr.Close()
                AircraftDBconn.Close()
                Exit Function
            End If
            Aircraftdr.Close()
            AircraftDBconn.Close()


        Else


        End If

        ' Opened with the job id; cancelling cargo loading ends the run before any fuel or cargo
        ' is read.
        Dim CargoLoad As New CargoLoading(FleetId, False, False, "", 0, True, myJob)
        CargoLoad.StartPosition = FormStartPosition.CenterParent
        SelectResult = CargoLoad.ShowDialog
        CargoLoad.Dispose()
        If SelectResult = Windows.Forms.DialogResult.OK Then
        Else
            Exit Function
        End If

        myFuelArray = CargoJobFlyNow.populate_fuel_array(FleetId)
        myCargoArray = CargoJobFlyNow.populate_Cargo_array(FleetId)

        ' Totals the cargo entries, e.g. 500 and 1200 give 1700; passenger weight is added only
        ' later, so the plan dialog sees cargo weight alone.
        For Each i As Double In myCargoArray
            myWeight += i
        Next

        Dim CargoFleetData As New FleetAircraft(FleetId)
        ' myFromICAO is where the fleet aircraft sits now and AircraftLoc is the job origin; they
        ' can differ, and the plan dialog receives both.
        Dim myFromICAO As String = CargoFleetData.Location
        Dim AircraftLoc As String = myJobData.FromICAO
        Dim myToICAO As String = myJobData.ToICAO

        Dim vfr_var As Boolean = False
        Dim load_FLTsim_last As Boolean = False
        Dim CruiseAlt As Double = 8000

        Dim CFSImport As New frmPlanFlight(myFromICAO, AircraftLoc, myToICAO, False, 0, FleetId, 0, myWeight)
        CFSImport.StartPosition = FormStartPosition.CenterParent

        ' On OK the route, altitude and gate land in module fields; cancelling returns False.
        If CFSImport.ShowDialog = DialogResult.OK Then
            myRoute = CFSImport.get_route
            CruiseAlt = CFSImport.get_alt
            myGate = CFSImport.get_gate

            If CFSImport.get_type = "VFR" Then vfr_var = True
            If CFSImport.chkLastPos.Checked = True Then load_FLTsim_last = True

        Else
            CFSImport.Dispose()
            Return False
            Exit Function
        End If

        CFSImport.Dispose()

        ' With no gate chosen and no stored position (lat and lon both 0), a random non-fuel gate
        ' at the job origin is taken; that gate lives only in myGate and is not saved to the fleet
        ' record.
        If myGate = 0 Then
            Dim FromApt As New Airport(AircraftLoc)
            If CargoFleetData.Lat = 0 And CargoFleetData.Lon = 0 Then
                Dim DBconn As New SQLiteConnection(myStaticConnectionString)
                DBconn.Open()
                Dim cmd45 As New SQLiteCommand("SELECT GateId FROM Gate WHERE GateType <> 'Fuel'  AND GateAirport = @id ORDER BY RANDOM()", DBconn)
                cmd45.Parameters.AddWithValue("@id", FromApt.ID)
                Dim dr73 As SQLiteDataReader = cmd45.ExecuteReader
                If dr73.HasRows = True Then
                    dr73.Read()
                    myGate = dr73("GateId")
                End If
                dr73.Close()
                ' No gate found: a random runway at the origin supplies the position and heading,
                ' which are saved to the fleet aircraft.
                If myGate = 0 Then
                    cmd45.Parameters.Clear()
                    cmd45.CommandText = "SELECT * FROM Runway WHERE RunwayAirportICAO = @icao ORDER BY RANDOM()"
                    cmd45.Parameters.AddWithValue("@icao", AircraftLoc)
                    dr73 = cmd45.ExecuteReader
                    If dr73.HasRows = True Then
                        dr73.Read()
                        CargoFleetData.Lat = dr73("RunwayLat")
                        CargoFleetData.Lon = dr73("RunwayLon")
                        CargoFleetData.Heading = dr73("RunwayHeading")
                        CargoFleetData.Save()

                    End If
                    dr73.Close()
                End If 'end of runway gate if

                ' Last fallback uses the airport's own coordinates, so the aircraft leaves with a
                ' nonzero position unless the airport is also at 0,0.
                If CargoFleetData.Lat = 0 And CargoFleetData.Lon = 0 Then
                    CargoFleetData.Lon = FromApt.Lon
                    CargoFleetData.Lat = FromApt.Lat
                    CargoFleetData.Save()
                End If

                DBconn.Close()
            End If
        End If
        'end of gate check

        Dim myAlt As Integer = 0
        Dim myAGL As Boolean = False
        Dim myPLNCreate As Boolean = True

        ' Three paths: neither MSFS nor X-Plane writes PLN, PLN_X, FLT and briefing files and
        ' stops on any failure except the AH2.htm briefing; X-Plane writes FMS and FLT files and
        ' stops only if FLT fails; MSFS writes only the briefing.
        If is_MFS = False Then
            If is_XP = False Then
                myPLNCreate = create_PLN(myFromICAO, myToICAO, myRoute, CruiseAlt, myAGL, vfr_var)

                If myPLNCreate = False Then Return False : Exit Function
                myPLNCreate = create_PLN_X(myFromICAO, myToICAO, myRoute, CruiseAlt, myGate, myAGL, vfr_var)
                If myPLNCreate = False Then Return False : Exit Function


                myPLNCreate = create_FLT(myFromICAO, myToICAO, FleetId, myGate, myFuelArray, myCargoArray, myDateTime, myRoute, CruiseAlt, myAGL, False)
                If myPLNCreate = False Then Return False : Exit Function
                myPLNCreate = create_briefing(myFromICAO, myToICAO, myCargoArray, myRoute, myAGL)
                If myPLNCreate = False Then Return False : Exit Function

                ' This second briefing uses the job origin rather than the aircraft's location,
                ' and its failure is ignored.
                Dim mypath As String = "FlightPlan\AH2.htm"
                myPLNCreate = create_briefing(AircraftLoc, myToICAO, myCargoArray, myRoute, False, mypath)
                If myPLNCreate = False Then

                End If
            Else
                Dim mySuccess As Boolean = create_XP_FMS(AircraftLoc, myToICAO, myRoute, CruiseAlt, False, vfr_var)
                If mySuccess = False Then
                    '' continue
                End If
                mySuccess = create_XP_FLT(AircraftLoc, myToICAO, FleetId, myGate, myFuelArray, myCargoArray, myDateTime, myRoute, CruiseAlt, False, load_FLTsim_last)
                If mySuccess = False Then Return False : Exit Function

                Dim mypath As String = "FlightPlan\AH2.htm"
                mySuccess = create_briefing(AircraftLoc, myToICAO, myCargoArray, myRoute, False, mypath)
                If mySuccess = False Then
                    '' continue
                End If
            End If
        Else
            Dim mypath As String = "FlightPlan\AH2.htm"
            myPLNCreate = create_briefing(AircraftLoc, myToICAO, myCargoArray, myRoute, False, mypath)
            If myPLNCreate = False Then

            End If
        End If


        Dim myAircraft2 As New Aircraft(CargoFleetData.AircraftId)
        Dim PassFuelDBconn As New SQLiteConnection(myPlayerConnectionString)
        PassFuelDBconn.Open()
        ' Adds passenger and luggage weight for this aircraft; SUM over no rows yields NULL, hence
        ' the DBNull check, so with no passengers the weight stays cargo only.
        Dim PassFuelcmd As New SQLiteCommand("SELECT (SUM(FleetPaxWeight) + SUM(FleetPaxTotalLuggage)) AS MyWeight FROM FleetPax WHERE FleetPaxFleetId = @myid", PassFuelDBconn)
        PassFuelcmd.Parameters.AddWithValue("@myid", FleetId)
        Dim obj As Object = PassFuelcmd.ExecuteScalar()

        If Not IsDBNull(obj) Then

            myWeight += obj
        End If
        PassFuelDBconn.Close()

        ' The simulator path runs only when wide FS is off, LOCAL_WIDEFS is False and the aircraft
        ' does not require networked mode; otherwise a networked-mode dialog summarises the flight
        ' for manual setup.
        If isWideFS = False And LOCAL_WIDEFS = False And myAircraft2.ReqNetworkedMode = False Then

            If is_XP = True Then

                Dim XPRunning As Boolean = False
                ' X-Plane is detected by process name; if it is running the user is told what to
                ' load, and if not load_FLIGHT_SIM starts a sim, with failure returning False.
                Dim XPProc = Process.GetProcessesByName("X-Plane")
                If XPProc.Count > 0 Then
                    XPRunning = True

                End If

                If XPRunning = True Then

                    Dim myFleet As New FleetAircraft(CargoFleetData.ID)

                    Dim myFuel As Double = myFleet.FuelCurrentLBS

                    ' 0.453592 turns pounds into kilograms, e.g. 2,000 lbs shows as 907 kgs.
                    Dim fuelLoadStr As String = "Load the aircraft with:" & ControlChars.NewLine & ControlChars.NewLine & "Cargo: " & FormatNumber(myWeight, 0) & " Lbs, " & FormatNumber(myWeight * 0.453592, 0) & " Kgs" & ControlChars.NewLine
                    fuelLoadStr = fuelLoadStr & ControlChars.NewLine & "Fuel: " & FormatNumber(myFuel, 0) & " Lbs, " & FormatNumber(myFuel * 0.453592, 0) & " Kgs"

                    Dim XPMessage As String = "Please start Flight Simulator " & myFSVer & " on the server!" & ControlChars.NewLine _
                        & ControlChars.NewLine & "Press Ok when in the cockpit in the correct aircraft at " & fleet_getLocation(FleetId)

                    ' When is_MFS is set the message is replaced entirely rather than extended
                    ' with the FLT path.
                    If is_MFS = False Then
                        XPMessage = XPMessage & ControlChars.NewLine & ControlChars.NewLine _
                                & "Or preferrably press Ok after loading the AH.flt flight plan located at " & myFSPath
                    Else
                        XPMessage = "Please start Microsoft Flight Simulator and set up your flight!" & ControlChars.NewLine _
                       & ControlChars.NewLine & "Press Ok when in the cockpit in the correct aircraft at " & fleet_getLocation(FleetId)

                    End If


                    XtraMessageBox.Show(XPMessage & ControlChars.NewLine & ControlChars.NewLine & fuelLoadStr, "Start Flight Sim!", MessageBoxButtons.OK)
                Else
                    If load_FLIGHT_SIM() = False Then
                        Return False
                        Exit Function
                    End If
                End If


            Else
                If load_FLIGHT_SIM() = False Then
                    Return False
                    Exit Function
                End If
            End If
        Else  '' not using Flight Sim at all here

            Dim myFuelcon As Integer = 0
            Dim myFuelCounter As Double = 0

            ' Sums TankFuel over the fuel array, though the total is replaced further down by the
            ' fleet record's current US gallons, which is what the dialog shows.
            For myFuelcon = 0 To myFuelArray.length - 1
                myFuelCounter += myFuelArray(myFuelcon).TankFuel
            Next

            ' Pounds and kilograms per US gallon: 6.02 and 2.72 for AvGas, 6.7 and 3.07 otherwise;
            ' e.g. 100 USG of non-AvGas shows as 670 lbs and 307 kgs.
            Dim myFuelCalc As Double = 6.02
            Dim myFuelCalcKgs As Double = 2.72
            If CargoFleetData.FuelType <> FuelTypeEnum.AvGas Then
                myFuelCalc = 6.7
                myFuelCalcKgs = 3.07
            End If

            Dim myLoc As String = myFSPath

            If FLTOverridePath <> "" Then
                myLoc = FLTOverridePath
            End If

            If is_XP = True Then


            Else


            End If

            Dim NowFleet As New FleetAircraft(CargoFleetData.ID)
            myFuelCounter = NowFleet.FuelCurrentUSG

            Dim myNetworked As New NetworkModeDialog
            myNetworked.StartPosition = FormStartPosition.CenterParent

            myNetworked.txtAircraft.Text = CargoFleetData.FlightSimType & ", " & CargoFleetData.Desc
            myNetworked.txtDep.Text = fleet_getLocation(FleetId)
            myNetworked.txtTime.Text = "User Selectable - no specific required"
            Dim destString = myToICAO
            ' When the aircraft's location matches the job origin, the arrival shown is the job
            ' destination; otherwise it is the origin, e.g. aircraft at C for job A to B shows A.
            If fleet_getLocation(FleetId) = AircraftLoc Then

            Else
                destString = AircraftLoc
            End If
            myNetworked.txtArr.Text = destString

            myNetworked.txtFuel.Text = FormatNumber(myFuelCounter * myFuelCalc, 0) & " Lbs " & ControlChars.NewLine & ControlChars.NewLine & FormatNumber(myFuelCounter, 0) & " USG" & ControlChars.NewLine & ControlChars.NewLine & FormatNumber(myFuelCounter * myFuelCalcKgs, 0) & " Kgs"
            myNetworked.txtPayload.Text = FormatNumber(myWeight, 0) & " Lbs, " & FormatNumber(myWeight * 0.453592, 0) & " Kgs"

            myNetworked.ShowDialog()
            myNetworked.Dispose()


        End If

        If is_XP = False Then

            ' The tracker starts from the aircraft's location with the fuel array, current UTC
            ' time and destination; with modalToggle True it stays open modeless in
            ' myFlightTracker, otherwise it blocks until closed and is disposed.
            myFlightTracker = New frmFlightTrackerSimConnect(FleetId, CargoFleetData.Location, myFuelArray, False, Now.ToUniversalTime, 0, False, 0, False, myToICAO)
            myFlightTracker.StartPosition = FormStartPosition.CenterParent
            If modalToggle = True Then
                myFlightTracker.Show()
            Else
                myFlightTracker.ShowDialog()
                myFlightTracker.Dispose()

            End If

        Else
            myFlightTrackerXP = New frmFlightTracker_XP(FleetId, CargoFleetData.Location, myFuelArray, False, Now.ToUniversalTime, 0, False, 0, False, myToICAO)
            myFlightTrackerXP.StartPosition = FormStartPosition.CenterParent
            If modalToggle = True Then
                myFlightTrackerXP.Show()
            Else
                myFlightTrackerXP.ShowDialog()
                myFlightTrackerXP.Dispose()

            End If

        End If


        ' Runs after the tracker closes, or straight away when the tracker is modeless; missions
        ' are regenerated and any open map forms redrawn.
        Call Housekeeping_Generate_Missions(False)
        If isMyOverviewOpen = True Then
            myOverview.redraw_map(False)
        End If

        If isMyOpsOpen = True Then
            myOps.redraw_map()
        End If

        If isMyFleetOpen = True Then
            myFleetFrm.redraw_map()

        End If

        Return True

    End Function


    ''' <summary>
    ''' Filled from the plan dialog and read by the file writers and the gate check above.
    ''' </summary>
    Dim myGate As Integer
    Dim myRoute As Array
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
