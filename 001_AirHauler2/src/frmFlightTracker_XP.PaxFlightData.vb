' Runs one passenger flight through numbered phases each time it is called with a sample s1, read
' late-bound for position, engine, gear, attitude and sim-time fields. flight_phase selects
' boarding (0), pre-taxi (1), taxi and takeoff (2), en route (3), landed (4) and shut down (5).
' Before that switch, every call runs first-call setup, pause-aware elapsed counters, overspeed
' and stall latches and a reposition check. After it, GPWS callouts are re-armed and the polling
' timer interval is set from height. The method depends on repeated calls with fresh samples and
' on fields such as myFlight(Sector), myAdHocJob and many one-shot flags keeping their values
' between calls.
Imports System.Speech.Synthesis
Imports System.Timers
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Win.Gauges.Digital
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Math
Imports Ionic.Zip
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Threading
Imports AirHauler2.Module_Setup_Environment
Imports AirHauler2.Module_Fleet_Functions
Imports Devart.Data
Imports Devart.Data.SQLite
Imports System.IO
Imports System.Runtime.InteropServices
Imports AirHauler2.Module_Pilot_functions
Imports DevExpress.XtraCharts
Imports System.Management
Imports DevExpress.XtraNavBar

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' s1 has no declared type, so every member access on it is late-bound and a missing field
    ''' fails only at run time. Each phase moves to the next only by assigning flight_phase, so a
    ''' transition takes effect on the following call. The shared checks after the Select still run
    ''' in the same call.
    ''' </summary>
    Public Sub check_PAX_flight_data(s1)

        Dim myMessage As String = ""

        ' Or on Booleans evaluates all four engine flags. Any single running engine counts as
        ' "engines on" for every phase test below.
        Dim myEngineOn As Boolean = s1.Engine1On Or s1.Engine2On Or s1.Engine3On Or s1.Engine4On

        ' Setup runs only once a phase has been assigned and only until initialFlag is set. A
        ' negative flight_phase skips the setup entirely and also matches no Case below.
        If (flight_phase > -1) Then
            If Not initialFlag Then
                ' The welcome message is sent before the location test, so a wrong start airport
                ' repeats both messages on every call until the aircraft is moved.
                myMessage = "Welcome to your AirHauler Passenger Flight..!"
                Mission(myMessage, 10, "AirHauler2 Message", False)
                update_status()

                ' These seed the baseline for the reposition check below, so the first distance
                ' comparison measures from the setup position rather than from zero.
                prevLat = s1.latitude
                PrevLon = s1.longitude
                PrevAlt = s1.altitude
                PrevRAWAlt = myAltOfPlane
                PrevRAWLat = myLatitude
                PrevRAWLon = myLongitude

                'Check if we're on the correct startup ICAO - no need to check our site is the start site for the first sector
                If Not check_initial_location() Then
                    ' Exit Sub leaves initialFlag False, so the whole setup block runs again on
                    ' the next call. No counters, phase logic or timer tuning happen until the
                    ' location test passes.
                    Mission("Incorrect Startup Location - move to " & myStartICAO & "!;Tracking Suspended!", 10, "AirHauler2 Message", False)
                    Exit Sub
                End If


                ' The flag is set only after the location test passes, which makes the launch-time
                ' reset, menu and failure generation below happen exactly once per tracked flight.
                initialFlag = True

                'overwrite standard launch time
                ZuluLaunchTime = s1.ZuluTime
                ' ZuluLaunchTime has just been replaced with the sim's own clock, so secondCounter
                ' below counts sim seconds from this first accepted call rather than from any
                ' earlier launch time.
                show_AH_Menu(CurrentMenu, CurrentMenuPage)
                ' Failure generation and its check run once here, before any phase logic reads
                ' failure state.
                do_failure(True) 'generate failures
                do_check_failure()

                ' Both branches of this test are empty, so is_XP and SetSLEW have no effect at
                ' this point.
                If is_XP Then
                Else
                    If SetSLEW Then

                    Else
                    End If
                End If
            Else
                'unused
            End If
        End If

        'check if the sim has been paused
        If s1.Paused = 0 Then
            ' The counters advance only while s1.Paused is 0, so time spent paused does not count
            ' toward the 90-second satisfaction step or the 300-second status message in Case 3.
            ' Because both are differences from ZuluLaunchTime rather than increments, time paused
            ' in the sim clock is still included once unpaused.
            secondCounter = DateDiff(DateInterval.Second, ZuluLaunchTime, s1.ZuluTime)
            secondCounter2 = DateDiff(DateInterval.Second, ZuluLaunchTime, s1.ZuluTime)
        Else
        End If


        'check for overspeed if TRUE flag
        If Overspeed = 1 And OverspeedFlag = False Then
            ' OverspeedFlag latches the event so the 5% fleet damage and the minor penalty are
            ' applied once. Case 3 clears the flag when the en-route message first shows, so an
            ' overspeed before takeoff and another in flight are each charged.
            myFlight(Sector).Overspeed = True
            Mission("Warning - Overspeed!", 15, "AirHauler2 Message", False)
            'update fleet aircraft 
            deduct_damage_percentage(myFleetId, 5)
            OverspeedFlag = True
            Pax_Satisfaction(PAX_Minor_Penalty)
        End If

        'check for stall - 1 is stall
        If Stall = 1 And StallFlag = False Then
            ' StallFlag latches this one-off major penalty and is never cleared in this method.
            ' Case 3 separately charges a major penalty on every call while s1.Stalled is true.
            myFlight(Sector).Stall = True
            Mission("Warning - Stall!", 15, "AirHauler2 Message", False)
            StallFlag = True
            Pax_Satisfaction(PAX_Major_Penalty)
        End If


        ' After a crash the baseline positions are simply overwritten, so the reposition test
        ' never runs against a crash position.
        If s1.Crashed = True Then
            prevLat = s1.latitude
            PrevLon = s1.longitude
            PrevRAWAlt = myAltOfPlane
            PrevRAWLat = myLatitude
            PrevRAWLon = myLongitude
        Else

            'check repositioning without using Go to Airport
            Dim mySR As Double = Math.Abs(SimRate / 256)
            ' The rate is divided by 256: a SimRate of 512 gives mySR = 2, and a result of 0 is
            ' forced to 1. The largest value seen is kept in the sector's Accel.
            If mySR = 0 Then mySR = 1 'if XP is set to lower than 1/4 sim rate, then it will give a divide by zero error
            If mySR > myFlight(Sector).Accel Then myFlight(Sector).Accel = mySR

            If mySR > 0 Then 'check if Simrate is set higher than 1x
                ' Allowed movement per call scales with mySR times 20. For mySR = 2 the threshold
                ' is Round(40) = 40, in whatever unit distance returns for "N", so a jump of more
                ' than 40 between two calls is treated as a reposition.
                Dim mySimRateChange As Integer = Math.Round(mySR * 20)
                ' A zero latitude or longitude in the baseline is taken to mean no position has
                ' been recorded yet. The current position is then stored without a distance test.
                If (prevLat <> 0 And PrevLon <> 0) Then 'check if we've detected a diff in distance after speed change
                    ' On a detected jump, the baseline is deliberately not updated. The next call
                    ' compares against the same last valid position, so the warning repeats until
                    ' the aircraft returns near it.
                    If distance(prevLat, PrevLon, s1.latitude, s1.longitude, "N") > mySimRateChange Then  'potential cheating! Nice.
                        myMessage = "Slew/Map/Go to Airport NOT Permitted when using AirHauler!"
                        Mission(myMessage, 15, "AirHauler2 Message", False)
                        ' Only the raw position variables are set back to the previous valid
                        ' values. The prevLat/PrevLon baseline stays as it was.
                        myLatitude = PrevRAWLat
                        myLongitude = PrevRAWLon
                        myAltOfPlane = PrevRAWAlt
                    Else 'must be a canyon, save new location
                        prevLat = s1.latitude
                        PrevLon = s1.longitude
                        PrevRAWAlt = myAltOfPlane
                        PrevRAWLat = myLatitude
                        PrevRAWLon = myLongitude
                    End If
                Else
                    'First pass, no need to check location, so update to latest valid location
                    prevLat = s1.latitude
                    PrevLon = s1.longitude
                    PrevRAWAlt = myAltOfPlane
                    PrevRAWLat = myLatitude
                    PrevRAWLon = myLongitude
                End If
            Else
                'Must be running at default speed, don't need to check for repositioning; record last plane location also
                prevLat = s1.latitude
                PrevLon = s1.longitude
                PrevRAWAlt = myAltOfPlane
                PrevRAWLat = myLatitude
                PrevRAWLon = myLongitude
            End If
        End If


        'check what flight phase we are in and respond to user
        Select Case flight_phase
            ' Boarding phase. A pax count and countdown are shown until
            ' myAdHocJob.paxAllBoardedTime passes, then the flight moves to phase 1 in the same
            ' call.
            Case 0
                'Checks that the airport names match
                If Not check_initial_location() Then
                    Mission("Incorrect Startup Location - move to " & myFlight(0).startICAO & "!  Tracking Suspended!", 10, "AirHauler2 Message", False)
                    Exit Sub
                End If

                ' Before paxStartBoardingTime the Else branch shows a countdown to boarding
                ' instead.
                If s1.ZuluTime > myAdHocJob.paxStartBoardingTime Then
                    Dim timeToTakeOff As Integer = Abs(DateDiff(DateInterval.Minute, myAdHocJob.paxAllBoardedTime, s1.ZuluTime)) + 1
                    Dim minsstring As String = ""

                    If timeToTakeOff > 1 Then
                        minsstring = " mins"
                    ElseIf timeToTakeOff = 1 Then
                        minsstring = " min"
                    Else

                    End If

                    If boardingDing = False Then
                        fn_play_ding()
                        boardingDing = True
                    End If

                    ' The count starts at 0 and is only displayed. Any exception in the
                    ' calculation, for example from the boarding window length, leaves it at 0
                    ' instead of stopping the call.
                    Dim myLoadAmount As Integer = 0
                    Try
                        ' Linear boarding: pax per second of the boarding window times seconds
                        ' elapsed since boarding started. With 120 pax, a 600-second window and
                        ' 150 seconds elapsed, 120 / 600 * 150 = 30 pax are shown.
                        myLoadAmount = myAdHocJob.TotalPax / DateDiff(DateInterval.Second, myAdHocJob.paxStartBoardingTime, myAdHocJob.paxAllBoardedTime) *
                                       Math.Abs(DateDiff(DateInterval.Second, s1.ZuluTime, myAdHocJob.paxStartBoardingTime))
                    Catch
                    End Try
                    If myLoadAmount > myAdHocJob.TotalPax Then myLoadAmount = myAdHocJob.TotalPax

                    If Not preventBoard Then
                        If timeToTakeOff > 0 Then
                            Mission("Boarding in progress... (" & timeToTakeOff.ToString & minsstring & ")  Pax Boarded: " & myLoadAmount.ToString & " / " & myAdHocJob.TotalPax.ToString, 20, "AH2 Pax Flight", False)
                        Else
                            Mission("Boarding in progress... (<1 Minute to go)  Pax Boarded: " & myLoadAmount.ToString & " / " & myAdHocJob.TotalPax.ToString, 20, "AH2 Pax Flight", False)
                        End If

                    End If


                    If myEngineOn Then
                        'now engine is on but boarding is not complete
                    End If
                Else
                    Try
                        ' Seconds from now until boarding starts. Abs makes the value positive
                        ' regardless of argument order.
                        Dim mySecs As Integer = Abs(DateDiff(DateInterval.Second, myAdHocJob.paxStartBoardingTime, s1.ZuluTime))
                        Dim strMins As String = ""
                        Dim myMins As Integer = 0
                        Dim strRet As String = ""
                        If mySecs > 60 Then
                            ' Math.Round uses banker's rounding on .5: 150 seconds gives 2.5 and
                            ' shows "2 mins", and 90 seconds gives 1.5 and also shows "2 mins".
                            myMins = Math.Round(mySecs / 60)
                            If myMins > 1 Then
                                strMins = " mins"
                            Else
                                strMins = " min"
                            End If
                            strRet = myMins & strMins
                        Else
                            strRet = mySecs & " seconds"
                        End If


                        ' preventBoard silences both boarding messages but does not stop the phase
                        ' from advancing.
                        If preventBoard = False Then Mission("Boarding Starts in " & strRet, 10, "AirHauler2 Message", False)
                    Catch
                    End Try

                End If

                ' PAX_boardingComplete is only ever set here, never cleared, so once true it stays
                ' true for later calls.
                If myAdHocJob.paxAllBoardedTime < s1.ZuluTime Then PAX_boardingComplete = True


                ' The ding, message and phase change happen in the same call that sees boarding
                ' complete. Phase 1 is then evaluated on the next call.
                If PAX_boardingComplete Then
                    fn_play_ding()
                    Mission("Startup then Taxi!", 10, "AH2", False)
                    flight_phase = 1

                    If Not preventCabinAnnouncement Then
                        ' The announcement runs on a thread-pool task, so the call returns without
                        ' waiting for playback.
                        Task.Factory.StartNew(Sub() Fn_play_cabin_announcement())
                    End If

                End If



            Case 1
                '-----------------------------------------------------------------------------
                '1) flight phase - on ground, all doors closed, before starting engines
                '-----------------------------------------------------------------------------

                If Not check_initial_location() Then
                    ' The start-location test is repeated in phases 0 to 2, so leaving the start
                    ' airport before takeoff halts tracking for that call.
                    Mission("Incorrect Startup Location - move to " & myFlight(0).startICAO & "!;Tracking Suspended!", 10, "AirHauler2 Message", False)
                    Exit Sub
                End If


                'show or hide the ground options depending on engine state
                If myEngineOn = True Then
                    ' Only hides the ground controls when they are still visible, so engine-on
                    ' calls do not rewrite the visibility every time. The engine-off branch below
                    ' shows them on every call.
                    If btnBuyFuel.Visible = True Then 'hide this if shown, engines on
                        btnBuyFuel.Visible = False
                        btnFinishFlightMonitoring.Visible = False
                        lblNoLoad.Visible = True
                    End If

                Else
                    btnBuyFuel.Visible = True
                    btnFinishFlightMonitoring.Visible = True
                    lblNoLoad.Visible = False
                End If


                ' Taxi starts when the parking brake reads 0, any engine runs and ground speed
                ' exceeds 1. The start ICAO is taken from the current position, not from the job.
                If s1.ParkingBrakePosition = 0 And myEngineOn = True And s1.GroundVel > 1 Then

                    taxiStartTime = s1.ZuluTime

                    myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)
                    flight_phase = 2
                    myMessage = "Taxi - Taxi and Take Off!"
                    Mission(myMessage, 0, "AirHauler2 Message", False)

                    update_status()
                    fn_play_ding()

                    ' Polling drops to 200 ms for taxi and takeoff. The altitude-based block at
                    ' the end of the method can override this on the same call.
                    TimerFSUIPCProcess.Interval = 200

                    'SAVES FUEL LEVELS
                    record_fuel_levels()

                ElseIf myEngineOn = True And s1.GroundVel > 1 And s1.simOnGround = 0 Then
                    'assume a WideFS F2 reposition

                    taxiStartTime = s1.ZuluTime
                    ' Same transition as above without the parking-brake test, taken when the
                    ' sample reports not on ground (simOnGround = 0) with an engine running and
                    ' ground speed above 1.
                    myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)
                    flight_phase = 2
                    myMessage = "Taxi - Taxi and Take Off!"
                    Mission(myMessage, 0, "AirHauler2 Message", False)

                    update_status()
                    fn_play_ding()

                    TimerFSUIPCProcess.Interval = 200

                    'SAVES FUEL LEVELS
                    record_fuel_levels()

                End If

                'checks departure time
                If DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.takeOffTime) < 0 Then
                    ' A negative DateDiff means the scheduled takeoff time is already past. The
                    ' lateness message repeats on each call in this phase, while the middle and
                    ' final branches do nothing.
                    Dim mins As Integer = Abs(DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.takeOffTime))
                    Mission("Departure is " & mins.ToString & " mins late!", 0, "AirHauler2 Message", False)
                ElseIf DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.takeOffTime) < 10 Then
                Else

                End If
            Case 2
                '-----------------------------------------------------------------------------
                '2) flight phase - Take off
                '-----------------------------------------------------------------------------
                'check if we're on the intended departure runway
                If Not check_initial_location() Then
                    Mission("Incorrect Startup Location - move to " & myFlight(0).startICAO & "!;Tracking Suspended!", 10, "AirHauler2 Message", False)
                    Exit Sub
                End If

                ' The ground controls stay hidden for the whole takeoff phase, whatever the engine
                ' state.
                btnBuyFuel.Visible = False
                btnFinishFlightMonitoring.Visible = False
                lblNoLoad.Visible = True

                ' Takeoff is recognised only when off the ground and more than 200 above ground,
                ' so short hops below that height keep the flight in phase 2.
                If s1.simOnGround = 0 And s1.AltAboveGround > 200 Then
                    takeOffTime = s1.ZuluTime
                    myAdHocJob.ActualtakeOffTime = s1.ZuluTime
                    'start recording pax satisfaction counter
                    PAX_SatLastUpdated = s1.ElapsedTime
                    ' FuelTO is captured here, and the sector's G-force extremes start at 1 so
                    ' Case 3 can widen them in either direction.
                    myFlight(Sector).FuelTO = update_fuel_level(False) 'saves fuel levels, shuts down attempt to get new readings
                    myFlight(Sector).minGForce = 1
                    myFlight(Sector).maxGForce = 1

                    flight_phase = 3
                    update_status()
                    Msg_EnRouteFlag = False
                    fn_play_ding()
                    PAX_finish_flag = False

                    If isPax Then
                        ' PAX_DepartDelta is in minutes, positive when late. Scheduled 12:00 and
                        ' actual 12:25 gives +25, which Case 3 reports as "25 mins late".
                        PAX_DepartDelta = DateDiff(DateInterval.Minute, myAdHocJob.takeOffTime, takeOffTime)

                        ' Lateness penalty bands: under 5 minutes none, 5–19 gives -10, 20–29
                        ' gives -30, 30–59 gives -50, and 60 or more gives -60. A 25-minute late
                        ' departure therefore costs 30 points.
                        If takeOffTime > myAdHocJob.takeOffTime Then
                            Dim mins As Integer = Abs(DateDiff(DateInterval.Minute, takeOffTime, myAdHocJob.takeOffTime))
                            If mins < 5 Then
                            ElseIf mins < 20 Then
                                Pax_Satisfaction(-10)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(mins, 0) & " mins, -10%)  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                            ElseIf mins < 30 Then
                                Pax_Satisfaction(-30)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(mins, 0) & " mins, -30%)  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                            ElseIf mins < 60 Then
                                Pax_Satisfaction(-50)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(mins, 0) & " mins, -50%)  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                            Else
                                Pax_Satisfaction(-60)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(mins, 0) & " mins, -60%)  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                            End If

                        End If

                    End If
                    ' The scheduled takeoff time is overwritten with the actual one after the
                    ' penalty is worked out, so any later comparison against it sees no delay.
                    myAdHocJob.takeOffTime = s1.ZuluTime

                ElseIf myEngineOn = False Then
                    ' Shutting the engines down before takeoff records the aircraft state and
                    ' shutdown location and returns to phase 1, where the taxi test can start
                    ' again.
                    update_aircraft(0, False)
                    update_aircraft_Shutdown_location(False)
                    flight_phase = 1
                End If
                ' LastTime must be set before entering Case 3, because Case 3 compares against it
                ' to detect a jump in the sim clock.
                LastTime = s1.ZuluTime


                '-----------------------------------------------------------------------------
                '3) flight phase - in the air until landing
                '-----------------------------------------------------------------------------
            Case 3
                ' Msg_EnRouteFlag makes this block run only on the first call in phase 3. It also
                ' resets the 90-second and 300-second baselines so both intervals start from the
                ' takeoff moment.
                If Not Msg_EnRouteFlag Then
                    PAX_SatLastDisplayed = secondCounter2
                    PAX_SatLastUpdated = secondCounter
                    myMessage = "En-Route - Fly this sector and land at your destination"
                    If PAX_DepartDelta < 0 Then
                        myMessage &= newLineChar & "Departure was " & (Math.Abs(PAX_DepartDelta)).ToString & " mins early"
                    ElseIf PAX_DepartDelta > 0 Then
                        myMessage &= newLineChar & "Departure was " & (Math.Abs(PAX_DepartDelta)).ToString & " mins late"
                    Else
                        myMessage &= newLineChar & "Departure was on time"
                    End If
                    Mission(myMessage, 0, "AirHauler2 Message", False)
                    Msg_EnRouteFlag = True
                    OverspeedFlag = False
                End If

                ' Every 90 un-paused sim seconds, PAX_SatDelta is applied. With PAX_SatLastUpdated
                ' at 910, the step happens at secondCounter 1001, not at 1000, because the test is
                ' strictly greater.
                If secondCounter > PAX_SatLastUpdated + 90 Then 'reduce every 90 seconds
                    PAX_SatLastUpdated = secondCounter
                    Pax_Satisfaction(PAX_SatDelta)
                End If

                ' A status line every 300 seconds shows current satisfaction and minutes from now
                ' to the scheduled landing time, which goes negative once that time is past.
                If secondCounter2 > PAX_SatLastDisplayed + 300 Then
                    PAX_SatLastDisplayed = secondCounter2
                    If preventBoard = False Then Mission("Passenger Satisfaction: " & FormatNumber(Get_Pax_Satisfaction, 0) & "%, Scheduled ETA: " & DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.landingTime) & " mins", 10, "AirHauler2 Message", False)
                End If

                'get min gForce - paax comfort
                If s1.gForce < myFlight(Sector).minGForce Then myFlight(Sector).minGForce = s1.gForce

                'get max gForce - pax comfort. Starts as 1, so going to be higher unless there's been a drop at some point
                If s1.gForce > myFlight(Sector).maxGForce Then myFlight(Sector).maxGForce = s1.gForce

                'implement G force check here
                If gThresholdExceeded Then
                    'reset counter and flag when aircraft normalises
                    If s1.gForce <= 1.4 And s1.gForce >= 0.8 Then
                        ' Hysteresis: after an exceedance, no new G penalty can be charged until G
                        ' returns to 0.8–1.4. A reading of 1.45 keeps the latch set, while 1.2
                        ' clears it.
                        gThresholdExceeded = False
                    End If
                Else
                    ' 1.5 or more counts as high G. It increments maxGExceeded, sets the latch and
                    ' charges one minor penalty with a message and log entry.
                    If s1.gForce >= 1.5 Then
                        myFlight(Sector).maxGExceeded += 1
                        gThresholdExceeded = True
                        Pax_Satisfaction(PAX_Minor_Penalty) 'change user satisfaction
                        Mission("Captain, you're making your passengers uncomfortable! (G: " & FormatNumber(s1.gForce, 1) & ");Comfort Level: " & FormatNumber(Get_Pax_Satisfaction, 0) & "%", 5, "AirHauler2 Message", False)
                        PAX_Sat_Log("G-force: " & FormatNumber(s1.gForce, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                    End If
                    ' 0.7 or less counts as low G and is handled the same way, counted separately
                    ' in minGExceeded. Readings between 0.7 and 0.8 right after a low-G event keep
                    ' the latch set.
                    If s1.gForce <= 0.7 Then
                        myFlight(Sector).minGExceeded += 1
                        gThresholdExceeded = True
                        Pax_Satisfaction(PAX_Minor_Penalty) 'change user satisfaction
                        Mission("Captain, you're making your passengers uncomfortable! (G: " & FormatNumber(s1.gForce, 1) & ");Comfort Level: " & FormatNumber(Get_Pax_Satisfaction, 0) & "%", 5, "AirHauler2 Message", False)
                        PAX_Sat_Log("G-force: " & FormatNumber(s1.gForce, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                    End If
                End If

                ' No latch guards this check, so the major penalty and message repeat on every
                ' call while s1.Stalled stays true.
                If s1.Stalled Then
                    Pax_Satisfaction(PAX_Major_Penalty) 'change user satisfaction
                    Mission("We're stalling!!!  ARRGHGRHGHRGRH!!!!!" & newLineChar & ";Pax Comfort Level: " & FormatNumber(Get_Pax_Satisfaction, 0) & "%",
                            10, "AirHauler2 Message", False)
                    PAX_Sat_Log("Stall: " & FormatNumber(s1.gForce, 1) & " (" & PAX_Major_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                End If

                'shift the recorded times if the sim time jumped by more than 300 seconds
                If Abs(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime)) > 300 Then
                    ' A sim-clock jump of more than 300 seconds between calls shifts takeOffTime
                    ' and taxiStartTime by the same amount. A one-hour jump adds 3600 seconds to
                    ' both, so durations from them exclude the jump. The actual takeoff time
                    ' stored on myAdHocJob is not shifted.
                    takeOffTime = takeOffTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime))
                    taxiStartTime = taxiStartTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime))
                End If
                LastTime = s1.ZuluTime

                'GPWS check
                If UseGPWS And s1.AltAboveGround > 0 Then
                    ' A change of more than 1000 in height above ground between calls suppresses
                    ' callouts for that call. alt_Check is still updated below, so the next call
                    ' compares against the new height.
                    If Math.Abs(alt_Check - s1.AltAboveGround) > 1000 Then
                        'do nothing
                        'this probably means you've done a reposition
                    Else
                        ' Only descents faster than -10 VSI give callouts, and ElseIf allows at
                        ' most one per call. Each callout is latched until the climb reset near
                        ' the end of the method.
                        If s1.VSI < -10 Then 'airplane descending
                            ' Minimums is tested first. Descending from 450 with Minimums at 200,
                            ' the 500 call plays first. If the next sample is 90, Minimums plays
                            ' then and "100" only on the call after, so a missed callout is played
                            ' late rather than skipped.
                            If s1.AltAboveGround < Minimums And GPWSMin = False Then
                                fn_play_sound_normal("Minimums")
                                GPWSMin = True
                            ElseIf s1.AltAboveGround < 500 And GPWS500 = False Then
                                fn_play_sound_normal("500")
                                GPWS500 = True
                            ElseIf s1.AltAboveGround < 100 And GPWS100 = False Then
                                fn_play_sound_normal("100")
                                GPWS100 = True
                            ElseIf s1.AltAboveGround < 50 And GPWS50 = False Then
                                fn_play_sound_normal("50")
                                GPWS50 = True
                            ElseIf s1.AltAboveGround < 40 And GPWS40 = False Then
                                fn_play_sound_normal("40")
                                GPWS40 = True
                            ElseIf s1.AltAboveGround < 30 And GPWS30 = False Then
                                fn_play_sound_normal("30")
                                GPWS30 = True
                            ElseIf s1.AltAboveGround < 20 And GPWS20 = False Then
                                fn_play_sound_normal("20")
                                GPWS20 = True
                            ElseIf s1.AltAboveGround < 10 And GPWS10 = False Then
                                fn_play_sound_normal("10")
                                GPWS10 = True
                            End If
                        End If
                    End If
                    ' Updated on every call with positive height above ground, not only when a
                    ' callout is checked.
                    alt_Check = s1.AltAboveGround
                End If

                'get max pitch angle - magnitude, not positive/negative
                If Math.Abs(s1.PitchAngle) > Math.Abs(myFlight(Sector).MaxPitch) Then myFlight(Sector).MaxPitch = s1.PitchAngle

                'get max bank angle - magnitude, not positive/negative (left/right)
                If Math.Abs(s1.BankAngle) > Math.Abs(myFlight(Sector).MaxRoll) Then myFlight(Sector).MaxRoll = s1.BankAngle

                'get max VSI
                If Math.Abs(s1.VSI) > Math.Abs(myFlight(Sector).MaxVSI) Then myFlight(Sector).MaxVSI = s1.VSI


                'get max speed per sector
                If s1.speed > myFlight(Sector).MaxSpeed Then myFlight(Sector).MaxSpeed = s1.speed

                'get max altitude per sector
                If s1.altitude > myFlight(Sector).MaxAlt Then myFlight(Sector).MaxAlt = s1.altitude

                'set cargoDamage_quality_multiplier
                Dim cargoDamage_quality_multiplier As Single
                ' A fragile load scales the comfort and cargo thresholds by 0.7. The 40° bank
                ' warning becomes 28°, the 45° pitch thresholds become 31.5° and the 90° ones
                ' become 63°. The same factor is reused at touchdown.
                If local_HasFragile Then
                    cargoDamage_quality_multiplier = 0.7 'result in worse pitch/roll before applying damage
                Else
                    cargoDamage_quality_multiplier = 1
                End If

                ' GPWSBank latches the bank callout and penalty, charging once per excursion. It
                ' re-arms only when the bank falls back under the threshold.
                If Math.Abs(s1.BankAngle) >= 40 * cargoDamage_quality_multiplier Then
                    If GPWSBank = False Then
                        GPWSBank = True
                        Fn_play_Sound("BankAngle")
                        Pax_Satisfaction(PAX_Minor_Penalty) 'change user satisfaction
                        Mission("Captain, you're making your passengers uncomfortable! (Bank!)" & newLineChar & ";Pax: " & FormatNumber(Get_Pax_Satisfaction, 0) & "%", 5, "AirHauler2 Message", False)
                        PAX_Sat_Log("Bank: " & FormatNumber(s1.BankAngle, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                    End If
                Else
                    GPWSBank = False
                End If

                ' The pitch penalty has no latch, so it is charged on every call while the pitch
                ' stays at or beyond the threshold.
                If Math.Abs(s1.PitchAngle) >= 45 * cargoDamage_quality_multiplier Then
                    Pax_Satisfaction(PAX_Minor_Penalty) 'change user satisfaction
                    Mission("Captain, you're making your passengers uncomfortable! (Pitch!)" & newLineChar & ";Pax: " & FormatNumber(Get_Pax_Satisfaction, 0) & "%", 5, "AirHauler2 Message", False)
                    PAX_Sat_Log("Pitch: " & FormatNumber(s1.PitchAngle, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                End If

                'check pitch/roll for cargo and crew
                If cargoDamagePitch = False Then
                    ' Cargo damage is charged once per flight per axis: 10 above the threshold, or
                    ' 30 at twice it. cargoDamagePitch and CargoDamageBank are never cleared in
                    ' this method and are copied into the job in phase 5.
                    If Abs(s1.PitchAngle) > 45 * cargoDamage_quality_multiplier Then
                        If Abs(s1.PitchAngle) >= 90 * cargoDamage_quality_multiplier Then
                            update_cargo_damage(30)
                        Else
                            update_cargo_damage(10)
                        End If
                        cargoDamagePitch = True
                    End If
                End If

                If CargoDamageBank = False Then
                    If Abs(s1.BankAngle) > 45 * cargoDamage_quality_multiplier Then
                        If Abs(s1.BankAngle) >= 90 * cargoDamage_quality_multiplier Then
                            update_cargo_damage(30)
                        Else
                            update_cargo_damage(10)
                        End If
                        CargoDamageBank = True
                    End If
                End If


                ' Mission and failure checks run on every in-flight call, after the comfort checks
                ' and before the landing test.
                Check_MISSION_Data()
                Check_FAILURE_Data()


                'Check aircraft has landed
                If s1.simOnGround <> 0 Then

                    'MOVE TO NEXT FLIGHT PHASE
                    LandedVSI = s1.VSI
                    ' Touchdown is any call where simOnGround is nonzero. Everything below runs
                    ' once because the phase moves to 4 immediately.
                    TimerFSUIPCProcess.Interval = 2000
                    flight_phase = 4
                    LandedTime = s1.ZuluTime
                    myAdHocJob.ActualLandingTime = s1.ZuluTime
                    LandedSpeed = s1.speed
                    LandedSurface = s1.surfaceType
                    Dim tmpGearDown As Boolean = False
                    ' The gear is treated as down only when all three legs read 16383. Fixed gear
                    ' is always treated as down.
                    If s1.GearNose = 16383 And s1.GearLeft = 16383 And s1.GearRight = 16383 Then
                        tmpGearDown = True
                    Else
                        tmpGearDown = False
                    End If
                    If s1.GearIsRetractable = False Then tmpGearDown = True

                    myFlight(Sector).TDSpeed = LandedSpeed
                    myFlight(Sector).TDTime = LandedTime
                    myFlight(Sector).TDVSI = LandedVSI
                    'Retrieve take off time
                    myFlight(Sector).TOTime = takeOffTime
                    myFlight(Sector).TDPitch = s1.PitchAngle
                    myFlight(Sector).TDRoll = s1.BankAngle
                    myFlight(Sector).TDGearDown = tmpGearDown
                    myFlight(Sector).FuelTD = s1.Fuel_Total_Quantity_Lbs
                    myFlight(Sector).FuelTDGallons = s1.Fuel_Total_Quantity_Gallons
                    myFlight(Sector).TDHeading = s1.heading
                    myFlight(Sector).TDWindHeading = s1.windHeading
                    myFlight(Sector).TDWindSpeed = s1.windSpeed

                    'smoother checks less requests
                    TimerFSUIPCProcess.Interval = 2000

                    ' The surface is looked up from its id, and the same id later selects water or
                    ' land bands and surface damage.
                    myFlight(Sector).Surface = fn_get_surface_from_id(s1.surfaceType)

                    update_status()
                    'landed flag set - play TAXI and PARK messages
                    Msg_LandedFlag = False
                    fn_play_ding()

                    'add landing success and distance to text file
                    landing_string = ""

                    ' The arrival ICAO is resolved before rating, because the reputation entries
                    ' for the worse bands include it in their text.
                    myFlight(Sector).endICAO = find_location(s1.latitude, s1.longitude, 1, False)

                    ' The landing rating uses the magnitude of the touchdown VSI. With no fragile
                    ' load the divisor is 1 and the value is unchanged.
                    Dim landing_speed As Single = Abs(myFlight(Sector).TDVSI)
                    ' For fragile loads the touchdown rate is scaled up before it is banded. A
                    ' 350 touchdown is rated as 500, so it falls in the "Positive" band on land
                    ' instead of "Ok".
                    landing_speed /= cargoDamage_quality_multiplier
                    Dim landingDesc As String = ""

                    ' A gear-up landing on anything but water (surface 2) sets heavy damage and
                    ' skips the land band table below entirely. The gear-up damage therefore
                    ' stands instead of being replaced by a VSI rating.
                    If tmpGearDown = False And retract_status = 1 And s1.GearIsRetractable = True And s1.surfaceType <> 2 Then 'not puddle jumper
                        myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                        landing_string = "GEAR UP! Heavy Damage!"
                        landingDesc = "Gear Up!"

                    End If

                    ' The second argument to Company_add_rep is 1 for cargo and 2 for passenger
                    ' flights.
                    Dim ASFi As Integer = 1
                    If isPax = True Then
                        ASFi = 2
                    End If

                    Dim dangerousLanding As Boolean = False
                    Dim landingSatAdj As Integer = 0
                    ' Water uses wider bands than land, all scaled by myMod. With myMod = 1, a 650
                    ' touchdown on water is "Positive" (-10), while the same rate on land is
                    ' "Hard!" (-30).
                    If s1.surfaceType = 2 Then 'water
                        If landing_speed < 400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "a GREASER!"
                            landingDesc = "Greaser"
                            TypeRatingLandingResult = True
                            landingSatAdj = 5
                        ElseIf landing_speed >= 400 * myMod And landing_speed < 600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "Ok!"
                            landingDesc = "Ok"
                            TypeRatingLandingResult = True
                        ElseIf landing_speed >= 600 * myMod And landing_speed < 800 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 7)
                            landing_string = "quite a splash! Something broke..."
                            landingDesc = "Positive"
                            landingSatAdj = -10
                        ElseIf landing_speed >= 800 * myMod And landing_speed < 1000 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(7, 13)
                            landing_string = "hard! Minor damage!"
                            landingDesc = "Hard!"
                            landingSatAdj = -30
                        ElseIf landing_speed >= 1000 * myMod And landing_speed < 1200 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(13, 25)
                            landing_string = "very hard! Moderate Damage!"
                            landingDesc = "Very Hard"
                            landingSatAdj = -50
                            Company_add_rep(-0.5, ASFi, Now(), "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)
                        ElseIf landing_speed >= 1200 * myMod And landing_speed < 1400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(25, 49)
                            landing_string = "dangerous! Heavy Damage!"
                            landingDesc = "Dangerous"
                            landingSatAdj = -70
                            Company_add_rep(-0.7, ASFi, Now(), "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                            dangerousLanding = True
                        ElseIf landing_speed >= 1400 * myMod And landing_speed < 1600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                            landing_string = "titanic! Serious Damage!"
                            landingDesc = "Serious"
                            landingSatAdj = -100
                            Company_add_rep(-1, ASFi, Now(), "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                            dangerousLanding = True
                        ElseIf landing_speed >= 1600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                            landing_string = "catastrophic! Written Off!"
                            landingDesc = "Catastrophic"
                            landingSatAdj = -100
                            Company_add_rep(-2, ASFi, Now(), "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                            dangerousLanding = True
                        End If
                    ElseIf Not (tmpGearDown = False And retract_status = 1 And s1.GearIsRetractable = True) Then
                        ' Land bands step every 100 up to 400 and every 200 after that, each
                        ' scaled by myMod. With myMod = 1, 650 falls in 600–800: damage from
                        ' fn_getRandom(7, 13), landingSatAdj -30 and no reputation entry.
                        If landing_speed < 100 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "a GREASER!"
                            landingDesc = "Greaser"
                            TypeRatingLandingResult = True
                            landingSatAdj = 5
                        ElseIf landing_speed < 200 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "Smooth!"
                            landingDesc = "Smooth"
                            TypeRatingLandingResult = True
                        ElseIf landing_speed >= 200 * myMod And landing_speed < 400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            landing_string = "Ok!"
                            landingDesc = "Ok"
                            TypeRatingLandingResult = True
                        ElseIf landing_speed >= 400 * myMod And landing_speed < 600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 7)
                            landing_string = "quite positive! You broke something..."
                            landingDesc = "Positive"
                            landingSatAdj = -10
                        ElseIf landing_speed >= 600 * myMod And landing_speed < 800 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(7, 13)
                            landing_string = "hard! Minor damage!"
                            landingDesc = "Hard!"
                            landingSatAdj = -30
                        ElseIf landing_speed >= 800 * myMod And landing_speed < 1000 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(10, 15)
                            landing_string = "very hard! Moderate Damage!"
                            landingDesc = "Very Hard"
                            landingSatAdj = -50
                            Company_add_rep(-0.5, ASFi, Now(), "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)
                        ElseIf landing_speed >= 1000 * myMod And landing_speed < 1200 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(25, 49)
                            landing_string = "dangerous! Heavy Damage!"
                            landingDesc = "Dangerous"
                            landingSatAdj = -70
                            Company_add_rep(-0.7, ASFi, Now(), "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                            dangerousLanding = True

                        ElseIf landing_speed >= 1200 * myMod And landing_speed < 1400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                            landing_string = "suicidal! Serious Damage!"
                            landingDesc = "Serious"
                            Pax_Satisfaction(-100)
                            Company_add_rep(-1, ASFi, Now(), "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                            dangerousLanding = True


                        ElseIf landing_speed >= 1400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                            landing_string = "catastrophic! Written Off!"
                            landingDesc = "Catastrophic"
                            landingSatAdj = -100
                            Company_add_rep(-2, ASFi, Now(), "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                            dangerousLanding = True
                        End If
                    End If

                    ' The band's satisfaction change and its log line are applied together here,
                    ' after the rating is chosen.
                    If landingSatAdj <> 0 Then
                        Pax_Satisfaction(landingSatAdj)
                        PAX_Sat_Log("Landing Performance: " & landingDesc & " (" & landingSatAdj.ToString & "%);Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                    End If

                    If dangerousLanding Then

                        'gear may be up - generate failures
                        Dim ranMin As Integer = fn_getRandom(0, 5)
                        ' ranMin is a random step times 20 plus 1. A step of 3 gives 61, and the
                        ' result is clamped to 1–100. The same value goes to failures 10, 11 and
                        ' 12, and the fleet record is saved.
                        ranMin = ranMin * 20 + 1
                        If ranMin > 100 Then
                            ranMin = 100
                        ElseIf ranMin = 0 Then
                            ranMin = 1
                        End If
                        myFleet.set_failure(10, ranMin)
                        myFleet.set_failure(11, ranMin)
                        myFleet.set_failure(12, ranMin)
                        myFleet.Save()

                    End If

                    ' Damage above 50 picks one random failure type from 0–15. Types under 10 get
                    ' value 1 and the rest get 100. do_failure(False) then runs after the fleet
                    ' save.
                    If myFlight(Sector).VARS_landing_damage > 50 Then 'if more than 50% possiblity of damage
                        failType = fn_getRandom(0, 15)


                        Dim tmpFailVal As Integer = 0
                        If failType < 10 Then 'gear and flaps
                            tmpFailVal = 1
                        Else
                            tmpFailVal = 100
                        End If

                        myFleet.set_failure(failType, tmpFailVal)
                        myFleet.Save()

                        'set GPWS status flag to sound correct gpws on next landing! take care of gear up failure - above!
                        do_failure(False)
                    End If

                    ' The band description is stored on the sector so the flight log can report
                    ' it.
                    myFlight(Sector).TDDesc = landingDesc

                    ' Surface damage depends on the arrival ICAO and surface id. It is added to
                    ' the landing damage and also stored separately.
                    Dim SurfaceDamage As Integer = check_surface_damage(myFlight(Sector).endICAO, s1.surfaceType)
                    If SurfaceDamage > 0 Then
                        myMessage = "Surface: "
                        landing_string &= newLineChar & myMessage & fn_get_surface_from_id(s1.surfaceType) & " (" & SurfaceDamage.ToString & "%)"
                    End If

                    ' The total damage drives cargo damage, a matching satisfaction loss and the
                    ' aircraft update. Landing damage 10 plus surface damage 5 gives 15, which
                    ' removes 15 satisfaction points.
                    myFlight(Sector).VARS_landing_damage = myFlight(Sector).VARS_landing_damage + SurfaceDamage
                    myFlight(Sector).SurfaceDamage = SurfaceDamage

                    update_cargo_damage(myFlight(Sector).VARS_landing_damage)
                    Pax_Satisfaction(myFlight(Sector).VARS_landing_damage * -1)

                    'Update user
                    update_aircraft(myFlight(Sector).VARS_landing_damage, True)


                    ' Arrival penalties apply only on passenger flights. Reaching the job's
                    ' departure airport costs 25, and any other airport costs 30.
                    Dim myPAXArrICAO As String = find_location(s1.latitude, s1.longitude, 1, False)
                    If isPax Then
                        If myPAXArrICAO = myAdHocJob.ToICAO Then
                            ' PAX_ArriveDelta is in minutes, positive when late, and Case 4 uses
                            ' it for its landed message.
                            PAX_ArriveDelta = DateDiff(DateInterval.Minute, myAdHocJob.landingTime, myAdHocJob.ActualLandingTime) 'DateInterval
                            If myAdHocJob.ActualLandingTime > myAdHocJob.landingTime Then
                                Dim tMins As Integer = Abs(DateDiff(DateInterval.Minute, myAdHocJob.ActualLandingTime, myAdHocJob.landingTime))
                                Dim tSatLoss As Integer = 0
                                ' Late arrival bands: up to 5 minutes none, 6–15 gives -10, 16–30
                                ' gives -30, 31–60 gives -50, and over 60 gives -70.
                                If tMins <= 5 Then
                                Else

                                    If tMins > 5 And tMins <= 15 Then
                                        tSatLoss = -10
                                    ElseIf tMins > 15 And tMins <= 30 Then
                                        tSatLoss = -30
                                    ElseIf tMins > 30 And tMins <= 60 Then
                                        tSatLoss = -50
                                    ElseIf tMins > 60 Then
                                        tSatLoss = -70
                                    End If
                                    If tSatLoss < 0 Then
                                        Pax_Satisfaction(tSatLoss)
                                        PAX_Sat_Log("Late Arrival: " & FormatNumber(tMins, -1) & " (-" & Math.Abs(tSatLoss).ToString & "%)  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                                    End If
                                End If
                            Else
                                If is_XP Then
                                Else
                                    ' Early arrival is penalised only outside X-Plane and only
                                    ' beyond 30 minutes, at one point per three minutes. Landing
                                    ' 45 minutes early gives Round(15) = 15 points lost.
                                    Dim tMins As Integer = Abs(DateDiff(DateInterval.Minute, myAdHocJob.ActualLandingTime, myAdHocJob.landingTime))
                                    Dim tSatLoss As Integer = 0
                                    If tMins > 30 Then
                                        tSatLoss = Math.Round(tMins / 3) * -1
                                    Else
                                    End If
                                    If tSatLoss < 0 Then
                                        Pax_Satisfaction(tSatLoss)
                                        PAX_Sat_Log("Early Arrival: " & FormatNumber(tMins, -1) & " (-" & Math.Abs(tSatLoss).ToString & "%) ;Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                                    End If

                                End If
                            End If
                        ElseIf myPAXArrICAO = myAdHocJob.FromICAO Then
                            Pax_Satisfaction(-25)
                            PAX_Sat_Log("Arrived at Departure Airport!: (-" & FormatNumber(25, -1) & "%) Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                        Else
                            Pax_Satisfaction(-30)
                            PAX_Sat_Log("Arrived at Wrong Airport!: (-" & FormatNumber(25, -1) & "%)  Satisfaction: " & Get_Pax_Satisfaction & "% " & s1.ZuluTime.ToShortTimeString)
                        End If
                    End If

                End If

                'save new fuel figures
                If Not isWideFS Then check_fuel_levels()

            Case 4
                ' Clearing SupressFuelCheck lets the fuel recording at the end of the method run
                ' on every call from landing onward.
                SupressFuelCheck = False
                'aircraft has landed

                If Msg_LandedFlag = False Then
                    ' Msg_LandedFlag shows this summary once, and the autosave is cleared at the
                    ' same time. Case 4's takeoff branch and Case 5's restart branch reset the
                    ' flag for the next landing.
                    myMessage = "Landed! - Taxi and park! Landing was " & newLineChar & landing_string
                    ' A delay of 1–5 minutes is reported as on time, matching the late-arrival
                    ' penalty, which also starts above 5 minutes.
                    If Abs(PAX_ArriveDelta) = 0 Then
                        myMessage &= newLineChar & "Arrival was on time."
                    ElseIf PAX_ArriveDelta < 0 Then
                        myMessage &= newLineChar & "Arrival was " & (Math.Abs(PAX_ArriveDelta)).ToString & " mins early"
                    ElseIf PAX_ArriveDelta > 5 Then
                        myMessage &= newLineChar & "Arrival was " & (Math.Abs(PAX_ArriveDelta)).ToString & " mins late"
                    Else
                        myMessage &= newLineChar & "Arrival was on time."
                    End If
                    Mission(myMessage, 0, "AirHauler2 Message", False)
                    Msg_LandedFlag = True
                    Clear_Autosave()
                End If

                'CHECK ENGINES SHUTDOWN - TAXI TO RAMP
                If myEngineOn = False Then
                    ' Engine shutdown after landing ends the sector. Fuel is finalised, the fleet
                    ' position and hours are saved, fees and base activity are recorded and the
                    ' flight log is written.
                    flight_phase = 5
                    'slow down monitoring of the aircraft
                    TimerFSUIPCProcess.Interval = 2000

                    update_status()

                    shutdownTime = s1.ZuluTime
                    fn_play_ding()

                    '6 Finalise fuel usage for this sector
                    update_fuel_level(True)

                    'Update fleet aircraft to new co-ords
                    Dim myNewLocID As String = update_aircraft_Shutdown_location(False)
                    ' The fleet record for myFleetId is marked not flying and given the shutdown
                    ' position and heading. It is saved now and again after the maintenance hours
                    ' are reduced.
                    Dim myLandedFleet As New FleetAircraft(myFleetId)
                    myLandedFleet.IsFlying = False 'not flying
                    myLandedFleet.Lat = s1.latitude
                    myLandedFleet.Lon = s1.longitude
                    myLandedFleet.Elev = s1.altitude
                    myLandedFleet.Heading = s1.heading
                    myLandedFleet.Save()

                    'Update Flight summary log
                    myFlight(Sector).RL_TimeTaken = Abs(DateDiff(DateInterval.Minute, myAdHocJob.ActualtakeOffTime, myAdHocJob.ActualLandingTime))
                    ' RL_TimeTaken uses the unshifted actual takeoff and landing times. TimeTaken
                    ' uses the sector's TOTime, which comes from takeOffTime and so excludes clock
                    ' jumps handled in Case 3.
                    myAdHocJob.FlightDuration = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    myFlight(Sector).TimeTaken = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    myFlight(Sector).CargoOnboard = Fleet_Get_Cargo_Onboard(myFleetId)
                    myFlight(Sector).NumPax = myAdHocJob.TotalPax
                    myFlight(Sector).PaxSat = Get_Pax_Satisfaction()

                    Dim mHours As Double = 0
                    ' Flight hours start with this sector's minutes / 60, and the loop adds every
                    ' earlier sector from touch-and-go or restart legs. Sector 1 of 45 minutes
                    ' plus sector 0 of 30 minutes gives 1.25 hours.
                    mHours = myFlight(Sector).TimeTaken / 60
                    ' Earlier touch-and-go legs count too.
                    For i As Integer = 0 To Sector - 1
                        mHours += DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime) / 60
                    Next
                    ' Each maintenance countdown is reduced by the flown hours, rounded to 2
                    ' places and clamped at 0. A 50-hour count of 10 with 1.25 hours flown becomes
                    ' 8.75.
                    myLandedFleet.TimeTo50HourCheck = Math.Round(myLandedFleet.TimeTo50HourCheck - mHours, 2)
                    myLandedFleet.TimeTo100HourCheck = Math.Round(myLandedFleet.TimeTo100HourCheck - mHours, 2)
                    myLandedFleet.TimeToAnnualCheck = Math.Round(myLandedFleet.TimeToAnnualCheck - mHours, 2)
                    If myLandedFleet.TimeTo50HourCheck < 0 Then myLandedFleet.TimeTo50HourCheck = 0
                    If myLandedFleet.TimeTo100HourCheck < 0 Then myLandedFleet.TimeTo100HourCheck = 0
                    If myLandedFleet.TimeToAnnualCheck < 0 Then myLandedFleet.TimeToAnnualCheck = 0

                    myLandedFleet.Save()

                    ' Landing fees, base activity and job generation happen only on an airport. An
                    ' off-airport landing instead costs 80 satisfaction points and shows the
                    ' recovery message.
                    If check_off_airport() = False Then
                        'ADDS A LANDING FEE
                        fleet_bill_landing_fees(1, myFleetId, find_location(s1.latitude, s1.longitude, 1, False), Now)

                        'If the base was owned, add this location to the base
                        If Base_check_base_owned(myNewLocID, False) Then
                            Dim [myBase] As New clsBase(myNewLocID)
                            [myBase].LastActivity = Now.ToUniversalTime
                            [myBase].Save()
                        End If

                        'as we are successfully on airport update any possible jobs at other nomad airports!
                        generate_Nomad_jobs()
                    Else
                        Pax_Satisfaction(-80)
                        myMessage = "You've landed outside the airport boundary!;Alt-Tab for recovery options!"
                        Mission(myMessage, 0, "AirHauler2 Message", False)

                    End If

                    ' Any exception from writing the flight log is swallowed so the shutdown steps
                    ' below still run.
                    Try
                        update_flight_log(Sector)
                    Catch

                    End Try

                    RWTime = 0

                    'Take back control
                    '------------------------------------------------------------------
                    If btnBuyFuel.Visible = False Then 'show this if hidden, engines off
                        ' The ground controls come back once the engines are off, mirroring how
                        ' phase 1 hides them while engines run.
                        btnBuyFuel.Visible = True
                        btnFinishFlightMonitoring.Visible = True
                        lblNoLoad.Visible = False
                    End If
                    '-----------------------------------------------------------------

                    If is_XP Then
                        ' For X-Plane the sim's local coordinates are stored against the fleet
                        ' aircraft at shutdown. Phase 5 does the same on every later call.
                        XP_Set_XYZ(myFleetId, s1.localX, s1.localY, s1.localZ)
                    End If
                Else
                    'Check for new start - gets here if user takes off again without shutting down
                    If s1.simOnGround = 0 And s1.AltAboveGround > 200 Then
                        ' Climbing back above 200 without shutting down counts as a touch-and-go.
                        ' The landed sector is logged and a new sector starts at its touchdown
                        ' ICAO. Msg_EnRouteFlag is still True, so Case 3's first-call message does
                        ' not repeat.
                        flight_phase = 3
                        Msg_LandedFlag = False
                        update_status()
                        fn_play_ding()


                        Dim tmpTDID As String = myFlight(Sector).endICAO
                        update_flight_log(Sector)
                        Sector += 1
                        ReDim Preserve myFlight(Sector)
                        takeOffTime = s1.ZuluTime
                        myFlight(Sector).TOTime = takeOffTime
                        myFlight(Sector).startICAO = tmpTDID
                        myFlight(Sector).minGForce = 1
                        myFlight(Sector).maxGForce = 1

                    End If

                End If

            ' Shut down and waiting. Starting an engine begins a new sector from here, and
            ' otherwise the job results are written on every call.
            Case 5
                'aircraft has shutdown - waiting for PARK Command

                If myEngineOn Then
                    'start new flight progression based on current TD location

                    flight_phase = 1
                    ' The new sector's start is the previous sector's touchdown ICAO, and phase 1
                    ' then waits for the next taxi.
                    Msg_LandedFlag = False

                    'set newly started location to where it was when shut down
                    Dim tmpID As String = myFlight(Sector).endICAO

                    Sector += 1
                    ReDim Preserve myFlight(Sector)
                    myFlight(Sector).startICAO = tmpID

                Else
                    'end of flight, update values to save into pax file
                    myAdHocJob.stalled = StallFlag
                    ' These job fields are rewritten on every call while shut down, using the
                    ' latest flags and the current sector's G extremes.
                    myAdHocJob.overspeed = OverspeedFlag
                    myAdHocJob.PaxSatisfaction = Get_Pax_Satisfaction()
                    myAdHocJob.bankWarning = CargoDamageBank
                    myAdHocJob.pitchWarning = cargoDamagePitch
                    myAdHocJob.gMin = myFlight(Sector).minGForce
                    myAdHocJob.gMax = myFlight(Sector).maxGForce
                    EndPaxSatisfaction = Get_Pax_Satisfaction()

                    ' tmpCICAO stays empty unless a mission id is set. In that case the mission's
                    ' end ICAO also counts as a valid destination.
                    Dim tmpCICAO As String = ""
                    'check if the mission has ahd the xtra end airport - this is the ICAO stat at the customer address
                    If myMissionId > 0 Then
                        Dim myCMission As New Mission(myMissionId)
                        tmpCICAO = myCMission.EndICAO
                    End If

                    If find_location(s1.latitude, s1.longitude, 1, False) = myAdHocJob.ToICAO Or find_location(s1.latitude, s1.longitude, 1, False) = tmpCICAO Then
                        ' PAX_finish_flag guards the job finish so repeated shut-down calls do not
                        ' run it again. The disembarking message itself repeats on each call.
                        If Not PAX_finish_flag Then do_PAX_Job_Finish()

                        Mission("Disembarking passengers;Close X-Plane and Alt-Tab back to AH to complete flight", 30, "AirHauler2 Message", False)

                    Else
                        Mission("Engines Shutdown;Close X-Plane and Alt-Tab back to AH to complete flight", 30, "AirHauler2 Message", False)

                    End If

                    ' Mission completion is checked on every shut-down call, after the X-Plane
                    ' position is stored.
                    If is_XP Then
                        XP_Set_XYZ(myFleetId, s1.localX, s1.localY, s1.localZ)
                    End If

                    'check for completed jobs here!
                    check_MISSION_Completion()


                End If

        End Select

        'reset GPWS callouts when climbing
        If s1.VSI > 0 Then 'plane is ascending
            ' While climbing, each GPWS latch is cleared once the aircraft is back above its
            ' height, so the callout can play on the next descent. A go-around to 600 re-arms both
            ' the 500 call and all the lower ones.
            If s1.AltAboveGround > Minimums And GPWSMin = True Then GPWSMin = False
            If s1.AltAboveGround > 500 And GPWS500 = True Then GPWS500 = False
            If s1.AltAboveGround > 100 And GPWS100 = True Then GPWS100 = False
            If s1.AltAboveGround > 50 And GPWS50 = True Then GPWS50 = False
            If s1.AltAboveGround > 40 And GPWS40 = True Then GPWS40 = False
            If s1.AltAboveGround > 30 And GPWS30 = True Then GPWS30 = False
            If s1.AltAboveGround > 20 And GPWS20 = True Then GPWS20 = False
            If s1.AltAboveGround > 10 And GPWS10 = True Then GPWS10 = False
        End If

        'Check to adjust timer if timer interval for FSUIPC requests is required
        If s1.AltAboveGround > 10000 Then
            ' Polling slows with height: above 10000 every 4000 ms, above 1000 every 2000 ms, and
            ' airborne below 1000 every 200 ms. This runs after the phase logic, so it replaces
            ' any interval a phase set in the same call.
            TimerFSUIPCProcess.Interval = 4000
        ElseIf s1.AltAboveGround > 1000 Then
            TimerFSUIPCProcess.Interval = 2000
        ElseIf s1.AltAboveGround < 1000 And s1.simOnGround = 0 Then
            TimerFSUIPCProcess.Interval = 200
        ElseIf s1.simOnGround = -1 And Not (s1.Engine1On Or s1.Engine2On Or s1.Engine3On Or s1.Engine4On) Then
            TimerFSUIPCProcess.Interval = 2000
        End If

        'record fuel levels for next sector (if needed)
        If Not SupressFuelCheck Then
            ' Fuel levels are recorded on every call unless SupressFuelCheck is set, so the next
            ' sector starts from current figures.
            record_fuel_levels()
        End If

    End Sub

End Class
