' Runs a flight-tracking state machine over one simulator sample at a time. It moves flight_phase
' through PREFLIGHT, TAXI, TAKEOFF, LANDED and SHUTDOWN as the sample's ground, engine, speed and
' altitude values change. Before the phase branch, the method refreshes the status bar, stops on a
' wrong aircraft, does one-time setup, and records overspeed, stall and acceleration. Form-level
' fields carry state between calls: the Sector index into myFlight, one-shot message, damage and
' GPWS flags, and timestamps. After the branch it re-arms GPWS flags on climbs, retunes the
' TimerFSUIPCProcess polling interval and records fuel levels.
Imports Microsoft.FlightSimulator.SimConnect
Imports Devart.Data.SQLite
Imports DevExpress.XtraCharts
Imports System.Speech.Synthesis

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every value is read from s1 through late binding, so a member missing at run time raises an
    ''' exception from the line that uses it rather than a build error. The two Console lines only
    ''' write the payload station count and four payload values.
    ''' </summary>
    Sub check_flight_data(ByVal s1 As Object)
        Console.WriteLine("Payload Stations:" & s1.payloadstationcount)
        Console.WriteLine("Payload: " & s1.pay1 & ", " & s1.pay2 & ", " & s1.pay3 & ", " & s1.pay4)

        ' A local, so it starts as False on every sample; it keeps the end-of-leg message in
        ' LANDED to a single showing within this call.
        Dim msgShown As Boolean = False

        'we are connected and ready

        If Is_Connected Then
            ' Updated on each connected sample before any early exit below, so the bar shows the
            ' phase even when the aircraft or location check fails.
            barText1.Caption = "Connected: Phase - " & flight_phase.ToString
            update_status()
        End If

        Dim temp As String = ""
        ' True when any of the four engine flags is set; the phase branches use it to detect
        ' start-up before taxi and shutdown after landing.
        Dim enginesRunning As Boolean = s1.Engine1On Or s1.Engine2On Or s1.Engine3On Or s1.Engine4On

        ' A wrong aircraft stops the whole call here, so no phase can advance.
        ' NextMissionAllowedTimestamp limits the warning to one every 5 seconds instead of one per
        ' sample.
        If Not check_correct_aircraft() Then
            If (NextMissionAllowedTimestamp < Now) Then
                ' genFleet.FlightSimAircraft is the aircraft name shown to the user as the one to
                ' load.
                Mission("Incorrect Aircraft - load " & genFleet.FlightSimAircraft & " into Flight Sim!", 2, "AirHauler2 Message", False)
                NextMissionAllowedTimestamp = Now.AddSeconds(5)
            End If
            Exit Sub
        End If

        ' Phase 0 skips the first-run setup; any other phase runs it once, guarded by initialFlag.
        If flight_phase = 0 Then

        Else
            If Not initialFlag Then
                '-------------------------------------------------------------------------------
                'THE FIRST TIME WE LOAD UP WE WILL SET UP PRE-FLIGHT and MESSAGE of the day ---
                '-------------------------------------------------------------------------------

                If TypeRatingFlag Then
                    temp = "Welcome to your AirHauler Type Rating Flight..." & newLineChar & "Start up and Taxi your aircraft, then Take Off!"
                Else
                    temp = "Welcome to your AirHauler Flight..." & newLineChar & " Start up and Taxi!"
                End If
                Mission(temp, 10, "AirHauler2 Message", False)
                update_status()

                'Initialize Phys-State values.. just to keep the compiler silent

                prevLat = s1.latitude
                PrevLon = s1.longitude
                PrevAlt = s1.altitude
                PrevRAWAlt = s1.altitude
                PrevRAWLat = s1.latitude
                PrevRAWLon = s1.longitude

                'Do fleet failure checks

                do_failure()
                ' do_failure and do_check_failure run here once, before any phase logic.
                ' do_failure runs again after a landing with more than 50 damage.
                do_check_failure()


                'Set SLEW to false on the first run

                If Not is_XP And Not is_MFS Then
                    ' Slew is changed only for simulators other than X-Plane and MFS, and only
                    ' once per run via SetSLEW. The value is written back to the user aircraft
                    ' through SimConnect, using sc1Global under DEFINITIONS.Struct1.
                    If SetSLEW = False Then
                        sc1Global.IS_SLEW_ALLOWED = 0
                        fsx_simconnect.SetDataOnSimObject(DEFINITIONS.Struct1, SimConnect.SIMCONNECT_OBJECT_ID_USER, SIMCONNECT_DATA_SET_FLAG.DEFAULT, sc1Global)
                        SetSLEW = True
                    End If
                End If

                'Set fuel

                If is_MFS Then
                    ' Under MFS, unless PreventPayload is set, myFleet.FuelCurrentUSG is pushed
                    ' into the simulator once at start.
                    If PreventPayload = False Then
                        set_fuel_MFS_test(myFleet.FuelCurrentUSG)
                    End If
                End If

                ' Set last, so the whole block above runs a single time per run.
                initialFlag = True
            Else

            End If
        End If

        ' The elapsed-second counters advance only while the sim is unpaused, counting from
        ' ZuluLaunchTime to the sample's Zulu time. During a pause they keep their last value.
        If s1.Paused = 0 Then
            secondCounter = DateDiff(DateInterval.Second, ZuluLaunchTime, CDate(s1.ZuluTime))
            secondCounter2 = DateDiff(DateInterval.Second, ZuluLaunchTime, CDate(s1.ZuluTime))
        Else
            'Pause button pressed?


        End If

        'OVERSPEED CHECKING ROUTINE

        If Overspeed = 1 And OverspeedFlag = False Then
            ' Overspeed and Stall are each penalised once: the sector is marked and the aircraft
            ' loses 5 percent via deduct_damage_percentage. The flag then blocks repeats until it
            ' is cleared; OverspeedFlag is cleared when the en-route message is shown.
            myFlight(Sector).Overspeed = True
            Mission("Warning - Overspeed!", 15, "AirHauler2 Message", False)
            deduct_damage_percentage(myFleetId, 5)
            OverspeedFlag = True
        End If

        If Stall = 1 And StallFlag = False Then
            myFlight(Sector).Stall = True
            Mission("Warning - Stall!", 15, "AirHauler2 Message", False)
            deduct_damage_percentage(myFleetId, 5)
            StallFlag = True
        End If

        ' Each crashed sample overwrites the previous-position fields with the current position,
        ' and the acceleration peak is not updated.
        If s1.Crashed = True Then
            'just hang on to the original crash point and continue
            prevLat = s1.latitude
            PrevLon = s1.longitude
            PrevRAWAlt = s1.altitude
            PrevRAWLat = s1.latitude
            PrevRAWLon = s1.longitude

        Else
            ' Peak acceleration is the absolute SimRate divided by 256, with 0 treated as 1. For
            ' example, SimRate 1024 gives 4, which replaces Accel only if it is larger.
            Dim RawAcc As Double = Math.Abs((SimRate / 256))
            If RawAcc = 0 Then RawAcc = 1

            If RawAcc > myFlight(Sector).Accel Then
                myFlight(Sector).Accel = RawAcc
            End If
        End If

        ' Only the branch for the current phase runs. A phase set inside a branch takes effect on
        ' the next sample, so one sample never passes through two branches.
        Select Case flight_phase
            Case Flight_Phases.PREFLIGHT
                msgShown = False
                ' Like the aircraft check, a wrong location exits the whole call. This skips the
                ' GPWS re-arming, the interval tuning and the fuel recording at the end.
                If Not check_correct_location() Then
                    If (NextMissionAllowedTimestamp < Now) Then
                        Mission("Incorrect Location - Departure Airport should be " & myFleet.Location & "!", 2, "AirHauler2 Message", False)
                        NextMissionAllowedTimestamp = Now.AddSeconds(5)
                    End If
                    Exit Sub
                End If

                ' Runs on every PREFLIGHT sample: with an engine running, the fuel purchase and
                ' finish buttons are hidden and lblNoLoad is shown; with all engines off, the
                ' reverse.
                If enginesRunning = True Then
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


                ' Taxi starts once the parking brake is released with an engine running and ground
                ' speed above 1. Only this path sets the type-rating target altitude.
                If s1.ParkingBrakePosition = 0 And enginesRunning And s1.GroundVel > 1 Then
                    taxiStartTime = s1.ZuluTime
                    myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)

                    flight_phase = Flight_Phases.TAXI
                    temp = "Taxi and Take Off!"

                    'Gather the initial Altitude
                    TypeRatingINITIAL_ALT = s1.altitude

                    'add - depending on the size of the aircraft MTOW 

                    Dim tempAlt As Integer = 0
                    ' The climb target is a random number of hundreds of feet, chosen by MTOW
                    ' band, added to the start altitude rounded to hundreds. Example: MTOW 40000
                    ' and a draw of 30 give 3000; a start altitude of 1234 adds CInt(12.34)*100 =
                    ' 1200, so TypeRatingAlt is 4200.
                    If myFleet.MTOW < 50000 Then
                        tempAlt = fn_getRandom(28, 35)

                    ElseIf myFleet.MTOW < 150000 Then
                        tempAlt = fn_getRandom(42, 58)
                    Else
                        tempAlt = fn_getRandom(55, 80)
                    End If

                    ' A start altitude of exactly 0 is treated as 1000, which adds 1000 to the
                    ' target.
                    If TypeRatingINITIAL_ALT = 0 Then
                        TypeRatingINITIAL_ALT = 1000
                    End If

                    TypeRatingAlt = tempAlt * 100
                    TypeRatingAlt += CInt(TypeRatingINITIAL_ALT / 100) * 100

                    Mission(temp, 0, "AirHauler2 Message", False)
                    update_status()
                    fn_play_ding()
                    ' Half-second polling while taxiing on the ground; on airborne samples the
                    ' tuning block after the Select Case replaces this value.
                    TimerFSUIPCProcess.Interval = (500)

                ElseIf enginesRunning And s1.GroundVel > 1 And s1.simOnGround = 0 Then
                    taxiStartTime = s1.ZuluTime
                    myFlight(Sector).startICAO = find_location(s1.latitude, s1.longitude, 1, False)

                    flight_phase = Flight_Phases.TAXI
                    temp = "Taxi and Take Off!"
                    Mission(temp, 0, "AirHauler2 Message", False)
                    update_status()
                    fn_play_ding()
                    TimerFSUIPCProcess.Interval = (1000)

                    'in case we dont record another time
                    If fuelLoaded Then record_fuel_levels()
                End If

            Case Flight_Phases.TAXI
                ' Every TAXI sample hides the fuel and finish buttons, even if PREFLIGHT showed
                ' them.
                btnBuyFuel.Visible = False
                btnFinishFlightMonitoring.Visible = False
                lblNoLoad.Visible = True


                ' Failure checks start as soon as the wheels leave the ground, before the 300 ft
                ' AGL takeoff threshold below.
                If s1.simOnGround = 0 Then Check_FAILURE_Data()

                ' Takeoff is declared only off the ground and above 300 ft AGL, so short hops
                ' during the roll stay in TAXI. Takeoff fuel in pounds and gallons is stored next
                ' to the touchdown fuel values written at landing.
                If s1.simOnGround = 0 And s1.AltAboveGround > 300 Then
                    takeOffTime = s1.ZuluTime
                    myFlight(Sector).FuelTO = s1.Fuel_Total_Quantity_Lbs
                    myFlight(Sector).FuelTOGallons = s1.Fuel_Total_Quantity_Gallons

                    'set to 1 for takeoff - before G-Forces get tripped
                    myFlight(Sector).minGForce = 1
                    myFlight(Sector).maxGForce = 1

                    flight_phase = Flight_Phases.TAKEOFF
                    TimerFSUIPCProcess.Interval = (1000)

                    Dim myFleet2 As FleetAircraft
                    ' A fresh FleetAircraft for myFleetId is loaded and saved with IsFlying True;
                    ' myFleet itself is not changed here.
                    myFleet2 = New FleetAircraft(myFleetId)

                    myFleet2.IsFlying = True
                    myFleet2.Save()

                    'determine type rating departure
                    If TypeRatingFlag Then
                        ' The type-rating result compares this departure ICAO with the arrival
                        ' ICAO.
                        TRDepartureICAO = find_location(s1.latitude, s1.longitude, 1, False)
                    End If

                    update_status()
                    ' Clearing Msg_EnRouteFlag lets TAKEOFF show its en-route message once.
                    Msg_EnRouteFlag = False
                    fn_play_ding()
                Else
                    ' If every engine stops before takeoff, the phase returns to PREFLIGHT after
                    ' saving zero damage and the shutdown location.
                    If enginesRunning = False Then
                        update_aircraft(0, False)
                        update_aircraft_Shutdown_location()
                        flight_phase = Flight_Phases.PREFLIGHT
                    End If
                End If
                ' Gives the time-jump check in TAKEOFF the last TAXI sample's Zulu time to compare
                ' against.
                LastTime = s1.ZuluTime


            Case Flight_Phases.TAKEOFF
                ' Re-armed on every airborne sample, so the maintenance-hour deduction in LANDED
                ' runs once per landing, including the landing after a bounce.
                deducted_Maint_hours = False

                ' Shown once per takeoff. With missions loaded, the smallest Smuggling altitude
                ' limit is added to the text; a type-rating flight without missions gets an empty
                ' message.
                If Msg_EnRouteFlag = False Then
                    If myMissionId > 0 Then
                        Dim i As Integer = 0, alt As Integer = 0
                        ' Finds the smallest positive MaxAGL among Smuggling missions. A result of 0
                        ' means no altitude limit is shown.
                        For i = 0 To myMission.Length - 1
                            If myMission(i).type = MissionType.Smuggling Then
                                If alt = 0 Then
                                    alt = myMission(i).MaxAGL
                                Else
                                    If alt > myMission(i).MaxAGL And myMission(i).MaxAGL > 0 Then
                                        alt = myMission(i).MaxAGL
                                    End If
                                End If
                            End If
                        Next
                        If alt > 0 Then
                            temp = "En-Route - Fly this sector and land at your destination." & newLineChar & "  STAY BELOW " & alt.ToString & "ft AGL!!!"
                        Else
                            temp = "En-Route - Fly this sector and land at your destination"
                        End If
                    Else
                        If Not TypeRatingFlag Then
                            temp = "En-Route - Fly this sector and land at your destination"
                        Else
                            temp = ""
                        End If
                    End If


                    Mission(temp, 0, "AirHauler2 Message", False)
                    Msg_EnRouteFlag = True
                    ' Clearing OverspeedFlag here means an overspeed after takeoff is penalised
                    ' even if one was already counted earlier.
                    OverspeedFlag = False
                End If

                ' A Zulu jump of more than 300 seconds between samples shifts takeOffTime and
                ' taxiStartTime by the jump, so durations leave it out. Example: LastTime 12:00:00
                ' and a sample at 12:10:00 move both times 600 seconds later; a backward jump
                ' moves them earlier.
                If Math.Abs(DateDiff(DateInterval.Second, LastTime, CDate(s1.ZuluTime))) > 300 Then
                    takeOffTime = takeOffTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, CDate(s1.ZuluTime)))
                    taxiStartTime = taxiStartTime.AddSeconds(DateDiff(DateInterval.Second, LastTime, CDate(s1.ZuluTime)))
                End If
                LastTime = s1.ZuluTime
                ' Sampling is faster near the ground: 500 ms below 1000 ft AGL, 2000 ms above
                ' 20000 ft, otherwise 1000 ms. The tuning block after the Select Case can override
                ' this in the same call.
                If s1.AltAboveGround < 1000 Then
                    TimerFSUIPCProcess.Interval = (500)

                ElseIf s1.AltAboveGround > 20000 Then
                    TimerFSUIPCProcess.Interval = (2000)
                Else
                    TimerFSUIPCProcess.Interval = (1000)
                End If




                'check for Lower than Minimums
                'GPWS
                If UseGPWS And s1.AltAboveGround > 0 Then
                    ' A change of more than 1000 ft from the previous AGL reading counts as a jump
                    ' and plays nothing. alt_Check is still updated, so the next sample compares
                    ' normally.
                    If Math.Abs(alt_Check - s1.AltAboveGround) > 1000 Then
                    Else
                        If s1.VSI < -10 Then
                            ' At most one call-out plays per sample, highest threshold first, and
                            ' only while VSI is below -10. The chain stops at the first threshold
                            ' not yet played, so none is skipped. Example: falling from 450 ft to
                            ' 30 ft with Minimums and 500 already played gives 100 now, then 50,
                            ' 40 and 30 on later samples.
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
                    alt_Check = s1.AltAboveGround
                End If

                'gather positive pitch/bank/VSI/speed/ALT/GForce numbers

                If Math.Abs(s1.PitchAngle) > Math.Abs(myFlight(Sector).MaxPitch) Then
                    myFlight(Sector).MaxPitch = s1.PitchAngle
                End If

                If Math.Abs(s1.BankAngle) > Math.Abs(myFlight(Sector).MaxRoll) Then
                    myFlight(Sector).MaxRoll = s1.BankAngle
                End If

                If Math.Abs(s1.VSI) > Math.Abs(myFlight(Sector).MaxVSI) Then
                    myFlight(Sector).MaxVSI = s1.VSI
                End If

                If s1.speed > myFlight(Sector).MaxSpeed Then
                    myFlight(Sector).MaxSpeed = s1.speed
                End If

                If s1.altitude > myFlight(Sector).MaxAlt Then
                    myFlight(Sector).MaxAlt = s1.altitude
                End If

                ' minGForce and maxGForce start at 1 at takeoff, so they only record swings below
                ' and above 1 g.
                If s1.gForce < myFlight(Sector).minGForce Then
                    myFlight(Sector).minGForce = s1.gForce
                End If

                If s1.gForce > myFlight(Sector).maxGForce Then
                    myFlight(Sector).maxGForce = s1.gForce
                End If

                'CHECK FOR OVER-PITCH / OVER BANK
                'check for cargo damage
                Dim VARS_cargo_damage_multiplier As Single

                ' Fragile cargo scales every attitude limit by 0.7 and divides the touchdown VSI
                ' by 0.7. Non-fragile limits are a bank warning at 40 degrees, damage beyond 45
                ' and heavy damage at 90; fragile limits are 28, 31.5 and 63.
                If local_HasFragile Then
                    VARS_cargo_damage_multiplier = 0.7
                Else
                    VARS_cargo_damage_multiplier = 1
                End If

                ' The bank sound plays once on reaching the limit and re-arms when the bank falls
                ' back below it. GPWSBank still True at shutdown fails the type-rating bank check.
                If Math.Abs(s1.BankAngle) >= (40 * VARS_cargo_damage_multiplier) Then
                    If Not GPWSBank Then
                        GPWSBank = True
                        Fn_play_Sound("BankAngle")
                    End If
                Else
                    GPWSBank = False
                End If

                ' Cargo damage from pitch and from bank is applied at most once each. The first
                ' sample past the lower limit decides the amount: 30 from the heavy limit up, 10
                ' otherwise. A later, steeper attitude adds nothing.
                If Not cargoDamagePitch Then
                    If Math.Abs(s1.PitchAngle) > (45 * VARS_cargo_damage_multiplier) Then
                        If Math.Abs(s1.PitchAngle) >= (90 * VARS_cargo_damage_multiplier) Then
                            update_cargo_damage(30)
                        Else
                            update_cargo_damage(10)
                        End If
                        cargoDamagePitch = True
                    End If
                End If

                If Not CargoDamageBank Then
                    If Math.Abs(s1.BankAngle) > (45 * VARS_cargo_damage_multiplier) Then
                        If Math.Abs(s1.BankAngle) >= (90 * VARS_cargo_damage_multiplier) Then
                            update_cargo_damage(30)
                        Else
                            update_cargo_damage(10)
                        End If
                        CargoDamageBank = True
                    End If
                End If

                'check for failures
                If TypeRatingFlag = False Then
                    Check_MISSION_Data()
                    Check_FAILURE_Data()
                Else
                    check_TYPE_RATING_Data()
                End If

                'check for landing

                If s1.simOnGround Then
                    s1.VSIOnTouchdown = s1.VSI
                    TimerFSUIPCProcess.Interval = (2000)
                    flight_phase = Flight_Phases.LANDED
                    LandedTime = s1.ZuluTime

                    LandedVSI = s1.VSIOnTouchdown
                    LandedSpeed = s1.speed
                    LandedSurface = s1.surfaceType
                    Dim geargood3 As Boolean = False


                    ' Gear counts as down only when all three gear values equal 16383; an aircraft
                    ' without retractable gear always counts as down.
                    If s1.GearNose = 16383 And s1.GearLeft = 16383 And s1.GearRight = 16383 Then
                        geargood3 = True
                    Else
                        geargood3 = False
                    End If

                    If Not hasRetractable Then
                        geargood3 = True
                    End If


                    myFlight(Sector).TDSpeed = LandedSpeed
                    myFlight(Sector).TDTime = LandedTime
                    myFlight(Sector).TDVSI = LandedVSI
                    myFlight(Sector).TOTime = takeOffTime

                    myFlight(Sector).TDPitch = s1.PitchAngle
                    myFlight(Sector).TDRoll = s1.BankAngle
                    myFlight(Sector).TDGearDown = geargood3
                    myFlight(Sector).FuelTD = s1.Fuel_Total_Quantity_Lbs
                    myFlight(Sector).FuelTDGallons = s1.Fuel_Total_Quantity_Gallons

                    myFlight(Sector).TDHeading = s1.heading
                    myFlight(Sector).TDWindHeading = s1.windHeading
                    myFlight(Sector).TDWindSpeed = s1.windSpeed
                    TimerFSUIPCProcess.Interval = (2000)
                    myFlight(Sector).Surface = fn_get_surface_from_id(s1.surfaceType)

                    update_status()
                    Msg_LandedFlag = False
                    fn_play_ding()
                    landing_string = ""
                    Dim desc As String
                    ' The arrival ICAO from the touchdown point is used in the reputation notes
                    ' and the surface check. In SHUTDOWN it is replaced by the shutdown location.
                    myFlight(Sector).endICAO = find_location(s1.latitude, s1.longitude, 1, False)


                    'determine type rating arrival
                    If TypeRatingFlag Then
                        TRArrivalICAO = myFlight(Sector).endICAO

                    End If

                    ' The touchdown VSI magnitude is divided by the cargo multiplier, so fragile
                    ' cargo grades harder: 350 becomes 500.
                    Dim temp3 As Single = Math.Abs(myFlight(Sector).TDVSI)
                    temp3 = temp3 / VARS_cargo_damage_multiplier

                    'check the Gear
                    If (Not geargood3 And retract_status = 1) And s1.GearIsRetractable = True And s1.surfaceType <> 2 Then
                        'you belly landed!
                        myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                        landing_string = "GEAR UP! Heavy Damage!"
                        desc = "Gear Up!"
                        'checking flag
                        TypeRatingGearUp = True
                    End If

                    ' Reputation penalties below get a multiplier of 2 on passenger flights and 1
                    ' otherwise.
                    Dim LandedvsPassMultiplier As Integer = 1
                    If isPax Then
                        LandedvsPassMultiplier = 2
                    End If

                    Dim LandedDangerousOrHeavier As Boolean = False

                    ' The belly-landing test is repeated so a gear-up landing keeps its 50 to 70
                    ' damage and skips the VSI bands. Water bands (surfaceType 2) sit 200 above
                    ' the land bands, each scaled by myMod, with Greaser and Smooth merged into
                    ' one band below 400.
                    If (Not geargood3 And retract_status = 1) And s1.GearIsRetractable = True And s1.surfaceType <> 2 Then
                        'belly landing already graded above
                    ElseIf s1.surfaceType = 2 Then 'water - slight shift up in VSI required
                        If temp3 < (400 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "a GREASER!"
                            desc = "Greaser"
                            TypeRatingLandingResult = True
                        ElseIf temp3 >= (400 * myMod) And temp3 < (600 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "Ok!"
                            desc = "Ok"
                            TypeRatingLandingResult = True
                        ElseIf temp3 >= (600 * myMod) And temp3 < (800 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 5)
                            landing_string = "quite a splash! Something broke..."
                            desc = "Positive"
                        ElseIf temp3 >= (800 * myMod) And temp3 < (1000 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(5, 10)
                            landing_string = "hard! Minor damage!"
                            desc = "Hard!"
                        ElseIf temp3 >= (1000 * myMod) And temp3 < (1200 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(10, 15)
                            landing_string = "very hard! Moderate Damage!"
                            desc = "Very Hard"
                            Company_add_rep(-0.5, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)

                        ElseIf temp3 >= (1200 * myMod) And temp3 < (1400 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(15, 49)
                            landing_string = "dangerous! Heavy Damage!"
                            desc = "Dangerous"
                            Company_add_rep(-0.7, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                            LandedDangerousOrHeavier = True

                        ElseIf temp3 >= (1400 * myMod) And temp3 < (1600 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                            landing_string = "titanic! Serious Damage!"
                            desc = "Serious"
                            Company_add_rep(-1, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                            LandedDangerousOrHeavier = True
                        ElseIf temp3 >= (1600 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                            landing_string = "catastrophic! Written Off!"
                            desc = "Catastrophic"
                            Company_add_rep(-2, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                            LandedDangerousOrHeavier = True
                        End If

                    Else

                        ' Land bands with myMod 1: below 100 is Greaser and below 200 is Smooth,
                        ' both without damage. 200 to 400 is Ok, and 400 to 600 is Positive with 1
                        ' to 5 damage. Hard, Very Hard, Dangerous and Serious follow in 200-wide
                        ' steps, and 1400 or more is Catastrophic with 70 to 100 damage. Example:
                        ' a non-fragile 350 is Ok; the same touchdown with fragile cargo (500) is
                        ' Positive.
                        If temp3 < (100 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "a GREASER!"
                            desc = "Greaser"
                            TypeRatingLandingResult = True
                        ElseIf temp3 < (200 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = 0
                            TypeRatingLandingResult = True
                            landing_string = "Smooth!"
                            desc = "Smooth"
                            TypeRatingLandingResult = True
                        ElseIf temp3 >= (200 * myMod) And temp3 < (400 * myMod) Then
                            ' The type-rating landing passes only in the first three land bands,
                            ' below 400 times myMod; TypeRatingLandingResult is only ever set True
                            ' by this grading.
                            myFlight(Sector).VARS_landing_damage = 0
                            landing_string = "Ok!"
                            desc = "Ok"
                            TypeRatingLandingResult = True
                        ElseIf temp3 >= (400 * myMod) And temp3 < (600 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(1, 5)
                            landing_string = "quite positive! You broke something..."
                            desc = "Positive"
                        ElseIf temp3 >= (600 * myMod) And temp3 < (800 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(5, 10)
                            landing_string = "hard! Minor damage!"
                            desc = "Hard!"
                        ElseIf temp3 >= (800 * myMod) And temp3 < (1000 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(10, 15)
                            landing_string = "very hard! Moderate Damage!"
                            desc = "Very Hard"
                            Company_add_rep(-0.5, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Very Hard Landing @ " & myFlight(Sector).endICAO, False)
                        ElseIf temp3 >= (1000 * myMod) And temp3 < (1200 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(15, 49)
                            landing_string = "dangerous! Heavy Damage!"
                            desc = "Dangerous"
                            Company_add_rep(-0.7, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Dangerous Landing @ " & myFlight(Sector).endICAO, False)
                            LandedDangerousOrHeavier = True
                        ElseIf temp3 >= (1200 * myMod) And temp3 < (1400 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(50, 70)
                            landing_string = "suicidal! Serious Damage!"
                            desc = "Serious"
                            Company_add_rep(-1, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Serious Damage Landing @ " & myFlight(Sector).endICAO, False)
                            LandedDangerousOrHeavier = True

                        ElseIf temp3 >= (1400 * myMod) Then
                            myFlight(Sector).VARS_landing_damage = fn_getRandom(70, 100)
                            landing_string = "catastrophic! Written Off!"
                            desc = "Catastrophic"
                            Company_add_rep(-2, LandedvsPassMultiplier, Now, "", pilot_Get_name(1) & " - Catastrophic Landing @ " & myFlight(Sector).endICAO, False)
                            LandedDangerousOrHeavier = True
                        End If
                    End If

                    'Bad Landings can immediately damage ENGINES
                    If LandedDangerousOrHeavier Then
                        ' Dangerous and worse landings set failures 10, 11 and 12 to draw*20+1. A
                        ' draw of 3 gives 61, and a result above 100 is capped at 100.
                        Dim in3 As Integer = fn_getRandom(0, 5)
                        in3 = (in3 * 20) + 1
                        If in3 > 100 Then
                            in3 = 100
                        ElseIf in3 = 0 Then
                            in3 = 1
                        End If
                        myFleet.set_failure(10, in3)
                        myFleet.set_failure(11, in3)
                        myFleet.set_failure(12, in3)
                        myFleet.Save()
                    End If
                    ' Damage above 50 sets one failure id drawn from fn_getRandom(0, 15): ids
                    ' below 10 get value 1 and the others get 100. do_failure then applies fleet
                    ' failures as it does at start-up.
                    If myFlight(Sector).VARS_landing_damage > 50 Then
                        failType = fn_getRandom(0, 15)
                        Dim in2 As Integer = 0

                        If failType < 10 Then
                            in2 = 1
                        Else
                            in2 = 100
                        End If

                        myFleet.set_failure(failType, in2)
                        myFleet.Save()

                        'fail specific systems on dangerous landings

                        do_failure()
                    End If

                    ' The short grade is stored with the sector; landing_string holds the longer
                    ' text shown in LANDED.
                    myFlight(Sector).TDDesc = desc

                    'Write the surface match here
                    Dim t As Integer = check_surface_damage(myFlight(Sector).endICAO, s1.surfaceType)
                    If t > 0 Then
                        temp = "Surface: "
                        landing_string = landing_string & newLineChar & temp & fn_get_surface_from_id(s1.surfaceType) & " (" & t.ToString & "%)"
                    End If

                    myFlight(Sector).VARS_landing_damage += t
                    myFlight(Sector).SurfaceDamage = t
                    update_aircraft(myFlight(Sector).VARS_landing_damage, True)
                End If

                ' WideFS sessions skip the airborne fuel-level check.
                If Not isWideFS Then check_fuel_levels()

            Case Flight_Phases.LANDED

                ' LANDED turns fuel recording back on for the end of the call.
                SupressFuelCheck = False
                ' The landing message with its grade shows once per landing; the autosave is
                ' cleared and its checkbox unticked at the same time.
                If Msg_LandedFlag = False Then
                    temp = "Landed! - Taxi and park! " & newLineChar & "Landing was "
                    Mission(temp & landing_string, 0, "AirHauler2 Message", False)
                    Msg_LandedFlag = True


                    Clear_Autosave()
                    chkAutoSave.Checked = False

                End If

                If TypeRatingFlag Then check_TYPE_RATING_Data()

                ' With all engines off after landing, the phase moves to SHUTDOWN and the
                ' end-of-leg work runs once: position, heading, elevation and location are saved,
                ' fuel is updated, and the sector record is finished.
                If Not enginesRunning Then
                    flight_phase = Flight_Phases.SHUTDOWN
                    TimerFSUIPCProcess.Interval = (2000)
                    Dim FleetOnGround As New FleetAircraft(myFleetId)
                    FleetOnGround.IsFlying = False
                    FleetOnGround.Lat = s1.latitude
                    FleetOnGround.Lon = s1.longitude
                    FleetOnGround.Elev = s1.altitude
                    FleetOnGround.Heading = s1.heading
                    FleetOnGround.Location = find_location(s1.latitude, s1.longitude, 1, False)
                    FleetOnGround.Save()
                    update_status()

                    shutdownTime = s1.ZuluTime

                    fn_play_ding()
                    update_fuel_level(True)

                    Dim temp21 As String = update_aircraft_Shutdown_location()
                    myFlight(Sector).endICAO = temp21
                    genFleet.Location = temp21
                    ' RL_TimeTaken is the sample's elapsed time, while TimeTaken counts the
                    ' minutes from takeoff to touchdown of this sector only.
                    myFlight(Sector).RL_TimeTaken = s1.ElapsedTime

                    'Time Taken to complete (min)
                    myFlight(Sector).TimeTaken = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    ' The cargo on board is read for the fleet aircraft, and the passenger count
                    ' and satisfaction for the sector are set to zero.
                    myFlight(Sector).CargoOnboard = Fleet_Get_Cargo_Onboard(myFleetId)
                    myFlight(Sector).NumPax = 0
                    myFlight(Sector).PaxSat = 0
                    If deducted_Maint_hours = False Then
                        'DEDUCT MAINTENANCE CHECK times!
                        'Maintenance Check Calculations

                        '3. Modify 
                        '   50_hour_check
                        '   100_hour_check
                        '   annual_check
                        '     by the hours flown on this leg (add hours to check against)

                        Dim hours_flown As Double = 0
                        ' Hours come from this sector plus every earlier sector of the run, each
                        ' from its takeoff-to-touchdown minutes. Example: 90 minutes now and an
                        ' earlier 30 minute leg give 2.0 hours, taking TimeTo50HourCheck from 10.5
                        ' to 8.5. Counters are rounded to two places and stop at 0.
                        hours_flown = myFlight(Sector).TimeTaken / 60
                        ' Earlier touch-and-go legs count too.
                        For i As Integer = 0 To Sector - 1
                            hours_flown += DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime) / 60
                        Next


                        'deduct maintenance hours
                        FleetOnGround.TimeTo50HourCheck = Math.Round(FleetOnGround.TimeTo50HourCheck - hours_flown, 2)
                        FleetOnGround.TimeTo100HourCheck = Math.Round(FleetOnGround.TimeTo100HourCheck - hours_flown, 2)
                        FleetOnGround.TimeToAnnualCheck = Math.Round(FleetOnGround.TimeToAnnualCheck - hours_flown, 2)
                        If FleetOnGround.TimeTo50HourCheck < 0 Then FleetOnGround.TimeTo50HourCheck = 0
                        If FleetOnGround.TimeTo100HourCheck < 0 Then FleetOnGround.TimeTo100HourCheck = 0
                        If FleetOnGround.TimeToAnnualCheck < 0 Then FleetOnGround.TimeToAnnualCheck = 0
                        FleetOnGround.Save()
                        deducted_Maint_hours = True
                    End If

                    Dim RepatEnable = False
                    Dim RepatEnable2 = False
                    ' Messages, landing fees, base activity, Nomad jobs and parts generation
                    ' happen only for a landing at an airport; an off-airport landing gets the
                    ' recovery message instead.
                    If Not check_off_airport() Then
                        If TypeRatingFlag Then
                            If is_MFS Then
                                temp = "This concludes the Flight Rating test" & newLineChar & "Please Alt-Tab back to AirHauler 2"
                            Else
                                temp = "This concludes the Flight Rating test" & newLineChar & "Please close FS and Alt-Tab back to AirHauler 2"
                            End If
                        Else


                            ' Landing fees are billed only for normal flights, at the shutdown
                            ' location.
                            fleet_bill_landing_fees(1, myFleetId, temp21, Now)

                            Dim fstext = "FSX/P3D"
                            If is_XP Then fstext = "X-Plane"

                            temp = "Alt-Tab back to AirHauler to offload/load cargo and Fuel!" & newLineChar & "AH Recommends closing " & fstext & " between Flights/Jobs!"

                            If is_MFS Then

                                temp = "Alt-Tab back to AirHauler to offload/load cargo and Fuel!" & newLineChar & "You can now Return to the MFS Main Menu."

                            End If
                            genFleet.Location = update_aircraft_Shutdown_location()
                        End If

                        If msgShown = False Then
                            Mission(temp, 0, "AirHauler2 Message", False)
                            msgShown = True
                        End If

                        ' An owned base at the shutdown location has its LastActivity set to the
                        ' current UTC time.
                        If Base_check_base_owned(temp21, False) Then
                            Dim [myBase] As New clsBase(temp21.ToString)
                            [myBase].LastActivity = CDate(Now).ToUniversalTime
                            [myBase].Save()
                        End If

                        generate_Nomad_jobs()

                        generate_parts_async(temp21)
                    Else
                        temp = "You've landed outside the airport boundary!" & newLineChar & "Alt-Tab for recovery options!"
                        Mission(temp, 0, "AirHauler2 Message", False)
                    End If

                    'update the log
                    Try
                        ' Any exception from update_flight_log is discarded, so the button restore
                        ' and the X-Plane position save below still run.
                        update_flight_log(Sector)
                    Catch ex As Exception
                    End Try

                    RWTime = 0

                    'if it is NOT ENABLED - enable the Buy Fuel button
                    If btnBuyFuel.Visible = False Then
                        btnBuyFuel.Visible = True
                        btnFinishFlightMonitoring.Visible = True
                        lblNoLoad.Visible = False
                    End If

                    If is_XP Then
                        ' On X-Plane, the local X, Y and Z position is also stored for the fleet
                        ' aircraft.
                        XP_Set_XYZ(myFleetId, s1.localX, s1.localY, s1.localZ)
                    End If
                Else
                    ' A bounce above 200 ft AGL logs the current sector and opens a new one that
                    ' starts at the landing airport. It goes back to TAKEOFF, with g-force
                    ' extremes reset to 1 and TOTime taken from this new takeoff.
                    If s1.simOnGround = 0 And s1.AltAboveGround > 200 Then
                        'bounced into the air - can't Land our aircraft like that!
                        flight_phase = Flight_Phases.TAKEOFF
                        Msg_LandedFlag = False
                        update_status()
                        fn_play_ding()
                        Dim ICAO2 As String = myFlight(Sector).endICAO
                        'clear down the previous flight and record it
                        update_flight_log(Sector)

                        ' The finished sector is logged before Sector is incremented. ReDim
                        ' Preserve keeps the earlier sectors, so the maintenance loop in LANDED
                        ' can count them.
                        Sector += 1
                        ReDim Preserve myFlight(Sector)
                        takeOffTime = s1.ZuluTime
                        myFlight(Sector).TOTime = takeOffTime
                        myFlight(Sector).startICAO = ICAO2
                        myFlight(Sector).minGForce = 1
                        myFlight(Sector).maxGForce = 1
                    End If
                End If

            Case Flight_Phases.SHUTDOWN

                ' Restarting engines after shutdown starts a new sector from the last arrival ICAO
                ' and returns to PREFLIGHT, so one session can fly several legs. While the engines
                ' stay off, mission completion is checked on every sample.
                If enginesRunning Then
                    flight_phase = Flight_Phases.PREFLIGHT

                    Msg_LandedFlag = False
                    Dim ICAO3 As String = myFlight(Sector).endICAO
                    Sector += 1
                    ReDim Preserve myFlight(Sector)
                    myFlight(Sector).startICAO = ICAO3


                Else
                    check_MISSION_Completion()

                End If


                'launch TYPE RATING result here

                If TypeRatingFlag Then
                    ' The timer is disabled before the modal result dialog, so no more samples are
                    ' processed while it is open.
                    TimerFSUIPCProcess.Enabled = False
                    Dim failed As Boolean = False
                    Dim FailText As String = "Type Rating Notes: " & vbCrLf & vbCrLf

                    Dim myRes As New frmTypeRatingResult
                    myRes.Parent = Me.Parent
                    myRes.StartPosition = FormStartPosition.CenterParent

                    ' Each check ticks its box on a pass and adds a note on a fail.
                    ' TypeRatingStage must be above 1 for the climb and above 3 for handling.
                    If TypeRatingStage > 1 Then
                        myRes.chkClimb.Checked = True
                    Else
                        failed = True
                        FailText = FailText & "Initial Climb-out failed." & vbCrLf & vbCrLf
                    End If

                    If TypeRatingStage > 3 Then
                        myRes.chkHandling.Checked = True
                    Else
                        failed = True
                        FailText = FailText & "General Handling portion failed." & vbCrLf & vbCrLf
                    End If

                    If TypeRatingLandingResult Then
                        myRes.chkLanding.Checked = True
                    Else
                        failed = True
                        FailText = FailText & "Landing VSI too high: " & FormatNumber(myLDVSI, 1) & vbCrLf & vbCrLf
                    End If

                    If Not OverspeedFlag Then
                        myRes.chkOverspeed.Checked = True
                    Else
                        failed = True
                        FailText = FailText & "Overspeed Occurred." & vbCrLf & vbCrLf
                    End If

                    If Not StallFlag Then
                        myRes.chkStall.Checked = True
                    Else
                        failed = True
                        FailText = FailText & "Aircaft Stalled." & vbCrLf & vbCrLf
                    End If

                    ' Bank passes only if the warning flag is clear and the largest roll magnitude
                    ' stayed below 40 degrees, a limit that fragile cargo does not scale.
                    If Not GPWSBank AndAlso Math.Abs(myFlight(Sector).MaxRoll) < 40 Then
                        myRes.chkBank.Checked = True
                    Else
                        failed = True
                        FailText = FailText & "Bank Angle too high!" & vbCrLf & vbCrLf
                    End If


                    If Not cargoDamagePitch Then
                        myRes.chkPitch.Checked = True
                    Else
                        failed = True
                        FailText = FailText & "Pitch Angle too high!" & vbCrLf & vbCrLf
                    End If

                    If TypeRatingGearUp Then
                        If s1.GearIsRetractable = False Then
                            failed = False
                        Else
                            failed = True
                            myRes.chkGear.Checked = False
                            FailText = FailText & "Gear up on landing!" & vbCrLf & vbCrLf
                        End If
                    Else
                        myRes.chkGear.Checked = True
                    End If

                    ' Departure and arrival ICAO must match, so the test has to be flown from and
                    ' back to one airport.
                    If TRDepartureICAO <> TRArrivalICAO Then
                        failed = True
                        myRes.chkAirport.Checked = False
                        FailText = FailText & "Departed " & TRDepartureICAO & " but arrived at " & TRArrivalICAO & "." & vbCrLf & vbCrLf
                    Else
                        myRes.chkAirport.Checked = True
                    End If

                    If Not failed Then
                        FailText = "Congratulations - you passed with no issues!"
                    End If

                    myRes.MemoEdit1.Text = FailText
                    If failed = True Then
                        myRes.LabelControl1.Text = "You Failed the Flight Test!"

                    Else
                        ' A pass adds the type rating to pilot 1 with the current time, plays a
                        ' cheer, and refreshes the personal form's list if that form is open.
                        Dim myPil As New Pilot(1)

                        myPil.Add_Type_Rating(typeRatingTestType, Now)

                        Fn_play_Sound("crowdcheer")

                        If isMyPersonalOpen Then
                            myPersonalFrm.populate_Type_Ratings()
                        End If

                    End If

                    myRes.StartPosition = FormStartPosition.CenterParent
                    myRes.TopMost = True

                    myRes.ShowDialog()
                    myRes.Dispose()

                End If

        End Select

        ' While climbing, each GPWS call-out re-arms once AGL rises above its threshold, so the
        ' next descent plays it again. This runs in every phase.
        If s1.VSI > 0 Then
            If s1.AltAboveGround > Minimums And GPWSMin = True Then
                GPWSMin = False
            End If
            If s1.AltAboveGround > 500 And GPWS500 = True Then
                GPWS500 = False
            End If
            If s1.AltAboveGround > 100 And GPWS100 = True Then
                GPWS100 = False
            End If
            If s1.AltAboveGround > 50 And GPWS50 = True Then
                GPWS50 = False
            End If
            If s1.AltAboveGround > 40 And GPWS40 = True Then
                GPWS40 = False
            End If
            If s1.AltAboveGround > 30 And GPWS30 = True Then
                GPWS30 = False
            End If
            If s1.AltAboveGround > 20 And GPWS20 = True Then
                GPWS20 = False
            End If
            If s1.AltAboveGround > 10 And GPWS10 = True Then
                GPWS10 = False
            End If
        End If

        ' Final interval tuning overrides the phase branches: 4000 ms above 10000 ft AGL, 2000 ms
        ' above 1000 ft, 200 ms when airborne below 1000 ft, and 2000 ms with simOnGround -1 and
        ' no engine running. On the ground with an engine running, or at exactly 1000 ft, none of
        ' these match and the phase's value stays.
        If s1.AltAboveGround > 10000 Then
            TimerFSUIPCProcess.Interval = 4000
        ElseIf s1.AltAboveGround > 1000 Then
            TimerFSUIPCProcess.Interval = 2000
        ElseIf s1.AltAboveGround < 1000 And s1.simOnGround = 0 Then
            TimerFSUIPCProcess.Interval = 200
        ElseIf s1.simOnGround = -1 And (Not (s1.Engine1On Or s1.Engine2On Or s1.Engine3On Or s1.Engine4On)) Then
            'trapping the situation where we have paused the sim
            'dont change the intervals until we have engine power
            TimerFSUIPCProcess.Interval = 2000
        End If

        ' When fuel is loaded, fuel levels are recorded on every sample that reaches this point,
        ' unless SupressFuelCheck is set.
        If Not SupressFuelCheck Then
            If fuelLoaded Then record_fuel_levels()
        End If

    End Sub

End Class
