' Settles finished passenger jobs for the current fleet aircraft and provides helpers used while a
' flight is tracked. do_PAX_Job_Finish asks find_location for the enabled airport nearest the sim
' position in s1. It reads every FleetPax row for myFleetId bound there and settles each row as a
' scheduled sector, a route posted to the web service, or an ad-hoc job. It collects the row ids
' and deletes them once the reader is closed. The other members update the status caption, log and
' speak messages without consecutive repeats, read elapsed mission time, apply cargo damage and
' store fuel levels capped at tank capacity.
Imports DevExpress.XtraEditors
Imports Ionic.Zip
Imports Microsoft.FlightSimulator.SimConnect
Imports Devart.Data.SQLite
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports BglAnalyser
Imports System.Device.Location
Imports System.Globalization.CultureInfo


Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Appends a reason to PAX_Satisfaction_Reasons, treating a one-slot array holding "" as empty
    ''' so that the first reason fills slot 0. Example: {""} gives myCount 0 and stays one slot
    ''' long; {"a"} gives 1 and grows to two slots; {"a","b"} gives 2 and grows to three.
    ''' </summary>
    Public Sub PAX_Sat_Log(ByVal item As String)
        Dim myCount As Integer = 0
        If PAX_Satisfaction_Reasons.Length = 1 Then
            If PAX_Satisfaction_Reasons(0) = "" Then
                myCount = 0
            Else
                myCount = 1
            End If
        Else
            myCount = PAX_Satisfaction_Reasons.Length
        End If
        ReDim Preserve PAX_Satisfaction_Reasons(myCount)
        PAX_Satisfaction_Reasons(myCount) = item
    End Sub

    Public Sub do_PAX_Job_Finish()


        ' Starts with one slot holding 0, and the delete loop skips ids that are not above zero,
        ' so a run that finds no rows deletes nothing.
        Dim RecArr(0) As Integer ' for storing delete ids
        Dim counter As Integer = 0
        Dim GMMessage As String = ""
        ' The flag is set before any work and this method never clears it, so a second call
        ' returns at once, including after the early return on a web error.
        If PAX_finish_flag Then Exit Sub
        PAX_finish_flag = True
        Dim pend_disem_msg As String = ""
        Dim isDisem As Boolean = False

        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim Pax_cmd As New SQLiteCommand("SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid AND FleetPaxToICAO = @myicao", myConn)
        Pax_cmd.Parameters.AddWithValue("@myid", myFleetId)
        ' The destination is the closest enabled airport within one degree of the current sim
        ' position, so only rows whose ToICAO matches that airport are settled.
        Pax_cmd.Parameters.AddWithValue("@myicao", find_location(s1.latitude, s1.longitude))
        Dim pax_Reader As SQLiteDataReader = Pax_cmd.ExecuteReader
        If pax_Reader.HasRows = True Then
            Do While pax_Reader.Read
                isDisem = True ' used to configure when to display the dlls
                Dim passMsg As String = "Passenger Flight Completed.  Income: " & FormatCurrency(pax_Reader!FleetPaxSalesTotal, 2) & vbCrLf & vbCrLf & "Passenger Satisfaction: " & FormatNumber(pax_Reader!FleetPaxSatisfaction, 1)
                Dim myjobCounter As Integer = 0
                Dim reputation_flagis As Boolean = False
                ' Any Air_Taxi or Charter mission in myMission marks the flight as mission-linked.
                ' That changes the message, blocks ad-hoc income and skips the reputation change
                ' further down.
                For myjobCounter = 0 To myMission.Count - 1
                    If myMission(myjobCounter).type = MissionType.Air_Taxi Or myMission(myjobCounter).type = MissionType.Charter Then
                        reputation_flagis = True
                    End If
                Next
                If reputation_flagis Then passMsg = "Mission Passenger Flight Completed.  Passenger Satisfaction: " & FormatNumber(pax_Reader!FleetPaxSatisfaction, 1)
                Dim job_desc As String = "Ad-Hoc Passenger Flight"

                ' The branches are tested in order: a sector id above 0 wins first, then a route
                ' id above 0 or an IsVA fleet, and otherwise the row is treated as ad-hoc.
                ' Example: sector 0 with route 7 takes the second branch.
                If pax_Reader!FleetPaxSectorId > 0 Then
                    'normal job
                    Dim myNSector As New clsSector(CInt(pax_Reader!FleetPaxSectorId))
                    ' The sector itself is marked flown with its income, and a separate result
                    ' record is then built and saved for it.
                    myNSector.Status = "Flown"
                    myNSector.FlyNowIncome = CDbl(pax_Reader!FleetPaxSalesTotal)
                    myNSector.Save()

                    Dim mySectorResults As New clsSectorResult
                    mySectorResults.Status = "Flown"
                    mySectorResults.SectorId = CInt(pax_Reader!FleetPaxSectorId)
                    mySectorResults.FromICAO = CStr(pax_Reader!FleetPaxFromICAO)
                    mySectorResults.ToICAO = CStr(pax_Reader!FleetPaxToICAO)
                    mySectorResults.Distance = AirportDistance(CStr(pax_Reader!FleetPaxFromICAO), CStr(pax_Reader!FleetPaxToICAO))
                    ' Duration is in whole minutes between takeoff and touchdown of the current
                    ' myFlight entry. Example: 10:05 to 11:47 gives 102.
                    mySectorResults.Duration = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    mySectorResults.Depart = myFlight(Sector).TOTime
                    mySectorResults.Arrive = myFlight(Sector).TDTime

                    '--- Aircraft stuff
                    Dim myNFleet As New FleetAircraft(CInt(pax_Reader!FleetPaxFleetId))
                    mySectorResults.FleetId = CInt(pax_Reader!FleetPaxFleetId)
                    mySectorResults.FleetDesc = myNFleet.Desc

                    '--- Revenue Stuff
                    mySectorResults.TotalPax = CInt(pax_Reader!FleetPaxTotal)
                    mySectorResults.TotalIncome = CDbl(pax_Reader!FleetPaxSalesTotal)
                    mySectorResults.EconIncome = CDbl(pax_Reader!FleetPaxSalesEcon)
                    mySectorResults.PremIncome = CDbl(pax_Reader!FleetPaxSalesPrem)
                    mySectorResults.BusIncome = CDbl(pax_Reader!FleetPaxSalesBus)
                    mySectorResults.FirstIncome = CDbl(pax_Reader!FleetPaxSalesFirst)

                    '--- Pax Stuff
                    mySectorResults.PaxEcon = CDbl(pax_Reader!FleetPaxEcon)
                    mySectorResults.PaxPrem = CDbl(pax_Reader!FleetPaxPrem)
                    mySectorResults.PaxBus = CDbl(pax_Reader!FleetPaxBus)
                    mySectorResults.PaxFirst = CDbl(pax_Reader!FleetPaxFirst)

                    mySectorResults.HandFly = 1
                    mySectorResults.Save()

                    ' Refreshes the open sector list so that it shows the new status.
                    If isMyPaxSectorListOpen Then myPaxSectorList.refresh_all()

                ElseIf pax_Reader!FleetPaxVARouteID > 0 Or myFleet.IsVA Then
                    Dim mySectorResults As New clsSectorResult

                    mySectorResults.Status = "Flown"
                    ' In this branch SectorId carries the route id, not a sector id.
                    mySectorResults.SectorId = CInt(pax_Reader!FleetPaxVARouteId)
                    mySectorResults.FromICAO = CStr(pax_Reader!FleetPaxFromICAO)
                    mySectorResults.ToICAO = CStr(pax_Reader!FleetPaxToICAO)
                    mySectorResults.Distance = AirportDistance(CStr(pax_Reader!FleetPaxFromICAO), CStr(pax_Reader!FleetPaxToICAO))
                    mySectorResults.Duration = DateDiff(DateInterval.Minute, myFlight(Sector).TOTime, myFlight(Sector).TDTime)
                    ' Times here come from myAdHocJob, while Duration above still comes from
                    ' myFlight.
                    mySectorResults.Depart = myAdHocJob.takeOffTime
                    mySectorResults.Arrive = myAdHocJob.ActualLandingTime

                    '--- Aircraft stuff
                    Dim myNFleet As New FleetAircraft(CInt(pax_Reader!FleetPaxFleetId))
                    mySectorResults.FleetId = CInt(pax_Reader!FleetPaxFleetId)
                    mySectorResults.FleetDesc = myNFleet.Desc

                    '--- Revenue Stuff
                    mySectorResults.TotalPax = CInt(pax_Reader!FleetPaxTotal)
                    mySectorResults.TotalIncome = CDbl(pax_Reader!FleetPaxSalesTotal)
                    mySectorResults.EconIncome = CDbl(pax_Reader!FleetPaxSalesEcon)
                    mySectorResults.PremIncome = CDbl(pax_Reader!FleetPaxSalesPrem)
                    mySectorResults.BusIncome = CDbl(pax_Reader!FleetPaxSalesBus)
                    mySectorResults.FirstIncome = CDbl(pax_Reader!FleetPaxSalesFirst)

                    '--- Pax Stuff
                    mySectorResults.PaxEcon = CDbl(pax_Reader!FleetPaxEcon)
                    mySectorResults.PaxPrem = CDbl(pax_Reader!FleetPaxPrem)
                    mySectorResults.PaxBus = CDbl(pax_Reader!FleetPaxBus)
                    mySectorResults.PaxFirst = CDbl(pax_Reader!FleetPaxFirst)

                    '--- Landing costs
                    Dim fromCost As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.FromICAO) * 0.3  '0.3 = partial uplift at origin
                    Dim toCost As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.ToICAO)
                    Dim totalCost As Double = fromCost + toCost

                    totalCost = CInt(totalCost)

                    Dim VAR As New VARoute(CInt(pax_Reader!FleetPaxVARouteId))

                    Dim myVA As New Player
                    ' Builds one semicolon-separated text from account fields, aircraft data,
                    ' revenue, pax counts, satisfaction, fees, duration, route day, result, times
                    ' and airports. Adding or moving a field shifts every later position in the
                    ' posted text.
                    Dim PaxDelJson As String = myVA.VACompanyID.ToString & ";" & myVA.VAEmailAddress & ";" & myVA.VAUserPassword & ";"


                    Dim mySector As clsSectorResult = mySectorResults

                    PaxDelJson = PaxDelJson & mySector.SectorId & ";"
                    PaxDelJson = PaxDelJson & myNFleet.FlightSimType & ";"
                    PaxDelJson = PaxDelJson & myNFleet.Desc & ";"
                    ' The four seat class values are joined with "/" inside a single field.
                    PaxDelJson = PaxDelJson & myNFleet.SeatClass1 & "/" & myNFleet.SeatClass2 & "/" & myNFleet.SeatClass3 & "/" & myNFleet.SeatClass4 & ";"

                    PaxDelJson = PaxDelJson & myNFleet.TotalPax & ";"

                    PaxDelJson = PaxDelJson & mySector.TotalPax & ";"
                    ' FormatNumber with 0 decimals rounds the value and adds the current culture's
                    ' digit grouping. Example: 12345.6 becomes "12,346" under en-US.
                    PaxDelJson = PaxDelJson & FormatNumber(mySector.TotalIncome, 0) & ";"
                    PaxDelJson = PaxDelJson & FormatNumber(mySector.EconIncome, 0) & ";"
                    PaxDelJson = PaxDelJson & FormatNumber(mySector.PremIncome, 0) & ";"
                    PaxDelJson = PaxDelJson & FormatNumber(mySector.BusIncome, 0) & ";"
                    PaxDelJson = PaxDelJson & FormatNumber(mySector.FirstIncome, 0) & ";"

                    PaxDelJson = PaxDelJson & mySector.PaxEcon.ToString & ";"
                    PaxDelJson = PaxDelJson & mySector.PaxPrem.ToString & ";"
                    PaxDelJson = PaxDelJson & mySector.PaxBus.ToString & ";"
                    PaxDelJson = PaxDelJson & mySector.PaxFirst.ToString & ";"

                    ' Get_Pax_Satisfaction is called again for the pass test below, and each call
                    ' is evaluated separately.
                    PaxDelJson = PaxDelJson & Get_Pax_Satisfaction() & ";"

                    PaxDelJson = PaxDelJson & FormatNumber(totalCost, 0) & ";"
                    PaxDelJson = PaxDelJson & mySector.Duration & ";"
                    PaxDelJson = PaxDelJson & VAR.Day & ";"


                    ' A pass needs satisfaction strictly above 50, so exactly 50 is recorded as
                    ' "Fail".
                    If Get_Pax_Satisfaction() > 50 Then
                        mySector.Status = "Passed"
                    Else
                        mySector.Status = "Fail"
                        GMMessage = "Satisfaction < 50"
                    End If

                    PaxDelJson = PaxDelJson & mySector.Status & ";"
                    ' Dates use a fixed 24-hour yyyy-MM-dd HH:mm pattern, whatever the culture.
                    PaxDelJson = PaxDelJson & mySectorResults.Depart.ToString("yyyy-MM-dd HH:mm") & ";"
                    PaxDelJson = PaxDelJson & mySectorResults.Arrive.ToString("yyyy-MM-dd HH:mm") & ";"
                    PaxDelJson = PaxDelJson & mySectorResults.FromICAO & ";"
                    PaxDelJson = PaxDelJson & mySectorResults.ToICAO & ";"
                    mySector = Nothing


                    Dim mySearver_result As String = post_text_to_web(VAURL & "VA/POST/VAPX.aspx", PaxDelJson)


                    ' On an empty, ERROR or LOCAL ERROR reply the method closes the reader and the
                    ' connection and returns. No rows are deleted, the pilot count is not raised
                    ' and the finish flag stays set. A reply that matches none of the listed
                    ' values shows no message and processing continues.
                    If mySearver_result = "" Or mySearver_result = "ERROR" Or mySearver_result = "LOCAL ERROR" Then
                        MessageBox("An Error Occured when disembarking Pax!", "An error occured!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        pax_Reader.Close()
                        myConn.Close()
                        Exit Sub
                    ElseIf mySearver_result = "OK" Then
                        'good
                        Fn_play_Sound("crowdcheer")

                        MessageBox("VA Passenger Flight Completed Successfully!", "Pax Disembarked Successfully", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ElseIf mySearver_result = "OK - FAIL" Then
                        'bad
                        Fn_play_Sound("crowdboo")

                        MessageBox("VA Passenger Flight Completed Un-Successfully!", "Pax Disembarked", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                    ' Repopulates the open main form so that it picks up the posted result.
                    If isMyVAMainOpen Then myVAMain.populate_all()

                Else
                    'ad-hoc job
                    Dim myNFleet As New FleetAircraft(myFleetId)
                    ' Same fee rule as the route branch: 30% of the origin fee plus the full
                    ' destination fee, rounded.
                    Dim fromCost As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.FromICAO) * 0.3  '0.3 = partial uplift at origin
                    Dim toCost As Double = fleet_get_landing_fees(myFleetId, myAdHocJob.ToICAO)
                    Dim totalCost As Double = fromCost + toCost
                    Dim myJob_date As Date = myAdHocJob.ActualLandingTime
                    totalCost = CInt(totalCost)
                    ' Fees are deducted for every ad-hoc row, including mission-linked ones.
                    ' Income is added only when the flight is not mission-linked.
                    Company_Deduct_Cash(totalCost)
                    ' The fee entry is recorded as a negative amount dated at the actual landing
                    ' time, while the income entry below is dated Now().
                    finance_add_entry(totalCost * -1, 12, "Depart/Landing Fees: " & myAdHocJob.FromICAO & " > " & myAdHocJob.ToICAO & ", " & myNFleet.Desc, myJob_date, 1, False, 1)
                    ' The message uses "Ad-Hoc Passenger Flight" as its title, and job_desc is
                    ' changed afterwards only for the finance entry text.
                    XtraMessageBox.Show(passMsg, job_desc & " Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    job_desc = "Passenger Flight"
                    If reputation_flagis = False Then
                        Company_Add_Cash(CDbl(pax_Reader!FleetPaxSalesTotal))
                        finance_add_entry(CDbl(pax_Reader!FleetPaxSalesTotal), 9, job_desc & " (" & pax_Reader!FleetPaxFromICAO & " to " & pax_Reader!FleetPaxToICAO & ")", Now(), 0, False, 1)

                    End If

                End If
                ' Rows with a route id skip reputation and the pax-carried count. An IsVA fleet
                ' with route id 0 still goes through both.
                If pax_Reader!FleetPaxVARouteID > 0 Then

                Else
                    If reputation_flagis = False Then
                        ' Rows with zero passengers get no reputation change in either direction.
                        If pax_Reader!FleetPaxTotal > 0 Then
                            If Get_Pax_Satisfaction() > 50 Then
                                ' Reputation scales with satisfaction. Example: satisfaction 80
                                ' with Rep_PaxJobSuccess 10 gives 0.01 × 80 × 10 = 8.
                                Dim rep_val As Single = 0.01 * Get_Pax_Satisfaction() * Rep_PaxJobSuccess
                                Company_add_rep(rep_val, 2, Now(), pax_Reader!FleetPaxToICAO, "Passenger Flight Completed", False)
                                Fn_play_Sound("crowdcheer")
                            Else
                                'no pay no rep
                                Dim rep_val As Single = Rep_PaxJobFail
                                Company_add_rep(rep_val, 2, Now(), "", "Passenger Flight Failed - PaxSat < 50%", False)
                                Fn_play_Sound("crowdboo")
                            End If
                        End If
                    End If
                    Company_Add_Pax_Carried(CInt(pax_Reader!FleetPaxTotal))

                End If

                ' Pilot 1's completed job count rises once for each row, whatever branch handled
                ' it.
                Dim myP2 As New Pilot(1)
                With myP2
                    .PaxJobsCompleted = .PaxJobsCompleted + 1

                End With

                myP2.Save()

                ' Grows the id list by one slot per row, with counter always pointing at the next
                ' free slot.
                ReDim Preserve RecArr(counter)
                RecArr(counter) = CInt(pax_Reader!FleetPaxId)
                counter = counter + 1
            Loop
        End If
        ' The reader must be closed before the same command and connection are reused for the
        ' deletes.
        pax_Reader.Close()
        'now delete the record
        Pax_cmd.Parameters.Clear()

        Pax_cmd.CommandText = "DELETE FROM FleetPax WHERE FleetPaxId = @myid"
        Pax_cmd.Parameters.Add("@myid", SQLiteType.Integer)

        For counter = 0 To RecArr.Length - 1
            ' Skips the placeholder 0 that is left when no rows were read.
            If RecArr(counter) > 0 Then
                Pax_cmd.Parameters("@myid").Value = RecArr(counter)
                Pax_cmd.ExecuteNonQuery()
            End If
        Next

        myConn.Close()
        ' Shown once after all rows, and only if at least one row was settled.
        If isDisem Then

            XtraMessageBox.Show("Passengers Disembarked, please close X-Plane and return to AH to unload any additional cargo", "Ad-Hoc Passenger Flight Complete", MessageBoxButtons.OK)
        End If

    End Sub

    ''' <summary>
    ''' Maps flight_phase 0 to 5 onto a caption, and any other value leaves the caption blank.
    ''' </summary>
    Public Sub update_status()
        Dim t As String = ""
        Select Case flight_phase
            Case 0
                t = "Pre-flight"
            Case 1
                t = "Startup"
            Case 2
                t = "Taxi - Started at: " & taxiStartTime.ToLongTimeString
            Case 3
                t = "En-route"
            Case 4
                t = "Landed - Taxi to Parking"
            Case 5
                t = "Shutdown"
        End Select
        barText1.Caption = t
    End Sub

    ''' <summary>
    ''' Filters airports to a box of ±variance degrees around the point using strict bounds, then
    ''' keeps the nearest one by exact distance. Example: lat 51.47 with variance 1 searches 50.47
    ''' to 52.47. It returns "" when the box holds no airport.
    ''' </summary>
    Public Function find_location(ByVal latitude As Single, ByVal longitude As Single, Optional variance As Double = 1, Optional requireWX As Boolean = False) As String
        Dim myShortestDistance As Double = 999999999999
        Dim myClosestICAO As String = ""
        Dim myConn As New SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim mycmd As New SQLiteCommand("", myConn)
        Dim myReader As SQLiteDataReader

        Dim qry As String = ""
        'here we take the variance from the lat and long and search within that range, the smaller the variance the faster the search will be.
        qry = "SELECT * FROM Airport WHERE AirportDisabled = 0 AND AirportLat > @lat1 AND AirportLat < @lat2 AND AirportLon > @lon1 AND AirportLon < @lon2"
        mycmd.Parameters.AddWithValue("@lat1", latitude - variance)
        mycmd.Parameters.AddWithValue("@lat2", latitude + variance)
        mycmd.Parameters.AddWithValue("@lon1", longitude - variance)
        mycmd.Parameters.AddWithValue("@lon2", longitude + variance)
        mycmd.CommandText = qry

        myReader = mycmd.ExecuteReader()
        If myReader.HasRows = False Then
            'if there are no airports within the variance range, return a nothing
            myClosestICAO = ""
        Else
            Do While myReader.Read
                'here we get the distance between the two coordinates and keep the closest airport
                If distance(latitude, longitude, myReader!AirportLat, myReader!AirportLon, "N") < myShortestDistance Then
                    myShortestDistance = distance(latitude, longitude, myReader!AirportLat, myReader!AirportLon, "N")
                    myClosestICAO = myReader!AirportICAO
                End If

            Loop
        End If
        myReader.Close()
        myConn.Close()
        myReader = Nothing
        myConn = Nothing
        Return myClosestICAO
    End Function

    ''' <summary>
    ''' Sends a non-empty message to the sim, to speech and to the on-screen log.
    ''' </summary>
    Public Sub Mission(ByVal mytext As String, Optional ShowTime As Integer = 0, Optional myTitle As String = "AirHauler2 Message", Optional IsMenu As Boolean = False)
        If mytext = "" Then Exit Sub
        Dim myShowTime As Integer = 10
        If ShowTime > 0 Then
            myShowTime = ShowTime
        Else
            myShowTime = MissionShowMessageTime
        End If

        ' On XP the text goes out over UDP unless preventMissionMsg is set. Otherwise the method
        ' stops when there is no connection, before the speech and log steps.
        If is_XP Then
            If preventMissionMsg = False Then
                XP_send_via_udp(mytext)
            End If
        Else
            If Is_Connected = False Then Exit Sub
        End If

        'make sure done so repeat messages don't spam it out
        If useSpeech = True Then
            ' Speech and the log keep separate last-text fields, so only consecutive repeats are
            ' dropped. Example: A, A, B, A speaks and logs A, B, A.
            If mytext <> lastSpeechText Then
                Speak(mytext)
                lastSpeechText = mytext
            End If
        End If


        If mytext <> lastMsgText Then
            'here we add it to the log
            listFlightLog.Items.Add(Now.ToUniversalTime.ToLongTimeString & ControlChars.Tab & mytext)
            listFlightLog.TopIndex = listFlightLog.Items.Count - 1
            listFlightLog.SelectedIndex = listFlightLog.Items.Count - 1
            lastMsgText = mytext
        End If

    End Sub

    ''' <summary>
    ''' Declared without a return type, so it returns Object holding an Integer. ExecuteScalar reads
    ''' the first matching row, and no row or a NULL value gives 0.
    ''' </summary>
    Public Function get_mission_Elapsed()
        Dim myTIme As Integer = 0
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim mycmd As New SQLiteCommand("SELECT FleetCargoTimeElapsed FROM FleetCargo WHERE FleetCargoMissionId = @id", myConn)
        mycmd.Parameters.AddWithValue("@id", myMissionId)
        Dim myresult As Object
        myresult = mycmd.ExecuteScalar()

        If Not IsNothing(myresult) Then
            If Not IsDBNull(myresult) Then
                myTIme = CInt(myresult)

            End If
        End If
        myConn.Close()
        myConn = Nothing
        Return myTIme
    End Function

    Public Sub update_cargo_damage(ByVal per_Damage As Integer)

        Dim myCargoID As Integer = 0
        Dim myWeightPer As Double = 1
        Dim myAmount As Double
        ' Each damage percent takes off half a condition point. Example: 10 takes 5 from the
        ' condition of every cargo row on this fleet aircraft.
        myAmount = 0.5 * per_Damage * myWeightPer
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New SQLiteCommand("UPDATE FleetCargo SET FleetCargoCondition = (FleetCargoCondition - @damage) WHERE FleetCargoFleetId = @myid", myConn)
        myCmd.Parameters.AddWithValue("@damage", myAmount)
        myCmd.Parameters.AddWithValue("@myid", myFleetId)
        myCmd.ExecuteNonQuery()
        myConn.Close()
        myConn = Nothing

    End Sub

    ''' <summary>
    ''' Copies sim fuel into the fleet record, caps each unit at its capacity and saves. The return
    ''' value is the raw sim pounds. Example: capacity 500 with sim 512 stores 500 and returns 512.
    ''' </summary>
    Public Function update_fuel_level(Optional storeOnly As Boolean = False) As Single
        Dim myFleet As New FleetAircraft(myFleetId)
        myFleet.FuelCurrentLBS = s1.Fuel_Total_Quantity_Lbs
        myFleet.FuelCurrentUSG = s1.Fuel_Total_Quantity_Gallons

        If myFleet.FuelCurrentLBS > myFleet.FuelCapacityLBS Then
            myFleet.FuelCurrentLBS = myFleet.FuelCapacityLBS
        End If
        If myFleet.FuelCurrentUSG > myFleet.FuelCapacityUSG Then
            myFleet.FuelCurrentUSG = myFleet.FuelCapacityUSG
        End If

        myFleet.Save()

        Return s1.Fuel_Total_Quantity_Lbs
    End Function

End Class
