' Runs a flight-tracking state machine over one simulator sample s1, moving flight_phase from 0
' (no position yet) through 1 (start-up), 2 (taxi), 3 (airborne), 4 (touched down) and 5 (parked),
' then back to 1 for the next sector. Form-level fields carry all state between calls: the phase,
' one-shot message and warning flags, GPWS callout flags, the previous position, key timestamps,
' and the myFlight array indexed by Sector, which gathers each sector's record. Each phase fills
' in those records and tells the pilot what to do through Mission. At touchdown the descent rate
' is graded into damage, reputation changes and failures, and at shutdown the aircraft is saved,
' maintenance hours are deducted and fees are billed. The routine also retunes
' TimerFSUIPCProcess.Interval by phase and height, and records fuel levels at the end unless that
' is suppressed.
Imports System.Math
Imports System.Device.Location.GeoCoordinate
Imports VB = Microsoft.VisualBasic
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Threading
Imports System.Threading.Thread
Imports System.Convert
Imports Microsoft.FlightSimulator.SimConnect
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports System.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.Utils 'Enabling Lookfeels 
Imports AirHauler2.Translation_Functions
Imports AirHauler2.Calculation_Functions
Imports AirHauler2.Pilot_functions
Imports AirHauler2.Airport_functions
Imports AirHauler2.Company_Functions
Imports AirHauler2.Base_Functions
Imports AirHauler2.Aircraft_Functions
Imports AirHauler2.Fleet_Functions
Imports AirHauler2.Contract_Functions
Imports AirHauler2.Route_functions
Imports AirHauler2.Landing
Imports AirHauler2.Route_class
Imports AirHauler2.Email_functions
Imports AirHauler2.SQLite_functions
Imports AirHauler2.Financial_Functions

Imports Ionic.Zip

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Flight Tracker Functions"

    ''' <summary>
    ''' s1 has no declared type, so its members are resolved at run time. Any field or flag this
    ''' routine reads is left over from the previous call, so the order of the blocks below matters:
    ''' the early checks run on every call, while the phase switch, the timer retune and fuel
    ''' recording run only when the aircraft check passes.
    ''' </summary>
    Public Sub check_flight_data(s1)
        ' Despite its name, this holds the text of the message passed to Mission, not an airport
        ' code, and each phase rebuilds it before use.
        Dim startICAO As String = ""
        ' True when any of the four engines reports running; it drives start-up, taxi, shutdown
        ' and restart decisions in several phases.
        Dim my_local_engines As Boolean

        'Check for Connection (Only print to Phase when on screen)
        If Is_Connected = True Then
            ' The caption shows the current numeric phase, so a maintainer can see which Case
            ' branch is active while connected.
            barText1.Caption = "Connected: Phase - " & flight_phase.ToString
            update_status()
        End If

        ' Or on Booleans evaluates every operand, so all four engine flags are read; a single
        ' running engine is enough to count as engines on.
        my_local_engines = s1.Engine1On Or s1.Engine2On Or s1.Engine3On Or s1.Engine4On

        '--------------------------------PHASE 0------------------------------
        'Not connected to simulator ####
        If flight_phase = 0 Then
            'Check we've changed locations
            If s1.latitude <> 0 And s1.longitude <> 0 Then
                'aircraft location is not the same as at the beginning
                'either the flight data is not available yet or aircraft
                'has moved (up 0.003 lat/lon)
                flight_phase = 1
            End If
        Else
            'nothing
        End If

        '--------------------------------------------------------------------
        'Check for flight timings
        'Get flight time and fuel at start

        '----------------------------------------------------------------
        'Track Flight Phases
        '----------------------------------------------------------------
        If s1.Paused = 0 Then
            ' Elapsed seconds since ZuluLaunchTime, counted only while the sim is unpaused, so
            ' both counters hold their last value during a pause; launch 12:00:00 and sample
            ' 12:05:30 give 330.
            secondCounter = DateDiff(DateInterval.Second, ZuluLaunchTime, s1.ZuluTime)
            secondCounter2 = DateDiff(DateInterval.Second, ZuluLaunchTime, s1.ZuluTime)
        Else
            ' we are either paused, or a PAX flight have paused
            ' during the mission for a passenger flight
        End If

        ' Fires once per arming: OverspeedFlag blocks repeats, costs 5 percent damage, and is
        ' cleared again whenever the en-route message is reissued in phase 3.
        If Overspeed = 1 And OverspeedFlag = False Then
            myFlight(Sector).Overspeed = True
            Mission("Warning - Overspeed!", 15, "AirHauler2 Message", False)
            deduct_damage_percentage(myFleetId, 5)
            OverspeedFlag = True
        End If

        ' Same one-shot pattern as overspeed, but StallFlag is never cleared in this routine, so
        ' one stall stays recorded through to the type-rating result.
        If Stall = 1 And StallFlag = False Then
            myFlight(Sector).Stall = True
            Mission("Warning - Stall!", 15, "AirHauler2 Message", False)
            deduct_damage_percentage(myFleetId, 5)
            StallFlag = True
        End If

        ' After a crash, the stored previous position and altitude are resynced to the current
        ' sample rather than carried forward.
        If s1.Crashed = True Then
            prevLat = s1.latitude
            PrevLon = s1.longitude
            PrevRAWAlt = s1.altitude
            PrevRAWLat = s1.latitude
            PrevRAWLon = s1.longitude
        Else

            ' The raw SimRate is divided by 256 to get the multiplier; a raw 512 gives 2, and a
            ' zero reading is treated as 1.
            Dim ActualRate = Abs(SimRate / 256)
            If ActualRate = 0 Then ActualRate = 1

            ' Accel keeps only the highest rate seen in the current sector.
            If ActualRate > myFlight(Sector).Accel Then myFlight(Sector).Accel = ActualRate


        End If

        '------------------------------Check initial aircraft -------------------------
        Dim aircraftFlag As Boolean = check_initial_aircraft()

        ' On the wrong aircraft, the whole phase switch, the GPWS reset, the timer retune and fuel
        ' recording are skipped this call, but the phase-0, timing, overspeed, stall and sim-rate
        ' steps above have already run.
        If aircraftFlag = False Then
            ' pop-up message to ask user to change back to aircraft
            Mission("Incorrect Aircraft!;Should be " & genStaticFleet.Title & "!;Please change to correct Aircraft!;Tracking Suspended!", 10, "AirHauler2 Message", False)

        Else


            '-----------------------------------------------------------------------------
            'beginning of aircraft generated ONLY when plane is started 
            '(lat/long/alt are generated, change in CheckInitialLocation)
            '-----------------------------------------------------------------------------
            '******SWITCH STATEMENTS*******
            Select Case flight_phase
                ' Phase 1: engines may be off or starting; this phase waits for the aircraft to
                ' start moving under power.
                Case 1                 '1. Initial start up
                    ' This block runs only once per flight because initialFlag is set at its end;
                    ' an early exit on a bad location leaves it False, so the welcome repeats on
                    ' the next call.
                    If initialFlag = False Then

                        ' initial start up message;
                        'print the message based on which flight we are running
                        If TypeRatingFlag = True Then
                            startICAO = "Welcome to your AirHauler Type Rating Flight...;Start up and Taxi your aircraft!;Take off & follow Prompts, then land back at " & myStartICAO & ";" & "Do not stall, or overspeed;Do not exceed 45 degrees pitch, 40 degrees roll"
                        Else
                            startICAO = "Welcome to your AirHauler Flight..." & newLineChar & " Start up and Taxi!"
                        End If
                        ' The welcome stays up for 30, longer than the 10 used for warnings.
                        Mission(startICAO, 30, "AirHauler2 Message", False)

                        'massive title altert you are not located at the right location
                        If check_initial_location() = False Then
                            ' Leaving here skips the baseline position capture and the failure
                            ' roll, so both wait until the location check passes.
                            Mission("Incorrect Startup Location - move to " & myStartICAO & "!  Tracking Suspended!", 10, "AirHauler2 Message", False)
                            Exit Sub
                        End If

                        'update current location
                        update_status()

                        'store location/alt on start
                        prevLat = s1.latitude
                        ' The baseline position and altitude are taken at start-up so later
                        ' movement can be compared against where the flight began.
                        PrevLon = s1.longitude
                        PrevAlt = s1.altitude
                        PrevRAWAlt = s1.altitude 'RAW feet
                        PrevRAWLat = s1.latitude
                        ' Both the plain and RAW previous values start out equal to the current
                        ' position.
                        PrevRAWLon = s1.longitude

                        'set flag so the mission warning aren't flashed up again,
                        'until we've finished the flight
                        initialFlag = True

                        'generate a random failure
                        do_failure(True)
                        ' A random failure is generated with do_failure(True) before
                        ' do_check_failure runs, once per flight, inside the one-time block.
                        do_check_failure()

                    End If

                    ' Checked on every phase-1 call, not just the first, so moving away from the
                    ' start location suspends tracking at any time before taxi.
                    If check_initial_location() = False Then
                        'massive title altert you are not located at the right location
                        Mission("Incorrect Startup Location - move to " & myStartICAO & "!;Tracking Suspended!", 10, "AirHauler2 Message", False)
                        Exit Sub
                    End If

                    'REMOVE Buy Fuel and Finish Mission Button
                    If my_local_engines = True Then
                        ' Buttons are hidden only if they are currently visible, so running
                        ' engines do not reset the controls on every call; with engines off they
                        ' are shown again each call.
                        If btnBuyFuel.Visible = True Then
                            btnBuyFuel.Visible = False
                            btnFinishFlightMonitoring.Visible = False
                            lblNoLoad.Visible = True
                        End If
                    Else
                        btnBuyFuel.Visible = True
                        btnFinishFlightMonitoring.Visible = True
                        lblNoLoad.Visible = False
                    End If

                    'if first phase of flight set in pos on rwy yet?
                    If s1.ParkingBrakePosition = 0 And my_local_engines = True And s1.GroundVel > 1 Then

                        ' Two ways lead to phase 2: parking brake released with engines on and
                        ' ground speed above 1, or engines on with ground speed above 1 while the
                        ' sim already reports airborne.
                        taxiStartTime = s1.ZuluTime
                        ' store the start position
                        myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)

                        'update phase
                        flight_phase = 2

                        'ready to Take off
                        startICAO = "Taxi and Take Off!"

                        'generate positioning altitude for Continuous Flight (Cruise Phase)
                        Dim cruise_alt As Integer = 0

                        ' The altitude at the moment of taxi becomes the base for the type-rating
                        ' cruise target.
                        TypeRatingINITIAL_ALT = s1.altitude

                        'generate cruise altitude for Continuous (Cruise Phase)
                        'if we select it.
                        If myFleet.MTOW < 50000 Then
                            ' Heavier aircraft get a higher random band: under 50000 MTOW uses 20
                            ' to 35, under 150000 uses 42 to 58, and anything heavier uses 55 to
                            ' 80, all in hundreds of feet.
                            cruise_alt = fn_getRandom(20, 35)
                        ElseIf myFleet.MTOW < 150000 Then
                            cruise_alt = fn_getRandom(42, 58)
                        Else
                            cruise_alt = fn_getRandom(55, 80)
                        End If
                        ' Example: a draw of 30 with initial altitude 1234 gives 3000 plus
                        ' CInt(12.34)*100 = 1200, so the target is 4200 ft; CInt rounds half to
                        ' even, so 1250 rounds to 1200.
                        TypeRatingAlt = CInt(cruise_alt * 100)
                        TypeRatingAlt += CInt((TypeRatingINITIAL_ALT / 100)) * 100

                        ' A duration of 0 is passed here, unlike the timed warnings.
                        Mission(startICAO, 0, "AirHauler2 Message", False)
                        update_status()
                        fn_play_ding()
                        ' The faster interval set here can be overridden later in the same call by
                        ' the height-based retune at the end of the routine.
                        TimerFSUIPCProcess.Interval = 500


                    ElseIf my_local_engines = True And s1.GroundVel > 1 And s1.simOnGround = 0 Then

                        ' This path covers an aircraft that is already airborne when it first
                        ' moves under power, so the brake position is not checked.
                        taxiStartTime = s1.ZuluTime

                        myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)
                        flight_phase = 2 'update phase
                        startICAO = "Taxi and Take Off!"

                        Mission(startICAO, 0, "AirHauler2 Message", False)
                        update_status()
                        fn_play_ding()
                        TimerFSUIPCProcess.Interval = 1000

                        ' Fuel is recorded right away on this path only; the brake-release path
                        ' relies on the recording at the end of the routine.
                        If fuelLoaded = True Then
                            record_fuel_levels()
                        End If

                    End If

                ' Phase 2: taxiing and the take-off roll, until the aircraft is clearly airborne.
                Case 2
                    'continue back when started messgae is saying
                    'IF YOU GO OFF RUNWAY DO NOT CONTINUE...******

                    'massive title altert you are not located at the right location
                    If check_initial_location() = False Then
                        ' The location check keeps running during taxi, and this message names the
                        ' start of the first sector, myFlight(0).
                        Mission("Incorrect Startup Location - move to " & myFlight(0).startICAO & "!  Tracking Suspended!", 10, "AirHauler2 Message", False)
                        Exit Sub
                    End If
                    ' Fuel and finish controls stay hidden for the whole of phase 2, without the
                    ' visibility test used in phase 1.
                    btnBuyFuel.Visible = False
                    btnFinishFlightMonitoring.Visible = False
                    lblNoLoad.Visible = True

                    ' Failure checks start as soon as the wheels leave the ground, before the 300
                    ' ft take-off gate.
                    If s1.simOnGround = 0 Then
                        Check_FAILURE_Data()
                    End If

                    'if we are off the ground and higher than 300 ft above ground
                    If s1.simOnGround = 0 And s1.AltAboveGround > 300 Then
                        ' Take-off is confirmed only when airborne and more than 300 ft above
                        ' ground, which filters out bounces; take-off time and fuel are captured
                        ' at that moment.
                        takeOffTime = s1.ZuluTime
                        myFlight(Sector).FuelTO = s1.Fuel_Total_Quantity_Lbs
                        myFlight(Sector).FuelTOGallons = s1.Fuel_Total_Quantity_Gallons
                        ' Setting both g extremes to 1 lets the phase-3 min and max tracking start
                        ' from level flight instead of stale values.
                        myFlight(Sector).minGForce = 1
                        myFlight(Sector).maxGForce = 1

                        flight_phase = 3 'update phase
                        TimerFSUIPCProcess.Interval = 1000 'reset to 1 second

                        'add the aircraft to IsFlying
                        Dim Aircraft1 = New FleetAircraft(myFleetId)
                        ' The fleet aircraft is marked as flying and saved at once, so its status
                        ' persists even before landing.
                        Aircraft1.IsFlying = True
                        Aircraft1.Save()

                        'ready to land
                        If TypeRatingFlag = True Then
                            ' The departure airport for a type-rating flight is fixed here and
                            ' compared with the arrival airport in phase 5.
                            TRDepartureICAO = find_location(s1.latitude, s1.longitude, 1, False)
                        End If

                        update_status()
                        ' Clearing the flag makes phase 3 issue its en-route message on its first
                        ' call.
                        Msg_EnRouteFlag = False
                        fn_play_ding()
                    Else
                        ' If the engines are shut down before take-off, the aircraft record and
                        ' shutdown location are updated and the flight falls back to phase 1.
                        If my_local_engines = False Then
                            update_aircraft(0, False)
                            update_aircraft_Shutdown_location(False)
                            flight_phase = 1
                        End If

                    End If

                    ' LastTime is stamped on every taxi call to serve as the reference for the
                    ' pause compensation in phase 3.
                    LastTime = s1.ZuluTime

                ' Phase 3: airborne tracking, limit checks, and detection of touchdown.
                Case 3
                    '----------------------------------------------------------------
                    '*** PHASE 3 ***
                    'en-route  - Keep track of Plane's height, speed, pitch and bank
                    '----------------------------------------------------------------
                    deducted_Maint_hours = False '(flag used to deduct mnt hours only once)

                    'generate a message ONLY if the previous message has been swapped out.

                    If Msg_EnRouteFlag = False Then
                        ' When missions are attached, the loop scans them all and keeps the lowest
                        ' positive MaxAGL among smuggling missions; a zero limit is ignored.
                        If myMissionId > 0 Then
                            Dim i = 0
                            Dim max_alt = 0
                            For i = 0 To (myMission.Length - 1)

                                If myMission(i).type = MissionType.Smuggling Then   'change in ALTITUDE
                                    ' Example: smuggling limits 0, 1500 and 800 give max_alt 0,
                                    ' then 1500, then 800, so the pilot is told to stay below 800
                                    ' ft AGL.
                                    If max_alt = 0 Then
                                        max_alt = CInt(myMission(i).MaxAGL)
                                    ElseIf max_alt > myMission(i).MaxAGL And myMission(i).MaxAGL > 0 Then
                                        max_alt = CInt(myMission(i).MaxAGL)
                                    End If
                                End If
                            Next

                            If max_alt > 0 Then
                                ' The ceiling warning is added only when at least one smuggling
                                ' mission has a positive limit.
                                startICAO = "En-Route - Fly this sector and land at your destination." & newLineChar & ";STAY BELOW " & max_alt.ToString & "ft AGL!!!"
                            Else
                                startICAO = "En-Route - Fly this sector and land at your destination"
                            End If
                        Else
                            If TypeRatingFlag = False Then
                                startICAO = "En-Route - Fly this sector and land at your destination"
                            Else
                                ' Type-rating flights get an empty en-route message, since
                                ' check_TYPE_RATING_Data drives them instead.
                                startICAO = ""
                            End If

                        End If

                        Mission(startICAO, 0, "AirHauler2 Message", False)
                        ' The message is issued once per entry into phase 3, and overspeed
                        ' detection is re-armed at the same point.
                        Msg_EnRouteFlag = True
                        OverspeedFlag = False
                    End If

                    'make up for time of pause on timings!
                    If Abs(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime)) > 300 Then

                        ' A gap of more than 300 s between samples is treated as a pause, and
                        ' take-off and taxi start are shifted by the signed gap; 10:00:00 to
                        ' 10:10:00 moves both 600 s later, so flight time leaves out the pause.
                        takeOffTime = takeOffTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime))
                        taxiStartTime = taxiStartTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, s1.ZuluTime))

                    End If

                    ' Updated every call, so only a single gap larger than 300 s triggers the
                    ' shift; smaller gaps add up as normal flight time.
                    LastTime = s1.ZuluTime

                    'CHANGE SKYVECTOR TRACKINT TIME
                    If s1.AltAboveGround < 1000 Then
                        ' Phase-3 intervals depend on height, but the retune after the switch
                        ' overrides them whenever the aircraft is above 1000 ft or below it and
                        ' airborne.
                        TimerFSUIPCProcess.Interval = 500
                    ElseIf s1.AltAboveGround > 20000 Then
                        TimerFSUIPCProcess.Interval = 2000
                    Else
                        TimerFSUIPCProcess.Interval = 1000
                    End If

                    ' Callouts are given only when GPWS is enabled and a positive height above
                    ' ground is reported.
                    If UseGPWS = True And s1.AltAboveGround > 0 Then

                        ' A change of more than 1000 ft since the last sample, such as a teleport
                        ' or the first reading, is skipped, and alt_Check is still updated below
                        ' so the next sample compares normally.
                        If Abs(alt_Check - s1.AltAboveGround) > 1000 Then
                            'ignore this.
                        Else

                            'keep track of VSI
                            If s1.VSI < -10 Then
                                ' The ElseIf chain plays at most one callout per call, always the
                                ' first threshold not yet called; at 35 ft with every flag clear,
                                ' Minimums (if above 35), 500, 100, 50 and 40 come out on
                                ' successive calls.
                                If s1.AltAboveGround < Minimums And GPWSMin = False Then
                                    Fn_play_Sound("Minimums")
                                    GPWSMin = True
                                ElseIf s1.AltAboveGround < 500 And GPWS500 = False Then
                                    Fn_play_Sound("500")
                                    GPWS500 = True
                                ElseIf s1.AltAboveGround < 100 And GPWS100 = False Then
                                    Fn_play_Sound("100")
                                    GPWS100 = True
                                ElseIf s1.AltAboveGround < 50 And GPWS50 = False Then
                                    Fn_play_Sound("50")
                                    GPWS50 = True
                                ElseIf s1.AltAboveGround < 40 And GPWS40 = False Then
                                    Fn_play_Sound("40")
                                    GPWS40 = True
                                ElseIf s1.AltAboveGround < 30 And GPWS30 = False Then
                                    Fn_play_Sound("30")
                                    GPWS30 = True
                                ElseIf s1.AltAboveGround < 20 And GPWS20 = False Then
                                    Fn_play_Sound("20")
                                    GPWS20 = True

                                ElseIf s1.AltAboveGround < 10 And GPWS10 = False Then
                                    Fn_play_Sound("10")
                                    GPWS10 = True

                                End If
                            End If

                        End If

                        ' The height is saved for the jump guard on the next call.
                        alt_Check = s1.AltAboveGround

                    End If

                    'check for Max Pitch
                    If Abs(s1.PitchAngle) > Abs(myFlight(Sector).MaxPitch) Then myFlight(Sector).MaxPitch = s1.PitchAngle
                    'check for Max Roll
                    If Abs(s1.BankAngle) > Abs(myFlight(Sector).MaxRoll) Then myFlight(Sector).MaxRoll = s1.BankAngle
                    'check for Max VSI
                    If Abs(s1.VSI) > Abs(myFlight(Sector).MaxVSI) Then myFlight(Sector).MaxVSI = s1.VSI

                    ' Maximums and minimums build up per sector; pitch, roll and VSI above store
                    ' the signed value whose magnitude is largest, while speed, altitude and g
                    ' compare raw values.
                    If s1.speed > myFlight(Sector).MaxSpeed Then myFlight(Sector).MaxSpeed = s1.speed
                    If s1.altitude > myFlight(Sector).MaxAlt Then myFlight(Sector).MaxAlt = s1.altitude
                    If s1.gForce < myFlight(Sector).minGForce Then myFlight(Sector).minGForce = s1.gForce
                    If s1.gForce > myFlight(Sector).maxGForce Then myFlight(Sector).maxGForce = s1.gForce

                    ' Fragile cargo tightens the angle limits by 0.7: bank warning at 28 degrees,
                    ' pitch or bank damage above 31.5, and heavy damage at 63 or more.
                    Dim cargoDamageMulti As Single
                    If local_HasFragile = True Then
                        cargoDamageMulti = 0.7
                    Else
                        cargoDamageMulti = 1
                    End If

                    'Bank Angle warning sound
                    If Abs(s1.BankAngle) >= (40 * cargoDamageMulti) Then
                        ' The bank warning plays once each time the limit is crossed and re-arms
                        ' only after the bank drops back below it.
                        If GPWSBank = False Then
                            GPWSBank = True
                            Fn_play_Sound("BankAngle")
                        End If
                    Else
                        GPWSBank = False
                    End If

                    'Damage Cargo for going over limits
                    'Pitch Angle
                    If CargoDamagePitch = False Then
                        ' Beyond the limit costs 10 cargo damage, and at or past the double limit
                        ' it costs 30; without fragile cargo, 50 degrees gives 10 and 95 gives 30.
                        If Abs(s1.PitchAngle) > (45 * cargoDamageMulti) Then
                            If Abs(s1.PitchAngle) >= (90 * cargoDamageMulti) Then
                                update_cargo_damage(30)
                            Else
                                update_cargo_damage(10)
                            End If

                            ' The pitch penalty is applied once per flight, and the flag also
                            ' fails the pitch item of the type-rating result.
                            CargoDamagePitch = True

                        End If
                    End If

                    'Bank Angle
                    If CargoDamageBank = False Then
                        ' Bank damage follows the same scale and one-shot rule as pitch, with its
                        ' own flag.
                        If Abs(s1.BankAngle) > (45 * cargoDamageMulti) Then
                            If Abs(s1.BankAngle) >= (90 * cargoDamageMulti) Then
                                update_cargo_damage(30)
                            Else
                                update_cargo_damage(10)
                            End If

                            CargoDamageBank = True

                        End If
                    End If

                    ' Normal flights run mission and failure checks each airborne call, while
                    ' type-rating flights run only the rating checks.
                    If TypeRatingFlag = False Then
                        Check_MISSION_Data()
                        Check_FAILURE_Data()
                    Else
                        check_TYPE_RATING_Data()
                    End If

                    'At ground level
                    If s1.simOnGround Then
                        ' A non-zero on-ground value counts as landed; the current VSI is copied
                        ' into the sample as the touchdown rate.
                        s1.VSIOnTouchdown = s1.VSI

                        'CHANGE SKYVECTOR TRACKING TIME
                        TimerFSUIPCProcess.Interval = 2000

                        'change flight phase
                        flight_phase = 4

                        'store the time/vsi/speed/surface
                        LandedTime = s1.ZuluTime
                        ' Touchdown time, rate, speed and surface are stored in fields so phase 4
                        ' and the flight log can use them after this call.
                        LandedVSI = s1.VSIOnTouchdown
                        LandedSpeed = s1.speed
                        LandedSurface = s1.surfaceType

                        Dim gear_up As Boolean
                        ' gear_up becomes True only when all three gear readings equal 16383; any
                        ' other mix leaves it False.
                        If s1.GearNose = 16383 And s1.GearLeft = 16383 And s1.GearRight = 16383 Then
                            gear_up = True

                        Else
                            gear_up = False
                        End If

                        ' Aircraft without retractable gear are always treated as gear_up True, so
                        ' they can never enter the gear-up damage branch.
                        If hasRetractable = False Then gear_up = True

                        'store time if we need record it for tracking in flight rating
                        myFlight(Sector).TDSpeed = LandedSpeed
                        myFlight(Sector).TDTime = LandedTime
                        myFlight(Sector).TDVSI = LandedVSI
                        myFlight(Sector).TOTime = takeOffTime
                        myFlight(Sector).TDPitch = s1.PitchAngle
                        myFlight(Sector).TDRoll = s1.BankAngle
                        ' The stored TDGearDown is the same gear_up value computed above.
                        myFlight(Sector).TDGearDown = gear_up
                        myFlight(Sector).FuelTD = s1.Fuel_Total_Quantity_Lbs
                        myFlight(Sector).FuelTDGallons = s1.Fuel_Total_Quantity_Gallons
                        myFlight(Sector).TDHeading = s1.heading
                        myFlight(Sector).TDWindHeading = s1.windHeading
                        myFlight(Sector).TDWindSpeed = s1.windSpeed

                        TimerFSUIPCProcess.Interval = 2000

                        ' The numeric surface id is also kept above as LandedSurface, while the
                        ' sector record stores the converted surface.
                        myFlight(Sector).Surface = fn_get_surface_from_id(s1.surfaceType)

                        update_status()
                        Msg_LandedFlag = False
                        fn_play_ding()

                        landing_string = ""
                        ' The end airport is found from the touchdown position; at shutdown in
                        ' phase 4 it is replaced by the shutdown location.
                        myFlight(Sector).endICAO = find_location(s1.latitude, s1.longitude, 1, False)

                        If TypeRatingFlag = True Then
                            TRArrivalICAO = CStr(myFlight(Sector).endICAO)
                        End If

                        ' Grading uses the magnitude of the touchdown VSI, so a -350 fpm descent
                        ' grades as 350.
                        Dim landing_vsi As Single = Abs(myFlight(Sector).TDVSI)
                        Dim result_string As String

                        ' The fragile multiplier also scales the graded touchdown rate. With
                        ' fragile cargo a 500 fpm touchdown is graded as about 714 fpm, and every band
                        ' below compares against this scaled value.
                        landing_vsi /= cargoDamageMulti

                        'handels gear up landings
                        If gear_up = False And retract_status = 1 And s1.GearIsRetractable = True And s1.surfaceType <> 2 Then
                            ' This branch needs gear_up False, retract_status 1, retractable gear
                            ' reported by the sim, and a surface id other than 2; it sets 50 to 70
                            ' percent damage, and the grading below is skipped for non-water
                            ' surfaces.
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                            landing_string = "GEAR UP! Heavy Damage!"
                            result_string = "Gear Up!"
                            TypeRatingGearUp = True
                        End If

                        Dim userRepID As Integer = 1
                        ' Reputation penalties go to id 1, or to id 2 when the flight carries
                        ' passengers.
                        If isPax = True Then userRepID = 2

                        Dim hardLanding As Boolean = False

                        ' Surface id 2 uses a more lenient scale starting at 400 fpm times myMod;
                        ' with myMod 1, 650 fpm gives 1 to 7 damage and the text about a splash.
                        If s1.surfaceType = 2 Then
                            'Check limits for water landings
                            If landing_vsi < (400 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = 0
                                TypeRatingLandingResult = True
                                landing_string = "a GREASER!"
                                result_string = "Greaser"
                                TypeRatingLandingResult = True

                            ElseIf landing_vsi >= (400 * myMod) And landing_vsi < (600 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = 0
                                TypeRatingLandingResult = True
                                landing_string = "Ok!"
                                result_string = "Ok"
                                TypeRatingLandingResult = True

                            ElseIf landing_vsi >= (600 * myMod) And landing_vsi < (800 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 7)
                                landing_string = "quite a splash! Something broke..."
                                result_string = "Positive"

                            ElseIf landing_vsi >= (800 * myMod) And landing_vsi < (1000 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(7, 13)
                                landing_string = "hard! Minor damage!"
                                result_string = "Hard!"

                            ElseIf landing_vsi >= (1000 * myMod) And landing_vsi < (1200 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(13, 25)
                                landing_string = "very hard! Moderate Damage!"
                                result_string = "Very Hard"
                                ' Very hard and worse landings cost reputation, scaled from -0.5
                                ' up to -2.0 for catastrophic, and are logged with the pilot name
                                ' and airport.
                                Company_add_rep(-0.5, userRepID, Now, "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)

                            ElseIf landing_vsi >= (1200 * myMod) And landing_vsi < (1400 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(25, 49)
                                landing_string = "dangerous! Heavy Damage!"
                                result_string = "Dangerous"
                                Company_add_rep(-0.7, userRepID, Now, "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                                ' Dangerous and worse set hardLanding, which triggers the extra
                                ' failures below.
                                hardLanding = True

                            ElseIf landing_vsi >= (1400 * myMod) And landing_vsi < (1600 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                                landing_string = "titanic! Serious Damage!"
                                result_string = "Serious"
                                Company_add_rep(-1.0, userRepID, Now, "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                                hardLanding = True

                            ElseIf landing_vsi >= (1600 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                                landing_string = "catastrophic! Written Off!"
                                result_string = "Catastrophic"
                                Company_add_rep(-2.0, userRepID, Now, "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                                hardLanding = True

                            End If


                        ElseIf Not (gear_up = False And retract_status = 1 And s1.GearIsRetractable = True) Then

                            ' On other surfaces the bands start at 100 fpm times myMod; with myMod
                            ' 1, 350 fpm is Ok with no damage, and 1100 fpm is Dangerous with 25
                            ' to 49 damage.
                            If landing_vsi < (100 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = 0
                                ' Only Greaser, Smooth and Ok set TypeRatingLandingResult in this
                                ' routine.
                                TypeRatingLandingResult = True
                                landing_string = "a GREASER!"
                                result_string = "Greaser"
                                TypeRatingLandingResult = True

                            ElseIf landing_vsi < (200 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = 0
                                TypeRatingLandingResult = True
                                landing_string = "Smooth!"
                                result_string = "Smooth"
                                TypeRatingLandingResult = True

                            ElseIf landing_vsi >= (200 * myMod) And landing_vsi < (400 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = 0
                                landing_string = "Ok!"
                                result_string = "Ok"
                                TypeRatingLandingResult = True

                            ElseIf landing_vsi >= (400 * myMod) And landing_vsi < (600 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 7)
                                landing_string = "quite positive! It'll buff out..."
                                result_string = "Positive"

                            ElseIf landing_vsi >= (600 * myMod) And landing_vsi < (800 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(7, 13)
                                landing_string = "hard! Minor damage!"
                                result_string = "Hard!"

                            ElseIf landing_vsi >= (800 * myMod) And landing_vsi < (1000 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(10, 25)
                                landing_string = "very hard! Moderate Damage!"
                                result_string = "Very Hard"
                                Company_add_rep(-0.5, userRepID, Now, "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)

                            ElseIf landing_vsi >= (1000 * myMod) And landing_vsi < (1200 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(25, 49)
                                landing_string = "dangerous! Heavy Damage!"
                                result_string = "Dangerous"
                                Company_add_rep(-0.7, userRepID, Now, "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                                hardLanding = True

                            ElseIf landing_vsi >= (1200 * myMod) And landing_vsi < (1400 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                                landing_string = "suicidal! Serious Damage!"
                                result_string = "Serious"
                                Company_add_rep(-1.0, userRepID, Now, "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                                hardLanding = True

                            ElseIf landing_vsi >= (1400 * myMod) Then
                                myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                                landing_string = "catastrophic! Written Off!"
                                result_string = "Catastrophic"
                                Company_add_rep(-2.0, userRepID, Now, "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                                hardLanding = True

                            End If


                        End If


                        'add failures for hard/dangerous landings
                        If hardLanding = True Then
                            Dim randFailure As Integer
                            ' The random draw is scaled by 20 plus 1, so a draw of 2 gives 41 and
                            ' a draw of 5 gives 101, which is capped to 100.
                            randFailure = fn_getRandom(0, 5)

                            randFailure = (randFailure * 20) + 1
                            If randFailure > 100 Then
                                randFailure = 100
                            ElseIf randFailure = 0 Then
                                randFailure = 1
                            End If

                            ' The same percentage is applied to failure slots 10, 11 and 12, and
                            ' the fleet is saved once afterwards.
                            myFleet.set_failure(10, randFailure)
                            myFleet.set_failure(11, randFailure)
                            myFleet.set_failure(12, randFailure)

                            myFleet.Save()

                        End If

                        '-------------------------------------------
                        'add failures DUE TO LANDING
                        '-------------------------------------------
                        If myFlight(Sector).VARS_landing_damage > 50 Then ' create a failure - 
                            ' Landing damage above 50 also sets one random failure type from 0 to
                            ' 15; types below 10 are set at 1 percent and the rest at 100.
                            failType = fn_getRandom(0, 15)
                            Dim fPercent As Integer = 0
                            If failType < 10 Then
                                'basic failure
                                fPercent = 1
                            Else
                                'major failures
                                fPercent = 100
                            End If

                            myFleet.set_failure(failType, fPercent)
                            myFleet.Save()

                            'notify the user!
                            do_failure(False)

                        End If

                        ' The grade text is stored for the sector record.
                        myFlight(Sector).TDDesc = result_string

                        'LANDED and checking SURFACE DAMAGE

                        Dim damage As Integer = check_surface_damage(myFlight(Sector).endICAO, s1.surfaceType)

                        ' Any surface damage is appended to the landing text as the surface name
                        ' with its percentage on a new line.
                        If damage > 0 Then
                            startICAO = "Surface: "

                            landing_string = landing_string & newLineChar & startICAO & fn_get_surface_from_id(s1.surfaceType) & " (" & damage.ToString & "%)"
                        End If

                        ' Surface damage adds to landing damage before the aircraft is updated, so
                        ' a 10 percent landing on a 5 percent surface applies 15.
                        myFlight(Sector).VARS_landing_damage += damage
                        myFlight(Sector).SurfaceDamage = damage

                        ' This single call applies the total landing damage to the aircraft.
                        update_aircraft(myFlight(Sector).VARS_landing_damage, True)

                    End If

                    ' Fuel levels are checked on every phase-3 call unless isWideFS is set.
                    If isWideFS = False Then
                        check_fuel_levels()
                    End If


                ' Phase 4: rolling out after touchdown, until the engines stop or the aircraft
                ' climbs away.
                Case 4
                    ' Clearing this lets fuel recording run again at the end of the routine.
                    SupressFuelCheck = False
                    '---------------------------
                    ' TOUCHDOWN CYCLE
                    '---------------------------

                    'add landing results ON messages
                    If Msg_LandedFlag = False Then
                        startICAO = "Landed! - Taxi and park! " & newLineChar & ";Landing was "
                        ' The landing summary is shown once, and the autosave is cleared before
                        ' the saves at shutdown.
                        Mission(startICAO & landing_string, 0, "AirHauler2 Message", False)
                        Msg_LandedFlag = True
                        'Get rid of the autosave as we are about to save!
                        Clear_Autosave()
                    End If

                    ' my_local_engines is a Boolean, so comparing it with 0 tests for no engine
                    ' running.
                    If my_local_engines = 0 Then
                        flight_phase = 5 'update phase
                        TimerFSUIPCProcess.Interval = 2000 'reset to 2 seconds

                        'update is flying
                        Dim Aircraft1 = New FleetAircraft(myFleetId)
                        ' A fresh FleetAircraft is built and gets the parked position and heading
                        ' before it is saved with IsFlying False.
                        Aircraft1.IsFlying = False

                        'set current locations
                        Aircraft1.Lat = s1.latitude
                        Aircraft1.Lon = s1.longitude
                        Aircraft1.Elev = s1.altitude
                        Aircraft1.Heading = s1.heading
                        Aircraft1.Save()

                        update_status()

                        ' Shutdown time is taken from sim Zulu time.
                        shutdownTime = s1.ZuluTime
                        fn_play_ding()
                        'do fuel calcs
                        update_fuel_level(True)

                        ' The end airport of the sector is replaced by the shutdown location,
                        ' which can differ from the touchdown location after taxiing.
                        Dim surface_icao As String = update_aircraft_Shutdown_location(False)
                        myFlight(Sector).endICAO = surface_icao

                        ' TimeTaken is airborne minutes from take-off to touchdown, while
                        ' RL_TimeTaken takes the sim's elapsed time.
                        myFlight(Sector).RL_TimeTaken = s1.ElapsedTime
                        myFlight(Sector).TimeTaken = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)   'minutes
                        myFlight(Sector).CargoOnboard = Fleet_Get_Cargo_Onboard(myFleetId)
                        myFlight(Sector).NumPax = 0
                        myFlight(Sector).PaxSat = 0

                        'Deduct Aircraft Maint hours
                        If deducted_Maint_hours = False Then
                            ' deducted_Maint_hours is cleared on every phase-3 call, so hours are
                            ' deducted once per shutdown.
                            Dim HoursUsed As Double = 0
                            HoursUsed = myFlight(Sector).TimeTaken / 60
                            ' Earlier touch-and-go legs count too.
                            For i As Integer = 0 To Sector - 1
                                ' Example: 45 minutes now plus a 30-minute earlier sector gives
                                ' 1.25 hours, so a 50-hour counter of 10 becomes 8.75.
                                HoursUsed += DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime) / 60
                            Next
                            ' All three inspection counters drop by the same hours, are rounded to
                            ' 2 decimals, and are clamped so none goes below zero.
                            Aircraft1.TimeTo50HourCheck = Math.Round(Aircraft1.TimeTo50HourCheck - HoursUsed, 2)
                            Aircraft1.TimeTo100HourCheck = Math.Round(Aircraft1.TimeTo100HourCheck - HoursUsed, 2)
                            Aircraft1.TimeToAnnualCheck = Math.Round(Aircraft1.TimeToAnnualCheck - HoursUsed, 2)

                            If Aircraft1.TimeTo50HourCheck < 0 Then Aircraft1.TimeTo50HourCheck = 0
                            If Aircraft1.TimeTo100HourCheck < 0 Then Aircraft1.TimeTo100HourCheck = 0
                            If Aircraft1.TimeToAnnualCheck < 0 Then Aircraft1.TimeToAnnualCheck = 0

                            Aircraft1.Save()

                            deducted_Maint_hours = True
                        End If

                        ' Billing, base activity, job generation and parts generation run only for
                        ' an on-airport shutdown; off-airport shutdowns get the recovery message
                        ' instead.
                        If check_off_airport() = False Then ' on airport
                            If TypeRatingFlag = True Then
                                startICAO = "This concludes the Flight Rating test" & newLineChar & ";Please close X-Plane and Alt-Tab back to AirHauler 2"
                            Else
                                ' Landing fees are billed for normal flights only, never for
                                ' type-rating flights.
                                fleet_bill_landing_fees(1, myFleetId, surface_icao, Now)

                                ' The message names X-Plane when is_XP is set, otherwise FSX/P3D.
                                Dim simulatorText As String = "FSX/P3D"
                                If is_XP = True Then simulatorText = "X-Plane"

                                startICAO = "Alt-Tab back to AirHauler to offload/load cargo and Fuel!" & newLineChar & ";AH Recommends closing " & simulatorText & " between Flights/Jobs!"
                            End If
                            Mission(startICAO, 0, "AirHauler2 Message", False)


                            'Update last activity
                            If Base_check_base_owned(surface_icao, False) = True Then
                                ' An owned base at the shutdown airport gets its LastActivity
                                ' stamped in UTC and saved.
                                Dim Base As New clsBase(surface_icao)
                                Base.LastActivity = Now.ToUniversalTime
                                Base.Save()
                            End If

                            'Generate Nomad Jobs
                            generate_Nomad_jobs()

                            ' Parts generation runs after nomad job generation, using the shutdown
                            ' airport.
                            generate_parts_async(surface_icao)

                        Else 'landed outside
                            startICAO = "You've landed outside the airport boundary!" & newLineChar & ";Alt-Tab for recovery options!"
                            Mission(startICAO, 0, "AirHauler2 Message", False)
                        End If

                        Try
                            ' Any exception from the flight log write is ignored, so the heartbeat
                            ' reset, button restore and X-Plane position save still run.
                            update_flight_log(Sector)
                        Catch

                        End Try

                        'update heartbeat
                        RWTime = 0

                        ' Fuel and finish controls come back once the aircraft has shut down.
                        If btnBuyFuel.Visible = False Then
                            btnBuyFuel.Visible = True
                            btnFinishFlightMonitoring.Visible = True
                            lblNoLoad.Visible = False
                        End If

                        If is_XP = True Then
                            ' On X-Plane the local X, Y and Z coordinates are also saved for this
                            ' fleet aircraft.
                            XP_Set_XYZ(myFleetId, s1.localX, s1.localY, s1.localZ)
                        End If

                    Else
                        ' Climbing back above 200 ft without shutting down counts as a
                        ' touch-and-go: the current sector is logged and a new sector starts
                        ' airborne in phase 3.
                        If s1.simOnGround = 0 And s1.AltAboveGround > 200 Then
                            flight_phase = 3 'Landed - but No Touch Down Yet
                            Msg_LandedFlag = False
                            update_status()
                            fn_play_ding()

                            'adjust Sector
                            Dim Temp_EndICAO As String = myFlight(Sector).endICAO
                            ' The log is written before Sector moves on, so it records the sector
                            ' that just landed.
                            update_flight_log(Sector)

                            Sector += 1
                            ' ReDim Preserve grows myFlight by one element and keeps earlier
                            ' sectors, whose data the maintenance-hour loop reads later.
                            ReDim Preserve myFlight(Sector)

                            takeOffTime = s1.ZuluTime
                            myFlight(Sector).TOTime = takeOffTime
                            ' The new sector starts where the previous one touched down and takes
                            ' the current time as its take-off time.
                            myFlight(Sector).startICAO = Temp_EndICAO

                            myFlight(Sector).minGForce = 1
                            ' g extremes restart at 1 for the new sector, as they do at a normal
                            ' take-off.
                            myFlight(Sector).maxGForce = 1

                        End If

                    End If

                ' Phase 5: parked with engines off, until the engines start again or the flight is
                ' finished.
                Case 5 '5. Parked ---------------------------------------------------------------------------
                    If my_local_engines = True Then 'Start up - move on 
                        flight_phase = 1
                        Msg_LandedFlag = False

                        ' Restarting the engines opens a new sector from the parked airport and
                        ' goes back to phase 1, as in a touch-and-go.
                        Dim Temp_EndICAO As String = myFlight(Sector).endICAO
                        Sector += 1
                        ReDim Preserve myFlight(Sector)

                        myFlight(Sector).startICAO = Temp_EndICAO
                    Else
                        ' check flight items completed???

                        check_MISSION_Completion()

                    End If

                    ' For type-rating flights the result is evaluated here, and the timer is
                    ' disabled first so this block does not run again while the dialog is open.
                    If TypeRatingFlag = True Then

                        TimerFSUIPCProcess.Enabled = False
                        Dim TypeRatingError As Boolean = False
                        Dim resultString As String = "Type Rating Notes: " & vbCrLf & vbCrLf

                        ' check outcomes (climb, handling, landing, 
                        Dim result As New frmTypeRatingResult
                        ' The result form is created each time this block runs and takes its
                        ' checkboxes and texts from the flags set during the flight.
                        result.Parent = Me.Parent
                        result.StartPosition = FormStartPosition.CenterParent


                        ' A stage above 1 passes the climb item and a stage above 3 passes the
                        ' handling item; the stage value itself is advanced by
                        ' check_TYPE_RATING_Data.
                        If TypeRatingStage > 1 Then 'climb
                            result.chkClimb.Checked = True
                        Else
                            TypeRatingError = True
                            resultString += "Initial Climb-out failed." & vbCrLf & vbCrLf
                        End If

                        If TypeRatingStage > 3 Then 'handling
                            result.chkHandling.Checked = True
                        Else
                            TypeRatingError = True
                            resultString += "General Handling portion failed." & vbCrLf & vbCrLf
                        End If

                        ' The landing item uses the flag set only by Greaser, Smooth or Ok grades;
                        ' on failure the notes quote myLDVSI.
                        If TypeRatingLandingResult = True Then 'landing
                            result.chkLanding.Checked = True
                        Else
                            TypeRatingError = True
                            resultString += "Landing VSI too high: " & FormatNumber(myLDVSI, 1) & vbCrLf & vbCrLf
                        End If

                        'overspeed
                        If OverspeedFlag = False Then
                            ' Overspeed and stall fail the test if their flags are still set at
                            ' this point.
                            result.chkOverspeed.Checked = True
                        Else
                            TypeRatingError = True
                            resultString += "Overspeed Occurred." & vbCrLf & vbCrLf
                        End If

                        ' Stall
                        If StallFlag = False Then
                            result.chkStall.Checked = True
                        Else
                            TypeRatingError = True
                            resultString += "Aircaft Stalled." & vbCrLf & vbCrLf
                        End If

                        ' Bank angle
                        If GPWSBank = False And Abs(myFlight(Sector).MaxRoll) < 40 Then
                            ' The bank item needs both a cleared warning flag and a recorded
                            ' maximum roll below 40 degrees.
                            result.chkBank.Checked = True
                        Else
                            TypeRatingError = True
                            resultString += "Bank Angle too high!" & vbCrLf & vbCrLf
                        End If

                        ' Pitch angle
                        If cargoDamagePitch = False Then
                            ' The pitch item fails if the cargo pitch penalty was ever applied on
                            ' this flight.
                            result.chkPitch.Checked = True
                        Else
                            TypeRatingError = True
                            resultString += "Pitch Angle too high!" & vbCrLf & vbCrLf
                        End If

                        ' Gear Up
                        If TypeRatingGearUp = True Then ' We have gone up, is the a/c retractable?
                            If s1.GearIsRetractable = False Then
                                'This aircraft does not have retractable landing gear
                                TypeRatingError = False
                            Else
                                ' This aircraft has retractable landing gear - did we lower it for landing?
                                TypeRatingError = True
                                ' Gear up on a retractable aircraft fails the gear item.
                                result.chkGear.Checked = False
                                resultString += "Gear up on landing!" & vbCrLf & vbCrLf
                            End If
                        Else
                            result.chkGear.Checked = True
                        End If

                        ' did we return successfully to the start airport
                        If TRDepartureICAO <> TRArrivalICAO Then
                            ' Arriving at a different airport from the one recorded at take-off
                            ' fails the return item, and the notes show both codes.
                            TypeRatingError = True
                            result.chkAirport.Checked = False
                            resultString += "Departed " & TRDepartureICAO & " but arrived at " & TRArrivalICAO & "." & vbCrLf & vbCrLf

                        Else
                            result.chkAirport.Checked = True

                        End If

                        'evaluate results
                        If TypeRatingError = False Then
                            ' When no item failed, the collected notes are replaced by a single
                            ' pass message.
                            resultString = "Congratulations - you passed with no issues!"
                        End If

                        result.MemoEdit1.Text = resultString

                        If TypeRatingError = True Then
                            result.LabelControl1.Text = "You Failed the Flight Test!"
                        Else

                            'Add type rating - passed!
                            Dim ThisPilot = New Pilot(1)
                            ' A pass adds the type rating to pilot 1, and the personal form
                            ' refreshes only if it is open.
                            ThisPilot.Add_Type_Rating(typeRatingTestType, Now)
                            Fn_play_Sound("crowdcheer")

                            'refresh font window
                            If isMyPersonalOpen = True Then
                                myPersonalFrm.populate_Type_Ratings()
                            End If

                        End If

                        result.StartPosition = FormStartPosition.CenterParent
                        result.TopMost = True
                        ' The result is shown as a modal, topmost dialog, so this call waits until
                        ' the pilot closes it.
                        result.ShowDialog()

                    End If

            End Select

            'Reset altitude callouts whilst aircraft is climbing
            If s1.VSI > 0 Then

                ' While climbing, each callout re-arms once the aircraft is back above its
                ' threshold, so the next descent announces it again.
                If s1.AltAboveGround > Minimums And GPWSMin = True Then GPWSMin = False
                If s1.AltAboveGround > 500 And GPWS500 = True Then GPWS500 = False
                If s1.AltAboveGround > 100 And GPWS100 = True Then GPWS100 = False
                If s1.AltAboveGround > 50 And GPWS50 = True Then GPWS50 = False
                If s1.AltAboveGround > 40 And GPWS40 = True Then GPWS40 = False
                If s1.AltAboveGround > 30 And GPWS30 = True Then GPWS30 = False
                If s1.AltAboveGround > 20 And GPWS20 = True Then GPWS20 = False
                If s1.AltAboveGround > 10 And GPWS10 = True Then GPWS10 = False

            End If

            'Change timer depending on Altitude
            If s1.AltAboveGround > 10000 Then
                ' This retune runs after the switch and overrides earlier interval settings: over
                ' 10000 ft uses 4000, over 1000 ft uses 2000, airborne below 1000 ft uses 200, and
                ' on the ground with every engine off uses 2000.
                TimerFSUIPCProcess.Interval = 4000
            ElseIf s1.AltAboveGround > 1000 Then
                TimerFSUIPCProcess.Interval = 2000
            ElseIf s1.AltAboveGround < 1000 And s1.simOnGround = 0 Then
                TimerFSUIPCProcess.Interval = 200
            ElseIf s1.simOnGround = -1 And Not (s1.Engine1On Or s1.Engine2On Or s1.Engine3On Or s1.Engine4On) Then
                TimerFSUIPCProcess.Interval = 2000
            End If

            '----------------------------------------------------------------
            'Track Flight Phases
            '----------------------------------------------------------------

            If SupressFuelCheck = False Then
                ' Fuel is recorded at the end of each call that reaches this point, provided fuel
                ' is loaded and recording is not suppressed.
                If fuelLoaded = True Then
                    '----------------------------------------------------------------
                    'Track Fuel Usage
                    '----------------------------------------------------------------
                    record_fuel_levels()
                End If
            End If

        End If

    End Sub




#End Region


End Class
