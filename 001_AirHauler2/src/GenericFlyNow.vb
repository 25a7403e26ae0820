' Runs an ad hoc flight for one fleet aircraft as a chain of modal steps. It shows a cargo loading
' dialog, then a flight planning dialog, and places an aircraft that has no stored position at a
' gate, runway or airport. It then writes plan and briefing files for the selected simulator,
' shows a load summary or starts the simulator, and finally opens a flight tracker. Cancelling
' either dialog, or a failed file or simulator step where the result is checked, ends the function
' with False before the tracker opens. The fuel and cargo arrays built after loading feed both the
' file writers and the tracker, while shared flags such as is_MFS, is_XP, isWideFS and modalToggle
' pick the branches.
Imports System.Math
Imports System.Device.Location
Imports DevExpress.Utils
Imports Devart.Data.SQLite
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Module GenericFlyNow
    ''' <summary>
    ''' Returns True after the tracker has been shown, or opened without waiting, and False on
    ''' cancel or on a checked failure. With no declared return type, callers receive the Boolean as
    ''' an Object. MissionId defaults to 0 and is passed unchanged to the tracker.
    ''' </summary>
    Function Generic_fly_now(ByVal myfleetid As Integer, ByVal myICAO As String, ByVal myTo_ICAO As String, Optional ByVal MissionId As Integer = 0)
        Dim From_ICAO As String = myICAO
        Dim To_ICAO As String = myTo_ICAO
        Dim gate As Integer
        Dim route As Array
        ' Default only: replaced below by either the random time or the date and time chosen in
        ' the planner.
        Dim takeOffTime As Date = Now
        Dim thisAircraft As New FleetAircraft(myfleetid)
        ' Always False here, so only isWideFS and the aircraft type's networked-mode requirement
        ' decide which load summary path runs.
        Dim LOCAL_WIDEFS As Boolean = False
        'open the cargo loading form
        Dim resp As DialogResult
        ' The destination is preset on the cargo dialog, and any result other than OK stops the
        ' function before planning starts.
        Dim js As New CargoLoading(myfleetid, False, False, "", 0, False, 0, False, Date.MinValue)
        js.StartPosition = FormStartPosition.CenterParent
        js.myToICAO = To_ICAO
        resp = js.ShowDialog
        If resp = Windows.Forms.DialogResult.OK Then
            'do nothing
        Else
            Return False
        End If
        'Ok, add cargo to array now
        Dim FuelArray As Object = CargoJobFlyNow.populate_fuel_array(myfleetid)
        Dim CargoArray As Array = CargoJobFlyNow.populate_Cargo_array(myfleetid)
        Dim alt_to_use As Double = 8000
        Dim useRandomTime As Boolean = False
        Dim useLastPos As Boolean = False
        Dim isVfr As Boolean = False
        'Calculate the total weight of the cargo
        Dim paxTotal As Double = 0.0
        ' Sums every cargo entry: for example, entries 200 and 150.5 give 350.5. That total goes
        ' to the planner and is later increased by passenger and luggage weight.
        For Each cargoitem As Double In CargoArray
            paxTotal = paxTotal + cargoitem
        Next
        'launch flight planner
        Dim my_land As frmPlanFlight
        my_land = New frmPlanFlight(myICAO, myICAO, To_ICAO, False, 0, myfleetid, 0, paxTotal)
        my_land.StartPosition = FormStartPosition.CenterParent
        ' Route, altitude, gate, destination, flight type and the two checkboxes are read back
        ' only when the planner returns OK.
        If my_land.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            'get the route from the form
            route = my_land.route
            'get parameters
            alt_to_use = my_land.alt
            gate = my_land.gate
            ' The destination can be changed in the planner, so this value, not the argument, is
            ' used for every file and for the tracker.
            To_ICAO = my_land.myToICAO
            If my_land.type = "VFR" Then isVfr = True
            If my_land.chkRandomTime.Checked Then
                useRandomTime = True
            End If
            If my_land.chkLastPos.Checked Then
                useLastPos = True
            End If
        Else
            Return False
        End If
        'set gate - if random location
        If gate = 0 Then
            'do we have a gate?
            Dim myAirport As New Airport(From_ICAO)
            ' Only an aircraft with no stored position (lat and lon both 0) is placed here; one
            ' that already has a position keeps it, even with gate 0.
            If (thisAircraft.Lat = 0 And thisAircraft.Lon = 0) Then
                Dim myConnection As New SQLiteConnection(myStaticConnectionString)
                myConnection.Open()
                ' ORDER BY RANDOM followed by a single Read picks one non-fuel gate at random from
                ' the departure airport, matched by airport id.
                Dim myCommand As New SQLiteCommand("SELECT GateId FROM Gate WHERE GateType <> " & Chr(39) & "Fuel" & Chr(39) & " " & " AND GateAirport = @id" & " ORDER BY RANDOM()", myConnection)
                myCommand.Parameters.AddWithValue("@id", myAirport.ID)
                Dim myReader As SQLiteDataReader = myCommand.ExecuteReader
                If myReader.HasRows = True Then
                    'should only be one
                    myReader.Read()
                    gate = myReader("GateId")
                End If
                myReader.Close()
                ' When no gate is found, the same command is reused with its parameters cleared to
                ' pick a random runway by ICAO, and its position and heading are saved on the
                ' aircraft.
                If gate = 0 Then
                    'no gate so random runway
                    myCommand.Parameters.Clear()
                    myCommand.CommandText = "SELECT * FROM Runway WHERE RunwayAirportICAO = @icao" & " ORDER BY RANDOM()"
                    myCommand.Parameters.AddWithValue("@icao", From_ICAO)
                    myReader = myCommand.ExecuteReader
                    If myReader.HasRows = True Then
                        'should only be one
                        myReader.Read()
                        thisAircraft.Lat = myReader("RunwayLat")
                        thisAircraft.Lon = myReader("RunwayLon")
                        thisAircraft.Heading = myReader("RunwayHeading")
                        thisAircraft.Save()
                    End If
                    myReader.Close()
                End If
                'no runways
                If (thisAircraft.Lat = 0 And thisAircraft.Lon = 0) Then
                    'use airport location
                    thisAircraft.Lon = myAirport.Lon
                    thisAircraft.Lat = myAirport.Lat
                    thisAircraft.Save()
                End If
                myConnection.Close()
            End If
        End If
        ' Random mode uses the current year and never asks for a day above 28, so the Date
        ' constructor accepts every month. For example, month 2, day 28, 14:37 gives the 28th of
        ' February at 14:37.
        If useRandomTime Then
            'convert to a date time string
            Dim rndDay As Integer = fn_getRandom(1, 28)
            Dim rndMonth As Integer = fn_getRandom(1, 12)
            Dim rndYear As Integer = Now.Year
            Dim rndHour As Integer = fn_getRandom(0, 23)
            Dim rndMin As Integer = fn_getRandom(1, 59)
            Dim rndDateTime As String
            Dim rndDate As Date
            Dim monthText As String = ""
            Select Case rndMonth
                Case 1
                    monthText = "JAN"
                Case 2
                    monthText = "FEB"
                Case 3
                    monthText = "MAR"
                Case 4
                    monthText = "APR"
                Case 5
                    monthText = "MAY"
                Case 6
                    monthText = "JUN"
                Case 7
                    monthText = "JUL"
                Case 8
                    monthText = "AUG"
                Case 9
                    monthText = "SEP"
                Case 10
                    monthText = "OCT"
                Case 11
                    monthText = "NOV"
                Case 12
                    monthText = "DEC"
            End Select
            rndDateTime = rndYear & "-" & monthText & "-" & rndDay & " " & rndHour & ":" & rndMin & ":00"
            ' The Date itself is built from the numeric parts, so it does not depend on the
            ' current culture.
            rndDate = New Date(rndYear, rndMonth, rndDay, rndHour, rndMin, 0)
            takeOffTime = rndDate
        Else
            ' The planner's date field and time field are joined through their short string forms
            ' and parsed back, so the result follows the current culture's date and time formats.
            takeOffTime = CDate(CDate(my_land.date1.EditValue).ToShortDateString & " " & CDate(my_land.time1.EditValue).ToShortTimeString)
        End If
        ' The planner is disposed only after its date and time controls have been read.
        my_land.Dispose()
        'do we use the last location?
        If useLastPos = True Then
            ' With the last position chosen, every file writer below receives gate 0.
            gate = 0
        End If
        'create flight plan
        Dim bc As Integer = 0
        ' Neither flag set: the PLN, PLN_X, FLT and first briefing files are written in that
        ' order, and the first of these that fails returns False. A second briefing is written to
        ' FlightPlan\AH2.htm.
        If is_MFS = False Then
            If is_XP = False Then
                Dim file As Boolean = True
                Dim scenery As Boolean = False
                file = create_PLN(From_ICAO, To_ICAO, route, alt_to_use, scenery, isVfr)
                If file = False Then
                    Return False
                End If
                file = create_PLN_X(From_ICAO, To_ICAO, route, alt_to_use, gate, scenery, isVfr)
                If file = False Then
                    Return False
                End If
                file = create_FLT(From_ICAO, To_ICAO, myfleetid, gate, FuelArray, CargoArray, takeOffTime, route, alt_to_use, scenery, False)
                If file = False Then
                    Return False
                End If
                file = create_briefing(From_ICAO, To_ICAO, CargoArray, route, scenery, "", False, False)
                If file = False Then
                    Return False
                End If
                Dim tmp As String = "FlightPlan\AH2.htm"
                file = create_briefing(From_ICAO, To_ICAO, CargoArray, route, False, tmp, False, False)
                If file = False Then
                End If
            Else
                'XP
                Dim file As Boolean = create_XP_FMS(From_ICAO, To_ICAO, route, alt_to_use, False, isVfr)
                If file = False Then
                End If
                ' For X-Plane, an FMS plan and FLT data are written, the latter receiving
                ' useLastPos; only the FLT result can end the function.
                file = create_XP_FLT(From_ICAO, To_ICAO, myfleetid, gate, FuelArray, CargoArray, takeOffTime, route, alt_to_use, False, useLastPos)
                If file = False Then
                    Return False
                End If
                Dim tmp As String = "FlightPlan\AH2.htm"
                file = create_briefing(From_ICAO, To_ICAO, CargoArray, route, False, tmp, False, False)
                If file = False Then
                End If
            End If
        Else
            ' create doc file
            Dim tmp As String = "FlightPlan\AH2.htm"
            ' With the MSFS flag set, only the HTML briefing is written here.
            Dim file1 As Boolean = False
            file1 = create_briefing(From_ICAO, To_ICAO, CargoArray, route, False, tmp, False, False)
            If file1 = False Then
            End If
        End If
        ' read payload weight
        Dim cmd As String
        Dim myAcType As New Aircraft(thisAircraft.AircraftId)
        Dim myFleetConnection As New SQLiteConnection(myPlayerConnectionString)
        myFleetConnection.Open()
        ' Passenger plus luggage weight for this fleet id. SUM over no rows yields NULL, which the
        ' IsDBNull check skips, leaving paxTotal as cargo weight only.
        cmd = "SELECT (SUM(FleetPaxWeight) + SUM(FleetPaxTotalLuggage))" + " AS MyWeight FROM FleetPax WHERE FleetPaxFleetId = @myid"
        Dim myFleetCommand As New SQLiteCommand(cmd, myFleetConnection)
        myFleetCommand.Parameters.AddWithValue("@myid", myfleetid)
        Dim paxWeight As Object = myFleetCommand.ExecuteScalar
        If Not IsDBNull(paxWeight) Then
            paxTotal = paxTotal + paxWeight
        End If
        myFleetConnection.Close()
        'calculate fuel
        Dim fuelLbs As Double = 6.02
        Dim fuelKgs As Double = 2.72
        ' Local mode. For X-Plane, a running process named X-Plane leads to the load summary;
        ' otherwise load_FLIGHT_SIM starts the simulator with an empty path, and a False result
        ' aborts.
        If isWideFS = False And LOCAL_WIDEFS = False And myAcType.ReqNetworkedMode = False Then
            If is_XP Then
                Dim XP_plane As Boolean = False
                Dim procs() As Process = Process.GetProcessesByName("X-Plane")
                'if sim is running we are ok
                If procs.Count > 0 Then
                    XP_plane = True
                Else
                    'launch the sim
                End If
                If XP_plane = True Then
                    Dim myac2 As New FleetAircraft(thisAircraft.ID)
                    Dim fuelgals As Double = myac2.FuelCurrentUSG
                    Dim netMode As NetworkModeDialog
                    netMode = New NetworkModeDialog
                    netMode.StartPosition = FormStartPosition.CenterParent
                    Dim workText As String = thisAircraft.FlightSimType & ", " & thisAircraft.Desc
                    netMode.txtAircraft.Text = workText
                    netMode.txtDep.Text = fleet_getLocation(myfleetid)
                    netMode.txtTime.Text = "User Selectable - no specific time required"
                    Dim tmp_ICAO As String = To_ICAO
                    ' The arrival shown is the destination when the aircraft is at the departure
                    ' airport; otherwise the departure airport is shown.
                    If fleet_getLocation(myfleetid) = From_ICAO Then
                    Else
                        tmp_ICAO = From_ICAO
                    End If
                    netMode.txtArr.Text = tmp_ICAO
                    ' Example: 40 USG shows as 241 Lbs (40 × 6.02 = 240.8), 40 USG and 109 Kgs (40
                    ' × 2.72 = 108.8).
                    netMode.txtFuel.Text = FormatNumber(fuelgals * fuelLbs, 0) & " Lbs " & vbCrLf & vbCrLf & FormatNumber(fuelgals, 0) & " USG" & vbCrLf & vbCrLf & FormatNumber(fuelgals * fuelKgs, 0) & " Kgs"
                    ' Pounds are converted with 0.453592 kg per lb, so a 350.5 Lbs payload shows
                    ' as 159 Kgs.
                    netMode.txtPayload.Text = FormatNumber(paxTotal, 0) & " Lbs, " & FormatNumber(paxTotal * 0.453592, 0) & " Kgs"
                    netMode.ShowDialog()
                    netMode.Dispose()
                Else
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
            ' Requires networked mode
            Dim i As Integer = 0
            Dim cargoGals As Double = 0
            Dim maxEl As Integer = FuelArray.length - 1
            For i = 0 To maxEl
                cargoGals = cargoGals + FuelArray(i).TankFuel
            Next i
            If thisAircraft.FuelType <> FuelTypeEnum.AvGas Then
                'Jet A
                fuelLbs = 6.7
                fuelKgs = 3.07
            End If
            'pop up a screen with load info
            Dim FLTfilepath As String = myFSPath
            If FLTOverridePath <> "" Then FLTfilepath = FLTOverridePath
            Dim myac2 As New FleetAircraft(thisAircraft.ID)
            ' The fuel on display comes from a fresh load of the aircraft's FuelCurrentUSG.
            cargoGals = myac2.FuelCurrentUSG
            Dim netMode As NetworkModeDialog
            netMode = New NetworkModeDialog
            netMode.StartPosition = FormStartPosition.CenterParent
            Dim workText As String = thisAircraft.FlightSimType & ", " & thisAircraft.Desc
            netMode.txtAircraft.Text = workText
            netMode.txtDep.Text = fleet_getLocation(myfleetid)
            netMode.txtTime.Text = "User Selectable - not required"
            Dim tmp_ICAO As String = To_ICAO
            If fleet_getLocation(myfleetid) = From_ICAO Then
            Else
                tmp_ICAO = From_ICAO
            End If
            netMode.txtArr.Text = tmp_ICAO
            netMode.txtFuel.Text = FormatNumber(cargoGals * fuelLbs, 0) & " Lbs " & vbCrLf & vbCrLf & FormatNumber(cargoGals, 0) & " USG" & vbCrLf & vbCrLf & FormatNumber(cargoGals * fuelKgs, 0) & " Kgs"
            netMode.txtPayload.Text = FormatNumber(paxTotal, 0) & " Lbs, " & FormatNumber(paxTotal * 0.453592, 0) & " Kgs"
            netMode.ShowDialog()
            netMode.Dispose()
        End If
        ' When modalToggle is True the tracker stays in the shared field and is shown without
        ' waiting; otherwise it is shown modally and disposed, so the mission refresh runs after
        ' it closes.
        If is_XP = False Then
            myFlightTracker = New frmFlightTrackerSimConnect(myfleetid, thisAircraft.Location, FuelArray, False, takeOffTime, MissionId, False, 0, False, To_ICAO, False)
            myFlightTracker.StartPosition = FormStartPosition.CenterParent
            If modalToggle = True Then
                myFlightTracker.Show()
            Else
                myFlightTracker.ShowDialog()
                myFlightTracker.Dispose()
            End If
        Else
            myFlightTrackerXP = New frmFlightTracker_XP(myfleetid, thisAircraft.Location, FuelArray, False, takeOffTime, MissionId, False, 0, False, To_ICAO, False)
            myFlightTrackerXP.StartPosition = FormStartPosition.CenterParent
            If modalToggle = True Then
                myFlightTrackerXP.Show()
            Else
                myFlightTrackerXP.ShowDialog()
                myFlightTrackerXP.Dispose()
            End If
        End If
        'refresh missions
        Housekeeping_Generate_Missions(False)
        ' Each map is redrawn only if its window is flagged open.
        If isMyOverviewOpen = True Then myOverview.redraw_map(False)
        If isMyOpsOpen = True Then myOps.redraw_map()
        If isMyFleetOpen = True Then myFleetFrm.redraw_map()
        Return True
    End Function
End Module
