' Advances a passenger flight through numbered phases, one simulator data sample at a time.
' check_PAX_flight_data runs in this order: a one-time setup when the flight starts, the overspeed
' and stall latches, and a position-jump check. It then runs a Select Case on flight_phase, where
' 0 is boarding, 1 is waiting for taxi, 2 is take-off, 3 is en route, 4 is landed and 5 is shut
' down. Each phase moves flight_phase on once its condition is met. All state lives in form fields
' that persist between calls, such as flight_phase, Sector, myFlight, myAdHocJob and the GPWS and
' penalty flags. Throttled messages share one NextMissionAllowedTimestamp, and the method ends by
' setting the polling interval from altitude and recording fuel.
Imports System.Threading
Imports DevExpress.XtraGauges.Core.Model
Imports GMap.NET
Imports DevExpress.XtraGauges.Core.Drawing
Imports GMap.NET.MapProviders
Imports System.Data.SqlClient
Imports System.Math
Imports System.Device.Location
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraWizard
Imports ImDiskNet
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGauges.Core.Primitive

Partial Public Class frmFlightTrackerSimConnect
    Inherits XtraForm


    ''' <summary>
    ''' s1 is late-bound, so every member read from it is resolved at run time. The method holds no
    ''' loop: each call handles one sample, and the phase logic relies on being called repeatedly so
    ''' that flags such as initialFlag and Msg_EnRouteFlag can make actions run only once.
    ''' </summary>
    Public Sub check_PAX_flight_data(s1 As Object)

        ' Static, so the value survives between calls. It is cleared in phase 1 and set in phase
        ' 5, which limits the shutdown message to one showing per shutdown.
        Static HideSlew As Boolean = False

        Dim msg As String = ""
        ' Counts as running if any of the four engine flags is set. A single-engine aircraft
        ' therefore only needs Engine1On.
        Dim engines_are_on As Boolean = CBool(s1.Engine1On) Or CBool(s1.Engine2On) Or CBool(s1.Engine3On) Or CBool(s1.Engine4On)

        ' A wrong aircraft stops processing before any setup, phase change or fuel recording takes
        ' place.
        If Not check_correct_aircraft() Then
            Exit Sub
        End If


        If flight_phase > -1 Then

            ' initialFlag is set further down in this block, so the welcome, position seeding,
            ' failure setup and time correction run only on the first sample with flight_phase
            ' above -1.
            If Not initialFlag Then


                fn_play_ding()

                msg = "Welcome to your AirHauler Passenger Flight..!  Wait for Pax to Board!"
                ' Every throttled message in this method first checks NextMissionAllowedTimestamp
                ' < Now. Pushing it 7 seconds ahead keeps those messages silent while the welcome
                ' is showing.
                NextMissionAllowedTimestamp = Now().AddSeconds(7)
                Mission(msg, 5, "AirHauler2 Message", False)
                update_status()

                ' Seeds the baseline for the jump check below, so the first sample is compared
                ' against its own position and is not flagged.
                prevLat = s1.latitude
                PrevLon = s1.longitude
                PrevAlt = s1.altitude
                PrevRAWAlt = myAltOfPlane
                PrevRAWLat = myLatitude
                PrevRAWLon = myLongitude

                initialFlag = True


                ' Reference point for secondCounter and secondCounter2, which drive the 90 and 300
                ' second en-route timers.
                ZuluLaunchTime = s1.ZuluTime
                show_AH_Menu(CurrentMenu, CurrentMenuPage)


                ' Failures are applied before they are checked, and this order is repeated after a
                ' heavy landing.
                do_failure()
                do_check_failure()

                ' Slew is disabled through SimConnect only when neither is_XP nor is_MFS is set.
                ' SetSLEW makes the write happen at most once.
                If is_XP Or is_MFS Then

                Else
                    If SetSLEW = False Then
                        sc1Global.IS_SLEW_ALLOWED = 0
                        fsx_simconnect.SetDataOnSimObject(DEFINITIONS.Struct1, SimConnect.SIMCONNECT_OBJECT_ID_USER, 0, sc1Global)
                        SetSLEW = True
                    End If
                End If

                If is_MFS Then
                    If Not PreventPayload Then set_fuel_MFS_test(myFleet.FuelCurrentUSG)
                End If

                If is_MFS Then
                    ' The absolute minute difference plus one must exceed 30, so any gap of 30
                    ' minutes or more triggers a reset. For example, a start time of 10:00 and a
                    ' sim time of 10:29 give 30 and no reset, while 10:30 gives 31 and resets.
                    Dim diffMinuteTime As Integer = Abs(DateDiff(Microsoft.VisualBasic.DateInterval.Minute, myAdHocJob.FSStartTime, s1.ZuluTime)) + 1
                    If Abs(diffMinuteTime) > 30 Then
                        Mission("Setting correct Sim Time!", 5, "AirHauler2 Message", False)
                        set_time(myAdHocJob.FSStartTime)
                    End If
                End If

            End If

        End If


        ' Both counters are only refreshed while unpaused. Time spent paused therefore does not
        ' advance the en-route satisfaction timers, although the counters jump forward when the
        ' sim unpauses.
        If s1.Paused = 0 Then
            secondCounter = DateDiff(DateInterval.Second, ZuluLaunchTime, s1.ZuluTime)
            secondCounter2 = DateDiff(DateInterval.Second, ZuluLaunchTime, s1.ZuluTime)
        End If

        '' Overspeed detection
        If Overspeed = 1 And OverspeedFlag = False Then
            ' OverspeedFlag makes this a one-shot penalty: the sector flag, 5 points of damage and
            ' a minor satisfaction penalty. The flag is cleared again when the en-route message
            ' first shows, so an overspeed before take-off does not block one in flight.
            myFlight(Sector).Overspeed = True
            If NextMissionAllowedTimestamp < Now Then
                Mission("Warning - Overspeed!", 5, "AirHauler2 Message", False)
                NextMissionAllowedTimestamp = Now.AddSeconds(7)
            End If

            deduct_damage_percentage(myFleetId, 5)

            OverspeedFlag = True
            Pax_Satisfaction(PAX_Minor_Penalty, "Overspeed Flag")
        End If

        '' Stall detection
        If Stall = 1 And StallFlag = False Then
            ' StallFlag latches the same way, but this method never clears it. The value is copied
            ' into myAdHocJob.stalled at shutdown. The en-route phase applies its own unlatched
            ' stall penalty from s1.Stalled.
            myFlight(Sector).Stall = True
            If NextMissionAllowedTimestamp < Now Then
                Mission("Warning - Stall!", 5, "AirHauler2 Message", False)
                NextMissionAllowedTimestamp = Now.AddSeconds(7)
            End If

            StallFlag = True
            Pax_Satisfaction(PAX_Major_Penalty, "Stall Flag")
        End If

        If s1.Crashed = True Then
            ' After a crash the baseline simply follows the aircraft, with no jump check.
            prevLat = s1.latitude
            PrevLon = s1.longitude
            PrevRAWAlt = myAltOfPlane
            PrevRAWLat = myLatitude
            PrevRAWLon = myLongitude
        Else
            ' Scales the allowed movement by sim rate, and the highest factor seen is kept in
            ' Accel. For example, a SimRate of 1024 gives 4, which allows a distance of 80 between
            ' samples; a zero rate is treated as 1.
            Dim gamePausedTS As Double = Math.Abs(SimRate / 256)
            If gamePausedTS = 0 Then gamePausedTS = 1
            If gamePausedTS > myFlight(Sector).Accel Then myFlight(Sector).Accel = gamePausedTS
            If gamePausedTS > 0 Then

                Dim allowed_change As Integer = 20 * gamePausedTS

                ' A zero previous latitude or longitude means there is no baseline yet, so the
                ' sample is accepted and stored without a check.
                If prevLat <> 0 And PrevLon <> 0 Then
                    ' A jump beyond the allowed distance warns the pilot and restores the three
                    ' RAW values. The baseline is left unchanged, so later samples are still
                    ' measured against the last accepted position.
                    If distance(prevLat, PrevLon, s1.latitude, s1.longitude, "N") > allowed_change Then
                        msg = "Slew/Map/Go to Airport NOT Permitted when using AirHauler!"
                        Mission(msg, 15, "AirHauler2 Message", False)
                        myLatitude = PrevRAWLat
                        myLongitude = PrevRAWLon
                        myAltOfPlane = PrevRAWAlt
                    Else
                        prevLat = s1.latitude
                        PrevLon = s1.longitude
                        PrevRAWAlt = myAltOfPlane
                        PrevRAWLat = myLatitude
                        PrevRAWLon = myLongitude
                    End If
                Else
                    prevLat = s1.latitude
                    PrevLon = s1.longitude
                    PrevRAWAlt = myAltOfPlane
                    PrevRAWLat = myLatitude
                    PrevRAWLon = myLongitude
                End If
            Else
                prevLat = s1.latitude
                PrevLon = s1.longitude
                PrevRAWAlt = myAltOfPlane
                PrevRAWLat = myLatitude
                PrevRAWLon = myLongitude
            End If

        End If


        '' NOW FOR SOME GAME LOGIC...!


        Dim tmpcounter As Integer = flight_phase

        Dim oldValue As Date = CDate("1/1/2104 00:00:00")

        ' Only one phase is handled per call. A phase change made here takes effect on the next
        ' sample.
        Select Case flight_phase
            Case 0

                ' In phase 0, a wrong departure location exits the whole method, which also skips
                ' the GPWS reset, the interval setting and fuel recording at the end.
                If Not check_correct_location() Then

                    If NextMissionAllowedTimestamp < Now Then
                        Mission("Incorrect Location - Departure Airport should be " & myFleet.Location & "!", 2, "AirHauler2 Message", False)
                        NextMissionAllowedTimestamp = Now().AddSeconds(5)
                    End If
                    ' wrong location! - exit!
                    Exit Sub
                End If

                Me.TimerFSUIPCProcess.Interval = 5000

                ' Boarding is in progress once sim time passes paxStartBoardingTime. Otherwise the
                ' Else branch counts down to it.
                If s1.ZuluTime > myAdHocJob.paxStartBoardingTime Then

                    ' Minutes between now and paxAllBoardedTime, plus one, so the remaining time
                    ' shows as at least 1 min.
                    Dim MinsOfBoarding As Integer = Math.Abs(DateDiff(DateInterval.Minute, myAdHocJob.paxAllBoardedTime, s1.ZuluTime)) + 1
                    Dim AddedMinsStr As String = ""
                    If MinsOfBoarding > 1 Then AddedMinsStr = " mins" Else If MinsOfBoarding = 1 Then AddedMinsStr = " min"
                    If Not boardingDing Then
                        fn_play_ding()
                        boardingDing = True
                    End If

                    ' Boarded count is estimated linearly as TotalPax divided by the boarding
                    ' window in seconds, times the seconds elapsed since boarding started. For
                    ' example, 120 pax, a 600 s window and 150 s elapsed give 30. An exception in
                    ' this arithmetic leaves the count at 0.
                    Dim cBoarded As Integer = 0
                    Try
                        cBoarded = (myAdHocJob.TotalPax / DateDiff(DateInterval.Second, myAdHocJob.paxStartBoardingTime, myAdHocJob.paxAllBoardedTime) * (Math.Abs(DateDiff(DateInterval.Second, s1.ZuluTime, myAdHocJob.paxStartBoardingTime))))
                    Catch
                    End Try

                    ' Clamping to TotalPax is what marks boarding complete in this branch.
                    If cBoarded >= myAdHocJob.TotalPax Then
                        cBoarded = myAdHocJob.TotalPax
                        PAX_boardingComplete = True
                    End If

                    ' Both messages are suppressed by preventBoard and throttled to one per 15
                    ' seconds. Only the wording differs, depending on whether MinsOfBoarding is
                    ' above zero.
                    If MinsOfBoarding > 0 And Not PAX_boardingComplete Then
                        If Not preventBoard Then
                            If NextMissionAllowedTimestamp < Now Then
                                Mission("Boarding in progress... (" & MinsOfBoarding.ToString & AddedMinsStr & ")  Pax Boarded: " & cBoarded.ToString & " / " & myAdHocJob.TotalPax.ToString, 5, "AH2 Pax Flight", False)
                                NextMissionAllowedTimestamp = Now.AddSeconds(15)
                            End If
                        End If
                    Else
                        If Not PAX_boardingComplete Then
                            If Not preventBoard Then
                                If NextMissionAllowedTimestamp < Now Then
                                    Mission("Boarding in progress... (<1 Minute to go)  Pax Boarded: " & cBoarded.ToString & " / " & myAdHocJob.TotalPax.ToString, 5, "AH2 Pax Flight", False)
                                    NextMissionAllowedTimestamp = Now.AddSeconds(15)
                                End If
                            End If
                        End If
                    End If


                    ' Only when is_MFS is false are engines checked during boarding. Running
                    ' engines mark the job and show a message on every such sample, with no
                    ' throttle.
                    If is_MFS Then
                    Else

                        If engines_are_on Then
                            myAdHocJob.EnginesOnBeforeBoarding = True
                            Mission("Pax are still boarding!  Engines OFF while boarding!!!", 5, "AH2 Pax Flight", False)
                        End If
                    End If


                Else


                    Try


                        ' Despite its name, this holds seconds until boarding starts.
                        Dim MinsOfBoarding As Integer = Math.Abs(DateDiff(DateInterval.Second, myAdHocJob.paxStartBoardingTime, s1.ZuluTime))

                        Dim AddedMinsStr As String = ""
                        Dim msgMins As Integer = 0
                        Dim msgMinsStr As String = ""
                        ' Nothing is shown at 30 seconds or less. Up to 60 seconds shows seconds.
                        ' Above that, minutes are shown after the division is rounded to an
                        ' Integer, so 150 s gives 2.5 and shows 2 mins, while 45 s shows 45
                        ' seconds.
                        If MinsOfBoarding > 30 Then
                            If MinsOfBoarding > 60 Then
                                msgMins = MinsOfBoarding / 60
                                If msgMins > 1 Then AddedMinsStr = " mins" Else AddedMinsStr = " min"
                                msgMinsStr = msgMins & AddedMinsStr
                            Else
                                msgMinsStr = MinsOfBoarding & " seconds"
                            End If
                            If NextMissionAllowedTimestamp < Now Then
                                If Not preventBoard Then
                                    Mission("Boarding Starts in " & msgMinsStr, 2, "AirHauler2 Message", False)
                                    NextMissionAllowedTimestamp = Now.AddSeconds(10)
                                    Console.WriteLine("FIRE - Boarding Starts")
                                End If
                            Else
                                Console.WriteLine("NOT YET - Boarding Starts")
                            End If
                        End If

                    Catch ex As Exception
                    End Try

                End If

                ' Completes boarding once the scheduled all-boarded time has passed, but only
                ' while the message throttle is open. Boarding can also complete earlier through
                ' the clamp above.
                If myAdHocJob.paxAllBoardedTime < s1.ZuluTime And NextMissionAllowedTimestamp < Now Then
                    PAX_boardingComplete = True
                End If

                ' Moving to phase 1 happens on the same sample that boarding completes. The 20
                ' second throttle keeps this message on screen before other throttled messages
                ' appear.
                If PAX_boardingComplete Then

                    fn_play_ding()
                    Mission("Boarding Complete - Startup then Taxi!", 5, "AH2", False)
                    NextMissionAllowedTimestamp = Now().AddSeconds(20)
                    flight_phase = 1


                    ' The cabin announcement runs on a separate task, so the sample handler does
                    ' not wait for it.
                    If Not preventCabinAnnouncement Then
                        Task.Factory.StartNew(Sub() Fn_play_cabin_announcement())
                    End If

                End If

            Case 1

                ' Re-arms the phase 5 shutdown message for the next time the engines stop.
                HideSlew = False

                Me.TimerFSUIPCProcess.Interval = 2000

                ' With engines running, the fuel and finish buttons are hidden, and the label is
                ' shown in their place. With engines off they are restored.
                If engines_are_on Then
                    If btnBuyFuel.Visible Then
                        btnBuyFuel.Visible = False
                        btnFinishFlightMonitoring.Visible = False
                        lblNoLoad.Visible = True
                    End If
                Else
                    btnBuyFuel.Visible = True
                    btnFinishFlightMonitoring.Visible = True
                    lblNoLoad.Visible = False
                End If

                ' who has started moving first?
                If s1.ParkingBrakePosition = 0 And engines_are_on And s1.GroundVel > 1 Then

                    ' Taxi starts when engines are running, ground speed is over 1 and the parking
                    ' brake is off. Both branches record the taxi start time and departure ICAO,
                    ' switch to 200 ms polling, snapshot fuel and enter phase 2.
                    taxiStartTime = s1.ZuluTime
                    myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)

                    flight_phase = 2

                    msg = "Taxi - Taxi and Take Off!"
                    Mission(msg, 0, "AirHauler2 Message", False)
                    update_status()
                    fn_play_ding()
                    TimerFSUIPCProcess.Interval = 200
                    record_fuel_levels()
                ElseIf engines_are_on And s1.GroundVel > 1 And s1.simOnGround = 0 Then
                    taxiStartTime = s1.ZuluTime

                    myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)

                    flight_phase = 2

                    msg = "Taxi - Taxi and Take Off!"
                    Mission(msg, 0, "AirHauler2 Message", False)
                    update_status()
                    fn_play_ding()
                    TimerFSUIPCProcess.Interval = 200
                    record_fuel_levels()
                End If

                ' is he late for the flight?

                If DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.takeOffTime) < 0 Then

                    ' A negative minute difference means the scheduled take-off time is already
                    ' past. For example, a 10:00 slot at 10:07 gives -7 and reports 7 mins late.
                    Dim MinsLate As Integer = Math.Abs(DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.takeOffTime))

                    If NextMissionAllowedTimestamp < Now Then
                        Mission("Departure is " & MinsLate.ToString & " mins late!", 5, "AirHauler2 Message", False)
                        NextMissionAllowedTimestamp = Now().AddSeconds(20)
                    End If
                ElseIf DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.takeOffTime) < 10 Then
                    Dim MinsLate As Double = DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.takeOffTime)

                    If NextMissionAllowedTimestamp < Now Then
                        Mission(MinsLate.ToString & " mins until your scheduled departure slot!", 5, "AirHauler2 Message", False)
                        NextMissionAllowedTimestamp = Now().AddSeconds(20)
                    End If

                End If

            Case 2

                ' Sends an empty message with duration 0 on every sample while in phase 2.
                Mission("", 0, "AirHauler2 Message", False)

                btnBuyFuel.Visible = False
                btnFinishFlightMonitoring.Visible = False
                lblNoLoad.Visible = True

                ' Take-off is recognised only above 200 ft AGL with simOnGround 0. A ground roll
                ' or a low hop does not count.
                If s1.simOnGround = 0 And s1.AltAboveGround > 200 Then
                    ' TAKE OFF!
                    takeOffTime = s1.ZuluTime
                    ' Fixes the actual take-off time, the satisfaction timer base and the fuel at
                    ' take-off. Min and max G start at 1 so the en-route tracking measures
                    ' deviation from level flight.
                    myAdHocJob.ActualtakeOffTime = s1.ZuluTime
                    PAX_SatLastUpdated = s1.ElapsedTime
                    myFlight(Sector).FuelTO = update_fuel_level(False)
                    myFlight(Sector).minGForce = 1
                    myFlight(Sector).maxGForce = 1
                    flight_phase = 3
                    update_status()
                    Msg_EnRouteFlag = False

                    fn_play_ding()
                    PAX_finish_flag = False

                    If isPax Then
                        ' Work out Departure Per Minutes Deltas
                        PAX_DepartDelta = DateDiff(DateInterval.Minute, myAdHocJob.takeOffTime, takeOffTime)
                        ' A positive PAX_DepartDelta means a late departure. Under 5 minutes costs
                        ' nothing, then the bands are -10 below 20, -30 below 30, -50 below 60 and
                        ' -60 beyond. For example, 25 minutes late costs 30 points.
                        If takeOffTime > myAdHocJob.takeOffTime Then

                            Dim PAXDepLatePenalty As Integer = Math.Abs(DateDiff(DateInterval.Minute, takeOffTime, myAdHocJob.takeOffTime))
                            If PAXDepLatePenalty < 5 Then

                            ElseIf PAXDepLatePenalty < 20 Then
                                Pax_Satisfaction(-10, "Late Departure: " & PAXDepLatePenalty.ToString)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(PAXDepLatePenalty, 0) & " mins, -10%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                            ElseIf PAXDepLatePenalty < 30 Then
                                Pax_Satisfaction(-30, "Late Departure: " & PAXDepLatePenalty.ToString)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(PAXDepLatePenalty, 0) & " mins, -30%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                            ElseIf PAXDepLatePenalty < 60 Then
                                Pax_Satisfaction(-50, "Late Departure: " & PAXDepLatePenalty.ToString)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(PAXDepLatePenalty, 0) & " mins, -50%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                            Else
                                Pax_Satisfaction(-60, "Late Departure: " & PAXDepLatePenalty.ToString)
                                PAX_Sat_Log("Late Departure! (" & FormatNumber(PAXDepLatePenalty, 0) & " mins, -60%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                            End If

                        End If
                    End If
                    ' From here on the job's takeOffTime holds the actual time, not the scheduled
                    ' one. Any later use of it, such as the phase 1 lateness check after a return
                    ' to phase 1, works from this value.
                    myAdHocJob.takeOffTime = s1.ZuluTime


                Else
                    ' Or Cancelled flight!
                    If Not engines_are_on Then
                        ' With engines off while still below the take-off condition, the flight is
                        ' treated as cancelled. The aircraft is updated with zero damage, its
                        ' shutdown location is stored, and the flight goes back to phase 1.
                        update_aircraft(0, False)
                        update_aircraft_Shutdown_location()
                        flight_phase = 1
                    End If

                End If

                ' Baseline for the time-jump check in phase 3.
                LastTime = s1.ZuluTime

            Case 3

                ' Mission Dialog
                If Not Msg_EnRouteFlag Then
                    ' On the first en-route sample, both satisfaction timers start from the
                    ' current counters, so the first delta and status messages come 90 and 300
                    ' seconds later.
                    PAX_SatLastDisplayed = secondCounter2
                    PAX_SatLastUpdated = secondCounter

                    msg = "En-Route - Fly this sector and land at your destination."
                    ' The MFS form of the message joins everything on one line and uses duration
                    ' 5. The other form puts the departure note on a new line and uses duration 0.
                    If is_MFS Then

                        If PAX_DepartDelta < 0 Then
                            msg = msg & "  Departure was " & Math.Abs(PAX_DepartDelta).ToString & " mins early"
                        ElseIf PAX_DepartDelta > 0 Then
                            msg = msg & "  Departure was " & Math.Abs(PAX_DepartDelta).ToString & " mins late"
                        Else
                            msg = msg & "  Departure was on time"
                        End If
                        Mission(msg, 5, "AirHauler2 Message", False)
                    Else
                        If PAX_DepartDelta < 0 Then
                            msg = msg & newLineChar & "Departure was " & Math.Abs(PAX_DepartDelta).ToString & " mins early"
                        ElseIf PAX_DepartDelta > 0 Then
                            msg = msg & newLineChar & "Departure was " & Math.Abs(PAX_DepartDelta).ToString & " mins late"
                        Else
                            msg = msg & newLineChar & "Departure was on time"
                        End If
                        Mission(msg, 0, "AirHauler2 Message", False)
                    End If
                    Msg_EnRouteFlag = True

                    ' Clears the overspeed latch set before take-off, so an en-route overspeed is
                    ' penalised again.
                    OverspeedFlag = False

                End If


                ' Every 90 seconds of unpaused sim time, the recurring PAX_SatDelta is applied to
                ' satisfaction.
                If secondCounter > PAX_SatLastUpdated + 90 Then
                    PAX_SatLastUpdated = secondCounter
                    Pax_Satisfaction(PAX_SatDelta, "Delta: " & PAX_SatDelta.ToString)
                End If


                ' Every 300 seconds a status line shows satisfaction and the minutes remaining to
                ' the scheduled landingTime, subject to preventBoard and the shared throttle.
                If secondCounter2 > PAX_SatLastDisplayed + 300 Then
                    PAX_SatLastDisplayed = secondCounter2
                    If Not preventBoard Then
                        If NextMissionAllowedTimestamp < Now Then
                            Mission("Passenger Satisfaction: " & FormatNumber(Get_Pax_Satisfaction(), 0) & "%, Scheduled ETA: " & DateDiff(DateInterval.Minute, s1.ZuluTime, myAdHocJob.landingTime) & " mins", 5, "AirHauler2 Message", False)
                            NextMissionAllowedTimestamp = Now.AddSeconds(10)
                        End If
                    End If
                End If

                ' GForce
                If s1.gForce < myFlight(Sector).minGForce Then myFlight(Sector).minGForce = s1.gForce
                ' Min and max G are kept per sector and start at 1 from take-off.
                If s1.gForce > myFlight(Sector).maxGForce Then myFlight(Sector).maxGForce = s1.gForce

                ' With FlightSimType "A20N" on MFS the G check is switched off completely, because
                ' the latch is held false and neither penalty branch runs.
                If myFleet.FlightSimType = "A20N" And myFSVer = "MFS" Then
                    gThresholdExceeded = False
                Else
                    ' Hysteresis: after a penalty, G must return to between 0.8 and 1.4 before
                    ' another one can fire. For example, 1.6 penalises once, 1.45 on the next
                    ' sample does not re-arm, and 1.3 does.
                    If gThresholdExceeded Then
                        If s1.gForce <= 1.4 And s1.gForce >= 0.8 Then
                            gThresholdExceeded = False
                        End If
                    Else
                        ' The trigger at 1.5 or higher sits above the 1.4 re-arm limit, so
                        ' hovering near the limit cannot repeat penalties on every sample.
                        If s1.gForce >= 1.5 Then
                            ' High G Force! - drop the pax satisfaction
                            myFlight(Sector).maxGExceeded += 1
                            gThresholdExceeded = True
                            Pax_Satisfaction(PAX_Minor_Penalty, "GForce High: " & s1.gforce.ToString)
                            If NextMissionAllowedTimestamp < Now Then
                                Mission("Captain, you're making your passengers uncomfortable!   (G: " & FormatNumber(s1.gForce, 1) & ")   Comfort Level: " & FormatNumber(Get_Pax_Satisfaction(), 0) & "%", 5, "AirHauler2 Message", False)
                                NextMissionAllowedTimestamp = Now.AddSeconds(10)
                            End If

                            PAX_Sat_Log("G-force: " & FormatNumber(s1.gForce, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                        End If

                        ' The low-G trigger is 0.7 or lower, below the 0.8 re-arm limit. Only one
                        ' of the two branches can fire on a sample, since 1.5 and 0.7 cannot both
                        ' hold.
                        If s1.gForce <= 0.7 Then
                            ' Low G Force! - drop the pax satisfaction
                            myFlight(Sector).minGExceeded += 1
                            gThresholdExceeded = True
                            Pax_Satisfaction(PAX_Minor_Penalty, "GForce Low: " & s1.gforce.ToString)
                            If NextMissionAllowedTimestamp < Now Then
                                Mission("Captain, you're making your passengers uncomfortable!   (G: " & FormatNumber(s1.gForce, 1) & ")   Comfort Level: " & FormatNumber(Get_Pax_Satisfaction(), 0) & "%", 5, "AirHauler2 Message", False)
                                NextMissionAllowedTimestamp = Now.AddSeconds(10)
                            End If
                            PAX_Sat_Log("G-force: " & FormatNumber(s1.gForce, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                        End If
                    End If
                End If

                ' STALL!
                If s1.Stalled Then
                    ' Unlike the earlier StallFlag latch, this major penalty is applied on every
                    ' sample while s1.Stalled holds. Only the message is throttled, to 6 seconds.
                    Pax_Satisfaction(PAX_Major_Penalty, "Stall Flag")
                    If NextMissionAllowedTimestamp < Now Then
                        Mission("We're stalling!!!  ARRGHGRHGHRGRH!!!!!   " & newLineChar & "Pax Comfort Level: " & FormatNumber(Get_Pax_Satisfaction(), 0) & "%", 10, "AirHauler2 Message", False)
                        NextMissionAllowedTimestamp = Now.AddSeconds(6)
                    End If
                    PAX_Sat_Log("Stall: " & FormatNumber(s1.gForce, 1) & " (" & PAX_Major_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                End If

                ' A gap of more than 300 s of sim time between samples shifts the recorded
                ' take-off and taxi start times forward by the gap, so flight durations exclude
                ' it. For example, samples at 12:00:00 and 12:10:00 add 600 s to both.
                If Abs(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime)) > 300 Then
                    takeOffTime = takeOffTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime))
                    taxiStartTime = taxiStartTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime))
                End If
                LastTime = s1.ZuluTime

                ' GPWS - Is it WORKING AND IS WHEELS OFF GROUND?
                If UseGPWS And s1.AltAboveGround > 0 Then
                    ' A change of more than 1000 ft AGL since the last sample skips the callouts,
                    ' so a sudden terrain or data jump does not fire them.
                    If Abs(alt_Check - s1.AltAboveGround) > 1000 Then


                    Else


                        ' only announce if we're descending!
                        If s1.VSI < -10 Then
                            'Minimums Code
                            If s1.AltAboveGround < Minimums And GPWSMin = False Then
                                ' The ElseIf chain fires at most one callout per sample, checked
                                ' from Minimums downward. Each callout's flag stops it repeating
                                ' until the reset after the Select re-arms it during a climb.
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

                    ' alt_Check is updated only while UseGPWS is on and AGL is above zero.
                    alt_Check = s1.AltAboveGround
                End If

                ' PAX SATISFACTION - Check for Banking, Pitch crossing the threshold!
                If Abs(s1.PitchAngle) > Abs(myFlight(Sector).MaxPitch) Then myFlight(Sector).MaxPitch = s1.PitchAngle
                ' The maxima are compared by magnitude but store the signed value, so a MaxRoll of
                ' -50 outranks +40.
                If Abs(s1.BankAngle) > Abs(myFlight(Sector).MaxRoll) Then myFlight(Sector).MaxRoll = s1.BankAngle
                If Abs(s1.VSI) > Abs(myFlight(Sector).MaxVSI) Then myFlight(Sector).MaxVSI = s1.VSI
                If s1.speed > myFlight(Sector).MaxSpeed Then myFlight(Sector).MaxSpeed = s1.speed
                If s1.altitude > myFlight(Sector).MaxAlt Then myFlight(Sector).MaxAlt = s1.altitude

                ' The 0.7 factor for fragile loads lowers every attitude threshold below. For
                ' example, the 40 degree bank limit becomes 28.
                Dim fragileMod As Single
                If local_HasFragile Then
                    fragileMod = 0.7
                Else
                    fragileMod = 1
                End If
                ' GPWS Bank
                If Abs(s1.BankAngle) >= (40 * fragileMod) Then
                    ' GPWSBank makes the bank warning and penalty fire once per excursion. It
                    ' re-arms only after bank drops below the threshold.
                    If GPWSBank = False Then
                        GPWSBank = True
                        Fn_play_Sound("BankAngle")
                        Pax_Satisfaction(PAX_Minor_Penalty, "Bank Angle: " & s1.bankangle.ToString)
                        If NextMissionAllowedTimestamp < Now Then
                            Mission("Captain, you're making your passengers uncomfortable! (Bank!)" & newLineChar & "Pax: " & FormatNumber(Get_Pax_Satisfaction(), 0) & "%", 5, "AirHauler2 Message", False)
                            NextMissionAllowedTimestamp = Now.AddSeconds(6)
                        End If

                        PAX_Sat_Log("Bank: " & FormatNumber(s1.BankAngle, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                    End If
                Else
                    GPWSBank = False
                End If

                ' GPWS Pitch
                If Abs(s1.PitchAngle) >= (45 * fragileMod) Then
                    ' The pitch penalty has no latch, so it is applied on every sample while pitch
                    ' stays at or above 45 times fragileMod. Only the message is throttled.
                    Pax_Satisfaction(PAX_Minor_Penalty, "Pitch Angle: " & s1.pitchAngle.ToString)
                    If NextMissionAllowedTimestamp < Now Then
                        Mission("Captain, you're making your passengers uncomfortable! (Pitch!)" & newLineChar & "Pax: " & FormatNumber(Get_Pax_Satisfaction(), 0) & "%", 5, "AirHauler2 Message", False)
                        NextMissionAllowedTimestamp = Now.AddSeconds(6)
                    End If
                    PAX_Sat_Log("Pitch: " & FormatNumber(s1.PitchAngle, 1) & " (" & PAX_Minor_Penalty.ToString & ")  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                End If

                ' Pitch cargo damage happens at most once, since cargoDamagePitch is never cleared
                ' in this method. It is 10 above 45 times fragileMod and 30 at 90 times fragileMod
                ' or more. For example, a fragile load at 35 degrees passes 31.5 and takes 10.
                If cargoDamagePitch = False Then

                    '' Cargo Damage - Pitch at take off damages cargo if we're too steep!
                    If Abs(s1.PitchAngle) > (45 * fragileMod) Then
                        If Abs(s1.PitchAngle) >= (90 * fragileMod) Then
                            update_cargo_damage(30)
                        Else
                            update_cargo_damage(10)
                        End If

                        cargoDamagePitch = True
                    End If

                End If

                ' Bank cargo damage uses the same one-time latch and thresholds. Its flag is later
                ' copied into myAdHocJob.bankWarning.
                If CargoDamageBank = False Then
                    '' Cargo Damage - Banking 
                    If Abs(s1.BankAngle) > (45 * fragileMod) Then
                        If Abs(s1.BankAngle) >= (90 * fragileMod) Then
                            update_cargo_damage(30)
                        Else
                            update_cargo_damage(10)
                        End If

                        CargoDamageBank = True
                    End If

                End If


                ' Mission and failure checks run on every en-route sample, before the touchdown
                ' test.
                Check_MISSION_Data()


                Check_FAILURE_Data()

                ' Any non-zero simOnGround counts as touchdown. All landing values are captured on
                ' this first ground sample.
                If s1.simOnGround <> 0 Then

                    LandedVSI = s1.VSI

                    ' Landed!
                    Me.TimerFSUIPCProcess.Interval = 2000
                    flight_phase = 4
                    LandedTime = s1.ZuluTime
                    myAdHocJob.ActualLandingTime = s1.ZuluTime

                    LandedSpeed = s1.speed
                    LandedSurface = s1.surfaceType

                    Dim GearsDown As Boolean = False
                    ' The gear counts as down only when all three gear values equal 16383. Fixed
                    ' gear is always treated as down.
                    If s1.GearNose = 16383 And s1.GearLeft = 16383 And s1.GearRight = 16383 Then
                        GearsDown = True
                    Else
                        GearsDown = False
                    End If

                    If s1.GearIsRetractable = False Then GearsDown = True

                    myFlight(Sector).TDSpeed = LandedSpeed
                    myFlight(Sector).TDTime = LandedTime
                    myFlight(Sector).TDVSI = LandedVSI
                    myFlight(Sector).TOTime = takeOffTime
                    myFlight(Sector).TDPitch = s1.PitchAngle
                    myFlight(Sector).TDRoll = s1.BankAngle
                    myFlight(Sector).TDGearDown = GearsDown
                    myFlight(Sector).FuelTD = s1.Fuel_Total_Quantity_Lbs
                    myFlight(Sector).FuelTDGallons = s1.Fuel_Total_Quantity_Gallons
                    myFlight(Sector).TDHeading = s1.heading
                    myFlight(Sector).TDWindHeading = s1.windHeading
                    myFlight(Sector).TDWindSpeed = s1.windSpeed
                    Me.TimerFSUIPCProcess.Interval = 2000

                    myFlight(Sector).Surface = fn_get_surface_from_id(s1.surfaceType)
                    update_status()
                    Msg_LandedFlag = False
                    fn_play_ding()

                    landing_string = ""
                    ' Get End Location
                    myFlight(Sector).endICAO = find_location(s1.latitude, s1.longitude, 1, False)

                    Dim local_LandingSpeed As Single = Abs(myFlight(Sector).TDVSI)

                    ' The same 0.7 factor scales the touchdown rate before rating, so 700 is rated
                    ' as 1000.
                    local_LandingSpeed = local_LandingSpeed / fragileMod

                    ' local_LandingString is stored as TDDesc and used in the log, while
                    ' landing_string feeds the landed message.
                    Dim local_LandingString As String = ""
                    ' The gear-up case requires retractable gear, retract_status 1 and a surface
                    ' id other than 2. Its damage is kept: the land bands below skip it.
                    If Not GearsDown And retract_status = 1 And s1.GearIsRetractable = True And s1.surfaceType <> 2 Then
                        myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                        landing_string = "GEAR UP! Heavy Damage!"
                        local_LandingString = "Gear Up!"
                    End If

                    ' Company 2 is used for reputation changes on passenger jobs, company 1
                    ' otherwise.
                    Dim local_companyId As Integer = 1
                    If isPax Then local_companyId = 2
                    Dim PaxPerformance As Boolean = False
                    Dim paxPenalty As Integer = 0
                    ' The rating table depends on surface type. On surface id 2 every band starts
                    ' 200 higher than on other surfaces, and all bounds scale by myMod. For
                    ' example, with myMod 1 and no fragile load, a 650 rate on id 2 is Positive,
                    ' with 1 to 5 damage and -10, but on other surfaces it is Hard, with 5 to 10
                    ' damage and -30.
                    If s1.surfaceType = 2 Then

                        If local_LandingSpeed < 400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "a GREASER!"
                            local_LandingString = "Greaser"
                            TypeRatingLandingResult = True
                            paxPenalty = +5
                        ElseIf local_LandingSpeed >= 400 * myMod And local_LandingSpeed < 600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "Ok!"
                            local_LandingString = "Ok"
                            TypeRatingLandingResult = True
                        ElseIf local_LandingSpeed >= 600 * myMod And local_LandingSpeed < 800 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 5)
                            landing_string = "quite a splash! Something broke..."
                            local_LandingString = "Positive"
                            paxPenalty = -10
                        ElseIf local_LandingSpeed >= 800 * myMod And local_LandingSpeed < 1000 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(5, 10)
                            landing_string = "hard! Minor damage!"
                            local_LandingString = "Hard!"
                            paxPenalty = -30
                        ElseIf local_LandingSpeed >= 1000 * myMod And local_LandingSpeed < 1200 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(10, 15)
                            landing_string = "very hard! Moderate Damage!"
                            local_LandingString = "Very Hard"
                            paxPenalty = -50
                            Company_add_rep(-0.5, local_companyId, Now, "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)
                        ElseIf local_LandingSpeed >= 1200 * myMod And local_LandingSpeed < 1400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(15, 49)
                            landing_string = "dangerous! Heavy Damage!"
                            local_LandingString = "Dangerous"
                            paxPenalty = -70
                            Company_add_rep(-0.7, local_companyId, Now, "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                            PaxPerformance = True

                        ElseIf local_LandingSpeed >= 1400 * myMod And local_LandingSpeed < 1600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                            landing_string = "titanic! Serious Damage!"
                            local_LandingString = "Serious"
                            paxPenalty = -100
                            Company_add_rep(-1.0, local_companyId, Now, "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                            PaxPerformance = True

                        ElseIf local_LandingSpeed >= 1600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                            landing_string = "catastrophic! Written Off!"
                            local_LandingString = "Catastrophic"
                            paxPenalty = -100
                            Company_add_rep(-2.0, local_companyId, Now, "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                            PaxPerformance = True

                        End If
                    ElseIf Not (Not GearsDown And retract_status = 1 And s1.GearIsRetractable = True) Then

                        ' This table is used on surfaces other than id 2, except for a gear-up
                        ' touchdown, which keeps the damage and strings set above and earns no
                        ' paxPenalty.
                        If local_LandingSpeed < 100 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "a GREASER!"
                            local_LandingString = "Greaser"
                            TypeRatingLandingResult = True
                            paxPenalty = +5

                        ElseIf local_LandingSpeed < 200 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "Smooth!"
                            local_LandingString = "Smooth"
                            TypeRatingLandingResult = True
                        ElseIf local_LandingSpeed >= 200 * myMod And local_LandingSpeed < 400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = 0
                            landing_string = "Ok!"
                            local_LandingString = "Ok"
                            TypeRatingLandingResult = True

                        ElseIf local_LandingSpeed >= 400 * myMod And local_LandingSpeed < 600 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 5)
                            landing_string = "quite positive! You broke something..."
                            local_LandingString = "Positive"
                            paxPenalty = -10
                        ElseIf local_LandingSpeed >= 600 * myMod And local_LandingSpeed < 800 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(5, 10)
                            landing_string = "hard! Minor damage!"
                            local_LandingString = "Hard!"
                            paxPenalty = -30
                        ElseIf local_LandingSpeed >= 800 * myMod And local_LandingSpeed < 1000 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(10, 15)
                            landing_string = "very hard! Moderate Damage!"
                            local_LandingString = "Very Hard"
                            paxPenalty = -50
                            Company_add_rep(-0.5, local_companyId, Now, "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)
                        ElseIf local_LandingSpeed >= 1000 * myMod And local_LandingSpeed < 1200 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(15, 49)
                            landing_string = "dangerous! Heavy Damage!"
                            local_LandingString = "Dangerous"
                            paxPenalty = -70
                            Company_add_rep(-0.7, local_companyId, Now, "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                            PaxPerformance = True


                        ElseIf local_LandingSpeed >= 1200 * myMod And local_LandingSpeed < 1400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                            landing_string = "suicidal! Serious Damage!"
                            local_LandingString = "Serious"
                            paxPenalty = -100
                            Company_add_rep(-1.0, local_companyId, Now, "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                            PaxPerformance = True
                        ElseIf local_LandingSpeed >= 1400 * myMod Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                            landing_string = "catastrophic! Written Off!"
                            local_LandingString = "Catastrophic"
                            paxPenalty = -100
                            Company_add_rep(-2.0, local_companyId, Now, "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                            PaxPerformance = True

                        End If
                    End If

                    ' Only the banded landings set paxPenalty: Greaser gives +5, the middle bands
                    ' give nothing, and harder bands give up to -100.
                    If paxPenalty <> 0 Then
                        Pax_Satisfaction(paxPenalty, "Landing Damage: " & paxPenalty.ToString)
                        PAX_Sat_Log("Landing Performance: " & local_LandingString & " (" & paxPenalty.ToString & "%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)

                    End If

                    ' Landings rated Dangerous or worse set failures 10, 11 and 12 to one shared
                    ' percentage. The random value is scaled as value times 20 plus 1, so for
                    ' example 3 becomes 61, and anything above 100 is capped.
                    If PaxPerformance Then
                        Dim cRandom As Integer = fn_getRandom(0, 5)
                        cRandom = ((cRandom * 20) + 1)
                        If cRandom > 100 Then
                            cRandom = 100
                        ElseIf cRandom = 0 Then
                            cRandom = 1
                        End If
                        myFleet.set_failure(10, cRandom)
                        myFleet.set_failure(11, cRandom)
                        myFleet.set_failure(12, cRandom)
                        myFleet.Save()
                    End If
                    ' Above 50 damage, one random failure is set and applied at once. Types below
                    ' 10 get 1 percent and the rest 100.
                    If myFlight(Sector).VARS_landing_damage > 50 Then
                        failType = fn_getRandom(0, 15)
                        Dim Percent As Integer = 0
                        If failType < 10 Then
                            Percent = 1
                        Else
                            Percent = 100
                        End If
                        myFleet.set_failure(failType, Percent)
                        myFleet.Save()
                        do_failure()
                    End If

                    myFlight(Sector).TDDesc = local_LandingString


                    ' Damage for Surfaces!
                    Dim Temp_SurfaceDamage As Integer = check_surface_damage(myFlight(Sector).endICAO, s1.surfaceType)
                    ' Surface damage is added to the landing damage. The surface name and
                    ' percentage are added to the message only when it is above zero.
                    If Temp_SurfaceDamage > 0 Then
                        msg = "Surface: "
                        landing_string = landing_string & newLineChar & msg & fn_get_surface_from_id(s1.surfaceType) & " (" & Temp_SurfaceDamage.ToString & "%)"
                    End If
                    ' The combined damage is applied three times: to cargo, to satisfaction as a
                    ' negative, and to the aircraft. For example, a Hard landing with 7 damage on
                    ' a surface with 0 damage costs the -30 band and then another 7.
                    myFlight(Sector).VARS_landing_damage = myFlight(Sector).VARS_landing_damage + Temp_SurfaceDamage
                    myFlight(Sector).SurfaceDamage = Temp_SurfaceDamage

                    update_cargo_damage(myFlight(Sector).VARS_landing_damage)

                    ' PAX 
                    Pax_Satisfaction((myFlight(Sector).VARS_landing_damage * -1), "Surface Damage: " & (myFlight(Sector).VARS_landing_damage * -1).ToString)

                    ' Landed and Crashed
                    update_aircraft(myFlight(Sector).VARS_landing_damage, True)
                    ' Arrival scoring covers only passenger jobs and compares the ICAO at
                    ' touchdown with the job's destination and origin.
                    Dim finishICAO As String = find_location(s1.latitude, s1.longitude, 1, False)

                    If isPax Then

                        If finishICAO = myAdHocJob.ToICAO Then
                            ' A positive PAX_ArriveDelta means a late arrival. The landed message
                            ' in phase 4 reports 1 to 5 minutes late as on time.
                            PAX_ArriveDelta = DateDiff(DateInterval.Minute, myAdHocJob.landingTime, myAdHocJob.ActualLandingTime)
                            If myAdHocJob.ActualLandingTime > myAdHocJob.landingTime Then
                                ' late
                                Dim arrLate As Integer = Math.Abs(DateDiff(DateInterval.Minute, myAdHocJob.ActualLandingTime, myAdHocJob.landingTime))
                                Dim arrLatePenalty As Integer = 0
                                ' Late bands: up to 5 minutes costs nothing, up to 15 costs -10,
                                ' up to 30 costs -30, up to 60 costs -50, and more costs -70.
                                If arrLate <= 5 Then

                                ElseIf arrLate > 5 And arrLate <= 15 Then
                                    arrLatePenalty = -10
                                ElseIf arrLate > 15 And arrLate <= 30 Then
                                    arrLatePenalty = -30
                                ElseIf arrLate > 30 And arrLate <= 60 Then
                                    arrLatePenalty = -50
                                ElseIf arrLate > 60 Then
                                    arrLatePenalty = -70
                                End If
                                If arrLatePenalty < 0 Then
                                    Pax_Satisfaction(arrLatePenalty, "Late Penalty: " & arrLate.ToString & ", " & arrLatePenalty.ToString)
                                    PAX_Sat_Log("Late Arrival: " & FormatNumber(arrLate, -1) & " (-" & Abs(arrLatePenalty).ToString & "%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                                End If
                            Else
                                ' early
                                Dim arrEarly As Integer = Math.Abs(DateDiff(DateInterval.Minute, myAdHocJob.ActualLandingTime, myAdHocJob.landingTime))
                                Dim arrEarlyPenalty As Integer = 0
                                ' Early arrivals are penalised only beyond 30 minutes, by a third
                                ' of the minutes rounded. For example, 45 minutes early costs 15.
                                If arrEarly > 30 Then
                                    arrEarlyPenalty = Math.Round((arrEarly / 3)) * -1
                                End If
                                If arrEarlyPenalty < 0 Then
                                    Pax_Satisfaction(arrEarlyPenalty, "Early Penalty: " & arrEarly.ToString & ", " & arrEarlyPenalty.ToString)
                                    PAX_Sat_Log("Early Arrival: " & FormatNumber(arrEarly, -1) & " (-" & Abs(arrEarlyPenalty).ToString & "%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)
                                End If
                            End If

                        ElseIf finishICAO = myAdHocJob.FromICAO Then
                            ' Landing back at the origin costs 25, and any other airport costs 30.
                            ' No timing penalty applies in either case.
                            Pax_Satisfaction(-25, "Wrong Location - START: " & finishICAO)
                            PAX_Sat_Log("Arrived at Departure Airport!: (-" & FormatNumber(25, -1) & "%) Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)

                        Else
                            Pax_Satisfaction(-30, "Wrong Location - Generic -30")
                            PAX_Sat_Log("Arrived at Wrong Airport!: (-" & FormatNumber(30, -1) & "%)  Satisfaction: " & Get_Pax_Satisfaction() & "% " & s1.ZuluTime.ToShortTimeString)

                        End If

                    End If

                End If

                ' check_fuel_levels runs on every en-route sample unless isWideFS is set.
                If isWideFS = False Then
                    check_fuel_levels()
                End If


            Case 4

                ' Clearing this lets the record_fuel_levels call at the end of the method run
                ' again.
                SupressFuelCheck = False

                ' Mission Dialog
                If Not Msg_LandedFlag Then


                    msg = "Landed! - Taxi and park! Landing was " & landing_string & "."

                    Dim breakChar As String = newLineChar
                    If is_MFS Then breakChar = "  "
                    ' A zero delta, a negative delta and a delta above 5 each get their own
                    ' wording. A delta from 1 to 5 falls through to on time.
                    If Abs(PAX_ArriveDelta) = 0 Then
                        msg = msg & breakChar & "Arrival was on time."
                    ElseIf PAX_ArriveDelta < 0 Then
                        msg = msg & breakChar & "Arrival was " & Abs(PAX_ArriveDelta).ToString & " mins early"
                    ElseIf PAX_ArriveDelta > 5 Then
                        msg = msg & breakChar & "Arrival was " & Abs(PAX_ArriveDelta).ToString & " mins late"
                    Else
                        msg = msg & breakChar & "Arrival was on time."
                    End If
                    Mission(msg, 5, "AirHauler2 Message", False)
                    Msg_LandedFlag = True
                    ' Runs once per landing along with the message, and turns autosave off for the
                    ' rest of the flight.
                    Clear_Autosave()
                    chkAutoSave.Checked = False
                End If

                ' Shutting the engines down on the ground ends the flight and enters phase 5. The
                ' final position, sector times and passenger results are saved at this point.
                If Not engines_are_on Then
                    flight_phase = 5
                    Me.TimerFSUIPCProcess.Interval = 2000

                    update_status()
                    shutdownTime = s1.ZuluTime
                    fn_play_ding()

                    update_fuel_level(True)
                    Dim parked_at_base_number As String = update_aircraft_Shutdown_location()

                    ' Aircraft is PARKED at a base etc.

                    Dim myAircraft As New FleetAircraft(myFleetId)
                    ' A second FleetAircraft instance is loaded by id and saved twice: once for
                    ' position and flying state, then again after the maintenance counters change.
                    myAircraft.IsFlying = False
                    myAircraft.Lat = s1.latitude
                    myAircraft.Lon = s1.longitude
                    myAircraft.Elev = s1.altitude
                    myAircraft.Heading = s1.heading
                    myAircraft.Save()

                    ' RL_TimeTaken uses the job's actual take-off and landing times. TimeTaken and
                    ' FlightDuration use the sector's TOTime and TDTime, which the time-jump shift
                    ' has adjusted.
                    myFlight(Sector).RL_TimeTaken = Math.Abs(DateDiff(DateInterval.Minute, myAdHocJob.ActualtakeOffTime, myAdHocJob.ActualLandingTime))
                    myAdHocJob.FlightDuration = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    myFlight(Sector).TimeTaken = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    myFlight(Sector).CargoOnboard = Fleet_Get_Cargo_Onboard(myFleetId)
                    myFlight(Sector).NumPax = myAdHocJob.TotalPax
                    myFlight(Sector).PaxSat = Get_Pax_Satisfaction()

                    ' Flight hours include the current sector plus every earlier touch-and-go
                    ' sector. For example, 45 and 30 minutes give 1.25 hours, taken off each check
                    ' counter, which is then rounded to two places and clamped at zero.
                    Dim hours As Double = 0
                    hours = myFlight(Sector).TimeTaken / 60
                    ' Earlier touch-and-go legs count too.
                    For i As Integer = 0 To Sector - 1
                        hours += DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime) / 60
                    Next
                    myAircraft.TimeTo50HourCheck = Math.Round((myAircraft.TimeTo50HourCheck - hours), 2)
                    myAircraft.TimeTo100HourCheck = Math.Round((myAircraft.TimeTo100HourCheck - hours), 2)
                    myAircraft.TimeToAnnualCheck = Math.Round((myAircraft.TimeToAnnualCheck - hours), 2)

                    If myAircraft.TimeTo50HourCheck < 0 Then myAircraft.TimeTo50HourCheck = 0
                    If myAircraft.TimeTo100HourCheck < 0 Then myAircraft.TimeTo100HourCheck = 0
                    If myAircraft.TimeToAnnualCheck < 0 Then myAircraft.TimeToAnnualCheck = 0

                    myAircraft.Save()


                    Dim base_is_owned As Boolean = False
                    Dim base_is_special As Boolean = False

                    ' On-airport shutdowns are billed landing fees, refresh the LastActivity of an
                    ' owned base and generate Nomad jobs. An off-airport landing instead costs 80
                    ' satisfaction and shows a recovery message.
                    If Not check_off_airport() Then

                        fleet_bill_landing_fees(1, myFleetId, find_location(s1.latitude, s1.longitude, 1, False), Now())

                        If Base_check_base_owned(parked_at_base_number, False) Then
                            Dim thisBase As New clsBase(parked_at_base_number.ToString)
                            thisBase.LastActivity = Now.ToUniversalTime
                            thisBase.Save()

                        End If

                        generate_Nomad_jobs()

                    Else
                        Pax_Satisfaction(-80, "Off field landing! -80")
                        ' therefore call a tow truck - or park off airport!

                        msg = "You've landed outside the airport boundary!  Alt-Tab for recovery options!"
                        Mission(msg, 0, "AirHauler2 Message", False)
                    End If

                    ' Any exception from writing the flight log is swallowed, so the rest of the
                    ' shutdown still runs.
                    Try
                        update_flight_log(Sector)
                    Catch
                    End Try

                    RWTime = 0

                    If Not btnBuyFuel.Visible Then
                        btnBuyFuel.Visible = True
                        btnFinishFlightMonitoring.Visible = True
                        lblNoLoad.Visible = False
                    End If


                    ' On X-Plane the local coordinates are stored, keyed by fleet id.
                    If is_XP Then XP_Set_XYZ(myFleetId, s1.localX, s1.localY, s1.localZ)

                Else

                    ' if you go on the ground and then take off again -AND- you're away from the airport boundary - then resume to Flight_Phase 3 and resume the flight! (Back to Flight Phase 3)
                    If s1.simOnGround = 0 And s1.AltAboveGround > 200 Then
                        ' Restore to flight 3!
                        flight_phase = 3
                        ' Climbing back above 200 ft AGL without shutting down counts as a
                        ' touch-and-go. The finished sector is logged, and a new sector is added
                        ' that starts at the previous end ICAO, with a fresh take-off time and G
                        ' range.
                        Msg_LandedFlag = False
                        update_status()
                        fn_play_ding()

                        Dim icaoHolder As String = myFlight(Sector).endICAO
                        update_flight_log(Sector)


                        ' ReDim Preserve keeps the earlier sectors, which the hours loop in the
                        ' shutdown branch reads.
                        Sector = Sector + 1
                        ReDim Preserve myFlight(Sector)
                        takeOffTime = s1.ZuluTime
                        myFlight(Sector).TOTime = takeOffTime
                        myFlight(Sector).startICAO = icaoHolder
                        myFlight(Sector).minGForce = 1
                        myFlight(Sector).maxGForce = 1

                        ' start another sector!

                    End If
                End If


            Case 5

                ' Restarting engines after shutdown goes back to phase 1 with a new sector that
                ' starts where the last one ended. The new sector's other fields keep their
                ' default values.
                If engines_are_on Then
                    ' Restore back to At Runway
                    flight_phase = 1
                    Msg_LandedFlag = False
                    Dim icaoHolder As String = myFlight(Sector).endICAO

                    Sector = Sector + 1
                    ReDim Preserve myFlight(Sector)
                    myFlight(Sector).startICAO = icaoHolder

                Else

                    ' Job results are taken from the current sector only, so gMin and gMax reflect
                    ' the final sector.
                    myAdHocJob.stalled = StallFlag
                    myAdHocJob.overspeed = OverspeedFlag
                    myAdHocJob.PaxSatisfaction = Get_Pax_Satisfaction()
                    myAdHocJob.bankWarning = CargoDamageBank
                    myAdHocJob.pitchWarning = cargoDamagePitch
                    myAdHocJob.gMin = myFlight(Sector).minGForce
                    myAdHocJob.gMax = myFlight(Sector).maxGForce
                    EndPaxSatisfaction = Get_Pax_Satisfaction()
                    Dim locICAO As String = ""
                    ' locICAO stays empty unless a mission id above zero is set, in which case
                    ' that mission's end ICAO is also accepted as arrival.
                    If myMissionId > 0 Then
                        Dim thisMission As New Mission(myMissionId)
                        locICAO = thisMission.EndICAO
                    End If
                    ' These steps repeat on every sample while the engines stay off in phase 5.
                    If find_location(s1.latitude, s1.longitude, 1, False) = myAdHocJob.ToICAO Or find_location(s1.latitude, s1.longitude, 1, False) = locICAO Then
                        ' arrived - prompt to leave game 

                        If Not PAX_finish_flag Then
                            ' PAX_finish_flag is cleared at take-off, and the guard here limits
                            ' do_PAX_Job_Finish to one run per flight.
                            do_PAX_Job_Finish()
                        End If

                        ' HideSlew keeps its value between calls and is cleared in phase 1, so
                        ' this message is shown once per shutdown.
                        If Not HideSlew Then
                            If is_MFS Then msg = "Disembarking passengers - Alt-Tab back to AH to complete flight!" & newLineChar & "You can now go back to the MFS Main Menu." Else msg = "Disembarking passengers - Alt-Tab back to AH to complete flight!"
                            Mission(msg, 10, "AirHauler2 Message", False)
                            HideSlew = True
                        End If
                    Else
                        If Not HideSlew Then
                            If is_MFS Then msg = "Engines Shutdown. - Alt-Tab back to AH to complete flight!" & newLineChar & "You can now go back to the MFS Main Menu." Else msg = "Engines Shutdown. - Alt-Tab back to AH to complete flight!"

                            Mission(msg, 10, "AirHauler2 Message", False)
                            HideSlew = True

                        End If
                    End If

                    ' X-Plane position is stored on each phase 5 sample.
                    If is_XP Then XP_Set_XYZ(myFleetId, s1.localX, s1.localY, s1.localZ)


                    ' Mission completion is checked on every sample while shut down, whether or
                    ' not the destination matched.
                    check_MISSION_Completion()

                End If

        End Select


        ' Turn on GPWS when altitude is back up above so many feet


        ' RESET GPWS!
        If s1.VSI > 0 Then
            ' While climbing, each callout is re-armed once AGL rises above its threshold, so the
            ' next descent can repeat it.
            If s1.AltAboveGround > Minimums And GPWSMin = True Then GPWSMin = False
            If s1.AltAboveGround > 500 And GPWS500 = True Then GPWS500 = False
            If s1.AltAboveGround > 100 And GPWS100 = True Then GPWS100 = False
            If s1.AltAboveGround > 50 And GPWS50 = True Then GPWS50 = False
            If s1.AltAboveGround > 40 And GPWS40 = True Then GPWS40 = False
            If s1.AltAboveGround > 30 And GPWS30 = True Then GPWS30 = False
            If s1.AltAboveGround > 20 And GPWS20 = True Then GPWS20 = False
            If s1.AltAboveGround > 10 And GPWS10 = True Then GPWS10 = False
        End If


        ' Runs after the Select, so it overrides any interval set inside a phase for the same
        ' sample. On the ground with engines off, for example, the 5000 ms boarding interval
        ' becomes 2000. An airborne AGL of exactly 1000 matches no branch and leaves the interval
        ' as it was.
        If s1.AltAboveGround > 10000 Then
            Me.TimerFSUIPCProcess.Interval = 4000
        ElseIf s1.AltAboveGround > 1000 Then
            Me.TimerFSUIPCProcess.Interval = 2000
        ElseIf s1.AltAboveGround < 1000 And s1.simOnGround = 0 Then
            Me.TimerFSUIPCProcess.Interval = 200
        ElseIf s1.simOnGround = -1 And Not (CBool(s1.Engine1On) Or CBool(s1.Engine2On) Or CBool(s1.Engine3On) Or CBool(s1.Engine4On)) Then
            Me.TimerFSUIPCProcess.Interval = 2000
        End If

        '' Change timer accordingly based on the Altitude and PHASE of the flight.


        ' update the FLIGHT!
        If Not SupressFuelCheck Then
            ' Fuel is recorded on every sample that reaches this point, unless SupressFuelCheck is
            ' set. The early exits above skip it.
            record_fuel_levels()
        End If

    End Sub

End Class
