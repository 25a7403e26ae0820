Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Imports System.Math
Imports System.Threading
Imports Devart.Data.SQLite
Imports Microsoft.FlightSimulator.SimConnect
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraNavBar

Imports <xmlns:myns="Earth.xml">

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm
    'Form to track an aircraft on a sector and track game time.

#Region "Variables"

#End Region

#Region "form functions"
    Public Function check_fuel_levels()
        'should only be done for a Co-Pilot Aircraft
        'read in our current fuel, and compare to the last levels we have
        'This will give us a measure of fuel consumed by the game, and we can use that to update this aircraft's fuel burn characteristics.
        'If the current fuel is higher than what it should be, then reset current with the 'max', since the only way current fuel can be higher is if refuelling has taken place.
        Dim fuel_change As Boolean = False

        'check to see if local variables are set to 0 first
        If Prev_Fuel_Quantity_Center = 0 Then Prev_Fuel_Quantity_Center = sc1Global.Fuel_Capacity_Center
        If Prev_Fuel_Quantity_Center2 = 0 Then Prev_Fuel_Quantity_Center2 = sc1Global.Fuel_Capacity_Center2
        If Prev_Fuel_Quantity_Center3 = 0 Then Prev_Fuel_Quantity_Center3 = sc1Global.Fuel_Capacity_Center3
        If Prev_Fuel_Quantity_Left_Main = 0 Then Prev_Fuel_Quantity_Left_Main = sc1Global.Fuel_Capacity_Left_Main
        If Prev_Fuel_Quantity_Left_Aux = 0 Then Prev_Fuel_Quantity_Left_Aux = sc1Global.Fuel_Capacity_Left_Aux
        If Prev_Fuel_Quantity_Left_Tip = 0 Then Prev_Fuel_Quantity_Left_Tip = sc1Global.Fuel_Capacity_Left_Tip
        If Prev_Fuel_Quantity_Right_Main = 0 Then Prev_Fuel_Quantity_Right_Main = sc1Global.Fuel_Capacity_Right_Main
        If Prev_Fuel_Quantity_Right_Aux = 0 Then Prev_Fuel_Quantity_Right_Aux = sc1Global.Fuel_Capacity_Right_Aux
        If Prev_Fuel_Quantity_Right_Tip = 0 Then Prev_Fuel_Quantity_Right_Tip = sc1Global.Fuel_Capacity_Right_Tip
        If Prev_Fuel_Quantity_External1 = 0 Then Prev_Fuel_Quantity_External1 = sc1Global.Fuel_Capacity_External1
        If Prev_Fuel_Quantity_External2 = 0 Then Prev_Fuel_Quantity_External2 = sc1Global.Fuel_Capacity_External2

        ' Under WideFS no tank is clamped and the previous levels are not updated.
        If Not isWideFS Then

            'AUTOFUEL DOES NOT USE FUEL OR UPDATE A/C CAPACITY
            'WIDEFS HAS A FUNCTION TO AUTOMATICALLY ADD FUEL BASED ON PER HOUR RATES
            If Prev_Fuel_Quantity_Center < sc1Global.Fuel_Quantity_Center Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                ' A rise in any tank is taken as refuelling, so the sim reading is forced back to
                ' the last kept level. Prev is left alone, so later readings are still compared
                ' with the level before the rise.
                sc1Global.Fuel_Quantity_Center = Prev_Fuel_Quantity_Center
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Center = sc1Global.Fuel_Quantity_Center
            End If

            If Prev_Fuel_Quantity_Center2 < sc1Global.Fuel_Quantity_Center2 Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Center2 = Prev_Fuel_Quantity_Center2
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Center2 = sc1Global.Fuel_Quantity_Center2
            End If

            If Prev_Fuel_Quantity_Center3 < sc1Global.Fuel_Quantity_Center3 Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Center3 = Prev_Fuel_Quantity_Center3
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Center3 = sc1Global.Fuel_Quantity_Center3
            End If

            If Prev_Fuel_Quantity_Left_Main < sc1Global.Fuel_Quantity_Left_Main Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Left_Main = Prev_Fuel_Quantity_Left_Main
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Left_Main = sc1Global.Fuel_Quantity_Left_Main
            End If
            If Prev_Fuel_Quantity_Left_Aux < sc1Global.Fuel_Quantity_Left_Aux Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Left_Aux = Prev_Fuel_Quantity_Left_Aux
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Left_Aux = sc1Global.Fuel_Quantity_Left_Aux
            End If
            If Prev_Fuel_Quantity_Left_Tip < sc1Global.Fuel_Quantity_Left_Tip Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Left_Tip = Prev_Fuel_Quantity_Left_Tip
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Left_Tip = sc1Global.Fuel_Quantity_Left_Tip
            End If

            If Prev_Fuel_Quantity_Right_Main < sc1Global.Fuel_Quantity_Right_Main Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Right_Main = Prev_Fuel_Quantity_Right_Main
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Right_Main = sc1Global.Fuel_Quantity_Right_Main
            End If
            If Prev_Fuel_Quantity_Right_Aux < sc1Global.Fuel_Quantity_Right_Aux Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Right_Aux = Prev_Fuel_Quantity_Right_Aux
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Right_Aux = sc1Global.Fuel_Quantity_Right_Aux
            End If
            If Prev_Fuel_Quantity_Right_Tip < sc1Global.Fuel_Quantity_Right_Tip Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_Right_Tip = Prev_Fuel_Quantity_Right_Tip
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_Right_Tip = sc1Global.Fuel_Quantity_Right_Tip
            End If
            If Prev_Fuel_Quantity_External1 < sc1Global.Fuel_Quantity_External1 Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_External1 = Prev_Fuel_Quantity_External1
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_External1 = sc1Global.Fuel_Quantity_External1
            End If
            If Prev_Fuel_Quantity_External2 < sc1Global.Fuel_Quantity_External2 Then                '--- It can only go down if consumed, so this must be refuelling (or a bug!) ---
                sc1Global.Fuel_Quantity_External2 = Prev_Fuel_Quantity_External2
                fuel_change = True                      '-- this will indicate we need to update the a/c capacity --
            Else
                Prev_Fuel_Quantity_External2 = sc1Global.Fuel_Quantity_External2
            End If

            If fuel_change Then
                'fuel capacity should be static in XP, as we are using default values
            End If
        End If

        Return True
    End Function

#End Region

#Region "Buttons"


    Private Sub btnFinishFlightMonitoring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinishFlightMonitoring.Click
        'disable this button, and do the following:
        'check if there is cargo onboard
        'check that there is still a sector on (should be if we can see this button!)
        'finish off any AH commands in progress (stop timer, angle spoilers)
        'stop the trip meter (should already be stopped)
        'show flight result window - this will record flight-level stuff
        'show flight sector result window - this will record all stuff relating to the flight segment - if this is a scheduled flight, sector status is now finished.
        'close the aircraft off - set Sector type to 2 (pending arrival) - and update location to next airport
        Dim extra_Info As Boolean = False

        Dim mySQLconn As SQLiteConnection
        mySQLconn = New SQLiteConnection(myPlayerConnectionString)
        mySQLconn.Open()
        ' Only whether any row exists is used; the row contents are ignored.
        Dim mySQLquery As New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @myid", mySQLconn)
        mySQLquery.Parameters.AddWithValue("@myid", myFleetId)
        Dim myData As SQLiteDataReader = mySQLquery.ExecuteReader
        If myData.HasRows Then extra_Info = True
        myData.Close()
        mySQLconn.Close()

        Dim myfleet As New FleetAircraft(myFleetId)
        Dim thisAircraft As New Aircraft(myfleet.AircraftId)
        ' Stopping with cargo still onboard needs an explicit Yes; any other answer leaves
        ' monitoring running.
        If extra_Info Then
            Dim YN As DialogResult = XtraMessageBox.Show("There is still Cargo onboard this aircraft.  Really stop Flight Monitoring?", "Close Flight Monitoring?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If YN <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If

        'UPdate player total time from this flight
        Dim cplayer As New Player

        For i As Integer = 0 To myFlight.Count - 1
            ' In VB, comparing a String with Nothing is also true for an empty string, so legs
            ' with a blank start or end ICAO are skipped too.
            If Not myFlight(i).startICAO = Nothing And Not myFlight(i).endICAO = Nothing Then ' We have a proper start and end ICAO, so this is a real trip
                'display array info
                Dim newlog As New clsPilotLog
                newlog.FromICAO = CStr(myFlight(i).startICAO)
                newlog.ToICAO = CStr(myFlight(i).endICAO)
                newlog.TOTime = myFlight(i).TOTime
                newlog.TDTime = myFlight(i).TDTime
                newlog.TOFuel = myFlight(i).FuelTO
                newlog.TDFuel = myFlight(i).FuelTD
                newlog.MaxAlt = myFlight(i).MaxAlt
                newlog.MaxPitch = myFlight(i).MaxPitch
                newlog.MaxRoll = myFlight(i).MaxRoll
                newlog.MaxSpeed = myFlight(i).MaxSpeed
                newlog.MinG = myFlight(i).minGForce
                newlog.MinGExceeded = myFlight(i).minGExceeded
                newlog.MaxG = myFlight(i).maxGForce
                newlog.MaxGExceeded = myFlight(i).maxGExceeded
                newlog.Stall = myFlight(i).Stall
                newlog.Overspeed = myFlight(i).Overspeed
                newlog.LandingDesc = myFlight(i).TDDesc
                newlog.GearDown = myFlight(i).TDGearDown
                newlog.Surface = myFlight(i).Surface
                newlog.SurfaceDamage = myFlight(i).SurfaceDamage
                newlog.LandingDamage = myFlight(i).VARS_landing_damage
                newlog.VSI = myFlight(i).TDVSI

                newlog.Speed = myFlight(i).TDSpeed
                newlog.Pitch = myFlight(i).TDPitch
                newlog.Roll = myFlight(i).TDRoll
                newlog.Heading = myFlight(i).TDHeading
                newlog.Windspeed = myFlight(i).TDWindSpeed
                newlog.WindDirection = myFlight(i).TDWindHeading
                newlog.AircraftDesc = myfleet.Desc
                newlog.AircraftType = myfleet.FlightSimType
                newlog.AircraftFSType = myfleet.FlightSimAircraft
                newlog.AircraftManufacturer = thisAircraft.Manufacturer

                newlog.IsPax = isPax
                newlog.PaxSat = myFlight(i).PaxSat
                newlog.NumPax = myFlight(i).NumPax

                newlog.Save()
                ' Minutes are added per logged leg, and the player is saved once after the loop.
                cplayer.TotalTime = cplayer.TotalTime + DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime)
            Else
                'Skip this one as it is not a real flight
            End If

        Next
        cplayer.Save()

        Dim frm As New frmFlight_Result(myFlight, myFleetId)
        frm.StartPosition = FormStartPosition.CenterParent
        If isPax Then
            ' Tab 1 of the result form is shown only for passenger flights.
            frm.XtraTabControl1.TabPages.Item(1).PageVisible = True
            Dim j As Integer = 0
            For I As Integer = 0 To PAX_Satisfaction_Reasons.Length - 1
                If Not IsDBNull(PAX_Satisfaction_Reasons(I)) Then
                    If Not IsNothing(PAX_Satisfaction_Reasons(I)) Then
                        frm.ListBoxControl2.Items.Add(PAX_Satisfaction_Reasons(I))
                    End If
                End If
            Next
        Else
            frm.XtraTabControl1.TabPages.Item(1).PageVisible = False
        End If

        ' Other open windows are refreshed before the result dialog opens, so they already show
        ' the saved log entries.
        If isMyPersonalOpen Then myPersonalFrm.populate_log()
        If isMyCargoJobsOpen Then myCargoJobs.populate_jobs(True)
        If isMyOverviewOpen Then myOverview.populate_jobs_from_other()
        If isMyAvailCargoJobsOpen Then myAvailCargoJobs.populate_jobs()

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Calculate fuel adjustments and save, and then close form
            'get total flight time
            Dim total_flight_duration As Single = 0
            Dim fuel_adjust As Integer = 0
            Dim total_fuel_consumed As Single = 0
            ' Unlike the pilot-log loop above, this sums every entry in myFlight with no check of
            ' start and end ICAO.
            For i As Integer = 0 To myFlight.Length - 1
                total_flight_duration = total_flight_duration + DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime)
                total_fuel_consumed = total_fuel_consumed + (myFlight(i).FuelTOGallons - myFlight(i).FuelTDGallons)
            Next
            ' Minutes are converted to hours so the rate comes out per hour.
            total_flight_duration = total_flight_duration / 60
            ' fuel_adjust is an Integer, so the Single quotient is rounded on assignment. For
            ' example, 150 gallons over 90 minutes (1.5 h) gives 100 USG/Hr, and 100 gallons over
            ' 45 minutes gives 133.33, stored as 133. Both totals must be positive or no update is
            ' offered.
            If total_fuel_consumed > 0 And total_flight_duration > 0 Then fuel_adjust = total_fuel_consumed / total_flight_duration
            If fuel_adjust > 0 Then
                'if the env var is set to true, then update the aircraft fuel
                If Env_Load_bool("FuelBurn", False) Then
                    ' The rate is stored on this fleet aircraft and also on its aircraft type,
                    ' myfleet.AircraftId.
                    If MessageBox("Fuel Consumption was " & fuel_adjust.ToString & " USG/Hr - update Aircraft Stats to this value? (Current: " & FormatNumber(myfleet.FuelBurnPerHourUSG, 1) & ")", "Update Fuel Consumption Figure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        myfleet.FuelBurnPerHourUSG = fuel_adjust
                        myfleet.Save()
                        Dim gen As New Aircraft(myfleet.AircraftId)
                        gen.FuelBurnPerHourUSG = fuel_adjust
                        gen.Save()
                    End If
                End If
            End If

            'window is closing - clean-up
            If is_XP Then
                Try
                    ' A missing or locked plan file is ignored, so closing still goes ahead.
                    System.IO.File.Delete(myFSPath & "\AH2.pln")
                Catch ex As Exception
                End Try
            End If
            ' Only set when the result dialog returns OK. Cancelling it leaves monitoring running
            ' and the legs already written to the pilot log stay saved.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

#End Region

#Region "Timers"

    Private Sub TimerUpdatePosition_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerUpdatePosition.Tick

        'send aircraft location to AirHauler Online Radar
        If AH_Upload_Radar Then
            ' Nothing is posted until the sim is connected and the opening pause has cleared.
            If Is_Connected And Not firstPAUSE Then
                Dim SSData As String = ""
                If isVA Then
                    SSData = genPlayer.VAName & ";" & genPlayer.VAUserName & ";"
                Else
                    SSData = genPlayer.Handle & ";" & genCompany.Name & ";"
                End If
                Dim myCargo As String = CargoOnboard
                If isPax Then
                    myCargo = PAX_Quantity.ToString & "pax"
                    If CargoOnboard <> "" Then myCargo = myCargo & "; " & CargoOnboard
                End If
                ' Sector must be a valid index into myFlight whenever this tick runs.
                Dim myartm As Object = myFlight(Sector).startICAO & " - " & myFlight(Sector).endICAO
                ' The fields are separated by semicolons in this fixed order: identity pair, sim
                ' aircraft, manufacturer, type, lat, lon, speed, heading, altitude, cargo, route,
                ' then VA company id. Changing the order changes what each field holds.
                SSData = SSData & genFleet.FlightSimAircraft & ";" & genFleet.FlightSimManufacturer & ";" & genFleet.FlightSimType & ";" & s1.latitude.ToString & ";" & s1.longitude.ToString & ";" & s1.speed.ToString & ";" & s1.heading.ToString & ";" & s1.altitude & ";" & myCargo & ";" & myartm & ";"
                If Not IsDBNull(genPlayer.VACompanyID) Then
                    If genPlayer.VACompanyID > 0 Then
                        SSData = SSData & genPlayer.VACompanyID.ToString & ";"

                    Else
                        SSData = SSData & "0" & ";"
                    End If
                Else
                    SSData = SSData & "0" & ";"
                End If
                post_text_to_web(VAURL & "VA/POST/Radar.aspx", SSData)
            End If
        Else
            ' Once radar upload is off, the timer switches itself off, and nothing here turns it
            ' back on.
            TimerUpdatePosition.Enabled = False
        End If
    End Sub

    Public Sub Pax_Satisfaction(ByVal amount As Integer)
        'amount should be either - or +
        Dim mySQLconn As SQLiteConnection
        mySQLconn = New SQLiteConnection(myPlayerConnectionString)
        mySQLconn.Open()
        ' amount is added as given; a negative value lowers satisfaction.
        Dim mySQLquery As New SQLiteCommand("UPDATE FleetPax SET FleetPaxSatisfaction = (FleetPaxSatisfaction + @amount) WHERE FleetPaxFleetId = @fleetId", mySQLconn)
        mySQLquery.Parameters.AddWithValue("@amount", amount)
        mySQLquery.Parameters.AddWithValue("@fleetId", myFleetId)
        mySQLquery.ExecuteNonQuery()
        ' These two clamps have no fleet filter, so they pull every FleetPax row back into 0..100,
        ' not only this aircraft's. For example, 95 + 10 becomes 100, and 3 - 5 becomes 0.
        mySQLquery.CommandText = "UPDATE FleetPax SET FleetPaxSatisfaction = 100 WHERE FleetPaxSatisfaction > 100"
        mySQLquery.ExecuteNonQuery()
        mySQLquery.CommandText = "UPDATE FleetPax SET FleetPaxSatisfaction = 0 WHERE FleetPaxSatisfaction < 0"
        mySQLquery.ExecuteNonQuery()
        mySQLconn.Close()
        mySQLconn = Nothing
    End Sub

    Public Function Get_Pax_Satisfaction() As Integer
        'gets the satisfaction for this aircraft only - not for the company
        'probably not used
        Dim myResult As Integer = 0

        Dim mySQLconn As SQLiteConnection
        mySQLconn = New SQLiteConnection(myPlayerConnectionString)
        mySQLconn.Open()
        Dim mySQLquery As New SQLiteCommand("SELECT AVG(FleetPaxSatisfaction) FROM FleetPax WHERE FleetPaxFleetId = @fleetId", mySQLconn)
        mySQLquery.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim myData As Object = mySQLquery.ExecuteScalar
        ' AVG returns NULL when this fleet has no passenger rows, which gives 0. CInt rounds half
        ' to even, so 72.5 becomes 72.
        If Not IsDBNull(myData) Then
            myResult = CInt(myData)
        End If
        mySQLconn.Close()
        mySQLconn = Nothing

        Return myResult
    End Function

    Public Sub set_time(ByVal mytime As Date)
        Dim HOUR As UInteger = CUInt(mytime.Hour)
        Dim MINUTES As UInteger = CUInt(mytime.Minute)
        Dim DAY_OF_YEAR As UInteger = CUInt(mytime.DayOfYear)
        Dim YEAR As UInteger = CUInt(mytime.Year)

        If Not is_XP Then
        Else
        End If
    End Sub

    Public Sub generate_Nomad_jobs()
        ' Fire and forget: the task is not awaited. Any error inside is swallowed by
        ' gen_Nomad_async.
        Dim a As Task = Task.Factory.StartNew(Sub() gen_Nomad_async())
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it must not touch form controls.
    ''' </summary>
    Public Sub gen_Nomad_async()
        Try
            Dim lat As Single = CSng(s1.latitude)
            Dim lon As Single = CSng(s1.longitude)

            Dim mylocation As String = find_location(lat, lon, 1, False)

            'don't generate jobs for Nomadic Jets if at a Base
            Dim mycurrentAirport As New Airport(mylocation)

            ' No jobs are made at a base airport.
            If mycurrentAirport.IsBase Then Exit Sub
            'check how many jobs are at this location

            Dim myjobs As Integer = mycurrentAirport.count_jobs

            ' Jobs are only added when the airport currently has none. Up to 3 are added, or 6
            ' when isNomad is set.
            If myjobs = 0 Then 'just jobs for our own fleetId
                Dim maxjobs As Integer = 3
                If isNomad Then maxjobs = 6
                Dim myrand As Integer = fn_getRandom(1, maxjobs)
                For i As Integer = 1 To myrand
                    NEW_generate_job_code(mylocation, 0, "", myFleetId, False, 1)
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub generate_parts_async(ByVal myICAO As String)
        Dim mycurrentAirport As New Airport(myICAO)
        If mycurrentAirport.getSize > 5 Then Call Parts_Generate_for_Airport(myICAO)
    End Sub

    Private Sub picZoomIn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picZoomIn.Click
        myMap.Zoom += 1
    End Sub
    Private Sub picZoomOut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picZoomOut.Click
        myMap.Zoom -= 1
    End Sub

    Private Sub myMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myMap.Load

    End Sub

    Private Sub TimerOneMinute_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerOneMinute.Tick
        'send VA Status to maintain session
        If myAdHocJob.VARouteId > 0 Then
            Try

                Dim gd As Player = New Player

                Dim myVars As String
                myVars = gd.VACompanyID.ToString & ";" & gd.VAEmailAddress & ";" & gd.VAUserPassword & ";" & myAdHocJob.VARouteId.ToString & ";Flying;"

                Dim myResult As String = post_text_to_web(VAURL & "VA/POST/VAPAxStat.aspx", myVars)

            Catch

            End Try
        End If

        'do Auto Pause
        If chkAutoPause.Checked Then do_auto_pause()
    End Sub

#End Region

#Region "AI Aircraft"

    Private Sub SimpleButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'for troubleshooting
        do_Generate_FS_Aircraft()
    End Sub

    Public Sub do_Generate_FS_Aircraft()
        Try
            Dim thisfleet As New FleetAircraft(myFleetId)

            Dim mySQLconn As SQLiteConnection
            Dim mySQLquery As SQLiteCommand
            mySQLconn = New SQLiteConnection(myPlayerConnectionString)
            mySQLconn.Open()
            ' Open another connection, and find all aircraft at the same location


            mySQLquery = New SQLiteCommand("SELECT * FROM Fleet WHERE FleetLocation = @loc AND FleetInactive = 0 AND FleetId <> @myid", mySQLconn)
            mySQLquery.Parameters.AddWithValue("@myid", myFleetId)
            mySQLquery.Parameters.AddWithValue("@loc", thisfleet.Location)
            Dim mydata As SQLiteDataReader = mySQLquery.ExecuteReader
            ' A FleetId of 0 in slot 0 marks the array as holding no real aircraft, so the first
            ' new aircraft overwrites slot 0 instead of being appended after it.
            Dim myLength As Integer = myAC.Count
            ' Reading myAC(0) throws if the array is empty. The outer Try swallows that, and no
            ' aircraft are created.
            If myAC(0).FleetId = 0 Then myLength = 0
            If mydata.HasRows Then
                While mydata.Read
                    Dim mycount As Integer = 0
                    Dim myFound As Boolean = False
                    Dim thisAircraft As New Aircraft(mydata("FleetAircraftId"))
                    ' Aircraft flagged NoATC are never added to myAC.
                    If thisAircraft.NoATC Then
                    Else
                        ' When Exit For fires, mycount still points at the matching entry, and the
                        ' Else branch below uses it as the index. When nothing matches, mycount
                        ' ends one past the last index and is not used.
                        For mycount = 0 To myAC.Count - 1
                            If myAC(mycount).FleetId = mydata("FleetId") Then
                                myFound = True
                                Exit For
                            End If
                        Next

                        If Not myFound Then
                            ' The array grows by exactly one slot for each new aircraft.
                            ReDim Preserve myAC(myLength)
                            myAC(myLength).FleetId = mydata("FleetId")
                            myAC(myLength).AircraftType = mydata("FleetFlightSimAircraft")
                            ' The registration is built from the fleet id, so it stays unique
                            ' among fleet aircraft.
                            myAC(myLength).Registry = "AH" & (mydata("FleetId")).ToString
                            If mydata("FleetIsFlying") = True Then
                                myAC(myLength).inFlight = True
                            Else
                                myAC(myLength).inFlight = False
                            End If
                            myAC(myLength).Type = 1
                            myAC(myLength).startICAO = mydata("FleetLocation")
                            myLength += 1
                        Else
                            'set to update as flying if it is not already set
                            Dim fac As New FleetAircraft(myAC(mycount).FleetId)
                            'check whether this aircraft has a sector - if it does, then we cannot update it
                            If Not fac.hasSector Or fac.Config = 1 Then
                                'check if the aircraft has re-entered the simulator
                                If mydata("FleetIsFlying") = True And Not myAC(mycount).inFlight Then
                                    myAC(mycount).needsUpdate = True
                                End If
                            End If

                        End If
                    End If
                End While
            End If
            mydata.Close()
            mySQLconn.Close()
            ' Runs after the reader and connection are closed. If anything earlier throws,
            ' creation is skipped for this tick.
            SC_Create_Aircraft()
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Public Sub SC_Create_Aircraft()
        Dim i As Integer = 0
        For i = 0 To myAC.Length - 1
            ' Each aircraft has its own Try, so one failure does not stop the rest from being
            ' created.
            Try
                Dim thisfleet As New FleetAircraft(myAC(i).FleetId)
                If myAC(i).needsUpdate Then
                    'needs updating
                    If Not myAC(i).inFlight Then SC_Update_InFlight(i)
                    myAC(i).needsUpdate = False
                Else
                    If Not myAC(i).inFlight Then 'not in flight and doesn't have SC
                        If thisfleet.hasSector Then
                            If Not myAC(i).Created Then
                                SC_Add_PaxSchedule(i)
                            Else
                                SC_Update_PaxSchedule(i)
                            End If
                        Else
                            'parked - need to work out whether just came out of a pending flight, or has been sitting for a while.
                        End If
                        If Not myAC(i).Created Then
                            SC_Add_Parked(i)
                        End If
                    Else 'In flight, and doesn't have SC
                        If Not myAC(i).Created Then
                            ' An in-flight aircraft that is free-flying (Config 1 or no sector) is
                            ' added as in flight. Otherwise it is added with its passenger
                            ' schedule.
                            If thisfleet.Config = 1 Or Not thisfleet.hasSector Then
                                SC_Add_InFlight(i)
                            Else
                                SC_Add_PaxSchedule(i)
                            End If
                        End If
                    End If
                    ' Cleared on every pass, even when nothing was created.
                    myAC(i).needsUpdate = False
                End If
            Catch
            End Try
        Next
    End Sub

    Public Function SC_Pax_Tail_Check(ByVal a As Integer) As String
        Dim ScheduleData As String
        Dim thistime As Date = s1.ZuluTime
        Dim myDay As Integer = Weekday(thistime, FirstDayOfWeek.Monday)
        ' Weekday with Monday as day 1 gives minutes from the start of the week. For example,
        ' Wednesday 14:30 gives (3-1)*1440 + 870 = 3750.
        Dim mins As Double = (myDay - 1) * 1440 + thistime.Hour * 60 + thistime.Minute       'mins from start of week

        Dim mySQLconn As SQLiteConnection
        Dim mySQLQuery As SQLiteCommand
        mySQLconn = New SQLiteConnection(myPlayerConnectionString)
        mySQLconn.Open()
        ' Only sectors departing later on the same day and still Pending or In Flight are matched,
        ' earliest first. The parameter a is used as the fleet id.
        mySQLQuery = New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetid AND SectorDepartDay = @myday AND (SectorStatus = 'Pending' OR SectorStatus = 'In Flight') AND SectorDepartMins > @mymins ORDER BY SectorDepartMins", mySQLconn)
        mySQLQuery.Parameters.AddWithValue("@fleetid", a)
        mySQLQuery.Parameters.AddWithValue("@myday", myDay)
        mySQLQuery.Parameters.AddWithValue("@mymins", mins)
        Dim reader As SQLiteDataReader = mySQLQuery.ExecuteReader
        ScheduleData = ""
        ' Returns the first matching SectorIdent, or an empty string when none is left today.
        If reader.HasRows Then
            reader.Read()
            ScheduleData = (reader("SectorIdent"))
        End If
        reader.Close()
        mySQLconn.Close()
        Return ScheduleData
    End Function

    Private Sub TimerShowFleet_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerShowFleet.Tick
        do_Generate_FS_Aircraft()

    End Sub

#End Region

#Region "Location Checks"

    Public Function check_initial_location() As Boolean
        'checks that Initial Fuel adjustment message has been accepted, and then shutsdown the engine, moves the plane, and wait for engine to start
        'should be in the form's load, once all other loads have succeeded.
        Dim mycheck As String = update_aircraft_Shutdown_location(True)
        If mycheck <> "" Then
            ' Fails only when a non-empty location differs from myStartICAO. The comparison is
            ' case-sensitive, and an empty result counts as a pass.
            If mycheck <> myStartICAO Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    Public Function check_initial_aircraft() As Boolean
        'check that the static aircraft is the same as the one in the simulator
        'should be called at load, before moving aircraft to Static location
        If s1.XP_Acf = "" Then Return True
        Dim sSim As String = genStaticFleet.Filename
        ' Keeps the text after the last backslash, so "C:\X\plane.acf" gives "plane.acf". With no
        ' backslash, InStrRev returns 0 and the whole string is kept.
        Dim sResult As String = Strings.Right(sSim, Len(sSim) - InStrRev(sSim, "\", -1, CompareMethod.Binary))
        ' File names are compared ignoring case.
        If s1.XP_Acf.ToUpper = sResult.ToUpper Then Return True
        Return False
    End Function

#End Region

End Class
