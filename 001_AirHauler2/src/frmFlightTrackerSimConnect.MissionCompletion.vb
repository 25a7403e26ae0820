' Settles the player's accepted missions after a flight. check_MISSION_Completion walks myMission
' and, for each entry not yet flagged complete, compares the fleet aircraft's current airport with
' the mission's end airport. At the destination it branches on mission type and decides success or
' failure from waypoints, expiry, spotting counts, flight time, passenger satisfaction or aircraft
' condition. It then records the result in the player's SQLite Mission table and applies fees,
' finance entries and company and NPC reputation. Away from the destination it only adds flight
' minutes for some types and flags the mission complete. Form fields such as takeOffTime,
' LandedTime, EndPaxSatisfaction, myWaypoints and myFleetId must already hold the finished
' flight's values, and missionChecking blocks a second pass while one is running.
Imports DevExpress.XtraEditors
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports Devart.Data.SQLite
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Speech.Synthesis
Imports DevExpress.XtraNavBar
Imports System.Math
Imports Devart.Common
Imports System.Management
Partial Public Class frmFlightTrackerSimConnect
    Inherits XtraForm

    ''' <summary>
    ''' Returns False at once when a pass is already running; otherwise it processes every mission
    ''' and returns True. With no As clause, callers receive the Boolean typed as Object.
    ''' </summary>
    Public Function check_MISSION_Completion()

        ' missionChecking is shared form state, so a call that arrives while an earlier pass is
        ' still running (for instance, while one of its message boxes is open) leaves without
        ' touching any mission.
        If missionChecking = True Then Return False
        missionChecking = True

        ' i tracks the For Each position so that updated elements can be stored back into
        ' myMission. It advances for every element, including ones skipped as already complete.
        Dim i As Integer = 0
        Dim ConnectionString As String
        Dim conn As SQLiteConnection
        Dim command As SQLiteCommand
        For Each Mission As MissionData In myMission
            ' Missions already flagged complete are skipped, so a settled mission is not paid or
            ' penalised again on later passes.
            If Not Mission.completionFlag Then
                ' Every success path needs the aircraft to be at the mission's end airport. The
                ' comparison is an exact string match, so any mismatch sends the mission to the
                ' not-at-destination branch.
                If fleet_getLocation(myFleetId) = Mission_get_EndICAO(Mission.id) Then
                    ' At the destination
                    If Mission_get_type(Mission.id) = MissionType.Recon Then
                        ' A recon mission counts only when every waypoint in myWaypoints is
                        ' Passed. If any is not, nothing is written, the flag stays False, and a
                        ' later pass checks it again.
                        Dim recon_Mission_complete As Boolean = True
                        For x = 0 To myWaypoints.Length - 1 Step 1
                            If myWaypoints(x).Passed = False Then
                                recon_Mission_complete = False
                            End If
                        Next
                        If recon_Mission_complete = True Then
                            Mission.completionFlag = True
                            myMission(i) = Mission
                            ' The last waypoint's ReachedTime is taken as the survey finish, so
                            ' the expiry test uses when the final point was reached, not the
                            ' landing time. A time on or before expiry counts as on time.
                            Dim mySurveyCompleteTime As DateTime = myWaypoints(myWaypoints.Length - 1).ReachedTime
                            If mySurveyCompleteTime <= Mission_get_expiry(Mission.id) Then
                                ConnectionString = myPlayerConnectionString
                                'Now connect to the table
                                conn = New SQLiteConnection(ConnectionString)
                                conn.Open()
                                XtraMessageBox.Show("Well done, you have completed the mission successfully!", "Recon Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                ' In this method, MissionResult 1 marks success and 2 marks
                                ' failure. PercentComplete is set to 100 for both outcomes.
                                Dim myCommand As New SQLiteCommand("UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100 WHERE MissionId = " & Mission.id.ToString, conn)
                                myCommand.ExecuteNonQuery()

                                Dim myFeeAmount As Double
                                myCommand.CommandText = "SELECT MissionFee FROM Mission WHERE MissionId = " & Mission.id.ToString
                                ' The fee is read back from the same Mission row by reusing the
                                ' command object with new CommandText.
                                myFeeAmount = myCommand.ExecuteScalar

                                Dim myRepAmount As Double
                                myCommand.CommandText = "SELECT MissionRepAward FROM Mission WHERE MissionId = " & Mission.id.ToString
                                myRepAmount = myCommand.ExecuteScalar
                                ' A Double compared with Nothing is compared with 0, so a zero
                                ' reputation award falls back to 0.5.
                                If myRepAmount = Nothing Then myRepAmount = 0.5

                                ' Cash, the finance ledger and company reputation are updated in
                                ' that order. Success entries pass the Pilot resource type and the
                                ' end airport, while failures pass 3 and an empty airport.
                                Company_Add_Cash(myFeeAmount)
                                finance_add_entry(myFeeAmount, FinanceType.Mission, "Recon Mission from " & Mission_get_StartICAO(Mission.id) & " to " & Mission_get_EndICAO(Mission.id) & " complete!", Date.Now, 0, False, 1)
                                Module_Company_Functions.Company_add_rep(myRepAmount, Company_Resource_Type.Pilot, Date.Now, Mission_get_EndICAO(Mission.id), "Recon Mission Completed by " & pilot_Get_name(1), False)
                                conn.Close()
                                ' Pilot 1 is the pilot credited in every branch of this method.
                                ' Its MissionCompleted counter goes up by one and is saved.
                                Dim myPilot As New Pilot(1)
                                myPilot.MissionCompleted += 1
                                myPilot.Save()
                            Else
                                ' A late recon is still closed, but with result 2 and a reputation
                                ' loss instead of a fee.
                                Mission.completionFlag = True
                                myMission(i) = Mission
                                XtraMessageBox.Show("You have failed the mission - you're too late!", "Recon Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                Dim myConn As New SQLiteConnection(myPlayerConnectionString)
                                myConn.Open()
                                Dim myCommand As New SQLiteCommand("UPDATE Mission SET MissionResult = 2, MissionPercentComplete = 100 WHERE MissionId = " & Mission.id.ToString, myConn)
                                myCommand.ExecuteNonQuery()
                                Dim myRepAmount As Double
                                myCommand.CommandText = "SELECT MissionRepAward FROM Mission WHERE MissionId = " & Mission.id.ToString
                                myRepAmount = myCommand.ExecuteScalar
                                If myRepAmount = Nothing Then myRepAmount = 0.5
                                ' Negating turns the award into a penalty. An award of 1.2 becomes
                                ' -1.2, and a zero award becomes -0.5.
                                myRepAmount = myRepAmount * -1
                                Company_add_rep(myRepAmount, 3, Date.Now, "", "Recon Mission Failed by " & pilot_Get_name(1), False)
                                myConn.Close()

                            End If
                        End If

                    ElseIf Mission.type = MissionType.Smuggling Then


                        ' The smuggling mission is flagged complete before it is judged, so both
                        ' outcomes close it.
                        Mission.completionFlag = True
                        myMission(i) = Mission
                        Dim MissionTypeName As String = "Smuggling"
                        Dim failureReason As String = ""
                        Dim missionOkayFlag As Boolean
                        missionOkayFlag = True

                        ' DateDiff counts the minute boundaries crossed between takeoff and
                        ' landing. For example, 10:05 to 11:47 gives 102. That value is added to
                        ' the stored elapsed time and saved before any checks run.
                        Dim travelTime As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim m As New Mission(Mission.id)
                        m.TimeElapsed = m.TimeElapsed + travelTime
                        m.Save()
                        ' More than three combined altitude and lights busts fails the run. For
                        ' example, 2 plus 1 passes, but 2 plus 2 fails.
                        If (Mission.AGLBusts + Mission.LightsBusts) > 3 Then
                            missionOkayFlag = False
                            failureReason = "You were spotted en-route by flying too high or having lights on too many times!"
                        End If

                        ' This check runs after the busts test, so when both fail the expiry
                        ' message replaces the spotting message.
                        If Now > m.Expiry Then
                            missionOkayFlag = False
                            failureReason = "You did Not complete the flight before the Expiry Date/time!"
                        End If

                        If missionOkayFlag = False Then
                            'failure
                            Mission.completionFlag = True
                            myMission(i) = Mission
                            Fn_play_Sound("crowdboo")
                            XtraMessageBox.Show("You have failed the " & MissionTypeName & " mission - " & failureReason, "Mission Failed!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                            Dim myRepAmount As Double
                            ' The penalty comes from the loaded Mission object, not from a fresh
                            ' query. A zero penalty falls back to 0.5 before negation.
                            myRepAmount = m.MissionRepPenalty
                            If myRepAmount = Nothing Then myRepAmount = 0.5
                            myRepAmount = myRepAmount * -1
                            Company_add_rep(myRepAmount, 3, Date.Now, "", MissionTypeName & " Mission Failed by " & pilot_Get_name(1), False)


                            ''' Set the mission to failed
                            m.Result = 2
                            m.PercentComplete = 100
                            m.Save()
                            ''' deduct rep with the NPC
                            Dim myNPC As New NPC(m.NPC)
                            ' The NPC loses the stored MissionRepPenalty as it is, without the 0.5
                            ' fallback applied to company reputation.
                            myNPC.DeductRep(m.MissionRepPenalty)

                            ' Does Pilot get spotted, and random chance the plane is seized?
                            Dim seize As Integer = 0
                            ' A value from 1 to 20 impounds the aircraft. Any higher value lets
                            ' the pilot escape with only the reputation losses above.
                            seize = fn_getRandom(1, 101)
                            If seize < 21 Then
                                Dim myFleetAircraft As New FleetAircraft(myFleetId)
                                Dim seizeFine As Double
                                ' The fine is 20% of the purchase cost, rounded to a whole number
                                ' by CInt. For example, 250,000 gives 50,000. Here it is only
                                ' shown in the message.
                                seizeFine = CInt(myFleetAircraft.PurchaseCost * 0.2)
                                myFleetAircraft.Unavailable = True
                                ' The impoundment lasts 30 days from now. The Status text embeds
                                ' the release date in the current culture's short date format.
                                myFleetAircraft.UnavailableUntil = Now.AddDays(30)
                                myFleetAircraft.UnavailableReason = "Impounded"
                                myFleetAircraft.Status = "Impounded until " & myFleetAircraft.UnavailableUntil.ToShortDateString
                                myFleetAircraft.Save()

                                Helper_functions_fn.MessageBox("You've been arrested!!!!", "Arrested by the Police!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                Helper_functions_fn.MessageBox("Your Aircraft has been impounded for 30 days!" & vbCrLf & vbCrLf & "If you want to get it back, you can pay a fine of " & FormatCurrency(seizeFine, 0) & " from the Fleet Screen", "Aircraft Seized!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                ' The fleet form is repopulated only when it is open, so the
                                ' impounded status shows there at once.
                                If isMyFleetOpen = True Then myFleetFrm.populate_all()
                            Else
                                Helper_functions_fn.MessageBox("Thankfully, you manage to evade the authorities in this instance!  Fly better next time!", "You escape the authorities!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            End If

                        Else


                            Mission.completionFlag = True

                            myMission(i) = Mission
                            Fn_play_Sound("crowdcheer")
                            ' A successful smuggling run pays the stored Fee in full, unlike
                            ' passenger missions, which scale the fee by satisfaction.
                            ConnectionString = myPlayerConnectionString
                            'Now connect to the table
                            Dim consmug As New SQLiteConnection(ConnectionString)
                            consmug.Open()
                            XtraMessageBox.Show("Well done, you have completed the mission successfully!", MissionTypeName & " Smuggling Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                            Dim comsmugmis As New SQLiteCommand("UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100 WHERE MissionId = " & Mission.id.ToString, consmug)
                            comsmugmis.ExecuteNonQuery()

                            Dim myFeeAmount As Double
                            myFeeAmount = m.Fee

                            Dim myRepAmount As Double
                            myRepAmount = m.MissionRepAward
                            If myRepAmount = Nothing Then myRepAmount = 0.5

                            Company_Add_Cash(myFeeAmount)
                            finance_add_entry(myFeeAmount, FinanceType.Mission, MissionTypeName & " Mission from " & Mission_get_StartICAO(Mission.id) & " to " & Mission_get_EndICAO(Mission.id) & " complete!", Date.Now, 0, False, 1)
                            Module_Company_Functions.Company_add_rep(myRepAmount, Company_Resource_Type.Pilot, Date.Now, Mission_get_EndICAO(Mission.id), MissionTypeName & " Smuggling Mission Completed by " & pilot_Get_name(1), False)
                            consmug.Close()
                            ' NPC rep award
                            Dim awardNPC As New NPC(m.NPC)
                            ' The NPC gains the stored MissionRepAward unchanged, so a zero award
                            ' gives the NPC nothing even though the company receives 0.5.
                            awardNPC.AddRep(m.MissionRepAward)
                            Dim myPilot As New Pilot(1)
                            myPilot.MissionCompleted += 1
                            myPilot.Save()
                        End If
                        ' Now delete this entry from the Mission Cargo Table

                        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
                        myConn.Open()
                        Dim myCommand As New SQLiteCommand("DELETE From FleetCargo WHERE FleetCargoMissionId = @missionId AND FleetCargoFleetId = @fleetId", myConn)
                        myCommand.Parameters.AddWithValue("@missionId", Mission.id)
                        myCommand.Parameters.AddWithValue("@fleetId", myFleetId)
                        myCommand.ExecuteNonQuery()
                        myConn.Close()


                    ElseIf Mission.type = MissionType.Charter Or Mission.type = MissionType.Air_Taxi Then


                        Mission.completionFlag = True
                        myMission(i) = Mission
                        Dim MissionTypeName As String = "Charter"
                        ' Air-Taxi changes only the wording; both types share the same pass and
                        ' fail rules.
                        If Mission.type = MissionType.Air_Taxi Then MissionTypeName = "Air-Taxi"
                        Dim failureReason As String = ""
                        Dim missionOkayFlag As Boolean
                        missionOkayFlag = True

                        ' These minutes are added to the stored TimeElapsed before the limit test,
                        ' so the test uses the mission's total across all its flights, not just
                        ' this leg.
                        Dim travelTime As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim m As New Mission(Mission.id)
                        m.TimeElapsed = m.TimeElapsed + travelTime
                        m.Save()
                        ' The limit allows 20% over TimeLimit. With a TimeLimit of 100, the cap is
                        ' 120 minutes, so 120 passes and 121 fails.
                        If m.TimeElapsed > m.TimeLimit * 1.2 Then
                            missionOkayFlag = False
                            failureReason = "You took " & m.TimeElapsed & " mins, limit was " & FormatNumber(m.TimeLimit * 1.2, 0) & " mins"
                        End If

                        ' Later checks overwrite failureReason, so with several failures the
                        ' player sees only the last one, in the order satisfaction, then expiry,
                        ' then time.
                        If Now > m.Expiry Then
                            missionOkayFlag = False
                            failureReason = "You did Not complete the flight before the Expiry Date/time!"
                        End If

                        ' EndPaxSatisfaction is treated as a percentage. Below 50 fails regardless
                        ' of time and expiry.
                        If EndPaxSatisfaction < 50 Then
                            missionOkayFlag = False
                            failureReason = "Passenger Satisfaction was less than 50%"
                        End If

                        If missionOkayFlag = False Then
                            'failure
                            Mission.completionFlag = True
                            myMission(i) = Mission
                            Fn_play_Sound("crowdboo")
                            XtraMessageBox.Show("You have failed the " & MissionTypeName & " mission - " & failureReason, "Mission Failed!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                            Dim myRepAmount As Double
                            myRepAmount = m.MissionRepPenalty
                            If myRepAmount = Nothing Then myRepAmount = 0.5
                            myRepAmount = myRepAmount * -1
                            Company_add_rep(myRepAmount, 3, Date.Now, "", MissionTypeName & " Mission Failed by " & pilot_Get_name(1), False)


                            ''' Set the mission to failed
                            m.Result = 2
                            m.PercentComplete = 100
                            m.Save()
                            ''' deduct rep with the NPC
                            Dim myNPC As New NPC(m.NPC)
                            ' As with smuggling, the NPC loses the raw stored penalty, while the
                            ' company loses the value with the 0.5 fallback.
                            myNPC.DeductRep(m.MissionRepPenalty)

                        Else

                            Mission.completionFlag = True

                            myMission(i) = Mission
                            Fn_play_Sound("crowdcheer")
                            ConnectionString = myPlayerConnectionString
                            'Now connect to the table
                            Dim connpaxm As New SQLiteConnection(ConnectionString)
                            connpaxm.Open()
                            XtraMessageBox.Show("Well done, you have completed the mission successfully!", MissionTypeName & " Passenger Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                            Dim mCommand As New SQLiteCommand("UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100 WHERE MissionId = " & Mission.id.ToString, connpaxm)
                            mCommand.ExecuteNonQuery()

                            Dim myFeeAmount As Double
                            myFeeAmount = m.Fee

                            Dim myRepAmount As Double
                            ' The fee is next scaled by EndPaxSatisfaction as a percentage and
                            ' rounded to whole units. For example, a 1,000 fee at 85.4% pays 854,
                            ' and passing at exactly 50% pays half.
                            myRepAmount = m.MissionRepAward

                            ' Reduce potential fee by Passenger satisfaction percentage

                            myFeeAmount = Round(myFeeAmount / 100 * EndPaxSatisfaction, 0)
                            If myRepAmount = Nothing Then myRepAmount = 0.5

                            Company_Add_Cash(myFeeAmount)
                            ' The ledger text records the satisfaction figure to one decimal
                            ' place.
                            finance_add_entry(myFeeAmount, FinanceType.Mission, MissionTypeName & " Pax Mission from " & Mission_get_StartICAO(Mission.id) & " to " & Mission_get_EndICAO(Mission.id) & " complete!  (" & FormatNumber(EndPaxSatisfaction, 1) & "% Sat)", Date.Now, 0, False, 1)
                            Module_Company_Functions.Company_add_rep(myRepAmount, Company_Resource_Type.Pilot, Date.Now, Mission_get_EndICAO(Mission.id), MissionTypeName & " Pax Mission Completed by " & pilot_Get_name(1), False)
                            connpaxm.Close()
                            ' NPC rep award
                            Dim awardNPC As New NPC(m.NPC)
                            ' The NPC receives the stored award without the 0.5 fallback.
                            awardNPC.AddRep(m.MissionRepAward)
                            Dim myPilot As New Pilot(1)
                            myPilot.MissionCompleted += 1
                            myPilot.Save()

                        End If

                    ElseIf Mission.type = MissionType.Reposition Then

                        ' Reposition is showing as Completed

                        Mission.completionFlag = True
                        myMission(i) = Mission

                        ' At its destination, a reposition only adds flight minutes, to both the
                        ' Mission record and its FleetCargo rows. No result, fee or reputation is
                        ' written here.
                        Dim travelTime As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim m As New Mission(Mission.id)
                        m.TimeElapsed = m.TimeElapsed + travelTime
                        m.Save()


                        Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
                        conn2.Open()

                        Console.WriteLine("GOOD LOC:  " & "SET FC: " & travelTime.ToString & "    " & Mission.id & "    " & Mission.completionFlag.ToString)
                        ' The addition happens inside SQL, so every FleetCargo row for this
                        ' mission id gains the same minutes, whichever fleet aircraft it belongs
                        ' to.
                        Dim command2 As New SQLiteCommand("UPDATE FleetCargo SET FleetCargoTimeElapsed = (FleetCargoTimeElapsed + @value) WHERE FleetCargoMissionId = @id", conn2)

                        command2.Parameters.AddWithValue("@value", travelTime)
                        command2.Parameters.AddWithValue("@id", Mission.id)
                        command2.ExecuteNonQuery()
                        conn2.Close()
                        conn2 = Nothing

                        Mission.completionFlag = True
                        myMission(i) = Mission
                    ElseIf Mission.type = MissionType.Ferry Then
                        Dim ferrycost As Double = 0
                        Dim repcost As Double = 0
                        Mission.completionFlag = True
                        myMission(i) = Mission
                        ' The ferried aircraft is loaded from myFleetId, and every ferry outcome
                        ' below ends by deleting it from the fleet.
                        Dim myFleetAircraft As New FleetAircraft(myFleetId)
                        Dim m As New Mission(Mission.id)
                        ' On time means the expiry is now or later. A late ferry fails whatever
                        ' the aircraft's condition.
                        If m.Expiry >= Now Then
                            '  Here we need to calc the condition of the aircraft
                            If myFleetAircraft.Condition >= 20 Then
                                ' A condition of 20 or more passes. At 80 and above the full fee
                                ' is paid, and from 20 to 79 that percentage of the fee is paid.
                                ' For example, a 5,000 fee at 60% pays 3,000.
                                Fn_play_Sound("crowdcheer")
                                ' Mission passed - make it complete
                                If myFleetAircraft.Condition >= 80 Then
                                    ' mission was a success.  Passed!
                                    ferrycost = m.Fee
                                    XtraMessageBox.Show("Well done, you have completed the ferry mission successfully!", "Ferry Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                    ''' Set the mission to completed / passed
                                    m.PercentComplete = 100
                                    m.Result = 1
                                Else
                                    ' Mission was a success, but the aircraft is only in poor condition, so reduce the fee accordingly
                                    XtraMessageBox.Show("Well done, you have completed the ferry mission successfully!" & vbCrLf & vbCrLf & "However, your fee is reduced due to the aircraft's condition of " & myFleetAircraft.Condition & "%", "Ferry Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                    ' mission didn't complete fully, reduce fee
                                    ferrycost = m.Fee / 100 * myFleetAircraft.Condition
                                    ''' Set the mission to completed / passed
                                    m.PercentComplete = 100
                                    m.Result = 1
                                End If
                                ' calc a rep award based on the Distance from start to end

                                m.MissionRepAward = AirportDistance(m.StartICAO, m.EndICAO) / myFleetAircraft.Range / 2
                                ' The award set just above is the airport distance divided by the
                                ' aircraft's range, then halved, with a cap of 3. For example,
                                ' 1,200 over a range of 400 gives 1.5, and any ferry of six ranges
                                ' or more gets 3.
                                If m.MissionRepAward > 3 Then m.MissionRepAward = 3

                                'Award reputation to NPC
                                Dim myNPC As New NPC(m.NPC)
                                ' The NPC and the company both receive this computed award, with
                                ' no 0.5 fallback in the ferry branch.
                                myNPC.AddRep(m.MissionRepAward)

                                ' Site Rep
                                Company_add_rep(m.MissionRepAward, 3, Date.Now, m.EndICAO, "Completed Ferry Mission for " & myFleetAircraft.Desc & " from " & m.StartICAO & " to " & m.EndICAO & "! Condition: " & myFleetAircraft.Condition & "%", False)

                                ' give the money
                                Company_Add_Cash(ferrycost)
                                ' Cash is paid before the aircraft is deleted, so Desc and
                                ' Condition are read while the aircraft still exists.
                                finance_add_entry(ferrycost, FinanceType.Mission, "Ferry Mission for " & myFleetAircraft.Desc & " from " & m.StartICAO & " to " & m.EndICAO & "! Condition: " & myFleetAircraft.Condition & "%", Now(), 0, False, 1)

                                ' Sell the aircraft, remove it from the fleet:
                                myFleetAircraft.Delete(True)
                                Dim myPilot As New Pilot(1)
                                myPilot.MissionCompleted += 1
                                myPilot.Save()
                            Else
                                Fn_play_Sound("crowdboo")

                                XtraMessageBox.Show("Unfortunately, you have failed the ferry mission! The aircraft is unserviceable!", "Ferry Mission Failed!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                ' Mission Failed - Condition is under 20%
                                ''' Set the mission to failed
                                m.PercentComplete = 100
                                m.Result = 2
                                ' Reduce NPC Rep as does Company Rep
                                Dim myNPC As New NPC(m.NPC)
                                ' A failure on condition deducts the stored penalty from the NPC
                                ' and its negation from company reputation.
                                myNPC.DeductRep(m.MissionRepPenalty)
                                Company_add_rep(m.MissionRepPenalty * -1, 3, Date.Now, "", "Failed Ferry Mission for " & myFleetAircraft.Desc & " from " & m.StartICAO & " to " & m.EndICAO & ", Condition < 20%!", False)
                                ' Result 2 is saved on the Mission object here and written again
                                ' by the UPDATE that follows the branches.
                                m.Save()
                                myFleetAircraft.Delete(True)
                            End If

                        Else
                            ' mission failed - expired - too late
                            Fn_play_Sound("crowdboo")
                            ''' Set the mission to failed
                            m.PercentComplete = 100
                            m.Result = 2
                            ' An expired ferry is penalised the same way as a failure on
                            ' condition, and the aircraft is still deleted.
                            Dim myNPC As New NPC(m.NPC)
                            myNPC.DeductRep(m.MissionRepPenalty)
                            Company_add_rep((m.MissionRepPenalty * -1), 3, Date.Now, "", "Failed Ferry Mission for " & myFleetAircraft.Desc & " from " & m.StartICAO & " to " & m.EndICAO & ", Mission Expiry Exceeded!", False)
                            m.Save()
                            myFleetAircraft.Delete(True)
                        End If

                        ' update mission table to completed either way
                        Dim ConnectionString2 As String
                        Dim conn2 As SQLiteConnection
                        Dim command2 As SQLiteCommand
                        ConnectionString2 = myPlayerConnectionString
                        'Now connect to the table
                        conn2 = New SQLiteConnection(ConnectionString2)
                        conn2.Open()
                        ' This writes whichever result the branches set, 1 or 2, together with 100
                        ' percent complete, for every ferry outcome.
                        command2 = New SQLiteCommand("UPDATE Mission SET MissionResult = @result, MissionPercentComplete = 100 WHERE MissionId = " & Mission.id.ToString, conn2)
                        command2.Parameters.AddWithValue("@result", m.Result)
                        command2.ExecuteNonQuery()
                        conn2.Close()

                    End If

                Else

                    ' NOT AT THE DESTINATION

                    If Mission.type = MissionType.Reposition Then

                        ' Away from the end airport, a reposition is still closed and keeps its
                        ' flight minutes in both the Mission and FleetCargo tables.
                        Mission.completionFlag = True
                        myMission(i) = Mission
                        ' update mission totaltimeelapsed for end time of mission
                        Dim travelTime As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim m As New Mission(Mission.id)
                        m.TimeElapsed = m.TimeElapsed + travelTime
                        m.Save()
                        Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
                        conn2.Open()

                        Console.WriteLine("WRONG LOC: " & "SET FC: " & travelTime.ToString & "    " & Mission.id & "    " & Mission.completionFlag.ToString)
                        Dim command2 As New SQLiteCommand("UPDATE FleetCargo SET FleetCargoTimeElapsed = (FleetCargoTimeElapsed + @value) WHERE FleetCargoMissionId = @id", conn2)

                        command2.Parameters.AddWithValue("@value", travelTime)
                        command2.Parameters.AddWithValue("@id", Mission.id)
                        command2.ExecuteNonQuery()
                        conn2.Close()
                        conn2 = Nothing


                    ElseIf Mission.type = MissionType.Charter Or Mission.type = MissionType.Air_Taxi Then

                        ' Charter and air-taxi flights that land elsewhere only add their minutes.
                        ' No failure message or penalty is applied.
                        Mission.completionFlag = True
                        myMission(i) = Mission
                        Dim travelTime As Long = DateDiff(DateInterval.Minute, takeOffTime, LandedTime)
                        Dim m As New Mission(Mission.id)

                        m.TimeElapsed = m.TimeElapsed + travelTime
                        m.Save()

                    End If
                    ' Every mission not at its destination is flagged complete here, whatever its
                    ' type, so it is not checked again.
                    Mission.completionFlag = True
                    myMission(i) = Mission
                End If

                ' The open mission and finance forms are refreshed once for each mission handled
                ' in this pass, including a recon left open.
                If isMyAcceptedMissionsOpen Then myAcceptedMissions.populate_mission()
                If isMyCompanyFinanceOpen Then myCompanyFinance.populate_all()

            End If
            i += 1
        Next
        ' Achievements are evaluated once after all missions, and then the guard is cleared so the
        ' next call can run.
        Check_Achievements()
        missionChecking = False
        Return True
    End Function
    Public Sub set_MFS_position()

    End Sub

End Class
