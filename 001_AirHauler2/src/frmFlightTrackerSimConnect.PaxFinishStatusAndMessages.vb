' Ends a passenger job and reports in-flight status and messages. do_PAX_Job_Finish reads the
' FleetPax rows of the current aircraft whose destination is the airport nearest its position, as
' found by find_location. Each row is booked against a scheduled sector, posted to the VA web
' endpoint, or charged fees and credited as an ad-hoc flight; then reputation and pilot statistics
' are updated and the rows are deleted. The shared PAX_finish_flag lets that work run only once.
' Mission sends text to X-Plane over UDP or to SimConnect, can speak it aloud, and logs it without
' repeating consecutive lines; the other members set the status bar, read mission elapsed time and
' apply cargo damage.
Imports System.Runtime.InteropServices
Imports DevExpress.XtraRichEdit
Imports Microsoft.FlightSimulator.SimConnect
Imports DevExpress.Data.Helpers
Imports System.Media
Imports System.Math
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Camera
Imports DevExpress.XtraPrinting.Native


Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Appends a satisfaction reason to PAX_Satisfaction_Reasons. A one-slot array holding ""
    ''' counts as empty, so the first reason overwrites slot 0: {""} gives pos 0 and stays one long,
    ''' {"late"} gives pos 1 and grows to two, and a three-slot array gives pos 3. The array must
    ''' already exist, because reading Length on Nothing throws.
    ''' </summary>
    Sub PAX_Sat_Log(item As String)
        Dim pos As Integer = 0

        If PAX_Satisfaction_Reasons.Length = 1 Then
            If PAX_Satisfaction_Reasons(0) = "" Then
                pos = 0
            Else
                pos = 1
            End If
        Else
            pos = PAX_Satisfaction_Reasons.Length
        End If

        ' ReDim Preserve with upper bound pos keeps the earlier reasons and adds at most one slot.
        ReDim Preserve PAX_Satisfaction_Reasons(pos)
        PAX_Satisfaction_Reasons(pos) = item

    End Sub
    Sub do_PAX_Job_Finish()
        Dim id_arr(0) As Integer
        Dim count As Integer = 0
        Dim PAX_sat_result As String = ""


        ' The flag is set before any database work and is never cleared in this method, so a
        ' repeat call returns at once until other code resets it for the next job.
        If PAX_finish_flag Then
            Exit Sub
        End If

        PAX_finish_flag = True


        Dim report As String = ""
        Dim flag As Boolean = False
        ' This one connection stays open for the read loop and the deletes that follow, and is
        ' closed on both exit paths.
        Dim mycon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        Dim mysql As String = "SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid AND FleetPaxToICAO = @myicao"
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand(mysql, mycon)
        mycmd.Parameters.AddWithValue("@myid", myFleetId)
        ' The destination must equal the nearest airport within one degree of the current s1
        ' position, so passengers leave only at the airport the aircraft is actually at.
        mycmd.Parameters.AddWithValue("@myicao", find_location(s1.latitude, s1.longitude, 1, False))
        Dim myrd As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
        ' Each matching row is one passenger load and is handled independently; flag records that
        ' at least one load was processed, for the closing prompt.
        If myrd.HasRows Then
            While myrd.Read
                flag = True

                'Passenger Flight completed
                report = "Passenger Flight Completed.  Income: " & FormatCurrency(myrd("FleetPaxSalesTotal"), 2) & vbNewLine & vbNewLine _
                & "Passenger Satisfaction: " & FormatNumber(myrd("FleetPaxSatisfaction"), 1)

                'Mission completed?
                Dim i As Integer = 0
                Dim isPaxMission As Boolean = False

                ' A single mission of type Air_Taxi or Charter makes the whole flight a passenger mission. That
                ' replaces the income line in the report, and it later stops the income and
                ' reputation from being booked here.
                For i = 0 To myMission.Count - 1
                    If myMission(i).type = MissionType.Air_Taxi Or myMission(i).type = MissionType.Charter Then isPaxMission = True
                Next

                ' For mission flights the report keeps satisfaction and drops the income figure.
                If isPaxMission = True Then report = "Mission Passenger Flight Completed.  Passenger Satisfaction: " & FormatNumber(myrd("FleetPaxSatisfaction"), 1)
                Dim msg As String = "Ad-Hoc Passenger Flight"
                ' A positive FleetPaxSectorId marks a scheduled sector; zero or below falls
                ' through to the VA or ad-hoc branches.
                If myrd("FleetPaxSectorId") > 0 Then
                    'regular FleetDaily job
                    Dim thisSector As New clsSector(myrd("FleetPaxSectorId"))
                    ' The sector is saved as Flown, with the row's sales total as its income.
                    thisSector.Status = "Flown"
                    thisSector.FlyNowIncome = myrd("FleetPaxSalesTotal")
                    thisSector.Save()

                    Dim myResult As New clsSectorResult
                    myResult.Status = "Flown"
                    myResult.SectorId = myrd("FleetPaxSectorId")
                    myResult.FromICAO = myrd("FleetPaxFromICAO")
                    myResult.ToICAO = myrd("FleetPaxToICAO")
                    myResult.Distance = AirportDistance(myrd("FleetPaxFromICAO"), myrd("FleetPaxToICAO"))
                    ' Minutes between takeoff and touchdown of the current myFlight entry; for
                    ' example, 10:05 to 11:20 gives 75.
                    myResult.Duration = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    myResult.Depart = myFlight(Sector).TOTime
                    myResult.Arrive = myFlight(Sector).TDTime
                    Dim myFleet As New FleetAircraft(myrd("FleetPaxFleetId"))
                    myResult.FleetId = myrd("FleetPaxFleetId")
                    myResult.FleetDesc = myFleet.Desc
                    myResult.TotalPax = myrd("FleetPaxTotal")
                    myResult.TotalIncome = myrd("FleetPaxSalesTotal")
                    myResult.EconIncome = myrd("FleetPaxSalesEcon")
                    myResult.PremIncome = myrd("FleetPaxSalesPrem")
                    myResult.BusIncome = myrd("FleetPaxSalesBus")
                    myResult.FirstIncome = myrd("FleetPaxSalesFirst")

                    myResult.PaxEcon = myrd("FleetPaxEcon")
                    myResult.PaxPrem = myrd("FleetPaxPrem")
                    myResult.PaxBus = myrd("FleetPaxBus")
                    myResult.PaxFirst = myrd("FleetPaxFirst")

                    myResult.HandFly = 1

                    myResult.Save()

                    ' Refreshes the open sector list so it shows the new Flown status.
                    If isMyPaxSectorListOpen Then myPaxSectorList.refresh_all()

                Else
                    'AdHoc Job
                    If myrd("FleetPaxVARouteID") > 0 Or myFleet.IsVA Then
                        Dim myResult As New clsSectorResult

                        myResult.Status = "Flown"
                        ' In this branch SectorId holds the VA route id, not a sector id.
                        myResult.SectorId = myrd("FleetPaxVARouteId")
                        myResult.FromICAO = myrd("FleetPaxFromICAO")
                        myResult.ToICAO = myrd("FleetPaxToICAO")
                        myResult.Distance = AirportDistance(myrd("FleetPaxFromICAO"), myrd("FleetPaxToICAO"))
                        myResult.Duration = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                        ' Departure and arrival come from the ad-hoc job's own times, while
                        ' Duration still comes from myFlight.
                        myResult.Depart = myAdHocJob.takeOffTime
                        myResult.Arrive = myAdHocJob.ActualLandingTime


                        Dim myFleet As New FleetAircraft(myrd("FleetPaxFleetId"))
                        myResult.FleetId = myrd("FleetPaxFleetId")
                        myResult.FleetDesc = myFleet.Desc
                        myResult.TotalPax = myrd("FleetPaxTotal")
                        myResult.TotalIncome = myrd("FleetPaxSalesTotal")
                        myResult.EconIncome = myrd("FleetPaxSalesEcon")
                        myResult.PremIncome = myrd("FleetPaxSalesPrem")
                        myResult.BusIncome = myrd("FleetPaxSalesBus")
                        myResult.FirstIncome = myrd("FleetPaxSalesFirst")

                        myResult.PaxEcon = myrd("FleetPaxEcon")
                        myResult.PaxPrem = myrd("FleetPaxPrem")
                        myResult.PaxBus = myrd("FleetPaxBus")
                        myResult.PaxFirst = myrd("FleetPaxFirst")

                        ' Fees are 30% of the departure airport's fee plus the full arrival fee,
                        ' then rounded by CInt, which rounds halves to even. With fees of 85 and
                        ' 250: 25.5 + 250 = 275.5, which becomes 276.
                        Dim lf1 As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.FromICAO) * 0.3
                        Dim lf2 As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.ToICAO)
                        Dim totalLF As Double = lf1 + lf2
                        totalLF = CInt(totalLF)

                        'Post to VA
                        Dim myVARoute As New VARoute(myrd("FleetPaxVARouteId"))
                        Dim myPlayer As New Player
                        ' Builds the payload with each value followed by ';', so the fields are
                        ' purely positional; reordering them, or a value that itself contains ';',
                        ' shifts every later field.
                        report = myPlayer.VACompanyID.ToString & ";"
                        report &= myPlayer.VAEmailAddress & ";"
                        report &= myPlayer.VAUserPassword & ";"
                        With myResult
                            report &= .SectorId & ";"
                            report &= myFleet.FlightSimType & ";"
                            report &= myFleet.Desc & ";"
                            report &= myFleet.SeatClass1 & "/" & myFleet.SeatClass2 & "/" & myFleet.SeatClass3 & "/" & myFleet.SeatClass4 & ";"
                            report &= myFleet.TotalPax & ";"
                            report &= .TotalPax & ";"
                            ' FormatNumber with zero decimals rounds and can insert the culture's
                            ' group separator, for example 12,345.
                            report &= FormatNumber(.TotalIncome, 0) & ";"
                            report &= FormatNumber(.EconIncome, 0) & ";"
                            report &= FormatNumber(.PremIncome, 0) & ";"
                            report &= FormatNumber(.BusIncome, 0) & ";"
                            report &= FormatNumber(.FirstIncome, 0) & ";"
                            report &= .PaxEcon.ToString & ";"
                            report &= .PaxPrem.ToString & ";"
                            report &= .PaxBus.ToString & ";"
                            report &= .PaxFirst.ToString & ";"
                            report &= Get_Pax_Satisfaction() & ";"
                            report &= FormatNumber(totalLF, 0) & ";"
                            report &= CInt(.Duration.ToString) & ";"
                            report &= myVARoute.Day & ";"

                            ' Passing needs satisfaction strictly above 50, so exactly 50 is
                            ' recorded as Fail.
                            If Get_Pax_Satisfaction() > 50 Then
                                myResult.Status = "Passed"
                            Else
                                myResult.Status = "Fail"
                                PAX_sat_result = "Satisfaction < 50"
                            End If

                            report &= myResult.Status & ";"

                            ' A fixed date pattern keeps the times independent of the machine's
                            ' culture.
                            report &= .Depart.ToString("yyyy-MM-dd HH:mm") & ";"
                            report &= .Arrive.ToString("yyyy-MM-dd HH:mm") & ";"

                            report &= .FromICAO & ";"
                            report &= .ToICAO & ";"

                        End With

                        ' An empty, ERROR or LOCAL ERROR reply closes the reader and connection
                        ' and leaves before the delete loop, so this and later rows stay in
                        ' FleetPax. Replies other than OK or OK - FAIL show nothing and processing
                        ' continues.
                        Dim myResult2 As String = post_text_to_web(VAURL & "VA/POST/VAPX.aspx", report.ToString)
                        If myResult2 = "" Or myResult2 = "ERROR" Or myResult2 = "LOCAL ERROR" Then
                            MessageBox("An Error Occured when disembarking Pax!", "An error occured!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            myrd.Close()
                            mycon.Close()
                            Exit Sub
                        Else
                            If myResult2 = "OK" Then
                                Call Fn_play_Sound("crowdcheer")
                                MessageBox("VA Passenger Flight Completed Successfully!", "Pax Disembarked Successfully", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ElseIf myResult2 = "OK - FAIL" Then
                                Call Fn_play_Sound("crowdboo")
                                MessageBox("VA Passenger Flight Completed Un-Successfully!", "Pax Disembarked", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        End If

                        ' Refreshes the VA main window, if it is open, so it shows the posted
                        ' flight.
                        If isMyVAMainOpen Then myVAMain.populate_all()

                    Else
                        'Adhoc job
                        Dim adhocFleet As New FleetAircraft(myFleetId)
                        Dim lf1 As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.FromICAO) * 0.3
                        Dim lf2 As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.ToICAO)
                        Dim totalLF As Double = lf1 + lf2
                        Dim land_Date As Date = myAdHocJob.ActualLandingTime
                        totalLF = CInt(totalLF)
                        Company_Deduct_Cash(totalLF)
                        finance_add_entry(totalLF * -1, 12, "Depart/Landing Fees: " & myAdHocJob.FromICAO & " > " & myAdHocJob.ToICAO & ", " & adhocFleet.Desc, land_Date, 1, False, 1)

                        ' The report is shown while msg still says Ad-Hoc; msg is then shortened
                        ' and reused in the income description.
                        XtraMessageBox.Show(report, msg & " Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        msg = "Passenger Flight"

                        'Add history to adhoc jobs
                        If isPaxMission = False Then
                            Company_Add_Cash(myrd("FleetPaxSalesTotal"))
                            finance_add_entry(myrd("FleetPaxSalesTotal"), 9, msg & " (" & myrd("FleetPaxFromICAO") & " to " & myrd("FleetPaxToICAO") & ")", Now, 0, False, 1)

                        End If
                    End If
                End If



                'Write REPUTATION here
                If myrd("FleetPaxVARouteID") > 0 Then
                Else
                    If isPaxMission = False Then
                        If myrd("FleetPaxTotal") > 0 Then
                            Dim rep_lvl As Single
                            If Get_Pax_Satisfaction() > 50 Then

                                ' Success reputation scales with satisfaction: satisfaction 80 and
                                ' Rep_PaxJobSuccess 10 give 0.01 × 80 × 10 = 8. Failure applies
                                ' Rep_PaxJobFail unscaled.
                                rep_lvl = (0.01 * Get_Pax_Satisfaction() * Rep_PaxJobSuccess)
                                Company_add_rep(rep_lvl, 2, Now, myrd("FleetPaxToICAO"), "Passenger Flight Completed", False)

                                Call Fn_play_Sound("crowdcheer")
                            Else
                                rep_lvl = (CSng(Rep_PaxJobFail))
                                Company_add_rep(rep_lvl, 2, Now, "", "Passenger Flight Failed - PaxSat < 50%", False)
                                Call Fn_play_Sound("crowdboo")
                            End If

                        End If
                    End If

                    ' The passenger count is added for every non-VA-route row, mission flights
                    ' included.
                    Company_Add_Pax_Carried(myrd("FleetPaxTotal"))
                End If
                'end write reputation


                'Update Pilot stats
                Dim myPlayer2 As New Pilot(1)
                ' Pilot record 1 gains one completed job for each processed row, so several rows
                ' in one call add several.
                myPlayer2.PaxJobsCompleted += 1
                myPlayer2.Save()

                ' Ids are collected for deletion later, because the same command and connection
                ' cannot run the deletes while the reader is still open.
                ReDim Preserve id_arr(count)
                id_arr(count) = myrd("FleetPaxId")
                count += 1

            End While
        End If
        myrd.Close()

        mycmd.Parameters.Clear()
        mycmd.CommandText = "DELETE FROM FleetPax WHERE FleetPaxId = @myid"
        mycmd.Parameters.Add("@myid", CType(20, Devart.Data.SQLite.SQLiteType))
        ' id_arr starts with one zero slot; when no rows were read that slot stays zero, and the >
        ' 0 test skips it. count is reused here as the loop index.
        For count = 0 To id_arr.Length - 1
            If id_arr(count) > 0 Then
                mycmd.Parameters("@myid").Value = id_arr(count)
                mycmd.ExecuteNonQuery()
            End If
        Next

        mycon.Close()


        ' The closing prompt appears only when at least one passenger row was processed.
        If flag = True Then
            XtraMessageBox.Show("Passengers Disembarked, please close Flight Sim and return to AH to unload any additional cargo", "Ad-Hoc Passenger Flight Complete", MessageBoxButtons.OK)

        End If

    End Sub

    ''' <summary>
    ''' Maps flight_phase 0 to 5 to a status-bar caption; any other value shows an empty caption.
    ''' The taxi phase also shows taxiStartTime.
    ''' </summary>
    Public Sub update_status()


        Dim msg As String = ""

        Select Case flight_phase
            Case 0
                msg = "Pre-flight"
            Case 1
                msg = "Startup"
            Case 2
                msg = "Taxi - Started at: " & taxiStartTime.ToLongTimeString
            Case 3
                msg = "En-route"
            Case 4
                msg = "Landed - Taxi to Parking"
            Case 5
                msg = "Shutdown"

        End Select

        barText1.Caption = msg


    End Sub

    ''' <summary>
    ''' Returns the ICAO code of the nearest enabled airport, or "" when none lies inside the search
    ''' box. The query keeps airports strictly within ±variance degrees of latitude and longitude;
    ''' for latitude 51.47 and variance 1 that is 50.47 to 52.47. The loop then picks the smallest
    ''' exact distance.
    ''' </summary>
    Public Function find_location(ByVal latitude As Single, ByVal longitude As Single, Optional ByVal variance As Double = 1.0, Optional requireWX As Boolean = False) As String
        ' closest is a Double, so each stored distance keeps its fractional part and the
        ' comparison between airports is exact.
        Dim closest As Double = 999999999999
        Dim closestICAO As String = ""

        Dim mycon As New SQLiteConnection(myStaticConnectionString)
        mycon.Open()
        Dim mycmd As New SQLiteCommand("", mycon)

        Dim myrd As SQLiteDataReader
        Dim mysql As String = ""

        mysql = "SELECT * FROM Airport " & _
                "WHERE AirportDisabled = 0 AND AirportLat > @lat1 AND AirportLat < @lat2 AND AirportLon > @lon1 AND AirportLon < @lon2"

        mycmd.Parameters.AddWithValue("@lat1", latitude - variance)
        mycmd.Parameters.AddWithValue("@lat2", latitude + variance)
        mycmd.Parameters.AddWithValue("@lon1", longitude - variance)
        mycmd.Parameters.AddWithValue("@lon2", longitude + variance)

        mycmd.CommandText = mysql
        myrd = mycmd.ExecuteReader


        If myrd.HasRows = False Then
            closestICAO = ""
        Else
            While myrd.Read
                ' The strict < keeps the first airport read when two distances tie.
                Dim nextdist As Double = distance(latitude, longitude, myrd("AirportLat"), myrd("AirportLon"), "N"c)
                If nextdist < closest Then
                    closest = nextdist
                    closestICAO = myrd("AirportICAO")
                End If
            End While
        End If

        myrd.Close()
        mycon.Close()

        myrd = Nothing
        mycon = Nothing

        'Return value
        Return closestICAO

    End Function

    ''' <summary>
    ''' Shows a message in the simulator and adds it to the flight log. It returns at once while
    ''' preventMissionMsg is set or the text is empty.
    ''' </summary>
    Public Sub Mission(ByVal mytext As String, Optional ByVal ShowTime As Integer = 0, Optional ByVal myTitle As String = "AirHauler2 Message", Optional ByVal IsMenu As Boolean = False)

        'Add Text into Message Log

        If preventMissionMsg = True Then
            Exit Sub
        End If

        If mytext = "" Then Exit Sub


        ' The starting value of 10 is always replaced, either by a positive ShowTime or by
        ' MissionShowMessageTime.
        Dim mytime As Integer = 10
        If ShowTime > 0 Then
            mytime = ShowTime
        Else
            mytime = MissionShowMessageTime
        End If

        If is_XP Then
            If preventMissionMsg = False Then
                Call XP_send_via_udp(mytext)
            End If
        Else
            ' With no SimConnect link the method exits here, so the text is neither spoken nor
            ' logged.
            If Is_Connected = False Then
                Exit Sub
            Else
                'show a message via SimConnect
                If preventMissionMsg = False Then
                    Try
                        ' Any SimConnect failure is swallowed, so speech and logging still run.
                        fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.PRINT_WHITE, mytime, EVENT_ID.EVENT_MISSION_TEXT, mytext)
                    Catch
                        'do nothing, not important
                    End Try

                End If
            End If
        End If

        If useSpeech = True Then
            ' Only the last spoken text is remembered, so A, A speaks once but A, B, A speaks all
            ' three.
            If mytext <> lastSpeechText Then
                Speak(mytext)
                lastSpeechText = mytext
            End If
        End If

        ' Repeats are suppressed the same way; each entry is stamped with UTC time, and the list
        ' scrolls to and selects the newest line.
        If mytext <> lastMsgText Then
            Me.listFlightLog.Items.Add(Now.ToUniversalTime.ToLongTimeString & vbTab & mytext)
            Me.listFlightLog.TopIndex = Me.listFlightLog.Items.Count - 1
            Me.listFlightLog.SelectedIndex = Me.listFlightLog.Items.Count - 1
            lastMsgText = mytext
        End If

    End Sub

    ''' <summary>
    ''' Returns FleetCargoTimeElapsed for myMissionId. ExecuteScalar takes the first matching row,
    ''' and the result is 0 when there is no row or the value is NULL. With no declared return type,
    ''' the function returns Object.
    ''' </summary>
    Public Function get_mission_Elapsed()
        Dim myTime As Integer = 0

        Dim mycon As New SQLiteConnection(myPlayerConnectionString)
        mycon.Open()

        Dim mycmd As New SQLiteCommand("SELECT FleetCargoTimeElapsed FROM FleetCargo WHERE FleetCargoMissionId = @id", mycon)
        mycmd.Parameters.AddWithValue("@id", myMissionId)
        Dim myElapsed = mycmd.ExecuteScalar

        If Not IsNothing(myElapsed) Then
            If Not IsDBNull(myElapsed) Then
                myTime = myElapsed
            End If
        End If

        mycon.Close()
        mycon = Nothing

        Return myTime
    End Function
    ''' <summary>
    ''' Halves the damage percentage and subtracts it from the condition of every cargo row on the
    ''' current aircraft; per_Damage 10 removes 5. Each call subtracts again, so repeated calls add
    ''' up.
    ''' </summary>
    Public Sub update_cargo_damage(ByVal per_Damage As Integer)
        Dim multiply_damage As Double = 1


        Dim myDamage As Double = 0.5 * per_Damage * multiply_damage

        Dim mycon As New SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        Dim mysql As String = "UPDATE FleetCargo SET FleetCargoCondition = (FleetCargoCondition - @damage) WHERE FleetCargoFleetId = @myid"

        Dim mycmd As New SQLiteCommand(mysql, mycon)
        mycmd.Parameters.AddWithValue("@damage", myDamage)

        mycmd.Parameters.AddWithValue("@myid", myFleetId)
        mycmd.ExecuteNonQuery()
        mycon.Close()
        mycon = Nothing


    End Sub

End Class
