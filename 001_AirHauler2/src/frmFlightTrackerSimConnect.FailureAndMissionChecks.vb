' Simulates in-flight failures and tracks mission progress for the flight-tracker form, using the
' sim state in s1 and form-level fields it shares with the rest of the class. Check_FAILURE_Data
' fires one pending failure once its trigger is met. The trigger is either climbing past 100 ft
' AGL after takeoff or a minute count since takeOffTime. It writes random severity levels into
' myFleet.failure, then hands off to do_failure. Check_MISSION_Data walks every mission record
' and, depending on its type, advances recon waypoints, scores smuggling altitude and light
' violations, or posts reposition time reminders.
Option Strict Off
Option Explicit On
Imports Microsoft.FlightSimulator.SimConnect
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Array
Imports System.Speech
Imports System.Media
Imports DevExpress.XtraEditors

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Does nothing unless hasFailure is set, and clears it after firing, so each armed failure is
    ''' applied at most once. Returns True on every path.
    ''' </summary>
    Function Check_FAILURE_Data()
        If hasFailure = True Then
            ' DateDiff with DateInterval.Minute counts minute boundaries crossed, not whole
            ' elapsed minutes. For example, 10:59:50 to 11:00:05 counts as 1.
            Dim timeElapsed As Integer = DateDiff(DateInterval.Minute, takeOffTime, s1.ZuluTime)
            Console.WriteLine("Time Elapsed: " & timeElapsed.ToString & ", " & failTime)
            If failOnTakeOff = True Then
                ' In takeoff mode the failure waits until the aircraft is airborne and more than
                ' 100 ft above ground, so it never fires on the runway.
                If s1.simOnGround = 0 And s1.AltAboveGround > 100 Then

                    Dim level As Integer = 0

                    ' Failure types below 10 are simple on/off entries and get level 1. Types 10
                    ' and up receive a graded severity instead.
                    If failType < 10 Then
                        level = 1
                        myFleet.failure(failType) = level
                    Else
                        ' Types 13 and 14 are treated as control failures. Every other type of 10
                        ' or above falls through to the engine branch.
                        If failType = 13 Or failType = 14 Then
                            'control
                            Dim chanceOfSingleFailureControl As Integer = fn_getRandom(1, 100)
                            ' A roll above 75 fails only the selected control. Otherwise both
                            ' entries 13 and 14 fail together at one shared level.
                            If chanceOfSingleFailureControl > 75 Then
                                'flaps or gear failure

                                Dim cLevel As Integer = fn_getRandom(0, 5)

                                ' Maps the 0 to 5 roll onto coarse steps: 0 gives 1, 2 gives 41, 4
                                ' gives 81. A roll of 5 gives 101, which the next line clamps to
                                ' 100.
                                cLevel = (cLevel * 20) + 1
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                myFleet.failure(failType) = cLevel

                            Else
                                'all cabled controls

                                Dim cLevel As Integer = fn_getRandom(0, 5)

                                cLevel = (cLevel * 20) + 1
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                ' Both control entries get the same level, so they degrade
                                ' together.
                                myFleet.failure(13) = cLevel
                                myFleet.failure(14) = cLevel

                            End If
                        Else
                            'engines
                            Dim chanceOfSingleFailureEngine As Integer = fn_getRandom(1, 100)
                            ' A roll above 75 fails only the selected engine. Otherwise entries
                            ' 10, 11 and 12 all fail at one shared stepped level.
                            If chanceOfSingleFailureEngine > 75 Then
                                'single engine failure

                                Dim cLevel As Integer = fn_getRandom(0, 100)
                                ' The single-engine level uses the full 0 to 100 roll instead of
                                ' 20-point steps. A roll of 0 becomes 1, so an entry that was
                                ' chosen to fail never ends at 0.
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                myFleet.failure(failType) = cLevel

                            Else
                                'all engines

                                Dim cLevel As Integer = fn_getRandom(0, 5)

                                cLevel = (cLevel * 20) + 1
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                ' All three engine entries receive the same level.
                                myFleet.failure(10) = cLevel
                                myFleet.failure(11) = cLevel
                                myFleet.failure(12) = cLevel

                            End If
                        End If
                    End If

                    ' The levels must already be written into myFleet.failure before do_failure
                    ' runs, so it sees the new values.
                    do_failure()

                    hasFailure = False

                    Fn_play_Sound("redalert")
                End If
            Else
                ' Timed mode uses a strict comparison. With failTime 30, the failure fires on the
                ' first check where the counted minutes reach 31. The level selection below
                ' repeats the takeoff branch exactly.
                If timeElapsed > failTime Then
                    Dim level As Integer = 0

                    If failType < 10 Then
                        level = 1
                        myFleet.failure(failType) = level
                    Else
                        If failType = 13 Or failType = 14 Then
                            'control
                            Dim chanceOfSingleFailureControl As Integer = fn_getRandom(1, 100)
                            If chanceOfSingleFailureControl > 75 Then
                                'flaps or gear failure

                                Dim cLevel As Integer = fn_getRandom(0, 5)

                                cLevel = (cLevel * 20) + 1
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                myFleet.failure(failType) = cLevel

                            Else
                                'all cabled controls

                                Dim cLevel As Integer = fn_getRandom(0, 5)

                                cLevel = (cLevel * 20) + 1
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                myFleet.failure(13) = cLevel
                                myFleet.failure(14) = cLevel

                            End If
                        Else
                            'engines
                            Dim chanceOfSingleFailureEngine As Integer = fn_getRandom(1, 100)
                            If chanceOfSingleFailureEngine > 75 Then
                                'single engine failure

                                Dim cLevel As Integer = fn_getRandom(0, 100)
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                myFleet.failure(failType) = cLevel

                            Else
                                'all engines

                                Dim cLevel As Integer = fn_getRandom(0, 5)

                                cLevel = (cLevel * 20) + 1
                                If cLevel > 100 Then cLevel = 100
                                If cLevel = 0 Then cLevel = 1

                                myFleet.failure(10) = cLevel
                                myFleet.failure(11) = cLevel
                                myFleet.failure(12) = cLevel

                            End If
                        End If
                    End If


                    ' Only the timed branch persists the fleet before applying the failure. The
                    ' takeoff branch calls do_failure without saving.
                    myFleet.Save()


                    do_failure()

                    hasFailure = False

                    Fn_play_Sound("redalert")
                End If
            End If
        Else
            'no failure
        End If
        ' The result is constant and carries no information about whether a failure fired.
        Return True
    End Function

    ''' <summary>
    ''' Runs a check on every mission slot each time it is called. Messages go through Mission, and
    ''' flags on the records stop one-off messages from repeating. Returns True on every path.
    ''' </summary>
    Function Check_MISSION_Data()
        Dim chosenOne As Integer = 0

        ' Fields are set on currentMission inside the With block. Many are also written directly
        ' to myMission(chosenOne), and the Reposition branch assigns the whole record back.
        For chosenOne = 0 To myMission.Length - 1
            Dim currentMission As MissionData = myMission(chosenOne)
            With currentMission
                ' Slots with an id of 0 or less are skipped entirely.
                If .id > 0 Then
                    ' Recon missions stop being processed here once .flag is set after the last
                    ' waypoint.
                    If (.type = MissionType.Recon) And Not (.flag) Then
                        ' waypoint
                        If Not (.CurrWP > myWaypoints.Length - 1) Then
                            Dim dist1 As Double = distance(myWaypoints(.CurrWP).M_Lat, myWaypoints(.CurrWP).M_Lon, s1.latitude, s1.longitude, "N")
                            ' Inside the waypoint's radius, arrivedFlag records that the aircraft
                            ' reached it, even if it is too high to count.
                            If myWaypoints(.CurrWP).M_MaxDistance > dist1 Then
                                .arrivedFlag = True
                                ' The photo only counts below the waypoint's maximum AGL. Above
                                ' it, the too-high message repeats on every call while inside the
                                ' radius.
                                If myWaypoints(.CurrWP).M_MaxAlt > s1.AltAboveGround Then
                                    Dim sound As Integer = fn_getRandom(1, 3)
                                    Fn_play_Sound("camera" & sound.ToString)
                                    Mission("Ok - I've got the shots I need from Waypoint " & myWaypoints(.CurrWP).Number & ", lets move on!", 0, "AirHauler2 Message", False)
                                    myWaypoints(.CurrWP).Reached = True
                                    myWaypoints(.CurrWP).Passed = True
                                    myWaypoints(.CurrWP).ReachedAlt = s1.AltAboveGround
                                    myWaypoints(.CurrWP).ReachedTime = Now
                                    ' Advancing CurrWP and clearing arrivedFlag makes the next
                                    ' call measure distance to the next waypoint.
                                    .CurrWP += 1
                                    .arrivedFlag = False
                                Else
                                    Mission("We're here, but we're too high!  Go lower and circle before we miss the shot!", 0, "AirHauler2 Message", False)
                                End If
                            Else
                                ' arrivedFlag stays set after leaving the radius, so this warning
                                ' repeats on every call until the aircraft returns and gets the
                                ' shot.
                                If .arrivedFlag = True Then
                                    Mission("What are you doing?  We're getting further away - get back to Waypoint " & myWaypoints(.CurrWP).Number.ToString & "!", 0, "AirHauler2 Message", False)
                                End If
                            End If
                        Else
                            ' Setting .flag makes the completion message post once and stops
                            ' further Recon processing for this mission.
                            If .flag = False Then
                                Mission("All Waypoints Complete - Return to " & Mission_get_EndICAO(myMissionId), 20, "AirHauler2 Message", False)
                                .flag = True
                            End If
                        End If
                    Else

                        ' Radar exposure is judged with a 10% margin. With MaxAGL 500, a bust
                        ' starts only above 550 ft AGL.
                        If (.type = MissionType.Smuggling) Then
                            ' stealth mission
                            If s1.AltAboveGround > (.MaxAGL * 1.1) Then
                                ' Only the first check above the limit counts a bust and stamps
                                ' LastEventTime. Later checks escalate by time instead.
                                If Not (.IsAGLBustedFlag) Then
                                    .AGLBusts += 1
                                    .IsAGLBustedFlag = True
                                    .LastEventTime = Now
                                    myMission(chosenOne).AGLBusts += 1
                                    myMission(chosenOne).IsAGLBustedFlag = True
                                    myMission(chosenOne).LastEventTime = Now

                                    ' The shown tally combines altitude and light busts against 3.
                                    ' In this method, failFlag is set only by the 120-second
                                    ' altitude rule below.
                                    Dim totalBusts = myMission(chosenOne).AGLBusts + myMission(chosenOne).LightsBusts

                                    Mission("Get DOWN!!! Get below " & CInt(.MaxAGL).ToString & " AGL!! They can see us on the radar!!!!! (" & totalBusts.ToString & "/3)", 20, "AirHauler2 Message", False)
                                Else
                                    ' While still too high, messages escalate with time since
                                    ' LastEventTime: after 30 s, after 60 s, then game over after
                                    ' 120 s. The 30 s and 60 s messages repeat on each call within
                                    ' their window.
                                    Dim totalBusts = myMission(chosenOne).AGLBusts + myMission(chosenOne).LightsBusts
                                    'Check if fail time has been exceedded -> set flag -> game over
                                    If .LastEventTime < Now.AddSeconds(-120) Then
                                        Mission("Game over man!!!  We're being tracked!!!!  We're going to get arrested!!! (" & totalBusts.ToString & "/3)", 20, "AirHauler2 Message", False)

                                        ' Game over also restamps LastEventTime, so if the
                                        ' aircraft stays high the 30/60/120-second cycle starts
                                        ' again.
                                        .AGLBusts += 1
                                        .failFlag = True
                                        myMission(chosenOne).failFlag = True
                                        myMission(chosenOne).AGLBusts += 1
                                        .LastEventTime = Now
                                        myMission(chosenOne).LastEventTime = Now
                                    Else
                                        If .LastEventTime < Now.AddSeconds(-60) Then
                                            Mission("Ohhh man - what are you doing??  You're going to get us busted for sure!!!", 20, "AirHauler2 Message", False)
                                        Else
                                            If .LastEventTime < Now.AddSeconds(-30) Then
                                                Mission("I told you to get DOWN below " & CInt(.MaxAGL).ToString & "ft AGL!!  Radar are going to see us!!!", 20, "AirHauler2 Message", False)
                                            End If
                                        End If
                                    End If
                                End If

                            Else
                                ' The recovery message is posted only when leaving a busted state.
                                ' The flag is then cleared on both copies.
                                If .IsAGLBustedFlag Then
                                    Mission("That's better, now stay down at this altitude!", 10, "AirHauler2 Message", False)
                                End If
                                .IsAGLBustedFlag = False
                                myMission(chosenOne).IsAGLBustedFlag = False
                            End If

                            ' LandingLightOn is compared with -1, the Visual Basic value of True.
                            ' The rule applies only to missions requiring lights off and only
                            ' above 170 ft AGL.
                            If s1.LandingLightOn = -1 And .lightsOff = True And s1.AltAboveGround > 170 Then
                                If Not (.IsLightsBusted) Then
                                    .LightsBusts += 1
                                    myMission(chosenOne).IsLightsBusted = True
                                    myMission(chosenOne).LightsBusts = .LightsBusts
                                    myMission(chosenOne).LastEventTime = Now

                                    Dim totalBusts = myMission(chosenOne).AGLBusts + myMission(chosenOne).LightsBusts
                                    ' The first lights bust and later ones get different messages.
                                    ' LastEventTime is shared with the altitude rule, so a lights
                                    ' bust also resets the altitude escalation clock.
                                    If .LightsBusts = 1 Then
                                        Mission("Turn those Lights off NOW!!!!  Are you trying get us busted??!!? (" & totalBusts.ToString & "/3)", 20, "AirHauler2 Message", False)
                                    Else
                                        Mission("Not again!!!  LIGHTS OFF!!!  Do you have a death wish or something??!!?", 20, "AirHauler2 Message", False)
                                    End If
                                    .IsLightsBusted = True
                                    .LastEventTime = Now
                                Else
                                    ' A continuing lights violation only nags after 120 s since
                                    ' the last event and has no further penalty here.
                                    If .LastEventTime < Now.AddSeconds(-120) Then
                                        Mission("You need to turn those lights off, or I'll take a hammer to the fuse board!", 20, "AirHauler2 Message", False)
                                    Else

                                    End If

                                End If


                            Else
                                ' Turning the lights off or descending to 170 ft AGL or below
                                ' clears the lights state.
                                If .IsLightsBusted Then
                                    Mission("Now keep those Lights OFF for the rest of the flight!", 10, "AirHauler2 Message", False)
                                End If
                                .IsLightsBusted = False
                                myMission(chosenOne).IsLightsBusted = False
                            End If
                        End If

                        ' Checked separately from the Smuggling test. Ferry missions get no
                        ' checks.
                        If (.type = MissionType.Reposition) Then
                            ' Absolute minutes since the last reminder. Reminders post only when
                            ' this exceeds 4, so roughly every five minutes.
                            Dim timespan As Integer = Math.Abs(DateDiff(DateInterval.Minute, .LastMessageTime, s1.ZuluTime))
                            If timespan > 4 Then

                                ' The deadline is takeoff time plus the minutes allowed for the
                                ' mission.
                                Dim accumulatedTimeAllowed As Date = takeOffTime.AddMinutes(.timeAllowed)

                                Dim timeToTeaElapsed As Integer = DateDiff(DateInterval.Minute, s1.ZuluTime, accumulatedTimeAllowed)

                                ' Example: takeoff 10:00, timeAllowed 90, sim time 11:00 gives 30
                                ' minutes to the deadline. Subtracting timeElapsed 0 leaves 30. A
                                ' negative result is reported as minutes overdue.
                                Dim timeLeft As Integer = timeToTeaElapsed - .timeElapsed
                                Dim outstring As String
                                If timeLeft < 0 Then
                                    outstring = "You are " & Math.Abs(timeLeft).ToString & " minutes overdue at your destination!"
                                Else
                                    outstring = "You have " & timeLeft.ToString & " minutes remaining to arrive at " & .toICAO & "!"
                                End If

                                Mission(outstring, 10, "AirHauler2 Message", False)
                                .LastMessageTime = s1.ZuluTime

                                ' Writes the updated record, including the new LastMessageTime,
                                ' back into the array.
                                myMission(chosenOne) = currentMission
                            Else

                            End If
                        Else
                            ' Ferry missions have no per-tick checks.
                            If (.type = MissionType.Ferry) Then

                            End If
                        End If
                    End If
                End If
            End With

            ' Every slot's completionFlag is cleared on each pass, including slots with id 0.
            myMission(chosenOne).completionFlag = False
        Next

        ' The result is constant, like Check_FAILURE_Data.
        Return True

    End Function

End Class
