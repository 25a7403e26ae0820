''' <summary>
''' Runs the "fly now" flow for one mission: a chooser dialog picks a fleet aircraft, and checks on
''' condition, location and time limit either end the call or reopen the chooser. Charter and air
''' taxi missions fill the shared myAdHocJob from the passenger form, hold a temporary FleetPax row
''' while PaxJobFlyNow.do_PAX_fly_now runs, and then delete that row. Other mission types go through
''' cargo loading and flight planning, which fill the module fields myRoute and myGate. Those
''' fields, with the fuel and cargo arrays, feed the simulator file writers, the sim launch or
''' network dialog, and the flight tracker. Open map screens are redrawn last.
''' </summary>
Module Module_Mission_FlyNow


    ''' <summary>
    ''' Starts False and nothing in this module assigns it, so the network-mode branch further down
    ''' is reached only through isWideFS or the aircraft's ReqNetworkedMode.
    ''' </summary>
    Private LOCAL_WIDEFS As Boolean = False


    Private myMissionId As Integer

    ''' <summary>
    ''' Set from the planning dialog on every cargo-path run before any read, because cancelling
    ''' that dialog returns first. It is then replaced by a random gate or zeroed before the file
    ''' writers receive it.
    ''' </summary>
    Private myGate As Integer

    ''' <summary>
    ''' Route taken from the planning dialog and passed unchanged to every flight plan, FLT and
    ''' briefing writer in the cargo path.
    ''' </summary>
    Private myRoute As Array


    ''' <summary>
    ''' Has no declared return type, so it returns Object holding a Boolean. It returns True once a
    ''' flight has been handed off, and also after the ferry message. It returns False on a zero id,
    ''' a cancelled dialog, a failed check or a failed file write.
    ''' </summary>
    Public Function do_fly_MISSION_now(ByVal MissionId As Integer)

        ' A zero id ends the call before any Mission is loaded.
        If MissionId = 0 Then Return False

        Dim myMission As New Mission(MissionId)

        ' Ferry missions are not flown from here. The call still returns True after the message.
        If myMission.Type = MissionType.Ferry Then
            MessageBox("To fly this mission, please use the Fly (Self) option in the Personal Fleet Screen, until you arrive at the destination!", "Please Fly this aircraft from the Personal Fleet screen!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        End If


        Dim myId As Integer = 0
        ' Placeholder only, since both the random-time branch and the dialog branch overwrite it
        ' before create_FLT or create_XP_FLT reads it.
        Dim myDep As Date = Now
        Dim hasPax As Boolean = False

        ' hasPax goes to CargoLoading and the flight tracker, so cargo missions that carry
        ' passengers keep that fact through the cargo path.
        If myMission.MissionPax > 0 Then
            hasPax = True
        End If

        Dim myDepICAO As String = myMission.StartICAO
        Dim myArrICAO As String = myMission.EndICAO

        Dim acType As Integer = 0
        ' Both stay 0 for every type other than charter and air taxi, so the chooser gets no seat
        ' figure for them.
        Dim SeatCheck As Integer = 0

        ' Charter and air taxi missions take the passenger path. The chooser gets acType 2 and the
        ' mission's passenger count as its seat figure.
        If myMission.Type = MissionType.Charter Or myMission.Type = MissionType.Air_Taxi Then
            acType = 2
            SeatCheck = myMission.MissionPax
        End If

        ' There is no loop condition, and each pass ends in a Return or a jump to SkipMe. A jump
        ' to SkipMe reopens a fresh chooser, so declining a warning lets the user pick again.
        Do While True

            Dim myFrm As New frmSDFleetChooser2(acType, 1, True, "", True, True, False, SeatCheck)
            myFrm.StartPosition = FormStartPosition.CenterParent
            Dim myResult As DialogResult = myFrm.ShowDialog

            If myResult = Windows.Forms.DialogResult.OK Then
                myId = myFrm.GetSelectedId

                ' Disposed as soon as the id is read, so the SkipMe jumps below never leave an
                ' undisposed chooser behind.
                myFrm.Dispose()

                Dim myLocation As String = fleet_getLocation(myId)

                Dim myFleetAc As New FleetAircraft(myId)

                ' The threshold ends the whole call and does not reopen the chooser. For example,
                ' condition 29 returns False, while 30 passes.
                If myFleetAc.Condition < 30 Then
                    MessageBox("This aircraft is not airworthy!  Please repair it!", "Aircraft Needs Repairs!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If

                ' Charter missions and time-limited missions need the aircraft at the start
                ' airport. Other missions only warn, and Cancel reopens the chooser.
                If myLocation <> myDepICAO Then
                    If myMission.Type = MissionType.Charter Or myMission.TimeLimit > 0 Then
                        myResult = DevExpress.XtraEditors.XtraMessageBox.Show("This aircraft is not at the Mission start location - Position it there first (Fly Self or by AI) before flying this mission!", "Aircraft at other location", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return False
                    Else
                        myResult = DevExpress.XtraEditors.XtraMessageBox.Show("This aircraft is not at the Mission start location - remember to position it first!", "Aircraft at other location", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                        If myResult = Windows.Forms.DialogResult.Cancel Then
                            GoTo SkipMe
                        End If
                    End If
                End If

                ' Estimates minutes as distance divided by cruise speed times 60, which assumes
                ' speed is distance units per hour. For example, 300 / 150 * 60 = 120 minutes, so
                ' with a limit of 90 the user is asked. Answering No reopens the chooser.
                If myMission.TimeLimit > 0 Then
                    Dim myDistance As Double = AirportDistance(myMission.StartICAO, myMission.EndICAO)
                    Dim myTime As Integer = CInt(myDistance / myFleetAc.CruiseSpeed * 60)
                    If myTime > myMission.TimeLimit Then
                        If MessageBox("Are you sure you want to use this aircraft?  It may not be able to conduct the flight within the specific time limit!", "Use this aircraft? (Possibly not fast enough?)", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                            GoTo SkipMe
                        End If
                    End If
                End If

                ' Passenger path. Every exit from this block returns, so the loop never continues
                ' after the passenger form opens.
                If myMission.Type = MissionType.Charter Or myMission.Type = MissionType.Air_Taxi Then

                    Dim myPaxMissionFrm As New frmPaxMission(MissionId, myId)
                    myPaxMissionFrm.StartPosition = FormStartPosition.CenterParent
                    myResult = myPaxMissionFrm.ShowDialog

                    If myResult <> Windows.Forms.DialogResult.OK Then
                        myPaxMissionFrm.Dispose()
                        Return False
                    End If

                    ' A new job object replaces the module-wide myAdHocJob on each run. It is then
                    ' filled from the passenger form and the mission before the pax fly-now call.
                    myAdHocJob = New AdHocJob

                    Dim takeOffTime As Date = myPaxMissionFrm.TimeEdit1.EditValue
                    Dim fromICAO As Object = myMission.StartICAO
                    Dim toICAO As Object = myMission.EndICAO

                    If myId = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("No Aircraft Selected to Fly this Route!", "No Valid Aircraft", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        myPaxMissionFrm.Dispose()
                        Return False
                    End If

                    takeOffTime = myPaxMissionFrm.TimeEdit1.EditValue
                    Dim myWeekDay As Integer = takeOffTime.DayOfWeek

                    myAdHocJob.FromICAO = fromICAO
                    myAdHocJob.ToICAO = toICAO
                    myAdHocJob.FleetId = myId
                    myAdHocJob.takeOffTime = takeOffTime
                    myAdHocJob.TotalPax = myMission.MissionPax

                    'SPECIAL VALUES
                    Dim myFSInfo As String() = Split(myPaxMissionFrm.cboFSstart.Text, " ")
                    Dim myFSTime As Integer = myFSInfo(0)

                    If myFSTime = 1 Then
                        myFSTime = 60
                    End If

                    myAdHocJob.FSStartTime = myAdHocJob.takeOffTime.AddMinutes(-1 * myFSTime)

                    ' Flight time is the minute difference between the two time editors, and
                    ' landing is take-off plus that span. If the second time is earlier, the
                    ' duration and landing time move before take-off.
                    Dim myFlightTime As Double = DateDiff(DateInterval.Minute, myPaxMissionFrm.TimeEdit1.EditValue, myPaxMissionFrm.TimeEdit2.EditValue)
                    myAdHocJob.landingTime = myAdHocJob.takeOffTime.AddMinutes(myFlightTime)
                    myAdHocJob.FlightDuration = myFlightTime

                    Dim myBoardTime As Date = myAdHocJob.takeOffTime
                    ' Boarding starts (pax / rate + 10) minutes before take-off, using floating
                    ' division, and all passengers are boarded 10 minutes before take-off. For
                    ' example, 40 pax at 4 per minute starts boarding 20 minutes before take-off.
                    myBoardTime = myBoardTime.AddMinutes(-1 * (myAdHocJob.TotalPax / Boarding_PaxPerMinute + 10))
                    myAdHocJob.paxAllBoardedTime = myAdHocJob.takeOffTime.AddMinutes(-10)
                    myAdHocJob.paxStartBoardingTime = myBoardTime

                    ' Weight helpers are called only for a positive count, so an empty job gets
                    ' zero weights directly.
                    If myAdHocJob.TotalPax > 0 Then
                        myAdHocJob.PaxWeight = pax_calc_weight(myAdHocJob.TotalPax)
                        myAdHocJob.PaxLuggageWeight = Pax_calc_luggage(myAdHocJob.TotalPax, fromICAO, toICAO)
                    Else
                        myAdHocJob.PaxWeight = 0
                        myAdHocJob.PaxLuggageWeight = 0
                    End If

                    myAdHocJob.OverridePositionCheck = True
                    myAdHocJob.MaxPax = myMission.MissionPax

                    Dim pax_jobId As Integer = 0

                    ' The temporary FleetPax row exists only when there are passengers. Otherwise
                    ' pax_jobId stays 0 and the later DELETE matches by that value.
                    If myAdHocJob.TotalPax > 0 Then

                        Dim tConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
                        tConn.Open()

                        Dim strSQL As String = "INSERT INTO FleetPax (FleetPaxFleetId, FleetPaxFromICAO, FleetPaxToICAO, FleetPaxDepartTime, FleetPaxArriveTime, FleetPaxDuration, FleetPaxSatisfaction, FleetPaxEcon, FleetPaxPrem, FleetPaxBus, FleetPaxFirst, FleetPaxTotal, FleetPaxWeight, FleetPaxTotalLuggage, FleetPaxSalesEcon, FleetPaxSalesPrem, FleetPaxSalesBus, FleetPaxSalesFirst, FleetPaxSalesTotal, FleetPaxSectorId, FleetPaxVARouteId, FleetPaxMissionId)"
                        strSQL += " VALUES (@fleetId, @fromICAO, @toICAO, @departTime, @arriveTime, @duration, @paxSatisfaction, @paxEcon, @paxPrem, @paxBus, @paxFirst, @paxTotal, @paxWeight, @paxLuggage, @paxSalesEcon, @paxSalesPrem, @paxSalesBus, @paxSalesFirst, @paxSalesTotal, @sectorId, 0, @missionId)"

                        Dim SQLcommand As New Devart.Data.SQLite.SQLiteCommand(strSQL, tConn)
                        SQLcommand.Parameters.AddWithValue("@fleetId", myId)
                        SQLcommand.Parameters.AddWithValue("@fromICAO", myAdHocJob.FromICAO)
                        SQLcommand.Parameters.AddWithValue("@toICAO", myAdHocJob.ToICAO)
                        SQLcommand.Parameters.AddWithValue("@departTime", myAdHocJob.takeOffTime)
                        SQLcommand.Parameters.AddWithValue("@arriveTime", myAdHocJob.landingTime)
                        SQLcommand.Parameters.AddWithValue("@duration", DateDiff(DateInterval.Minute, myAdHocJob.takeOffTime, myAdHocJob.landingTime))
                        ' Satisfaction is fixed at 75. The class split and sales fields come from
                        ' the job object as constructed, because this method sets none of them.
                        ' The route id is written as the literal 0 in VALUES.
                        SQLcommand.Parameters.AddWithValue("@paxSatisfaction", 75)
                        SQLcommand.Parameters.AddWithValue("@paxEcon", myAdHocJob.UsedEco)
                        SQLcommand.Parameters.AddWithValue("@paxPrem", myAdHocJob.UsedPrem)
                        SQLcommand.Parameters.AddWithValue("@paxBus", myAdHocJob.UsedBus)
                        SQLcommand.Parameters.AddWithValue("@paxFirst", myAdHocJob.UsedFirst)
                        SQLcommand.Parameters.AddWithValue("@paxTotal", myAdHocJob.TotalPax)
                        SQLcommand.Parameters.AddWithValue("@paxWeight", myAdHocJob.PaxWeight)
                        SQLcommand.Parameters.AddWithValue("@paxLuggage", myAdHocJob.PaxLuggageWeight)
                        SQLcommand.Parameters.AddWithValue("@paxSalesEcon", myAdHocJob.IncomeEco)
                        SQLcommand.Parameters.AddWithValue("@paxSalesPrem", myAdHocJob.IncomePrem)
                        SQLcommand.Parameters.AddWithValue("@paxSalesBus", myAdHocJob.IncomeBus)
                        SQLcommand.Parameters.AddWithValue("@paxSalesFirst", myAdHocJob.IncomeFirst)
                        SQLcommand.Parameters.AddWithValue("@paxSalesTotal", myAdHocJob.TotalIncome)
                        SQLcommand.Parameters.AddWithValue("@sectorId", myAdHocJob.SectorID)
                        SQLcommand.Parameters.AddWithValue("@missionId", myMission.ID)
                        SQLcommand.ExecuteNonQuery()

                        ' The same command and connection are reused because SQLite's
                        ' last_insert_rowid is tracked per connection. A new connection would not
                        ' see the id of this insert.
                        SQLcommand.Parameters.Clear()

                        SQLcommand.CommandText = "SELECT last_insert_rowid()"
                        Dim dbValue As Object = SQLcommand.ExecuteScalar

                        ' If no id comes back, pax_jobId stays 0.
                        If Not IsDBNull(dbValue) Then
                            pax_jobId = dbValue
                        End If

                        tConn.Close()

                    End If

                    myPaxMissionFrm.Dispose()

                    ' The result is ignored, so the row is deleted and True is returned whether or
                    ' not the pax flight started. The FleetPax row therefore lives only for the
                    ' length of this call.
                    If PaxJobFlyNow.do_PAX_fly_now(myId, MissionId) = True Then
                    End If

                    Dim pax_conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
                    pax_conn.Open()
                    Dim pax_sql As Devart.Data.SQLite.SQLiteCommand = New Devart.Data.SQLite.SQLiteCommand("DELETE FROM FleetPax WHERE FleetPaxId = @id", pax_conn)
                    pax_sql.Parameters.AddWithValue("@id", pax_jobId)
                    pax_sql.ExecuteNonQuery()
                    pax_conn.Close()
                    pax_conn = Nothing

                    Return True

                Else

                    ' Cargo path, used by every mission type other than ferry, charter and air
                    ' taxi.
                    Dim myCargoLoadingFrm As New CargoLoading(myId, hasPax, False, "", MissionId, False, 0, False, Date.MinValue)
                    myCargoLoadingFrm.StartPosition = FormStartPosition.CenterParent
                    myResult = myCargoLoadingFrm.ShowDialog

                    If myResult <> Windows.Forms.DialogResult.OK Then
                        myCargoLoadingFrm.Dispose()
                        Return False
                    End If
                    myCargoLoadingFrm.Dispose()

                    ' Both arrays are read only after the loading dialog closes with OK, so they
                    ' reflect what was just loaded for this fleet id.
                    Dim fuelLoader As Object = CargoJobFlyNow.populate_fuel_array(myId)
                    Dim cargoArray As Array = CargoJobFlyNow.populate_Cargo_array(myId)
                    ' The 8000 default never reaches a writer, because cancelling the planning
                    ' dialog returns before any file is written.
                    Dim remFuel As Double = 8000


                    'POPULATE CARGO

                    Dim LoadingAircraftFirst As Boolean = False
                    Dim departTime As Date = Now
                    Dim chkVFR As Boolean = False
                    Dim isRandomTime As Boolean = False
                    Dim myPlanningWeight As Double = 0

                    ' Each cargo element is converted to Double and summed. For example, 1000 and
                    ' 250.5 give 1250.5. Passenger and luggage weight are added after planning.
                    For Each myCargo As Double In cargoArray
                        myPlanningWeight += myCargo
                    Next

                    Dim myPlanFlightFrm As New frmPlanFlight(myLocation, myDepICAO, myArrICAO, False, MissionId, myId, 0, myPlanningWeight)

                    myPlanFlightFrm.StartPosition = FormStartPosition.CenterParent

                    ' On OK, the route, fuel figure and gate are copied into module fields and
                    ' locals before the form is disposed. Later code reads only these copies and
                    ' the date and time editors.
                    If myPlanFlightFrm.ShowDialog = DialogResult.OK Then
                        myRoute = myPlanFlightFrm.get_route()
                        remFuel = myPlanFlightFrm.get_alt()
                        myGate = myPlanFlightFrm.get_gate()

                        If myPlanFlightFrm.get_type() = "VFR" Then
                            chkVFR = True
                        End If

                        If myPlanFlightFrm.chkRandomTime.Checked = True Then
                            isRandomTime = True
                        End If

                        If myPlanFlightFrm.chkLastPos.Checked = True Then
                            LoadingAircraftFirst = True
                        End If

                    Else
                        myPlanFlightFrm.Dispose()
                        Return False
                    End If

                    ' The position fallback runs only when no gate was chosen and the aircraft has
                    ' both coordinates at 0. The steps are, in order: a random non-fuel gate at
                    ' the departure airport (matched by airport ID), then a random runway's
                    ' position and heading (matched by ICAO), then the airport's own coordinates.
                    If myGate = 0 Then

                        Dim myDepAirport As New Airport(myDepICAO)

                        If myFleetAc.Lat = 0 And myFleetAc.Lon = 0 Then

                            Dim myGConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                            myGConn.Open()
                            Dim myGSQL As New Devart.Data.SQLite.SQLiteCommand("SELECT GateId FROM Gate WHERE GateType <> 'Fuel' " & " AND GateAirport = @id ORDER BY RANDOM()", myGConn)

                            myGSQL.Parameters.AddWithValue("@id", myDepAirport.ID)
                            Dim myGReader As Devart.Data.SQLite.SQLiteDataReader = myGSQL.ExecuteReader()

                            If myGReader.HasRows Then

                                ' A gate hit only sets myGate and leaves the aircraft's
                                ' coordinates at 0. That is why the airport fallback below is
                                ' skipped only after a runway hit.
                                myGReader.Read()
                                myGate = myGReader("GateId")

                            End If

                            myGReader.Close()

                            ' The runway lookup reuses the same command and connection, so the
                            ' gate parameter is cleared before the ICAO parameter is added.
                            If myGate = 0 Then

                                myGSQL.Parameters.Clear()
                                myGSQL.CommandText = "SELECT * FROM Runway WHERE RunwayAirportICAO = @icao ORDER BY RANDOM()"

                                myGSQL.Parameters.AddWithValue("@icao", myDepICAO)
                                myGReader = myGSQL.ExecuteReader()

                                If myGReader.HasRows = True Then

                                    myGReader.Read()
                                    myFleetAc.Lat = myGReader("RunwayLat")
                                    myFleetAc.Lon = myGReader("RunwayLon")
                                    myFleetAc.Heading = myGReader("RunwayHeading")
                                    myFleetAc.Save()

                                End If

                                myGReader.Close()

                            End If

                            ' This is reached when neither a gate nor a runway gave coordinates.
                            ' Saving the airport position means the next run does not enter this
                            ' fallback again.
                            If myFleetAc.Lat = 0 And myFleetAc.Lon = 0 Then

                                myFleetAc.Lon = myDepAirport.Lon
                                myFleetAc.Lat = myDepAirport.Lat
                                myFleetAc.Save()

                            End If

                            myGConn.Close()

                        End If

                    End If

                    ' Picks a random departure in the current year. With the day drawn from 1 to
                    ' 28, New Date accepts it for every month, February included.
                    If isRandomTime = True Then

                        Dim myDepartTime As Date

                        Dim day_value As Integer = fn_getRandom(1, 28)
                        Dim month_value As Integer = fn_getRandom(1, 12)
                        Dim month_name As String = ""

                        Dim myYear As Integer = Now.Year
                        Dim myHours As Integer = fn_getRandom(0, 23)
                        Dim myMinutes As Integer = fn_getRandom(1, 59)


                        Select Case month_value
                            Case 1
                                month_name = "JAN"
                            Case 2
                                month_name = "FEB"
                            Case 3
                                month_name = "MAR"
                            Case 4
                                month_name = "APR"
                            Case 5
                                month_name = "MAY"
                            Case 6
                                month_name = "JUN"
                            Case 7
                                month_name = "JUL"
                            Case 8
                                month_name = "AUG"
                            Case 9
                                month_name = "SEP"
                            Case 10
                                month_name = "OCT"
                            Case 11
                                month_name = "NOV"
                            Case 12
                                month_name = "DEC"
                        End Select

                        ' The text takes the form year-MMM-d H:m:00 with unpadded numbers, for
                        ' example "-MAR-7 14:5:00" after the year. The Date itself is built from
                        ' the numeric parts below, so it does not depend on the current culture.
                        Dim myStartStr As String = myYear & "-" & month_name & "-" & day_value & " " & myHours & ":" & myMinutes & ":00"

                        ' The Date is built from the numbers rather than from myStartStr, so
                        ' month_name affects only the text.
                        myDepartTime = New Date(myYear, month_value, day_value, myHours, myMinutes, 0)
                        myDep = myDepartTime

                    Else

                        ' Joins the date part of one editor and the time part of the other as
                        ' short-format text, then converts the text back to a Date. Both steps use
                        ' the current culture, so the text reads back as the same value.
                        myDep = CDate(myPlanFlightFrm.date1.EditValue).ToShortDateString & " " & CDate(myPlanFlightFrm.time1.EditValue).ToShortTimeString

                    End If

                    myPlanFlightFrm.Dispose()

                    Dim myFlightPlanSelection As Integer = 0
                    Dim isVFR As Boolean = False

                    Dim myDep2 As String = ""

                    ' Either branch leaves myDep2 equal to myLocation. The default-sim files
                    ' therefore start where the aircraft stands, while the is_XP files and the
                    ' final briefing use the mission start.
                    If myLocation = myDepICAO Then
                        myDep2 = myDepICAO
                    Else
                        myDep2 = myLocation
                    End If

                    Dim is_AI_ONLY As Boolean = False

                    ' Zeroing happens after the position fallback, so a looked-up gate is still
                    ' dropped when the last-position option is ticked.
                    If LoadingAircraftFirst = True Then myGate = 0

                    ' Writers run in sequence by simulator flag. is_MFS writes only the briefing,
                    ' is_XP writes FMS, FLT and briefing, and the default case writes PLN, PLN_X,
                    ' FLT and two briefings. Each checked writer that returns False ends the call.
                    If is_MFS = False Then
                        If is_XP = False Then

                            Dim myReport As Boolean = create_PLN(myDep2, myArrICAO, myRoute, remFuel, is_AI_ONLY, chkVFR)
                            If myReport = False Then
                                Return False
                            End If
                            myReport = create_PLN_X(myDep2, myArrICAO, myRoute, remFuel, myGate, is_AI_ONLY, chkVFR)
                            If myReport = False Then
                                Return False
                            End If

                            myReport = create_FLT(myDep2, myArrICAO, myId, myGate, fuelLoader, cargoArray, myDep, myRoute, remFuel, is_AI_ONLY, False)
                            If myReport = False Then
                                Return False
                            End If

                            myReport = create_briefing(myDep2, myArrICAO, cargoArray, myRoute, is_AI_ONLY, "", False, False)
                            If myReport = False Then
                                Return False
                            End If

                            Dim myRelDir As String = "FlightPlan\AH2.htm"
                            ' The second briefing writes to the relative FlightPlan\AH2.htm path
                            ' from the mission start. Its result is not checked, so the flow
                            ' continues either way.
                            myReport = create_briefing(myDepICAO, myArrICAO, cargoArray, myRoute, False, myRelDir, False, False)

                        Else
                            ' A failed create_XP_FMS or create_XP_FLT stops here.
                            Dim myReport As Boolean = create_XP_FMS(myDepICAO, myArrICAO, myRoute, remFuel, False, chkVFR)
                            If myReport = False Then
                                Return False
                            End If
                            myReport = create_XP_FLT(myDepICAO, myArrICAO, myId, myGate, fuelLoader, cargoArray, myDep, myRoute, remFuel, False, LoadingAircraftFirst)
                            If myReport = False Then
                                Return False
                            End If
                            Dim myRelDir As String = "FlightPlan\AH2.htm"
                            myReport = create_briefing(myDepICAO, myArrICAO, cargoArray, myRoute, False, myRelDir, False, False)

                        End If
                    Else

                        Dim myRelDir As String = "FlightPlan\AH2.htm"
                        Dim isReport As Boolean = False

                        isReport = create_briefing(myDepICAO, myArrICAO, cargoArray, myRoute, False, myRelDir, False, False)

                    End If

                    ' Loaded only for ReqNetworkedMode, which decides below between launching the
                    ' sim and showing the network dialog.
                    Dim myAircraft As New Aircraft(myFleetAc.AircraftId)

                    Dim myPaxConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
                    myPaxConn.Open()
                    ' Adds the weight and luggage of every FleetPax row for this fleet id. For
                    ' example, 1800 + 400 adds 2200 lbs. With no rows the SUM is NULL, which the
                    ' DBNull check skips.
                    Dim myPaxSQL As New Devart.Data.SQLite.SQLiteCommand("SELECT (SUM(FleetPaxWeight) + SUM(FleetPaxTotalLuggage)) AS MyWeight " & "FROM FleetPax WHERE FleetPaxFleetId = @myid", myPaxConn)
                    myPaxSQL.Parameters.AddWithValue("@myid", myId)
                    Dim dbValue2 As Object = myPaxSQL.ExecuteScalar

                    If Not IsDBNull(dbValue2) Then
                        myPlanningWeight += dbValue2
                    End If
                    myPaxConn.Close()


                    ' The sim is started or attached to locally only when none of the three
                    ' network conditions hold. Otherwise the user gets the manual loading dialog.
                    If isWideFS = False And LOCAL_WIDEFS = False And myAircraft.ReqNetworkedMode = False Then

                        If is_XP = True Then

                            Dim is_XP_Running As Boolean = False

                            ' If a process with that name is already running, no launch happens.
                            ' The user gets load figures instead, converted at 0.453592 kg per lb,
                            ' so 1000 lbs shows as 454 kg.
                            Dim mySimProc As Process() = Process.GetProcessesByName("X-Plane")

                            If mySimProc.Count > 0 Then
                                is_XP_Running = True
                            End If

                            If is_XP_Running = True Then

                                Dim myFleetAc2 As New FleetAircraft(myFleetAc.ID)
                                Dim myCurrentFuel As Double = myFleetAc2.FuelCurrentLBS
                                Dim myIm As String = "Load the aircraft with:" & vbCrLf & vbCrLf
                                myIm += "Cargo: " & FormatNumber(myPlanningWeight, 0) & " Lbs, " & FormatNumber(myPlanningWeight * 0.453592, 0) & " Kgs" & vbCrLf
                                myIm += vbCrLf & "Fuel: " & FormatNumber(myCurrentFuel, 0) & " Lbs, " & FormatNumber(myCurrentFuel * 0.453592, 0) & " Kgs"

                                DevExpress.XtraEditors.XtraMessageBox.Show("X-Plane 11 is already running!" & vbCrLf & vbCrLf & "AH2 will connect to X-Plane but you are responsible for loading fuel and Cargo." & vbCrLf & vbCrLf & "Ensure your aircraft is at " & fleet_getLocation(myId) & vbCrLf & vbCrLf & myIm, "X-Plane 11 already running!", MessageBoxButtons.OK)

                            Else

                                ' load_FLIGHT_SIM returns Object, so the comparison with False
                                ' relies on late binding. A False result ends the call before the
                                ' tracker opens.
                                Dim myReport As Object = load_FLIGHT_SIM("")

                                If myReport = False Then
                                    Return False
                                End If

                            End If


                        Else

                            Dim myReport As Object = load_FLIGHT_SIM("")

                            If myReport = False Then
                                Return False
                            End If

                        End If

                    Else

                        Dim fueltot As Integer = 0
                        Dim myFuelWt As Double = 0
                        Dim finLbs As Double
                        Dim finKg As Double

                        For fueltot = 0 To fuelLoader.length - 1
                            myFuelWt += fuelLoader(fueltot).TankFuel
                        Next fueltot

                        ' Pounds and kilograms per US gallon: 6.02 and 2.72 for AvGas, and 6.7 and
                        ' 3.07 for any other fuel type. For example, 100 USG of non-AvGas shows as
                        ' 670 Lbs and 307 Kgs.
                        finLbs = 6.02
                        finKg = 2.72

                        If myFleetAc.FuelType <> FuelTypeEnum.AvGas Then
                            finLbs = 6.7
                            finKg = 3.07
                        End If

                        Dim mypath As String = myFSPath
                        If FLTOverridePath <> "" Then
                            mypath = FLTOverridePath
                        End If

                        ' The fuel shown comes from a freshly loaded fleet record, replacing the
                        ' total summed from fuelLoader above.
                        Dim myFleetAC3 As New FleetAircraft(myFleetAc.ID)
                        myFuelWt = myFleetAC3.FuelCurrentUSG

                        Dim my_dialog As New NetworkModeDialog

                        With my_dialog

                            .StartPosition = FormStartPosition.CenterParent

                            .txtAircraft.Text = myFleetAc.FlightSimType & ", " & myFleetAc.Desc

                            .txtDep.Text = fleet_getLocation(myId)

                            ' Charter and air taxi show the pax job's sim start time in UTC. Other
                            ' types show either the time limit or a note that any time will do.
                            If myMission.Type <> MissionType.Air_Taxi And myMission.Type <> MissionType.Charter Then

                                If myMission.TimeLimit > 0 Then

                                    .txtTime.Text = "User Selectable - max flight time: " & myMission.TimeLimit & " mins!"

                                Else

                                    .txtTime.Text = "User Selectable - no specific departure time required"

                                End If

                            Else

                                .txtTime.Text = myAdHocJob.FSStartTime.ToString & " Z/UTC"

                            End If

                            Dim myArr As String = myArrICAO

                            ' When the aircraft is away from the mission start, the arrival shown
                            ' is the mission start, which is the positioning leg. For example, an
                            ' aircraft at A on a B to C mission shows A and then B.
                            If fleet_getLocation(myId) <> myDepICAO Then
                                myArr = myDepICAO
                            End If

                            .txtArr.Text = myArr

                            .txtFuel.Text = FormatNumber(myFuelWt * finLbs, 0) & " Lbs " & vbCrLf & vbCrLf & FormatNumber(myFuelWt, 0) & " USG" & vbCrLf & vbCrLf & FormatNumber(myFuelWt * finKg, 0) & " Kgs"

                            .txtPayload.Text = FormatNumber(myPlanningWeight, 0) & " Lbs, " & FormatNumber(myPlanningWeight * 0.453592, 0) & " Kgs"

                            .ShowDialog()
                            .Dispose()

                        End With

                    End If


                    'Create a FlightTracker Window and display it
                    If is_XP = False Then
                        ' The default sim gets the SimConnect tracker, shown modally only when
                        ' modalToggle is False. The is_XP tracker is modeless when modalToggle is
                        ' True and modal otherwise. Both get the current UTC time as their start.
                        myFlightTracker = New AirHauler2.frmFlightTrackerSimConnect(myId, myFleetAc.Location, fuelLoader, hasPax, Now.ToUniversalTime, MissionId, False, myMission.MissionPax, False, myArrICAO, False)
                        myFlightTracker.StartPosition = FormStartPosition.CenterParent
                        If modalToggle = False Then
                            myFlightTracker.ShowDialog()
                            myFlightTracker.Dispose()
                        End If
                    Else
                        myFlightTrackerXP = New AirHauler2.frmFlightTracker_XP(myId, myFleetAc.Location, fuelLoader, hasPax, Now.ToUniversalTime, MissionId, False, myMission.MissionPax, False, myArrICAO, False)
                        myFlightTrackerXP.StartPosition = FormStartPosition.CenterParent
                        If modalToggle = True Then
                            myFlightTrackerXP.Show()
                        Else
                            myFlightTrackerXP.ShowDialog()
                            myFlightTrackerXP.Dispose()
                        End If
                    End If


                    'Refresh Ops Dashboard and Fleet Screen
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

                End If

            Else

                myFrm.Dispose()
                Return False

            End If

SkipMe:
        Loop

        Return False

    End Function

    Public Structure waypoint
        Public Ident As String
        Public Lat As Double
        Public Lon As Double
        Public Type As Integer
        Public Elev As Double
        Public Bearing As Double
        Public Distance As Double
    End Structure

End Module
