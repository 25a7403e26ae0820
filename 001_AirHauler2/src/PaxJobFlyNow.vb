' Drives a passenger flight from setup to the flight tracker. Setup_PAX_SECTOR handles a scheduled
' sector and Setup_VA_PAX_SECTOR handles a VA route. Each one fills the shared myAdHocJob with
' airports, times and passenger weights, writes one FleetPax journal row, and then calls
' do_PAX_fly_now with mission ID 0. do_PAX_fly_now reads myAdHocJob back and runs the cargo and
' route dialogs. It writes the simulator-specific plan and briefing files and shows a summary
' dialog. It then opens the SimConnect or X-Plane tracker and redraws any open map windows.
' myAdHocJob is the only channel between the setup functions and the flight run, so it must be
' filled before do_PAX_fly_now is called.
Imports AirHauler2.Module_Setup_Environment
Imports System.Linq
Imports Devart.Data
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Module PaxJobFlyNow
    ''' <summary>
    ''' Holds one route point: its identifier, latitude/longitude, type, elevation, and the bearing
    ''' and distance fields.
    ''' </summary>
    Public Structure waypoint
        Public Ident As String
        Public Lat As Double
        Public Lon As Double
        Public Type As Integer
        Public Elev As Double
        Public Bearing As Double
        Public Distance As Double
    End Structure
    ''' <summary>
    ''' Module-level state that do_PAX_fly_now sets and then passes into the dialogs and file
    ''' writers during one run.
    ''' </summary>
    Dim myFleetId As Integer = 0
    Dim myMissionId As Integer = 0

    Dim myJobId As Integer
    Dim myGate As Integer
    ''' <summary>
    ''' Route returned by the plan dialog. It is passed unchanged to every plan, flight and briefing
    ''' file writer.
    ''' </summary>
    Dim myRoute As Array
    ''' <summary>
    ''' Together with isWideFS and the aircraft's ReqNetworkedMode, this decides whether the
    ''' simulator is started locally or the networked branch is used.
    ''' </summary>
    Dim LOCAL_WIDEFS As Boolean = False

    ''' <summary>
    ''' Runs one passenger flight from cargo loading to the flight tracker. It removes the
    ''' aircraft's passengers and returns False if the position warning, the cargo or route dialog
    ''' is cancelled or a required file fails to write, and returns True once the tracker is shown.
    ''' </summary>
    Function do_PAX_fly_now(ByVal fleetId, ByVal missionId)
        Dim thisAC As Aircraft
        Dim thisMission As Mission

        ' The fleet ID is stored in the module field because the later dialogs, file writers and
        ' tracker read myFleetId rather than the parameter.
        myFleetId = fleetId
        thisMission = New Mission(missionId)
        Dim thisFleet As FleetAircraft = New FleetAircraft(myFleetId)
        Dim resp As DialogResult

        Dim fromICAO2 As String, fromICAO
        Dim myMissionOriginalLocID As Integer = 0
        Dim toICAO
        Dim fsStartTime As Date = myAdHocJob.FSStartTime


        fromICAO = myAdHocJob.FromICAO
        toICAO = myAdHocJob.ToICAO

        ' This is the aircraft's recorded location. It is compared against the job's departure
        ' airport unless the job overrides the check.
        fromICAO2 = fleet_getLocation(myFleetId)


        ' Both setup functions set OverridePositionCheck to True. Their flights therefore treat
        ' the job's departure airport as the start and never show the warning.
        If myAdHocJob.OverridePositionCheck = True Then
            fromICAO2 = fromICAO
        Else
            If fromICAO2 <> fromICAO Then
                resp = XtraMessageBox.Show("This aircraft is not at the flight start location - remember to position it first!", "Aircraft at other location", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If resp = DialogResult.Cancel Then
                    thisFleet.Remove_Pax()
                    Return False
                End If
            End If
        End If


        Dim PaxLoaded As Boolean = False
        If myMissionId > 0 Then
            If thisMission.MissionPax > 0 Then
                PaxLoaded = True
            End If

        End If

        ' The loading dialog receives the override flag and the FS start time from myAdHocJob. Its
        ' Luggage value is read after OK and before Dispose.
        Dim mc As New CargoLoading(myFleetId, PaxLoaded, myAdHocJob.OverridePositionCheck, fromICAO, missionId, False, 0, False, fsStartTime)
        mc.StartPosition = FormStartPosition.CenterParent
        mc.myToICAO = toICAO

        resp = mc.ShowDialog

        If resp <> System.Windows.Forms.DialogResult.OK Then
            thisFleet.Remove_Pax()
            Return False
        End If

        Dim Luggage As Double
        Luggage = mc.Luggage
        mc.Dispose()


        Dim thisFuelArray As Object
        thisFuelArray = populate_fuel_array(myFleetId)

        Dim cargoArray As Array
        cargoArray = populate_Cargo_array(myFleetId)

        Dim totalWeight As Double = 0
        Dim myWeight As Double


        ' Each cargo array entry is treated as a weight and added up. Luggage from the loading
        ' dialog is added afterwards. Example: cargo 300 and 450 plus luggage 120 gives 870.
        For Each i In cargoArray
            myWeight = i
            totalWeight = totalWeight + myWeight
        Next
        totalWeight = totalWeight + Luggage


        ' The 8000 default is kept only if the plan dialog does not replace it. The dialog's OK
        ' branch always overwrites it with routeFrm.alt.
        Dim alt As Double = 8000

        '-- get route 
        Dim routeFrm As New frmPlanFlight(fromICAO2, fromICAO, toICAO, False, 0, myFleetId, thisMission.MissionPax, totalWeight)
        routeFrm.StartPosition = FormStartPosition.CenterParent
        ' The gate is forced on, and the last-position and random-time options are disabled. The
        ' date and time are locked to the job's FS start time, so the planned flight starts
        ' exactly when the setup function computed.
        routeFrm.chkGate.Checked = True

        routeFrm.chkLastPos.Enabled = False
        routeFrm.chkRandomTime.Enabled = False
        routeFrm.time1.EditValue = myAdHocJob.FSStartTime
        routeFrm.date1.EditValue = myAdHocJob.FSStartTime
        routeFrm.time1.Enabled = False
        routeFrm.date1.Enabled = False

        Dim VFR As Boolean = False

        ' On OK the route, altitude, gate and VFR flag are copied out before the form is disposed.
        ' Any other result removes the aircraft's passengers and aborts.
        If routeFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            myRoute = routeFrm.route
            alt = routeFrm.alt
            myGate = routeFrm.gate
            If routeFrm.type = "VFR" Then
                VFR = True
            End If
        Else
            thisFleet.Remove_Pax()
            Return False
        End If
        routeFrm.Dispose()
        Dim cruise_speed As Integer = 0

        Dim success As Boolean = True
        Dim addFSX As Boolean = False
        Dim addCalendar As Boolean = False

        ' Files are chosen by simulator. Default FS writes PLN, PLN_X, FLT and a briefing, and any
        ' failure among them removes passengers and aborts. X-Plane writes FMS and an X-Plane FLT,
        ' and only the FLT failure aborts. MSFS writes only the briefing.
        If is_MFS = False Then

            If is_XP = False Then

                success = create_PLN(fromICAO, toICAO, myRoute, alt, addCalendar, VFR)
                If success = False Then thisFleet.Remove_Pax() : Return False

                success = create_PLN_X(fromICAO, toICAO, myRoute, alt, myGate, addCalendar, VFR)
                If success = False Then thisFleet.Remove_Pax() : Return False

                success = create_FLT(fromICAO, toICAO, myFleetId, myGate, thisFuelArray, cargoArray, fsStartTime, myRoute, alt, addCalendar, addFSX)
                If success = False Then thisFleet.Remove_Pax() : Return False

                success = create_briefing(fromICAO, toICAO, cargoArray, myRoute, addCalendar, "", False, False)
                If success = False Then thisFleet.Remove_Pax() : Return False

                ' A second briefing copy is written under FlightPlan\AH2.htm. Its result is
                ' checked but does not affect the flow.
                Dim FP_folder As String = "FlightPlan\AH2.htm"
                success = create_briefing(fromICAO, toICAO, cargoArray, myRoute, False, FP_folder, False, False)
                If success = False Then
                End If


            Else

                success = create_XP_FMS(fromICAO, toICAO, myRoute, alt, addFSX, VFR)
                If success = False Then
                End If

                success = create_XP_FLT(fromICAO, toICAO, myFleetId, myGate, thisFuelArray, cargoArray, fsStartTime, myRoute, alt, False, addFSX)
                If success = False Then thisFleet.Remove_Pax() : Return False

                Dim FP_folder As String = "FlightPlan\AH2.htm"
                success = create_briefing(fromICAO, toICAO, cargoArray, myRoute, False, FP_folder, False, False)
                If success = False Then
                End If

            End If
        Else
            Dim FP_folder As String = "FlightPlan\AH2.htm"
            success = create_briefing(fromICAO, toICAO, cargoArray, myRoute, False, FP_folder, False, False)
            If success = False Then
            End If

        End If

        '-- if VA route, update accordingly


        If myAdHocJob.VARouteId > 0 Then
            Try
                Dim p As New Player
                Dim postData As String
                postData = p.VACompanyID.ToString & ";" & p.VAEmailAddress & ";" & p.VAUserPassword & ";" & myAdHocJob.VARouteId.ToString & ";" & "Flying" & ";"
                Dim rtnData As String
                rtnData = post_text_to_web(Module_Setup_Environment.VAURL & "VA/POST/VAPAxStat.aspx", postData.ToString)

            Catch

            End Try
        End If

        thisAC = New Aircraft(thisFleet.AircraftId)

        ' Adds the booked passengers' weight and luggage for this fleet from FleetPax to the
        ' cargo-plus-luggage total. With no rows the SUMs give NULL, which comes back as DBNull,
        ' so the total is left unchanged.
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim SQL As String = "SELECT (SUM(FleetPaxWeight) + SUM(FleetPaxTotalLuggage)) AS MyWeight FROM FleetPax WHERE FleetPaxFleetId = @myid"
        Dim myCMD As New SQLiteCommand(SQL, myConn)
        myCMD.Parameters.AddWithValue("@myid", myFleetId)
        Dim myReader As Object
        myReader = myCMD.ExecuteScalar
        If IsDBNull(myReader) = False Then
            totalWeight = totalWeight + myReader
        End If

        myConn.Close()

        '-- set up fuel percentages
        Dim gallons_usg As Double = 6.02
        Dim gallons_kgs As Double = 2.72
        Dim fuelAmountUSG As Double = 0
        ' In local mode the simulator is launched unless X-Plane is already running. If the launch
        ' fails the function returns False at that point.
        If isWideFS = False And LOCAL_WIDEFS = False And thisAC.ReqNetworkedMode = False Then
            If is_XP = True Then
                '-- check if X-Plane is running
                Dim xisRunning As Boolean = False

                ' X-Plane is detected by a running process named X-Plane. Only when none is found
                ' does load_FLIGHT_SIM get called.
                Dim myProcesses = Process.GetProcessesByName("X-Plane")
                If myProcesses.Count > 0 Then
                    xisRunning = True
                Else

                    '-- X-Plane needs to be running first
                End If

                If xisRunning = True Then

                Else

                    If load_FLIGHT_SIM("") = False Then
                        Return False
                    End If

                End If

            Else 'FSX

                If load_FLIGHT_SIM("") = False Then Return False

            End If
        Else

            '-- work out no of tanks

            Dim counter As Integer = 0
            ' Adds up TankFuel across every entry of the fuel array to get the total gallons.
            For counter = 0 To thisFuelArray.length - 1 Step 1
                fuelAmountUSG = fuelAmountUSG + thisFuelArray(counter).TankFuel
            Next

            gallons_usg = 6.7
            gallons_kgs = 3.07
        End If


        Dim myPath As String

        myPath = myFSPath
        If FLTOverridePath <> "" Then myPath = FLTOverridePath

        If is_XP = True Then

        Else

        End If

        Dim thisfleet_3 As New FleetAircraft(thisFleet.ID)
        ' The fuel shown in the summary is re-read from a newly constructed FleetAircraft for the
        ' same ID. This replaces any sum computed above.
        fuelAmountUSG = thisfleet_3.FuelCurrentUSG

        Dim nm As New NetworkModeDialog
        nm.StartPosition = FormStartPosition.CenterParent

        nm.txtAircraft.Text = thisFleet.FlightSimType & ", " & thisFleet.Desc
        nm.txtDep.Text = myAdHocJob.FromICAO

        nm.txtTime.Text = myAdHocJob.FSStartTime.ToShortDateString & " " & myAdHocJob.FSStartTime.ToShortTimeString & " Z/UTC"


        ' The arrival box shows the destination by default. When the position check is active and
        ' the aircraft's stored location differs from the departure airport, it shows the
        ' departure airport instead.
        Dim fromICAO3 As String = toICAO
        If myAdHocJob.OverridePositionCheck = False Then

            If fleet_getLocation(myFleetId) = fromICAO Then
            Else
                fromICAO3 = fromICAO
            End If

        End If
        nm.txtArr.Text = fromICAO3
        nm.txtFuel.Text = FormatNumber(fuelAmountUSG * gallons_usg, 0) & " Lbs " & vbCrLf & vbCrLf & FormatNumber(fuelAmountUSG, 0) & " USG" & vbCrLf & vbCrLf & FormatNumber(fuelAmountUSG * gallons_kgs, 0) & " Kgs"
        ' Payload is shown in pounds and in kilograms using 0.453592 kg per pound. Example: 2000
        ' lbs displays as 907 Kgs.
        nm.txtPayload.Text = FormatNumber(totalWeight, 0) & " Lbs, " & FormatNumber(totalWeight * 0.453592, 0) & " Kgs"
        ' The summary dialog's result is not checked. The flight proceeds to the tracker however
        ' it is closed.
        nm.ShowDialog()


        nm.Dispose()

        ' Both trackers receive the departure airport, fuel array, FS start time, mission ID and
        ' passenger total. When modalToggle is True the tracker is shown modeless and left open.
        ' Otherwise it blocks until closed and is then disposed.
        If is_XP = False Then
            myFlightTracker = New frmFlightTrackerSimConnect(myFleetId, myAdHocJob.FromICAO, thisFuelArray, True, fsStartTime, missionId, False, myAdHocJob.TotalPax, False, toICAO, False)
            myFlightTracker.StartPosition = FormStartPosition.CenterParent

            If modalToggle = True Then
                myFlightTracker.Show()
            Else
                myFlightTracker.ShowDialog()
                myFlightTracker.Dispose()
            End If

        Else
            myFlightTrackerXP = New frmFlightTracker_XP(myFleetId, myAdHocJob.FromICAO, thisFuelArray, True, fsStartTime, missionId, False, myAdHocJob.TotalPax, False, toICAO, False)
            myFlightTrackerXP.StartPosition = FormStartPosition.CenterParent

            If modalToggle = True Then
                myFlightTrackerXP.Show()
            Else
                myFlightTrackerXP.ShowDialog()
                myFlightTrackerXP.Dispose()
            End If

        End If

        ' Missions are regenerated and the map windows redrawn after the tracker is shown or
        ' closed. Only windows whose open flags are set are redrawn.
        Housekeeping_Functions.Housekeeping_Generate_Missions(False)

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
    ''' Builds a passenger job from an existing sector. It shows the ad hoc setup dialog, fills
    ''' myAdHocJob, records a FleetPax row and then starts the flight. If the dialog is cancelled it
    ''' disposes the form and exits before touching myAdHocJob or the database.
    ''' </summary>
    Function Setup_PAX_SECTOR(ByVal SectorID)
        Dim thisSector As clsSector = New clsSector(SectorID)

        Dim Flight_ID As Integer = 0

        Flight_ID = thisSector.FleetId
        Dim fromICAO As String = thisSector.FromICAO


        Dim routeFrm As New frmPaxAdHocSetup(Flight_ID, thisSector.FromICAO, SectorID, thisSector.ToICAO, 0)
        Dim resp As DialogResult
        resp = routeFrm.ShowDialog
        If resp <> System.Windows.Forms.DialogResult.OK Then
            routeFrm.Dispose()
            routeFrm = Nothing
            Exit Function
        End If


        Dim thisFleet As FleetAircraft = New FleetAircraft(Flight_ID)

        Dim fromICAO2, toICAO2

        ' Departure and arrival are copied from the sector only when the sector ID is positive.
        If SectorID > 0 Then
            fromICAO2 = thisSector.FromICAO
            toICAO2 = thisSector.ToICAO


        End If

        Dim economy As Object = thisSector.PriceEcon
        Dim business As Object = thisSector.PriceBus
        Dim premium As Object = thisSector.PricePrem
        Dim first As Object = thisSector.PriceFirst

        ' These assignments feed do_PAX_fly_now, which reads FromICAO, ToICAO and FSStartTime from
        ' myAdHocJob rather than taking them as arguments.
        myAdHocJob.FromICAO = fromICAO2
        myAdHocJob.ToICAO = toICAO2
        myAdHocJob.FleetId = Flight_ID

        myAdHocJob.takeOffTime = routeFrm.TimeEdit1.EditValue
        ' If the player owns a base at the departure airport, that base's last activity is stamped
        ' with the current UTC time and saved.
        If base_check_base_owned(fromICAO2.ToString, False) = True Then
            Dim thisBase As clsBase
            thisBase = New clsBase(fromICAO2.ToString)
            thisBase.LastActivity = Now.ToUniversalTime
            thisBase.Save()
        End If

        myAdHocJob.SectorID = SectorID
        Dim strArray() As String
        Dim startTime As Integer
        ' The FS start offset in minutes is taken from the first space-separated word of the combo
        ' text. A value of 1 is treated as 60. Example: takeoff 14:00 with "30" gives an FS start
        ' of 13:30; with "1" it gives 13:00.
        strArray = Split(routeFrm.cboFSstart.text, " ", -1)
        startTime = strArray(0)
        If startTime = 1 Then
            startTime = 60
        End If

        myAdHocJob.FSStartTime = myAdHocJob.takeOffTime.AddMinutes(-1 * startTime)

        ' Flight time is the sector's arrival minutes minus its departure minutes. Example:
        ' DepartMins 600 and ArrivalMins 690 give a landing 90 minutes after takeoff.
        myAdHocJob.landingTime = DateAdd(DateInterval.Minute, thisSector.ArrivalMins - thisSector.DepartMins, myAdHocJob.takeOffTime)

        Dim baseTime As Date

        baseTime = myAdHocJob.takeOffTime
        ' Boarding starts TotalPax divided by the boarding rate, plus 5, minutes before takeoff.
        ' All passengers are boarded 5 minutes before takeoff. Example: 100 passengers at 10 per
        ' minute start boarding 15 minutes before takeoff.
        baseTime = baseTime.AddMinutes(-1 * (myAdHocJob.TotalPax / Boarding_PaxPerMinute + 5))

        myAdHocJob.paxAllBoardedTime = myAdHocJob.takeOffTime.AddMinutes(-5)
        myAdHocJob.paxStartBoardingTime = baseTime

        ' Weights are calculated only when there are passengers. Zero passengers store zero weight
        ' and zero luggage, and pax_calc_weight is not called.
        If myAdHocJob.TotalPax > 0 Then
            myAdHocJob.PaxWeight = pax_calc_weight(myAdHocJob.TotalPax)
            myAdHocJob.PaxLuggageWeight = Pax_calc_luggage(myAdHocJob.TotalPax, fromICAO2, toICAO2)

        Else
            myAdHocJob.PaxWeight = 0
            myAdHocJob.PaxLuggageWeight = 0
        End If

        ' Setting the override makes do_PAX_fly_now skip the aircraft-location warning and start
        ' from this sector's departure airport.
        myAdHocJob.OverridePositionCheck = True

        routeFrm.Dispose()
        routeFrm = Nothing

        '-- add to journal
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()

        Dim SQL As String
        SQL = "INSERT INTO FleetPax (FleetPaxFleetId, FleetPaxFromICAO, FleetPaxToICAO, " & _
        "FleetPaxDepartTime, FleetPaxArriveTime, FleetPaxDuration, " & _
        "FleetPaxSatisfaction, FleetPaxEcon, FleetPaxPrem, " & _
        "FleetPaxBus, FleetPaxFirst, FleetPaxTotal, FleetPaxWeight, " & _
        "FleetPaxTotalLuggage, FleetPaxSalesEcon, FleetPaxSalesPrem, " & _
        "FleetPaxSalesBus, FleetPaxSalesFirst, FleetPaxSalesTotal, " & _
        "FleetPaxSectorId, FleetPaxVARouteId)"

        SQL = SQL & " VALUES (@fleetId, @fromICAO, @toICAO, @departTime, " & _
        "@arriveTime, @duration, @paxSatisfaction, @paxEcon, @paxPrem, " & _
        "@paxBus, @paxFirst, @paxTotal, @paxWeight, @paxLuggage, " & _
        "@paxSalesEcon, @paxSalesPrem, @paxSalesBus, @paxSalesFirst, " & _
        "@paxSalesTotal, @sectorId, 0)"

        Dim myCMD As New SQLiteCommand(SQL, myconn)
        myCMD.Parameters.AddWithValue("@fleetId", Flight_ID)
        myCMD.Parameters.AddWithValue("@fromICAO", myAdHocJob.FromICAO)
        myCMD.Parameters.AddWithValue("@toICAO", myAdHocJob.ToICAO)
        myCMD.Parameters.AddWithValue("@departTime", myAdHocJob.takeOffTime)
        myCMD.Parameters.AddWithValue("@arriveTime", myAdHocJob.landingTime)
        myCMD.Parameters.AddWithValue("@duration", DateDiff(DateInterval.Minute, myAdHocJob.takeOffTime, myAdHocJob.landingTime))
        myCMD.Parameters.AddWithValue("@paxSatisfaction", 75)
        myCMD.Parameters.AddWithValue("@paxEcon", myAdHocJob.UsedEco)
        myCMD.Parameters.AddWithValue("@paxPrem", myAdHocJob.UsedPrem)
        myCMD.Parameters.AddWithValue("@paxBus", myAdHocJob.UsedBus)
        myCMD.Parameters.AddWithValue("@paxFirst", myAdHocJob.UsedFirst)
        myCMD.Parameters.AddWithValue("@paxTotal", myAdHocJob.TotalPax)
        myCMD.Parameters.AddWithValue("@paxWeight", myAdHocJob.PaxWeight)
        myCMD.Parameters.AddWithValue("@paxLuggage", myAdHocJob.PaxLuggageWeight)
        myCMD.Parameters.AddWithValue("@paxSalesEcon", myAdHocJob.IncomeEco)
        myCMD.Parameters.AddWithValue("@paxSalesPrem", myAdHocJob.IncomePrem)
        myCMD.Parameters.AddWithValue("@paxSalesBus", myAdHocJob.IncomeBus)
        myCMD.Parameters.AddWithValue("@paxSalesFirst", myAdHocJob.IncomeFirst)
        myCMD.Parameters.AddWithValue("@paxSalesTotal", myAdHocJob.TotalIncome)
        myCMD.Parameters.AddWithValue("@sectorId", myAdHocJob.SectorID)
        myCMD.ExecuteNonQuery()
        myconn.Close()

        '-- setup ahj
        do_PAX_fly_now(Flight_ID, 0)

    End Function

    ''' <summary>
    ''' Starts a passenger flight on a VA route. The user picks either a company VA aircraft or one
    ''' of their own fleet aircraft. The rest follows the sector setup, except that the route's
    ''' duration sets the landing time and the route ID is stored for the status post and the
    ''' journal.
    ''' </summary>
    Function Setup_VA_PAX_SECTOR(ByVal VASectorID)
        Dim thisPlayer As New Player

        Dim VACompanyId As Integer = thisPlayer.VACompanyID

        Dim thisSector As New VARoute(VASectorID)

        '-- choose aircraft
        Dim chooseFrm As New frmSD_VAChooseFleet(thisPlayer.VACompanyID, 2, thisSector.FromICAO, thisSector.Type)

        chooseFrm.StartPosition = FormStartPosition.CenterParent

        Dim chooseResult As DialogResult = New DialogResult
        chooseResult = chooseFrm.ShowDialog

        If chooseResult <> Windows.Forms.DialogResult.OK Then

            Exit Function
        End If


        Dim flightId As Integer = 0
        Dim isVA As Boolean = False

        ' A selected VA ID of zero means a local fleet aircraft was chosen. Any other value is a
        ' VA aircraft ID that is mapped to a fleet ID below.
        If chooseFrm.Get_Selected_VA_ID() = 0 Then
            flightId = chooseFrm.Get_Selected_Fleet_ID
            isVA = False
        Else
            flightId = chooseFrm.Get_Selected_VA_ID
            isVA = True
        End If
        chooseFrm.Dispose()

        Dim thisFleet As FleetAircraft

        If isVA = True Then

            '-- check aircraft is free here??
            Dim myVAAircraft As VAAircraft = New VAAircraft(flightId, VACompanyId)
            ' A VA aircraft not assigned to this user must be booked out first. A successful
            ' booking shows a notice and continues; a refused one exits without changes.
            If myVAAircraft.AssignedToId <> thisPlayer.VAUserId Then
                If myVAAircraft.BookOut Then
                    XtraMessageBox.Show("Aircraft booked out to you!", "Booked out!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    XtraMessageBox.Show("Aircraft is not currently available", "Aircraft In Use!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    Exit Function
                End If

            End If


            Dim myFConn As New SQLiteConnection(myPlayerConnectionString)
            myFConn.Open()

            ' Maps the VA aircraft ID to the local Fleet row linked to it. If no row exists, the
            ' reader and connection are closed and the function exits.
            Dim fSQL As String = "SELECT FleetId " & _
            "FROM Fleet WHERE FleetVAAircraftId = @vaAircraftId"

            Dim fcmd As New SQLiteCommand(fSQL, myFConn)
            fcmd.Parameters.AddWithValue("@vaAircraftId", flightId)
            Dim freader As SQLiteDataReader = fcmd.ExecuteReader

            If freader.HasRows Then
                freader.Read()
                flightId = freader("FleetId")
            Else
                freader.Close()

                myFConn.Close()

                Exit Function
            End If

            freader.Close()
            myFConn.Close()

        Else

        End If

        thisFleet = New FleetAircraft(flightId)
        ' Passenger state for the chosen fleet aircraft is checked before the setup dialog opens.
        thisFleet.Check_Pax(False)

        Dim routeFrm As New frmPaxAdHocSetup(flightId, thisSector.FromICAO, 0, thisSector.ToICAO, thisSector.ID)
        Dim resp As DialogResult
        resp = routeFrm.ShowDialog
        If resp <> System.Windows.Forms.DialogResult.OK Then
            routeFrm.Dispose()
            routeFrm = Nothing
            Exit Function
        End If

        Dim fromICAO2, toICAO2
        fromICAO2 = thisSector.FromICAO
        toICAO2 = thisSector.ToICAO

        Dim economy As Object = thisSector.Economy
        Dim business As Object = thisSector.Business
        Dim premium As Object = thisSector.Premium
        Dim first As Object = thisSector.First

        myAdHocJob.FromICAO = fromICAO2
        myAdHocJob.ToICAO = toICAO2
        myAdHocJob.FleetId = flightId

        myAdHocJob.takeOffTime = routeFrm.TimeEdit1.EditValue

        ' Sector ID is zeroed so the journal row carries no sector link. VARouteId is set so that
        ' do_PAX_fly_now posts the "Flying" status for this route.
        myAdHocJob.SectorID = 0

        '******* SET VA SECTOR ID
        myAdHocJob.VARouteId = VASectorID

        Dim strArray() As String
        Dim startTime As Integer
        strArray = Split(routeFrm.cboFSstart.text, " ", -1)
        startTime = strArray(0)
        If startTime = 1 Then
            startTime = 60
        End If

        myAdHocJob.FSStartTime = myAdHocJob.takeOffTime.AddMinutes(-1 * startTime)
        ' Landing time is takeoff plus the VA route's DurationMins. Example: takeoff 09:00 with
        ' DurationMins 75 gives a landing at 10:15.
        myAdHocJob.landingTime = DateAdd(DateInterval.Minute, thisSector.DurationMins, myAdHocJob.takeOffTime)

        Dim baseTime As Date

        baseTime = myAdHocJob.takeOffTime
        ' Boarding timing uses the same rule as the sector setup: TotalPax divided by the boarding
        ' rate, plus 5, minutes before takeoff.
        baseTime = baseTime.AddMinutes(-1 * (myAdHocJob.TotalPax / Boarding_PaxPerMinute + 5))

        myAdHocJob.paxAllBoardedTime = myAdHocJob.takeOffTime.AddMinutes(-5)
        myAdHocJob.paxStartBoardingTime = baseTime


        If myAdHocJob.TotalPax > 0 Then
            myAdHocJob.PaxWeight = pax_calc_weight(myAdHocJob.TotalPax)
            myAdHocJob.PaxLuggageWeight = Pax_calc_luggage(myAdHocJob.TotalPax, fromICAO2, toICAO2)

        Else
            myAdHocJob.PaxWeight = 0
            myAdHocJob.PaxLuggageWeight = 0
        End If


        '-- set overridepositioncheck to true- as taking off from other location
        myAdHocJob.OverridePositionCheck = True

        routeFrm.Dispose()
        routeFrm = Nothing


        '-- add to journal
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()

        Dim SQL As String
        SQL = "INSERT INTO FleetPax (FleetPaxFleetId, FleetPaxFromICAO, FleetPaxToICAO, " & _
        "FleetPaxDepartTime, FleetPaxArriveTime, FleetPaxDuration, " & _
        "FleetPaxSatisfaction, FleetPaxEcon, FleetPaxPrem, " & _
        "FleetPaxBus, FleetPaxFirst, FleetPaxTotal, FleetPaxWeight, " & _
        "FleetPaxTotalLuggage, FleetPaxSalesEcon, FleetPaxSalesPrem, " & _
        "FleetPaxSalesBus, FleetPaxSalesFirst, FleetPaxSalesTotal, " & _
        "FleetPaxSectorId, FleetPaxVARouteId)"

        SQL = SQL & " VALUES (@fleetId, @fromICAO, @toICAO, @departTime, " & _
        "@arriveTime, @duration, @paxSatisfaction, @paxEcon, @paxPrem, " & _
        "@paxBus, @paxFirst, @paxTotal, @paxWeight, @paxLuggage, " & _
        "@paxSalesEcon, @paxSalesPrem, @paxSalesBus, @paxSalesFirst, " & _
        "@paxSalesTotal, @sectorId, @vaRouteId)"

        Dim myCMD As New SQLiteCommand(SQL, myconn)
        myCMD.Parameters.AddWithValue("@fleetId", flightId)
        myCMD.Parameters.AddWithValue("@fromICAO", myAdHocJob.FromICAO)
        myCMD.Parameters.AddWithValue("@toICAO", myAdHocJob.ToICAO)
        myCMD.Parameters.AddWithValue("@departTime", myAdHocJob.takeOffTime)
        myCMD.Parameters.AddWithValue("@arriveTime", myAdHocJob.landingTime)
        myCMD.Parameters.AddWithValue("@duration", DateDiff(DateInterval.Minute, myAdHocJob.takeOffTime, myAdHocJob.landingTime))
        myCMD.Parameters.AddWithValue("@paxSatisfaction", 75)
        myCMD.Parameters.AddWithValue("@paxEcon", myAdHocJob.UsedEco)
        myCMD.Parameters.AddWithValue("@paxPrem", myAdHocJob.UsedPrem)
        myCMD.Parameters.AddWithValue("@paxBus", myAdHocJob.UsedBus)
        myCMD.Parameters.AddWithValue("@paxFirst", myAdHocJob.UsedFirst)
        myCMD.Parameters.AddWithValue("@paxTotal", myAdHocJob.TotalPax)
        myCMD.Parameters.AddWithValue("@paxWeight", myAdHocJob.PaxWeight)
        myCMD.Parameters.AddWithValue("@paxLuggage", myAdHocJob.PaxLuggageWeight)
        myCMD.Parameters.AddWithValue("@paxSalesEcon", myAdHocJob.IncomeEco)
        myCMD.Parameters.AddWithValue("@paxSalesPrem", myAdHocJob.IncomePrem)
        myCMD.Parameters.AddWithValue("@paxSalesBus", myAdHocJob.IncomeBus)
        myCMD.Parameters.AddWithValue("@paxSalesFirst", myAdHocJob.IncomeFirst)
        myCMD.Parameters.AddWithValue("@paxSalesTotal", myAdHocJob.TotalIncome)
        myCMD.Parameters.AddWithValue("@sectorId", myAdHocJob.SectorID)
        ' Unlike the sector journal row, this row stores the VA route ID instead of a constant 0.
        myCMD.Parameters.AddWithValue("@vaRouteId", VASectorID)


        myCMD.ExecuteNonQuery()
        myconn.Close()


        '-- setup ahj
        do_PAX_fly_now(flightId, 0)

        Return True
    End Function

End Module
