' Settles the player's accepted missions after a flight ends. For each mission it decides whether
' it succeeded or failed, then applies the results to the player database, company cash and
' reputation, the contracting NPC's reputation, the pilot record and, for ferry and smuggling
' jobs, the aircraft. The single method walks the form-level myMission collection with a position
' counter, compares the fleet aircraft's current location with each mission's end ICAO, and
' branches on mission type. It reads shared form state set elsewhere: takeOffTime and LandedTime
' for flight minutes, myWaypoints for recon progress, EndPaxSatisfaction for passenger jobs and
' myFleetId for the aircraft. A missionChecking flag stops overlapping runs, and
' Check_Achievements runs once after every mission has been visited.
Imports System.Data.SqlClient
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.XtraTreeList
Imports Devart.Data.SQLite
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core.Model
Imports System.Device
Partial Public Class frmFlightTracker_XP
    Inherits XtraForm

#Region "Methods"

    ''' <summary>
    ''' Returns False without doing anything if a check is already running, otherwise True after
    ''' every mission has been visited. Missions that already carry completionFlag are skipped, so a
    ''' later call only touches missions that stayed open, such as recon missions with unpassed
    ''' waypoints or types with no handler at the destination.
    ''' </summary>
    Public Function check_MISSION_Completion()
        ' The guard stops a second call, for example one raised while a dialog below is open, from
        ' walking the same list while this call is part-way through it.
        If missionChecking = True Then Return False
        missionChecking = True

        ' Position counter kept in step with the For Each so each updated item can be written back
        ' to the same slot of myMission; it advances for every item, including skipped ones, at
        ' the bottom of the loop.
        Dim missionToComplete As Integer = 0
        For Each mission As MissionData In myMission
            If mission.completionFlag = True Then
                ' do nothing
            Else
                ' Destination test: the aircraft's location is read again for each mission and
                ' compared with that mission's end ICAO. A match sends the mission into its
                ' type-specific settlement, and any other location falls to the Else branch
                ' further down, which only books elapsed time and flags the mission.
                If fleet_getLocation(myFleetId) = Mission_get_EndICAO(mission.id) Then
                    ' see if all waypoints are visisted if mission is PA /
                    If Mission_get_type(mission.id) = MissionType.Recon Then
                        ' Starts True and is cleared by any waypoint not yet passed, so an empty
                        ' waypoint array leaves it True.
                        Dim waypointCheck As Boolean = True
                        For loopEndWaypoint = 0 To myWaypoints.Length - 1
                            If myWaypoints(loopEndWaypoint).Passed = False Then
                                waypointCheck = False
                            End If
                        Next
                        ' The mission is settled only when every waypoint is passed; otherwise
                        ' nothing is flagged and the mission is examined again on the next call.
                        If waypointCheck = True Then
                            ' mission complete !
                            mission.completionFlag = True
                            ' Writes the updated item back into myMission at its position so the
                            ' completion flag is kept in the collection and not only in the loop
                            ' variable; every branch below repeats this after setting the flag.
                            myMission(missionToComplete) = mission
                            ' need last waypoitn reached time
                            Dim lastReachedTime As Date = myWaypoints(myWaypoints.Length - 1).ReachedTime

                            ' check if time is within limit
                            If lastReachedTime <= Mission_get_expiry(mission.id) Then
                                ' On-time branch: the deadline is judged from when the final
                                ' waypoint was reached, not from landing time, and the mission is
                                ' stored as MissionResult 1.
                                Dim cn As New SQLiteConnection(myPlayerConnectionString)
                                cn.Open()
                                XtraMessageBox.Show("Well done, you have completed the mission successfully!", "Recon Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' temporary command to update mission
                                Dim sqlTemp As String = "UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100 WHERE MissionId = " & mission.id.ToString
                                Dim comTemp = New SQLiteCommand(sqlTemp, cn)
                                comTemp.ExecuteNonQuery()

                                comTemp.CommandText = "SELECT MissionFee FROM Mission WHERE MissionId = " & mission.id.ToString
                                ' Fee and reputation award are read straight from the Mission row,
                                ' then paid as cash, a finance ledger entry and a reputation entry
                                ' tied to the destination ICAO.
                                Dim missionFee As Double = comTemp.ExecuteScalar

                                comTemp.CommandText = "SELECT MissionRepAward FROM Mission WHERE MissionId = " & mission.id.ToString
                                Dim repAward As Double = comTemp.ExecuteScalar
                                ' A zero award is replaced by 0.5 so a completed recon mission
                                ' still earns some reputation.
                                If repAward = 0 Then repAward = 0.5

                                Company_Add_Cash(missionFee)
                                finance_add_entry(missionFee, FinanceType.Mission, "Recon Mission from " & Mission_get_StartICAO(mission.id) & " to " & Mission_get_EndICAO(mission.id) & " complete!", Now, 0, False, 1)
                                Company_add_rep(repAward, 3, Now, Mission_get_EndICAO(mission.id), "Recon Mission Completed by " & pilot_Get_name(1), False)
                                ' time to close
                                cn.Close()
                                ' Pilot 1, whose name also appears in the reputation text, has its
                                ' completed-mission count raised by one and saved.
                                Dim myPilot As New Pilot(1)
                                myPilot.MissionCompleted += 1
                                myPilot.Save()
                            Else
                                ' Late branch: MissionResult 2 is stored and no fee is paid.
                                mission.completionFlag = True
                                myMission(missionToComplete) = mission
                                'too late' fail it back
                                XtraMessageBox.Show("You have failed the mission - you're too late!", "Recon Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Dim cn As New SQLiteConnection(myPlayerConnectionString)
                                cn.Open()
                                ' temporary command to update mission
                                Dim sqlTemp As String = "UPDATE Mission SET MissionResult = 2, MissionPercentComplete = 100 WHERE MissionId = " & mission.id.ToString
                                Dim comTemp = New SQLiteCommand(sqlTemp, cn)
                                comTemp.ExecuteNonQuery()

                                comTemp.CommandText = "SELECT MissionRepAward FROM Mission WHERE MissionId = " & mission.id.ToString
                                Dim repAward As Double = comTemp.ExecuteScalar
                                If repAward = 0 Then repAward = 0.5
                                ' The recon penalty is the negated award, for example an award of
                                ' 2 becomes -2 and a stored 0 becomes -0.5; no location is passed
                                ' with this reputation entry.
                                repAward = repAward * -1

                                Company_add_rep(repAward, 3, Now, "", "Recon Mission Failed by " & pilot_Get_name(1), False)

                                cn.Close()
                            End If
                        Else
                            ' do not chnage mission status as the aircraft pilot is not yet at the correct waypoints
                        End If
                    ElseIf mission.type = MissionType.Smuggling Then
                        ' check if elapsed time is less than maximum
                        mission.completionFlag = True
                        myMission(missionToComplete) = mission
                        Dim missionName As String = "Smuggling"
                        Dim failureReason As String = ""
                        Dim missionSuccess As Boolean = True
                        ' Flight minutes come from DateDiff on the shared takeoff and landing
                        ' times and are added to the mission's running total, so time from earlier
                        ' flights on the same mission is kept.
                        Dim timeElapsed As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        ' A fresh Mission object is loaded by id for its stored fields, while
                        ' mission type and completion flag still come from the in-memory
                        ' MissionData item.
                        Dim myMiss = New Mission(mission.id)
                        myMiss.TimeElapsed += timeElapsed
                        myMiss.Save()
                        ' check for other stuff
                        ' check for more than 4 busts)
                        If mission.AGLBusts + mission.LightsBusts > 3 Then
                            ' Reached when AGL and lights busts together exceed 3, for example 2 +
                            ' 2 = 4 fails while 2 + 1 = 3 does not.
                            missionSuccess = False
                            failureReason = "You were spotted en-route by flying too high or having lights on too many times!"
                        End If

                        ' check if mission has expired.. fail it if so
                        If Now > myMiss.Expiry Then
                            ' Expiry is tested after the bust count, so when both apply the expiry
                            ' message is the reason the player sees.
                            missionSuccess = False
                            failureReason = "You did Not complete the flight before the Expiry Date/time!"
                        End If


                        If missionSuccess = False Then
                            mission.completionFlag = True
                            myMission(missionToComplete) = mission
                            fn_play_Sound("crowdboo")
                            ' mission failed
                            XtraMessageBox.Show("You have failed the " & missionName & " mission - " & failureReason, "Mission Failed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' deduct reputation
                            Dim repAward As Double = myMiss.MissionRepPenalty
                            ' Smuggling penalties come from MissionRepPenalty rather than the
                            ' award. The 0.5 floor and negation apply only to the company entry,
                            ' while the NPC is charged the raw stored penalty.
                            If repAward = 0 Then repAward = 0.5
                            repAward = repAward * -1

                            Company_add_rep(repAward, 3, Now, "", missionName & " Mission Failed by " & pilot_Get_name(1), False)
                            ' The failed result is saved through the Mission object here, whereas
                            ' success is written with direct SQL further down.
                            myMiss.Result = 2
                            myMiss.PercentComplete = 100
                            myMiss.Save()
                            Dim myNPC As New NPC(myMiss.NPC)
                            myNPC.DeductRep(myMiss.MissionRepPenalty)

                            ' pick polce or no police
                            Dim policePolice As Integer = 0
                            ' Police roll: a draw below 21 means arrest, and any other draw lets
                            ' the player go with only the reputation loss already booked.
                            policePolice = fn_getRandom(1, 101)
                            If policePolice < 21 Then
                                ' got cpatured!
                                ' make it unavailable
                                Dim myAircraft As New FleetAircraft(myFleetId)
                                ' The fine is 20% of the aircraft's purchase cost, rounded by
                                ' CInt, which rounds halves to even; for example 250,000 gives
                                ' 50,000. It only appears in the message, and no cash is taken
                                ' here.
                                Dim myFine As Double = myAircraft.PurchaseCost * 0.2
                                myFine = CInt(myFine)
                                myAircraft.Unavailable = True
                                ' The aircraft is marked unavailable for 30 days from now, and the
                                ' release date is put into its status text.
                                myAircraft.UnavailableUntil = Now.AddDays(30)
                                myAircraft.UnavailableReason = "Impounded"
                                myAircraft.Status = "Impounded until " & myAircraft.UnavailableUntil.ToShortDateString
                                myAircraft.Save()
                                MessageBox("You've been arrested!!!!", "Arrested by the Police!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                MessageBox("Your Aircraft has been impounded for 30 days!" & vbNewLine & vbNewLine & "If you want to get it back, you can pay a fine of " & FormatCurrency(myFine, 0) & " from the Fleet Screen", "Aircraft Seized!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                ' The fleet window is refreshed only when it is open so that it
                                ' shows the impounded state.
                                If isMyFleetOpen = True Then
                                    myFleetFrm.populate_all()
                                End If
                            Else
                                MessageBox("Thankfully, you manage to evade the authorities in this instance!  Fly better next time!", "You escape the authorities!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If

                        Else
                            ' successfully completed misisoin
                            mission.completionFlag = True
                            myMission(missionToComplete) = mission
                            fn_play_Sound("crowdcheer")
                            ' Success writes MissionResult 1 by direct SQL on a connection that
                            ' stays open while the dialog is shown and the rewards are booked.
                            Dim cn As New SQLiteConnection(myPlayerConnectionString)
                            cn.Open()
                            XtraMessageBox.Show("Well done, you have completed the mission successfully!", missionName & " Smuggling Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' temporary command to update mission
                            Dim sqlTemp As String = "UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100 WHERE MissionId = " & mission.id.ToString
                            Dim comTemp = New SQLiteCommand(sqlTemp, cn)
                            comTemp.ExecuteNonQuery()

                            ' Success pays the full stored fee with no adjustment, plus the award
                            ' with the same 0.5 floor; the NPC receives the unfloored award.
                            Dim missionFee As Double = myMiss.Fee
                            Dim repAward As Double = myMiss.MissionRepAward
                            If repAward = 0 Then repAward = 0.5

                            Company_Add_Cash(missionFee)
                            finance_add_entry(missionFee, FinanceType.Mission, missionName & " Mission from " & Mission_get_StartICAO(mission.id) & " to " & Mission_get_EndICAO(mission.id) & " complete!", Now, 0, False, 1)
                            Company_add_rep(repAward, 3, Now, Mission_get_EndICAO(mission.id), missionName & " Smuggling Mission Completed by " & pilot_Get_name(1), False)

                            ' time to close
                            cn.Close()
                            Dim myNPC As New NPC(myMiss.NPC)
                            myNPC.AddRep(myMiss.MissionRepAward)
                            Dim myPilot As New Pilot(1)
                            myPilot.MissionCompleted += 1
                            myPilot.Save()
                        End If

                        ' remove cargo from database
                        Dim cn2 As New SQLiteConnection(myPlayerConnectionString)
                        cn2.Open()
                        ' Cargo rows for this mission on this aircraft are deleted whatever the
                        ' outcome, since both branches above end the smuggling mission.
                        Dim sql2 As String = "DELETE From FleetCargo WHERE FleetCargoMissionId = @missionId AND FleetCargoFleetId = @fleetId"
                        Dim myCommand As New SQLiteCommand(sql2, cn2)
                        myCommand.Parameters.AddWithValue("@missionId", mission.id)
                        myCommand.Parameters.AddWithValue("@fleetId", myFleetId)
                        myCommand.ExecuteNonQuery()
                        cn2.Close()
                    ElseIf mission.type = MissionType.Charter Or mission.type = MissionType.Air_Taxi Then
                        ' pax missions, charters or airtaxi
                        ' check first elapsed time
                        mission.completionFlag = True
                        myMission(missionToComplete) = mission
                        Dim missionName As String = "Charter"
                        ' One branch serves both passenger types; only the label in messages and
                        ' ledger text differs.
                        If mission.type = MissionType.Air_Taxi Then missionName = "Air-Taxi"
                        Dim failureReason As String = ""
                        Dim missionSuccess As Boolean = True
                        Dim timeElapsed As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim myMiss = New Mission(mission.id)
                        myMiss.TimeElapsed += timeElapsed
                        myMiss.Save()

                        ' check for other stuff
                        If myMiss.TimeElapsed > myMiss.TimeLimit * 1.2 Then
                            ' Fails when the accumulated time, including earlier flights, exceeds
                            ' the limit plus 20%. For example, a 100-minute limit fails at 121
                            ' minutes and passes at 120.
                            missionSuccess = False
                            failureReason = "You took " & myMiss.TimeElapsed & " mins, limit was " & FormatNumber(myMiss.TimeLimit * 1.2, 0) & " mins"
                        End If

                        ' check if mission has expired.. fail it if so
                        If Now > myMiss.Expiry Then
                            missionSuccess = False
                            failureReason = "You did Not complete the flight before the Expiry Date/time!"
                        End If

                        ' The three tests run in order and each overwrites failureReason, so a
                        ' satisfaction failure is the one reported even when the flight was also
                        ' late or expired.
                        If EndPaxSatisfaction < 50 Then
                            missionSuccess = False
                            failureReason = "Passenger Satisfaction was less than 50%"
                        End If

                        If missionSuccess = False Then
                            mission.completionFlag = True
                            myMission(missionToComplete) = mission
                            fn_play_Sound("crowdboo")
                            ' mission failed
                            XtraMessageBox.Show("You have failed the " & missionName & " mission - " & failureReason, "Mission Failed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' deduct reputation
                            Dim repAward As Double = myMiss.MissionRepPenalty
                            ' Penalty handling matches smuggling: floored and negated for the
                            ' company, raw for the NPC.
                            If repAward = 0 Then repAward = 0.5
                            repAward = repAward * -1
                            Company_add_rep(repAward, 3, Now, "", missionName & " Mission Failed by " & pilot_Get_name(1), False)
                            myMiss.Result = 2
                            myMiss.PercentComplete = 100
                            myMiss.Save()
                            Dim myNPC As New NPC(myMiss.NPC)
                            myNPC.DeductRep(myMiss.MissionRepPenalty)
                        Else
                            ' successfully completed misisoin
                            mission.completionFlag = True
                            myMission(missionToComplete) = mission
                            fn_play_Sound("crowdcheer")
                            Dim cn As New SQLiteConnection(myPlayerConnectionString)
                            cn.Open()
                            XtraMessageBox.Show("Well done, you have completed the mission successfully!", missionName & " Passenger Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' temporary command to update mission
                            Dim sqlTemp As String = "UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100 WHERE MissionId = " & mission.id.ToString
                            Dim comTemp = New SQLiteCommand(sqlTemp, cn)
                            comTemp.ExecuteNonQuery()

                            Dim missionFee As Double = myMiss.Fee
                            Dim repAward As Double = myMiss.MissionRepAward
                            ' scale this mission fee by the passenger satisfaction percentage
                            missionFee = missionFee / 100 * EndPaxSatisfaction
                            missionFee = Math.Round(missionFee, 0)
                            If repAward = 0 Then repAward = 0.5

                            Company_Add_Cash(missionFee)
                            finance_add_entry(missionFee, FinanceType.Mission, missionName & " Pax Mission from " & Mission_get_StartICAO(mission.id) & " to " & Mission_get_EndICAO(mission.id) & " complete!  (" & FormatNumber(EndPaxSatisfaction, 1) & "% Sat)", Now, 0, False, 1)
                            Company_add_rep(repAward, 3, Now, Mission_get_EndICAO(mission.id), missionName & " Pax Mission Completed by " & pilot_Get_name(1), False)

                            ' time to close
                            cn.Close()
                            Dim myNPC As New NPC(myMiss.NPC)
                            myNPC.AddRep(myMiss.MissionRepAward)
                            'pilot compelte++
                            Dim myPilot As New Pilot(1)
                            myPilot.MissionCompleted += 1
                            myPilot.Save()
                        End If


                    ElseIf mission.type = MissionType.Reposition Then
                        ' courier
                        mission.completionFlag = True
                        myMission(missionToComplete) = mission
                        ' Reposition at the destination pays nothing and shows no message here.
                        ' The flight's minutes are added to the mission and to every FleetCargo
                        ' row linked to the mission, whichever aircraft carries them.
                        Dim timeElapsed As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim myMiss = New Mission(mission.id)
                        myMiss.TimeElapsed += timeElapsed
                        myMiss.Save()

                        Dim cn As New SQLiteConnection(myPlayerConnectionString)
                        cn.Open()
                        Dim sqlTemp As String = "UPDATE FleetCargo SET FleetCargoTimeElapsed = (FleetCargoTimeElapsed + @value) WHERE FleetCargoMissionId = @id"
                        Dim comTemp = New SQLiteCommand(sqlTemp, cn)
                        comTemp.Parameters.AddWithValue("@value", timeElapsed)
                        comTemp.Parameters.AddWithValue("@id", mission.id)
                        comTemp.ExecuteNonQuery()
                        cn.Close()
                        cn = Nothing
                        ' mark mission is complete
                        mission.completionFlag = True
                        myMission(missionToComplete) = mission
                    ElseIf mission.type = MissionType.Ferry Then
                        ' ferry flights
                        Dim moneyPaid As Double = 0
                        Dim repAward As Double = 0

                        ' mark mission is complete
                        mission.completionFlag = True
                        myMission(missionToComplete) = mission
                        ' The aircraft loaded by myFleetId is the ferried aircraft itself, and
                        ' each outcome below ends by deleting it from the fleet.
                        Dim myAircraft As New FleetAircraft(myFleetId)
                        Dim myMiss As New Mission(mission.id)
                        ' check for expiry
                        If myMiss.Expiry < Now Then
                            ' fail due to expiry
                            Fn_play_Sound("crowdboo")
                            ' deduct rep
                            myMiss.PercentComplete = 100
                            ' An expired ferry fails without a message box: result 2, with NPC and
                            ' company reputation reduced by the raw penalty and no 0.5 floor.
                            myMiss.Result = 2
                            Dim myNPC As New NPC(myMiss.NPC)
                            myNPC.DeductRep(myMiss.MissionRepPenalty)
                            Company_add_rep(myMiss.MissionRepPenalty * -1, 3, Now, "", "Failed Ferry Mission for " & myAircraft.Desc & " from " & myMiss.StartICAO & " to " & myMiss.EndICAO & ", Mission Expiry Exceeded!", False)
                            myMiss.Save()
                            ' delete aircraft
                            myAircraft.Delete(True)

                        Else
                            ' Condition bands: 80 and above pays the full fee, 20 to 79 pays the
                            ' fee pro rata, and below 20 fails.
                            If myAircraft.Condition >= 20 Then
                                Fn_play_Sound("crowdcheer")
                                If myAircraft.Condition >= 80 Then
                                    moneyPaid = myMiss.Fee
                                    XtraMessageBox.Show("Well done, you have completed the ferry mission successfully!", "Ferry Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    myMiss.PercentComplete = 100
                                    myMiss.Result = 1
                                Else
                                    XtraMessageBox.Show("Well done, you have completed the ferry mission successfully!" & vbNewLine & vbNewLine & "However, your fee is reduced due to the aircraft's condition of " & myAircraft.Condition & "%", "Ferry Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    ' For example, a fee of 10,000 at 65% condition pays 6,500;
                                    ' unlike passenger fees this amount is not rounded.
                                    moneyPaid = myMiss.Fee / 100 * myAircraft.Condition
                                    myMiss.PercentComplete = 100
                                    myMiss.Result = 1
                                End If
                                ' adjust repAward
                                myMiss.MissionRepAward = (AirportDistance(myMiss.StartICAO, myMiss.EndICAO) / myAircraft.Range) / 2
                                ' Reputation is half the route distance measured in aircraft
                                ' ranges, capped at 3. For example, 900 over a range of 600 gives
                                ' 0.75, while 5,000 over 600 gives about 4.17 and is cut to 3. The
                                ' computed value replaces the stored award before the NPC and
                                ' company are credited.
                                If myMiss.MissionRepAward > 3 Then myMiss.MissionRepAward = 3
                                Dim myNPC As New NPC(myMiss.NPC)
                                myNPC.AddRep(myMiss.MissionRepAward)
                                Company_add_rep(myMiss.MissionRepAward, 3, Now, myMiss.EndICAO, "Completed Ferry Mission for " & myAircraft.Desc & " from " & myMiss.StartICAO & " to " & myMiss.EndICAO & "! Condition: " & myAircraft.Condition & "%", False)

                                Company_Add_Cash(moneyPaid)
                                finance_add_entry(moneyPaid, FinanceType.Mission, "Ferry Mission for " & myAircraft.Desc & " from " & myMiss.StartICAO & " to " & myMiss.EndICAO & "! Condition: " & myAircraft.Condition & "%", Now, 0, False, 1)
                                ' delete hte ferried aircraft
                                myAircraft.Delete(True)

                                'pilot compelte++
                                Dim myPilot As New Pilot(1)
                                myPilot.MissionCompleted += 1
                                myPilot.Save()
                            Else
                                Fn_play_Sound("crowdboo")
                                XtraMessageBox.Show("Unfortunately, you have failed the ferry mission! The aircraft is unserviceable!", "Ferry Mission Failed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                myMiss.PercentComplete = 100
                                myMiss.Result = 2
                                Dim myNPC As New NPC(myMiss.NPC)
                                myNPC.DeductRep(myMiss.MissionRepPenalty)
                                Company_add_rep(-1 * myMiss.MissionRepPenalty, 3, Now, "", "Failed Ferry Mission for " & myAircraft.Desc & " from " & myMiss.StartICAO & " to " & myMiss.EndICAO & ", Condition < 20%!", False)
                                myMiss.Save()
                                ' delete aircraft
                                myAircraft.Delete(True)

                            End If
                        End If

                        ' make the changes in database
                        Dim cn As New SQLiteConnection(myPlayerConnectionString)
                        ' Writes the ferry result to the Mission row for all three outcomes; on
                        ' success myMiss is never saved, so this update is the only place its
                        ' result reaches the database.
                        cn.Open()
                        ' temporary command to update mission
                        Dim sqlTemp As String = "UPDATE Mission SET MissionResult = " & myMiss.Result.ToString & ", MissionPercentComplete = 100 WHERE MissionId = " & mission.id.ToString
                        Dim comTemp = New SQLiteCommand(sqlTemp, cn)
                        comTemp.ExecuteNonQuery()
                        cn.Close()
                    Else
                        'do nothing
                    End If
                Else
                    ' Not at the destination: reposition and passenger missions still bank the
                    ' flight's minutes, and reposition also updates its cargo rows, while other
                    ' types are only flagged.
                    If mission.type = MissionType.Reposition Then
                        ' courier
                        mission.completionFlag = True
                        myMission(missionToComplete) = mission
                        Dim timeElapsed As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim myMiss = New Mission(mission.id)
                        myMiss.TimeElapsed += timeElapsed
                        myMiss.Save()

                        Dim cn As New SQLiteConnection(myPlayerConnectionString)
                        cn.Open()
                        Dim sqlTemp As String = "UPDATE FleetCargo SET FleetCargoTimeElapsed = (FleetCargoTimeElapsed + @value) WHERE FleetCargoMissionId = @id"
                        Dim comTemp = New SQLiteCommand(sqlTemp, cn)
                        comTemp.Parameters.AddWithValue("@value", timeElapsed)
                        comTemp.Parameters.AddWithValue("@id", mission.id)
                        comTemp.ExecuteNonQuery()
                        cn.Close()
                        cn = Nothing

                    ElseIf mission.type = MissionType.Charter Or mission.type = MissionType.Air_Taxi Then
                        ' pax missions, charters or airtaxi
                        ' check first elapsed time
                        mission.completionFlag = True
                        myMission(missionToComplete) = mission
                        Dim timeElapsed As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim myMiss = New Mission(mission.id)
                        myMiss.TimeElapsed += timeElapsed
                        myMiss.Save()
                    End If
                    ' flag as completed
                    mission.completionFlag = True
                    ' Every mission that reaches this branch is flagged whatever its type, so
                    ' later calls skip it; its stored MissionResult is left as it was.
                    myMission(missionToComplete) = mission
                End If
                ' Open windows are refreshed once for each mission that was not already flagged,
                ' even when nothing changed for it.
                If isMyAcceptedMissionsOpen = True Then
                    myAcceptedMissions.populate_mission()
                End If
                If isMyCompanyFinanceOpen = True Then
                    myCompanyFinance.populate_all()
                End If
            End If
            ' Advances for every item so the index always matches the enumeration position used
            ' for write-back.
            missionToComplete += 1

        Next
        ' Achievements are checked once after all missions are handled, and then the guard is
        ' cleared so the next call can run.
        Check_Achievements()
        missionChecking = False
        Return True
    End Function

#End Region
End Class
