' Receives simulator telemetry over UDP and runs the per-update checks for the type-rating test,
' scheduled aircraft failures and the active missions. Each receive thread blocks for one
' datagram, decodes it as ASCII, passes the text to XP_Parse_S1_Data, and then starts the next
' receive thread through NewInitialize. The check functions read s1 fields such as altitude,
' heading, ground state, AGL and Zulu time. They keep their progress between calls in form-level
' fields: TypeRatingStage and its latches, hasFailure, and the myMission and myWaypoints arrays.
' Their output is messages, sounds and failure values written to myFleet.
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.MapProviders
Imports GMap.NET
Imports System.IO.Ports
Imports System.Timers
Imports System.Xml.XPath
Imports DevExpress.XtraTreeList.Nodes
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTab
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGauges.Core.Drawing
Imports NAudio
Imports NAudio.CoreAudioApi
Imports NAudio.Wave
Imports System.Net
Imports AirHauler2.Module_MCDU
Imports System.Device.Location

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each thread started by NewInitialize reads one datagram and then starts a successor, so
    ''' while a single chain runs, packets are processed one at a time and in order.
    ''' </summary>
    Sub ReceiveMessages()
        Try

            ' Receive a message and write it to the console. 
            Dim receiveBytes As [Byte]() = Me.receivingUdpClient.Receive(Me.RemoteIpEndPoint)

            '//Convert to bitarray
            Dim myBitArray As New BitArray(receiveBytes)

            ' See if the data can be converted into an SimData object


            Dim returnData As String = System.Text.Encoding.ASCII.GetString(receiveBytes)
            ' latestPacket is stamped before parsing, so it records the arrival of a datagram even
            ' when the parser then throws.
            latestPacket = Now

            ' ASCII decoding turns any byte above 127 into '?', so the parser only ever sees 7-bit
            ' text.
            XP_Parse_S1_Data(returnData)

        Catch e As ObjectDisposedException
            ' Disposing the UDP client makes the blocked Receive throw this exception. Returning
            ' here skips NewInitialize, which ends the chain of receive threads.
            Return
        Catch e As Exception
            ' Other errors, such as an exception raised inside the parser, are only written to the
            ' console, and that packet's data is lost.
            Console.WriteLine(e.Message)
        End Try
        ' Started after the Try, so a failed Receive or parse still leads to a new thread.
        NewInitialize()
    End Sub
    Sub NewInitialize()

        ' ThreadReceive is overwritten on every call, so it only ever refers to the most recent
        ' receive thread.
        ThreadReceive = New System.Threading.Thread(AddressOf ReceiveMessages)
        ThreadReceive.Start()
    End Sub
    ''' <summary>
    ''' Sets fuelLoaded and returns True. lockGlobal is False again by the time the function
    ''' returns.
    ''' </summary>
    Function do_fuel_loading_from_array()

        lockGlobal = True

        lockGlobal = False
        fuelLoaded = True
        Return True
    End Function
    ''' <summary>
    ''' Every path returns True, so under the contract described below, callers treat the command as
    ''' finished after a single call.
    ''' </summary>
    Function SC_Add_Parked(ByVal a As Integer) As Object
        ' Returns TRUE is command is complete
        ' Returns FALSE if command needs to be run again next time around
        Return True
    End Function
    ''' <summary>
    ''' Returns True unconditionally, like SC_Add_Parked.
    ''' </summary>
    Function SC_Add_InFlight(ByVal a As Integer) As Object
        ' Returns TRUE is command is complete
        ' Returns FALSE if command needs to be run again next time around

        Return True
    End Function
    ''' <summary>
    ''' Returns True unconditionally, so it never asks to be run again.
    ''' </summary>
    Function SC_Update_InFlight(ByVal a As Integer) As Object
        ' Returns TRUE is command is complete
        ' Returns FALSE if command needs to be run again next time around

        Return True
    End Function

    ''' <summary>
    ''' Reads the simulator's Zulu time, but the result does not depend on it: the function always
    ''' returns True.
    ''' </summary>
    Function SC_Add_PaxSchedule(ByVal a As Integer) As Object

        Dim airTime As DateTime = s1.ZuluTime

        Return True
    End Function
    ''' <summary>
    ''' Returns True unconditionally.
    ''' </summary>
    Function SC_Update_PaxSchedule(ByVal a As Integer) As Object

        Return True
    End Function

    ''' <summary>
    ''' Runs the type-rating test as a stage machine held in TypeRatingStage. Stage 0 is a climb,
    ''' stages 1 to 3 are heading and altitude holds with heading windows tightening from 10 to 5 to
    ''' 3 degrees, and stage 4 is the landing. TypeRatingDing and TypeRatingMenu are latches reset
    ''' on each stage change, so the ding and the popup menu happen once per stage while the Mission
    ''' text repeats on every call. A stage advances at most once per call. From stage 5 on, no
    ''' branch matches and the ding latch is already set, so a call only returns True.
    ''' </summary>
    Function check_TYPE_RATING_Data()
        If TypeRatingFlag = True Then
            If TypeRatingDing = False Then
                fn_play_ding()
                TypeRatingDing = True
            End If
            ' Stage 0 passes as soon as altitude reaches the target, with no upper bound, and the
            ' first random heading is drawn at that moment.
            If TypeRatingStage = 0 Then
                If TypeRatingMenu = False Then
                    show_TR_Menu("Climb to " & TypeRatingAlt.ToString & "ft indicated", 15)
                    TypeRatingMenu = True
                End If
                Mission("Climb to " & TypeRatingAlt.ToString & "ft indicated", 0, "AirHauler2 Message", False)
                If s1.altitude >= TypeRatingAlt Then
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                    TypeRatingHeading = fn_getRandom(0, 359)
                End If
            ElseIf TypeRatingStage = 1 Then
                ' PadLeft prints headings as three digits, so 45 becomes "045". The altitude
                ' window is strict: for a 5000 ft target, only readings above 4900 and below 5100
                ' count.
                Mission("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & TypeRatingAlt.ToString & "ft indicated", 0, "AirHauler2 Message", False)
                ' Headings are compared with wrap past 360, so a target of 005 with a 10 degree
                ' window accepts headings above 355 and below 15.
                If s1.altitude > TypeRatingAlt - 100 And s1.altitude < TypeRatingAlt + 100 And
                       HeadingDiff(s1.heading, TypeRatingHeading) < 10 Then
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                    ' The new target moves in whole hundreds of feet. A draw of 1 lowers it by 500
                    ' ft, 6 leaves it unchanged (a new heading is still drawn), and 15 raises it
                    ' by 900 ft.
                    TypeRatingAlt += (fn_getRandom(1, 15) - 6) * 100
                    TypeRatingHeading = fn_getRandom(0, 359)
                End If
            ElseIf TypeRatingStage = 2 Then
                Mission("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & CInt(TypeRatingAlt).ToString & "ft indicated", 0, "AirHauler2 Message", False)
                If s1.altitude > TypeRatingAlt - 100 And s1.altitude < TypeRatingAlt + 100 And
                       HeadingDiff(s1.heading, TypeRatingHeading) < 5 Then
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                    ' This offset is (draw - 10) x 100, so a draw of 1 gives -900 ft and a draw of
                    ' 20 gives +1000 ft.
                    TypeRatingAlt += (fn_getRandom(1, 20) - 10) * 100
                    TypeRatingHeading = fn_getRandom(0, 359)

                End If
            ElseIf TypeRatingStage = 3 Then

                Mission("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & CInt(TypeRatingAlt).ToString & "ft indicated", 0, "AirHauler2 Message", False)
                If s1.altitude > TypeRatingAlt - 100 And s1.altitude < TypeRatingAlt + 100 And
                       HeadingDiff(s1.heading, TypeRatingHeading) < 3 Then
                    ' Stage 3 sets no new targets, so passing it leads straight into the landing
                    ' stage with the current altitude and heading.
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                End If

            ElseIf TypeRatingStage = 4 Then
                'Land at departure airport 
                If s1.simOnGround = -1 Then
                    ' A value of -1 is VB's True, so stage 4 ends at any touchdown. The airport
                    ' and landing grade named in the message are not tested in this function.
                    TypeRatingStage += 1
                Else
                    If TypeRatingMenu = False Then
                        show_TR_Menu("Land at departure airport. (" & TRDepartureICAO & ")" & newLineChar & "OK landing or better required!", 15)
                        TypeRatingMenu = True
                    End If
                    Mission("Land at departure airport. (" & TRDepartureICAO & ")" & newLineChar & "OK landing or better required!", 0, "AirHauler2 Message", False)
                End If

            End If

        End If
        Return True
    End Function
    ''' <summary>
    ''' Injects one pending failure. hasFailure is cleared once the failure is applied, so each
    ''' armed failure fires only once. With failOnTakeOff set, it fires on the first call made while
    ''' airborne above 100 ft AGL. Otherwise it fires after failTime minutes have passed since
    ''' takeOffTime. Both paths choose failures by the same rules.
    ''' </summary>
    Function Check_FAILURE_Data()
        If hasFailure = True Then
            ' elapsedTime is the difference in whole minutes from takeOffTime to the simulator's
            ' Zulu time. Only the timed branch uses it.
            Dim elapsedTime As Integer = DateDiff(DateInterval.Minute, takeOffTime, s1.ZuluTime)
            If failOnTakeOff = True Then

                ' Requiring simOnGround = 0 and more than 100 ft AGL keeps taxiing and low bounces
                ' from triggering a take-off failure.
                If s1.simOnGround = 0 And s1.AltAboveGround > 100 Then

                    Dim failFlag As Integer = 0
                    Dim newCondition As Integer = 0
                    ' Types below 10 are simple on/off failures set with flag 1. Types 10 and
                    ' above receive a condition value between 1 and 100 instead.
                    If failType < 10 Then
                        failFlag = 1 ' regular failure 
                        myFleet.set_failure(failType, failFlag)
                    Else

                        ' For types 13 and 14, a draw above 75 out of 1 to 100 (about one time in
                        ' four) fails only failType. Otherwise 13 and 14 both get the same
                        ' condition.
                        If failType = 13 Or failType = 14 Then
                            'Alternator/Power failures

                            Dim powerRdm As Integer = fn_getRandom(1, 100)
                            If powerRdm > 75 Then
                                'Power Failure
                                newCondition = fn_getRandom(0, 5)
                                ' Condition = draw x 20 + 1, so draws 0 to 4 give 1, 21, 41, 61 or
                                ' 81; a draw of 3, for example, gives 61. A draw of 5, if
                                ' returned, gives 101, which the next line clamps to 100.
                                newCondition = (newCondition * 20) + 1

                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(failType, newCondition)
                            Else
                                'Alternator
                                newCondition = fn_getRandom(0, 5)
                                newCondition = (newCondition * 20) + 1
                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(13, newCondition)
                                myFleet.set_failure(14, newCondition)
                            End If



                        Else
                            ' Remaining types of 10 or more, such as the engine fires and pitch
                            ' trim in the list below, use the same one-in-four split. The rare
                            ' case fails failType alone with a condition anywhere from 1 to 100.
                            ' The common case gives all three fire ids 10, 11 and 12 the same
                            ' stepped condition.
                            Dim magRdm As Integer = fn_getRandom(1, 100)
                            If magRdm > 75 Then
                                newCondition = fn_getRandom(0, 100)
                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(failType, newCondition)
                            Else
                                newCondition = fn_getRandom(0, 5)
                                newCondition = (newCondition * 20) + 1
                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(10, newCondition)
                                myFleet.set_failure(11, newCondition)
                                myFleet.set_failure(12, newCondition)
                            End If
                        End If
                    End If


                    ' do_failure runs only after set_failure has recorded the values on the fleet.
                    ' Clearing hasFailure afterwards stops the failure from being injected again.
                    do_failure(False)
                    hasFailure = False
                    Fn_play_Sound("redalert")
                End If

            Else
                ' The comparison is strict: with failTime = 30, an elapsedTime of 30 does not
                ' fire, but 31 does.
                If elapsedTime > failTime Then
                    Dim failFlag As Integer = 0
                    Dim newCondition As Integer = 0
                    'FAILURE_ID {1="Pitot", 2="Static", 3="Vacuum",4="Electrics",5="Mag Electrics",6="Fuel Selector",7="Engine Fuel Pump",8="Tank(s) Leaking",9="Leaking Oil",10="Left Engine Fire",11="Centre Engine Fire",12="Right Engine Fire",13="Alternator",14="Total Electrical Failure",15="Pitch Trim Lock"}
                    If failType < 10 Then
                        failFlag = 1 ' regular failure 
                        myFleet.set_failure(failType, failFlag)
                    Else

                        If failType = 13 Or failType = 14 Then
                            'Alternator/Power failures

                            Dim powerRdm As Integer = fn_getRandom(1, 100)
                            If powerRdm > 75 Then
                                'Power Failure
                                newCondition = fn_getRandom(0, 5)
                                newCondition = (newCondition * 20) + 1

                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(failType, newCondition)
                            Else
                                'Alternator
                                newCondition = fn_getRandom(0, 5)
                                newCondition = (newCondition * 20) + 1
                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(13, newCondition)
                                myFleet.set_failure(14, newCondition)
                            End If



                        Else
                            Dim magRdm As Integer = fn_getRandom(1, 100)
                            If magRdm > 75 Then
                                newCondition = fn_getRandom(0, 100)
                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(failType, newCondition)
                            Else
                                newCondition = fn_getRandom(0, 5)
                                newCondition = (newCondition * 20) + 1
                                If newCondition > 100 Then newCondition = 100
                                If newCondition = 0 Then newCondition = 1

                                myFleet.set_failure(10, newCondition)
                                myFleet.set_failure(11, newCondition)
                                myFleet.set_failure(12, newCondition)
                            End If
                        End If
                    End If


                    ' This path saves the fleet data before do_failure, so the new failure values
                    ' are stored first.
                    myFleet.Save()
                    do_failure(False)
                    hasFailure = False
                    Fn_play_Sound("redalert")
                End If

            End If


        Else

        End If
        Return True
    End Function

    ''' <summary>
    ''' Walks every mission slot, skips slots whose id is not positive, and dispatches on the
    ''' mission type. The Recon and Reposition branches change the local mData and then store it
    ''' back into myMission(i). The Smuggling branch writes each change to both mData and
    ''' myMission(i). completionFlag is cleared on every slot, empty ones included, on every call.
    ''' </summary>
    Function Check_MISSION_Data()
        Dim i As Integer = 0

        For i = 0 To myMission.Length - 1
            Dim mData As MissionData = myMission(i)

            If mData.id > 0 Then

                If mData.type = MissionType.Recon Then
                    ' If the mission has not been completed
                    If mData.flag = False Then
                        ' CurrWP indexes myWaypoints. Once it moves past the last waypoint, the
                        ' else branch below reports completion.
                        If mData.CurrWP <= myWaypoints.Length - 1 Then

                            'FIND DISTANCE TO DESTINATION

                            Dim myDistance As Double = Module_Map_Functions.distance(myWaypoints(mData.CurrWP).M_Lat, myWaypoints(mData.CurrWP).M_Lon, s1.latitude, s1.longitude, "N")


                            ' Being inside M_MaxDistance sets arrivedFlag. If the aircraft is too
                            ' high, the flag stays set, so flying back out of range triggers the
                            ' warning further down.
                            If myWaypoints(mData.CurrWP).M_MaxDistance > myDistance Then
                                'Just arrived or arrived at waypoint
                                mData.arrivedFlag = True
                                ' The photo counts only below the waypoint's M_MaxAlt AGL. The
                                ' reached altitude and time are recorded, and CurrWP advances by
                                ' at most one waypoint per call.
                                If myWaypoints(mData.CurrWP).M_MaxAlt > s1.AltAboveGround Then
                                    Dim sValue As Integer = fn_getRandom(1, 3)
                                    Fn_play_Sound("camera" & sValue.ToString)
                                    Mission("Ok - I've got the shots I need from Waypoint " & myWaypoints(mData.CurrWP).Number & ", lets move on!", 0, "AirHauler2 Message", False)
                                    myWaypoints(mData.CurrWP).Reached = True
                                    myWaypoints(mData.CurrWP).Passed = True
                                    myWaypoints(mData.CurrWP).ReachedAlt = s1.AltAboveGround
                                    myWaypoints(mData.CurrWP).ReachedTime = Now
                                    mData.CurrWP += 1
                                    mData.arrivedFlag = False ' reset arrived flag for next waypoint
                                Else
                                    ' Waypoint reached but too high
                                    Mission("We're here, but we're too high!  Go lower and circle before we miss the shot!", 0, "AirHauler2 Message", False)
                                End If
                            Else ' We are further from the waypoint than the max range.
                                ' The warning is given only after the aircraft has been in range
                                ' of this waypoint. Before the first arrival, being far away
                                ' produces no message.
                                If mData.arrivedFlag = True Then
                                    Mission("What are you doing?  We're getting further away - get back to Waypoint " & myWaypoints(mData.CurrWP).Number.ToString & "!", 0, "AirHauler2 Message", False)

                                End If
                            End If
                        Else
                            If mData.flag = False Then

                                ' The completion message is shown once. Setting flag True makes
                                ' the outer test skip all Recon work for this mission on later
                                ' calls.
                                Mission("All Waypoints Complete - Return to " & Mission_get_EndICAO(myMissionId), 20, "AirHauler2 Message", False)
                                mData.flag = True
                            End If
                        End If
                        myMission(i) = mData

                    End If
                ElseIf mData.type = MissionType.Smuggling Then

                    'ALTITUDE AGL MISSION
                    Dim Bust_Total As Integer

                    ' A 10% margin applies: with MaxAGL = 500, a bust is counted only above 550 ft
                    ' AGL.
                    If s1.AltAboveGround > mData.MaxAGL * 1.1 Then
                        ' OVER ALTITUDE
                        If mData.IsAGLBustedFlag = False Then
                            ' The first crossing counts one bust, sets the latch so it is not
                            ' recounted, and stamps LastEventTime, which the escalating messages
                            ' below are timed from.
                            mData.AGLBusts += 1
                            mData.IsAGLBustedFlag = True
                            mData.LastEventTime = Now
                            myMission(i).AGLBusts += 1
                            myMission(i).IsAGLBustedFlag = True
                            myMission(i).LastEventTime = Now
                            Bust_Total = myMission(i).AGLBusts + myMission(i).LightsBusts
                            Mission("Get DOWN!!! Get below " & CInt(mData.MaxAGL).ToString & " AGL!! They can see us on the radar!!!!! (" & Bust_Total.ToString & "/3)", 20, "AirHauler2 Message", False)
                        Else
                            ' Bust_Total2 is read before the 120 s branch adds a bust, so that
                            ' message shows the count without the new bust.
                            Dim Bust_Total2 As Integer = myMission(i).AGLBusts + myMission(i).LightsBusts
                            ' LastEventTime is refreshed in the 120 s branch, so while the
                            ' aircraft stays high it adds a bust and sets failFlag once every
                            ' 120 s. The 30 s and 60 s messages repeat on every call.
                            If mData.LastEventTime < Now.AddSeconds(-120) Then
                                Mission("Game over man!!!  We're being tracked!!!!  We're going to get arrested!!! (" & Bust_Total2.ToString & "/3)", 20, "AirHauler2 Message", False)
                                mData.AGLBusts += 1
                                mData.failFlag = True
                                myMission(i).failFlag = True
                                myMission(i).AGLBusts += 1
                                mData.LastEventTime = Now
                                myMission(i).LastEventTime = Now
                            ElseIf mData.LastEventTime < Now.AddSeconds(-60) Then
                                Mission("Ohhh man - what are you doing??  You're going to get us busted for sure!!!", 20, "AirHauler2 Message", False)
                            ElseIf mData.LastEventTime < Now.AddSeconds(-30) Then
                                Mission("I told you to get DOWN below " & CInt(mData.MaxAGL).ToString & "ft AGL!!  Radar are going to see us!!!", 20, "AirHauler2 Message", False)
                            End If


                        End If


                    Else
                        ' Dropping back under the margin clears the latch, so the next climb above
                        ' it counts as a new bust.
                        If mData.IsAGLBustedFlag = True Then
                            Mission("That's better, now stay down at this altitude!", 10, "AirHauler2 Message", False)
                        End If
                        mData.IsAGLBustedFlag = False
                        myMission(i).IsAGLBustedFlag = False
                    End If


                    ' A lights bust needs the landing light on, a mission requiring lights off,
                    ' and more than 170 ft AGL, so lights used near the ground below that height
                    ' are ignored.
                    If s1.LandingLightOn = True And mData.lightsOff = True And s1.AltAboveGround > 170 Then
                        If mData.IsLightsBusted = False Then 'Just got busted
                            ' The lights count is kept in mData and copied into myMission(i).
                            ' LastEventTime is shared with the AGL check, so a lights bust also
                            ' restarts the timing of the AGL escalation messages.
                            mData.LightsBusts += 1
                            myMission(i).IsLightsBusted = True
                            myMission(i).LightsBusts = mData.LightsBusts
                            myMission(i).LastEventTime = Now
                            Bust_Total = myMission(i).LightsBusts + myMission(i).AGLBusts
                            If mData.LightsBusts = 1 Then
                                Mission("Turn those Lights off NOW!!!!  Are you trying get us busted??!!? (" & Bust_Total.ToString & "/3)", 20, "AirHauler2 Message", False)
                            Else
                                Mission("Not again!!!  LIGHTS OFF!!!  Do you have a death wish or something??!!?", 20, "AirHauler2 Message", False)
                            End If
                            mData.IsLightsBusted = True
                            mData.LastEventTime = Now
                        Else
                            ' LastEventTime is not refreshed here, so once 120 s have passed this
                            ' reminder repeats on every call until the light goes off or another
                            ' event stamps the time. Unlike the AGL case, lights busts never set
                            ' failFlag in this function.
                            If mData.LastEventTime < Now.AddSeconds(-120) Then
                                Mission("You need to turn those lights off, or I'll take a hammer to the fuse board!", 20, "AirHauler2 Message", False)
                            End If


                        End If
                    Else
                        If mData.IsLightsBusted = True Then
                            Mission("Now keep those Lights OFF for the rest of the flight!", 10, "AirHauler2 Message", False)
                        End If
                        mData.IsLightsBusted = False
                        myMission(i).IsLightsBusted = False
                    End If

                ElseIf mData.type = MissionType.Reposition Then
                    ' A status message goes out once more than 4 minutes of simulator time
                    ' separate LastMessageTime from Zulu time. Math.Abs means a simulator clock
                    ' moved back by more than 4 minutes also triggers it.
                    If Math.Abs(DateDiff(DateInterval.Minute, mData.LastMessageTime, s1.ZuluTime)) > 4 Then
                        Dim ArrivalTime As DateTime = takeOffTime.AddMinutes(mData.timeAllowed)

                        ' Example: takeoff at 10:00 with timeAllowed = 90 gives an arrival time of
                        ' 11:30. At 11:00 with timeElapsed = 0 this yields 30 minutes remaining.
                        ' At 11:45 it yields -15, which is reported as 15 minutes overdue.
                        Dim countDownMinutes As Integer = DateDiff(DateInterval.Minute, s1.ZuluTime, ArrivalTime) - mData.timeElapsed

                        Dim myMessage As String
                        If countDownMinutes < 0 Then
                            myMessage = "You are " & Math.Abs(countDownMinutes).ToString & " minutes overdue at your destination!"
                        Else
                            myMessage = "You have " & (countDownMinutes.ToString & " minutes remaining to arrive at " & mData.toICAO & "!")
                        End If
                        Mission(myMessage, 10, "AirHauler2 Message", False)

                        mData.LastMessageTime = s1.ZuluTime
                        myMission(i) = mData
                    End If
                ElseIf mData.type = MissionType.Ferry Then

                End If

            End If
            ' The reset runs for every index after its checks, so no slot keeps completionFlag set
            ' from one call to the next.
            myMission(i).completionFlag = False
        Next

        ' Always returns True, whatever state the missions are in.
        Return True
    End Function


End Class
