Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports Devart.Data.SQLite
Imports System.IO
Imports System.Threading
Imports System.Text
Imports ImDiskNET
Imports System.Runtime.InteropServices
Imports System.Speech.Synthesis
Imports DevExpress.XtraGauges.Base
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Device.Location
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar


Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    '--Failure Code Set To True If We Call It Here

    ''' <summary>
    ''' Tells the pilot about failures already stored on this aircraft and sends its flags to
    ''' X-Plane. The flags are re-sent even with no failures only when pushInitial is set.
    ''' </summary>
    Private Sub do_failure(Optional ByVal pushInitial As Boolean = False)


        '--At this point, failType has the type of system that has failure.
        'failOnTakeOff has whether it has a failure on take off.

        '1.  Create a new FleetAircraft object using the myFleetId
        '2.  it comes with failArray, a comma delimited string of yes failures (or no failure)

        Dim myAC As New FleetAircraft(myFleetId)
        Dim hasFailure As Boolean = False
        Dim failureList As New List(Of String)
        Dim hasLGFailure As Boolean = False
        Dim hasFlapFailure As Boolean = False


        ' FailArray holds one flag per system, in the order of the list below. A "0" means
        ' working, and any other value counts as failed.
        Dim myStr() As String = Split(myAC.FailArray, ",")
        Dim i As Integer = 0
        For i = 0 To myStr.Count - 1

            'at this point, check the element by name and see if it is a failure
            If myStr(i) = "0" Then Continue For

            'ADF,ASI,Altimeter,Artificial Horizon,Electrical System,HSI,Transponder,Nav Radios,Pitot-Static,Vacuum,NoseGear,LeftMainGear,RightMainGear,Flaps Asymmetric,Flaps,Radio
            'at this point, we know that element = i has failure
            hasFailure = True
            ' Indices 10 to 12 all report "Landing Gear" and 13 to 14 report "Flaps", so the
            ' message can name the same system more than once.
            Select Case i
                Case 0
                    failureList.Add("ADF")
                Case 1
                    failureList.Add("ASI")
                Case 2
                    failureList.Add("Altimeter")
                Case 3
                    failureList.Add("Attitude Indicator")
                Case 4
                    failureList.Add("Electrical System")
                Case 5
                    failureList.Add("HSI")
                Case 6
                    failureList.Add("Transponder")
                Case 7
                    failureList.Add("Nav Radios")
                Case 8
                    failureList.Add("Pitot System")
                Case 9
                    failureList.Add("Vacuum System")
                Case 10
                    failureList.Add("Landing Gear")
                    hasLGFailure = True
                Case 11
                    failureList.Add("Landing Gear")
                    hasLGFailure = True
                Case 12
                    failureList.Add("Landing Gear")
                    hasLGFailure = True
                Case 13
                    failureList.Add("Flaps")
                    hasFlapFailure = True
                Case 14
                    failureList.Add("Flaps")
                    hasFlapFailure = True
                Case 15
                    failureList.Add("Radio")

            End Select


        Next

        If hasFailure Then
            ' The commas are removed so the simulator gets one flag per character after "+++". For
            ' example, "0,0,1" is sent as "+++001".
            Dim failString As String = Replace(myAC.FailArray, ",", "")
            XP_send_via_udp("+++" & failString)
            ' The ";" after the heading is part of the message text passed to Mission; each system
            ' name is appended after it.
            Dim failMessage As String = "WARNING!  This aircraft has failures:;"
            For i = 0 To failureList.Count - 1
                If i = 0 Then
                    failMessage = failMessage & failureList(i)
                Else
                    failMessage = failMessage & ", " & failureList(i)
                End If
            Next
            Mission(failMessage, 30, "AirHauler2 Message", False)
        Else
            'There's no failures, but we may need to push the array into the sim.
            If pushInitial Then
                Dim failString As String = Replace(myAC.FailArray, ",", "")
                XP_send_via_udp("+++" & failString)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rolls for at most one new failure per flight. Returns True only when a new failure type and
    ''' time have been chosen.
    ''' </summary>
    Public Function do_check_failure() As Boolean
        ' This flag is set only on a True result, so once a failure is picked every later call
        ' returns False.
        If FailCheck_ALREADY_DONE Then Return False


        Dim checkIt As Integer = 0
        checkIt = fn_getRandom(0, 100)

        ' Worse condition gives a higher chance. For example, Condition 45 fails on a roll of 40
        ' or less, and Condition above 80 never fails.
        If myFleet.Condition <= 30 Then
            If checkIt <= 60 Then hasFailure = True

        ElseIf myFleet.Condition <= 40 Then
            If checkIt <= 50 Then hasFailure = True

        ElseIf myFleet.Condition <= 50 Then
            If checkIt <= 40 Then hasFailure = True

        ElseIf myFleet.Condition <= 60 Then
            If checkIt <= 25 Then hasFailure = True

        ElseIf myFleet.Condition <= 70 Then
            If checkIt <= 15 Then hasFailure = True

        ElseIf myFleet.Condition <= 80 Then
            If checkIt <= 10 Then hasFailure = True

        Else
            hasFailure = False

        End If


        ' hasFailure is the form field, not a local, so failTime and failType below are only set
        ' on a successful roll.
        If Not hasFailure Then Return False    'You don't have a failure, return false

        failType = fn_getRandom(0, 15)

        ' Aircraft without retractable gear can't get a gear failure. The reroll over 0 to 11
        ' turns 10 and 11 into the two flap failures (13 and 14), so gear indices never come out
        ' of it.
        If (failType = 10 Or failType = 11 Or failType = 12) AndAlso SimConnectBased_Functions.s1.GearIsRetractable = 0 Then
            failType = fn_getRandom(0, 11)
            If failType = 10 Then failType = 13
            If failType = 11 Then failType = 14
        End If
        'Split the fleet failure array: ADF,ASI,Altimeter,Artificial Horizon,Electrical System,HSI,Transponder,
        'Nav Radios,Pitot-Static,Vacuum,NoseGear,LeftMainGear,RightMainGear,Flaps Asymmetric,Flaps,Radio
        'So there are 16 failures.
        Dim failList As Array = Split(myFleet.FailArray, ",")


        'Remember that 10-14 are undercarriage and flap failures.
        If CBool(failList(failType)) <> CBool("0") Then
            ' If the chosen system is already failed in the fleet record, no new failure is added,
            ' the roll is cleared and the check is not marked as done.
            hasFailure = False
            Return False 'oh no you fail to find a failure!
        Else
            ' Indices 10 to 14 are gear and flap failures, which may happen at take-off instead of
            ' at a time in flight.
            If failType >= 10 And failType < 15 Then

                'We just need to find out if this has a failure on take off or later in the flight.

                Dim failChance As Integer = 0
                failChance = fn_getRandom(1, 100)
                If failChance <= 30 Then
                    failOnTakeOff = True
                Else
                    failOnTakeOff = False
                End If

                If Not failOnTakeOff Then
                    Dim maxTimer As Integer = myFleet.getFlightDuration_Mins(myStartICAO, myEndICAO, 1)
                    failTime = fn_getRandom(15, maxTimer)
                Else
                    failTime = 9999
                End If

            Else
                'It's random, so just let it go wild

                Dim maxTimer As Integer = myFleet.getFlightDuration_Mins(myStartICAO, myEndICAO, 1)
                ' Other systems fail at a random minute from 15 up to the planned flight duration
                ' in minutes between the start and end airports.
                failTime = fn_getRandom(15, maxTimer)
            End If

        End If

        ' Marks the roll as spent so the next call returns at once.
        FailCheck_ALREADY_DONE = True
        Return True


    End Function

    Private Sub btnPauseLookup_Click(sender As Object, e As EventArgs) Handles btnPauseLookup.Click
        Dim myIcao As String = ""
        Dim myForm As New frmSDAirportChooser(False, False, False, myFleet.ID, 0, "", False)
        myForm.StartPosition = FormStartPosition.CenterParent
        If myForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myIcao = myForm.myICAO
        End If
        myForm.Dispose()

        ' An empty ICAO means the chooser was cancelled, so the current auto-pause airport is
        ' kept.
        If myIcao = "" Then Exit Sub

        txtAutoPauseICAO.Text = myIcao

    End Sub

    ''' <summary>
    ''' Toggling the box re-arms auto-pause so it can fire again.
    ''' </summary>
    Private Sub chkAutoPause_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoPause.CheckedChanged
        'the whole purpose of this function is to enable a function to auto-pause
        'AH when a flight reaches X miles of a destination.  For instance, when
        'teleporting on an SD, you may want to land at an airport, but be given
        'lead time.  With autopause, you can click a button to autopause when
        'you reach x miles from the destination airport.  It will pause
        'and untick the pause of the sim.
        didAutoPause = False
    End Sub

    Public Function do_auto_pause()
        'we will check if we are within the numeric spin value of autopause.icao to the current
        'coordinates.
        If didAutoPause Then Return True
        ' Always returns True. Auto-pause fires at most once until it is re-armed.
        If Not chkAutoPause.Checked Then Return True
        If txtAutoPauseICAO.Text = "" Then Return True

        Dim myAP As New Airport(txtAutoPauseICAO.Text)
        ' Distance from the current simulator position to the chosen airport, compared with the
        ' spin value.
        If distance(s1.latitude, s1.longitude, myAP.Lat, myAP.Lon, "N"c) < spinAutoPause.Value Then
            Mission("Auto-Pause Activated", 20, "AirHauler2 Message", False)
            ' Set before sending "/P/" so later position updates don't pause the simulator again.
            didAutoPause = True
            XP_send_via_udp("/P/")
        End If

        Return True
    End Function

    Public Function do_auto_save()
        Return True
    End Function
    Private Sub chkAutoSave_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnSaveAndQuit_Click_2(sender As Object, e As EventArgs)


    End Sub

    Public Function Clear_Autosave()
        'when we initialize the timer, we just wipe the slate
        'clean on the autosave table.
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        ' Deletes every row, so a later resume finds no saved flight.
        myconn.Open()
        Dim fcommand As New SQLiteCommand("DELETE FROM Autosave", myconn)
        fcommand.ExecuteNonQuery()
        myconn.Close()

        Return True
    End Function
    ''' <summary>
    ''' Keeps a single saved flight: the table is emptied first and then one row is inserted.
    ''' </summary>
    Public Function Autosave_METADATA()
        'It should be able to save all stats like fuel, location, etc..
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        ' The same command object is reused for the INSERT below. Only its text and parameters
        ' change.
        Dim fcommand As New SQLiteCommand("DELETE FROM Autosave", myconn)
        fcommand.ExecuteNonQuery()

        '--SQL Statement
        Dim AHSQL As String = "INSERT INTO Autosave (Timestamp, Path, FromICAO, ToICAO, TOTime, PaxNum, IsPax, IsVA, MissionID, PaxSectorID, VAPaxId, FlightPhase, FleetId, AD_UsedEco, AD_UsedPrem, AD_UsedBus, AD_UsedFirst, AD_TotalPax, AD_IncomeEco, AD_IncomePrem, AD_IncomeBus, AD_IncomeFirst, AD_TotalIncome, AD_PaxWeight, AD_PaxLuggageWeight, Airspeed, Lat, Lon, Alt, FuelTank, Hdg, PaxSat, FP_From, FP_To, LandingTime) VALUES "
        AHSQL += " (@timestamp, @path, @fromICAO, @toICAO, @toTime, @paxNum, @isPax, @isVA, @missionId, @paxSectorId, @vaPaxId, @phase, @fleetId, @usedEco, @usedPrem, @usedBus, @usedFirst, @totalPax, @incomeEco, @incomePrem, @incomeBus, @incomeFirst, @totalIncome, @paxWeight, @paxLuggageWeight, @airspeed, @lat, @lon, @alt, @fuelTank, @hdg, @paxSat, @fp_from, @fp_to, @landingTime)"
        '--


        fcommand.CommandText = AHSQL

        fcommand.Parameters.AddWithValue("@timestamp", Now)
        fcommand.Parameters.AddWithValue("@path", myFSPath & "Flights\CurrentAH2.FLT")
        fcommand.Parameters.AddWithValue("@fromICAO", myStartICAO)
        fcommand.Parameters.AddWithValue("@toICAO", myEndICAO)
        fcommand.Parameters.AddWithValue("@toTime", TakeOffTime)
        fcommand.Parameters.AddWithValue("@paxNum", myAdHocJob.totalPax)
        fcommand.Parameters.AddWithValue("@isPax", isPax)
        fcommand.Parameters.AddWithValue("@isVA", isVA)
        fcommand.Parameters.AddWithValue("@missionId", myMissionId)
        fcommand.Parameters.AddWithValue("@paxSectorId", myAdHocJob.sectorId)
        fcommand.Parameters.AddWithValue("@vaPaxId", myAdHocJob.vaRouteId)
        fcommand.Parameters.AddWithValue("@phase", flight_phase)
        fcommand.Parameters.AddWithValue("@fleetId", myFleetId)
        'eco
        fcommand.Parameters.AddWithValue("@usedEco", myAdHocJob.UsedEco)
        fcommand.Parameters.AddWithValue("@usedPrem", myAdHocJob.UsedPrem)
        fcommand.Parameters.AddWithValue("@usedBus", myAdHocJob.UsedBus)
        fcommand.Parameters.AddWithValue("@usedFirst", myAdHocJob.UsedFirst)
        'income
        fcommand.Parameters.AddWithValue("@totalPax", myAdHocJob.totalPax)
        fcommand.Parameters.AddWithValue("@incomeEco", myAdHocJob.incomeEco)
        fcommand.Parameters.AddWithValue("@incomePrem", myAdHocJob.incomePrem)
        fcommand.Parameters.AddWithValue("@incomeBus", myAdHocJob.incomeBus)
        fcommand.Parameters.AddWithValue("@incomeFirst", myAdHocJob.incomeFirst)
        fcommand.Parameters.AddWithValue("@totalIncome", myAdHocJob.totalIncome)

        'Pax Weight:  We don't save the result of get_fsx_pax_weight, we save the
        'pax weight itself so we can put that in pax weight and don't have to
        'compute it during a restore.

        fcommand.Parameters.AddWithValue("@paxWeight", myAdHocJob.PaxWeight)
        fcommand.Parameters.AddWithValue("@paxLuggageWeight", myAdHocJob.PaxLuggageWeight)
        fcommand.Parameters.AddWithValue("@airspeed", sc1Global.IASx)
        'lat lon alt
        fcommand.Parameters.AddWithValue("@lat", sc1Global.latitudex)
        fcommand.Parameters.AddWithValue("@lon", sc1Global.longitudex)
        fcommand.Parameters.AddWithValue("@alt", sc1Global.altitudex)
        'ground
        fcommand.Parameters.AddWithValue("@hdg", sc1Global.headingRADx)


        'process
        fcommand.Parameters.AddWithValue("@paxSat", Get_Pax_Satisfaction)

        fcommand.Parameters.AddWithValue("@fp_from", myStartICAO)
        fcommand.Parameters.AddWithValue("@fp_to", myEndICAO)
        fcommand.Parameters.AddWithValue("@landingTime", myAdHocJob.landingTime)

        'fuel
        'we want to save the current fuel in the tank and the capacity of the tank.
        Dim myfStr As String = ""
        ' Each tank is written as name;capacity;fuel followed by ";;;". For example, two tanks
        ' give "Left;50;30;;;Right;50;28;;;".
        For myfCount = 0 To myFuelArray.Count - 1
            myfStr = myfStr & myFuelArray(myfCount).TankName & ";" & myFuelArray(myfCount).TankCapacity & ";" & myFuelArray(myfCount).TankFuel & ";;;"
        Next


        fcommand.Parameters.AddWithValue("@fuelTank", myfStr)

        fcommand.ExecuteNonQuery()
        myconn.Close()
        'when we save and quit, we save all of the above veritables.  When we restore,
        'then we place them into the proper core varibles.

        Return True


    End Function


    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        do_Generate_FS_Aircraft()

    End Sub

    Private Sub CopyToClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToClipboardToolStripMenuItem.Click
        Dim sb As New StringBuilder()

        For i = 0 To listFlightLog.Items.Count - 1
            sb.AppendLine(CType(listFlightLog.Items(i), String))
        Next
        If sb.Length > 0 Then Clipboard.SetText(sb.ToString())

    End Sub

    ''' <summary>
    ''' Returns False without starting anything unless the simulator is X-Plane.
    ''' </summary>
    Public Function Initial_XP_TimerConnect()

        If Not is_XP Then Return False

        ' After a disconnect, the load wait, the time setting and the autosave restore are
        ' skipped. Fuel levels are re-recorded and the timers are restarted.
        If Not IS_DISCO Then 'Only need to do this if we never disconnected (is_disco will equal true if there was a disco.

            Try
                If isWideFS Then
                    If preventFlightLoadViaSimConnect Then

                    Else

                    End If
                ElseIf LoadFLTFromPath Then

                Else

                End If
            Catch ex As Exception

            End Try

            'we pause here as there is no way to know when a plane is done loading.  3 seconds is fine.
            Dim i As Integer = 0
            ' Three one-second waits. DoEvents keeps the form responding while the aircraft loads.
            For i = 0 To 2
                Try
                    System.Threading.Thread.Sleep(1000)
                Catch ex As Exception

                End Try
                Application.DoEvents()
            Next

            'Set Time - Just get the plane to set that.
            If Not MY_IS_RESUME Then
                ' The clock is set only on a fresh flight and not over WideFS. A resumed flight
                ' keeps the simulator's time.
                If Not isWideFS Then
                    set_time(StartTime)
                End If
            End If

            'Restore the previous flight's PASSENGER settings (from autosave)
            'Like a resume
            If MY_IS_RESUME Then
                Dim myconn As New SQLiteConnection(myPlayerConnectionString)
                myconn.Open()
                Dim command As New SQLiteCommand("SELECT * FROM Autosave", myconn)
                Dim dataReader As SQLiteDataReader = command.ExecuteReader()

                ' With no saved row nothing is restored, but fuel levels are still recorded and
                ' the timers still start.
                If Not dataReader.HasRows Then

                Else
                    dataReader.Read()
                    flight_phase = CType(dataReader("FlightPhase"), Integer)


                    myAdHocJob.fromICAO = CType(dataReader("FromICAO"), String)
                    myAdHocJob.toICAO = CType(dataReader("ToICAO"), String)
                    myAdHocJob.fleetId = CType(dataReader("FleetId"), String)
                    myAdHocJob.takeOffTime = CType(dataReader("TOTime"), Date)
                    myAdHocJob.totalIncome = CType(dataReader("AD_TotalIncome"), Double)
                    myAdHocJob.totalPax = CType(dataReader("AD_TotalPax"), Integer)

                    'eco
                    myAdHocJob.usedEco = CType(dataReader("AD_UsedEco"), Integer)
                    myAdHocJob.usedPrem = CType(dataReader("AD_UsedPrem"), Integer)
                    myAdHocJob.usedBus = CType(dataReader("AD_UsedBus"), Integer)
                    myAdHocJob.usedFirst = CType(dataReader("AD_UsedFirst"), Integer)
                    'income
                    myAdHocJob.sectorId = CType(dataReader("PaxSectorId"), Integer)
                    myAdHocJob.incomeEco = CType(dataReader("AD_IncomeEco"), Double)
                    myAdHocJob.incomePrem = CType(dataReader("AD_IncomePrem"), Double)
                    myAdHocJob.incomeBus = CType(dataReader("AD_IncomeBus"), Double)
                    myAdHocJob.incomeFirst = CType(dataReader("AD_IncomeFirst"), Double)
                    'time
                    myAdHocJob.landingTime = CType(dataReader("LandingTime"), Date)


                    ' On a resumed flight, fuel purchase and finishing are hidden and the no-load
                    ' notice is shown.
                    btnBuyFuel.Visible = False
                    btnFinishFlightMonitoring.Visible = False
                    lblNoLoad.Visible = True


                End If
                dataReader.Close()
                myconn.Close()

                '--Because we haven't fetch the comm1, etc... yet, we don't have
                'maxAirspeed so we take it off here, if we didn't do it in ini_timer etc
                record_fuel_levels()
            End If
        Else

            btnBuyFuel.Visible = False
            btnFinishFlightMonitoring.Visible = False
            lblNoLoad.Visible = True
            record_fuel_levels()
        End If

        'Now actually start the FSUIPC timer
        TimerFSUIPCProcess.Interval = 2000
        ' The simulator data is processed every 2 seconds, and weather every 60 seconds when it is
        ' enabled.
        TimerFSUIPCProcess.Enabled = True

        If AH_Generate_Weather Then
            TimerWeather.Interval = 60000
            TimerWeather.Enabled = True
        End If

        TimerUpdatePosition.Enabled = True
        ' The first position update treats lastFired equal to now as its empty starting record.
        lastFired = Now 'In update position, we fire the first position record (empty) and parse when lastfired = now.

        If showFSTraffic Then
            do_Generate_FS_Aircraft()
            TimerShowFleet.Enabled = True
        End If
        Return True

    End Function

    ''' <summary>
    ''' Parses one message from the X-Plane plugin into s1. myLocker must be set before the first
    ''' call.
    ''' </summary>
    Public Function XP_Parse_S1_Data(ByVal mystr As String)
        SyncLock myLocker


            ' While lockGlobal is set, incoming data is dropped.
            If lockGlobal Then Return False


            ' Messages starting with "///" are menu events, not position data.
            If Strings.Left(mystr, 3) = "///" Then
                'this is a special case.


                'this is a menu response or a request for creating a new menu

                'We need to make sure we didn't just get a double click event for our fire, so we need a control delay
                If lastMenu < Now.AddMilliseconds(-250) Then lastMenu = Now Else Return True

                ' A menu message arriving within 250 ms of the last accepted one is ignored, so a
                ' double click fires only once.
                If Strings.Right(mystr, 1) = "X" Then
                    'this is a firesignal
                    menu_fire_menu()
                    Return True
                End If


                Dim menuStr As String = Replace(mystr, "///", "", , -1)
                Dim menuResponseCode As Integer = CType(menuStr, Integer)
                ' A code of 0 is ignored. Otherwise 48 is subtracted, so "///51" gives 3, and
                ' values up to 48 call nothing.
                If menuResponseCode = 0 Then Return True
                menuResponseCode -= 48
                If menuResponseCode > 0 Then menu_response(menuResponseCode)
                Return True

            End If
            Dim myStr2() As String = Split(mystr, ";")
            ' Message type 99 carries only XP_Acf in its second field. No other fields are read
            ' from it.
            If myStr2(0) = "99" Then
                s1.XP_Acf = myStr2(1)
                Return True
            End If


            Dim i As Integer = 0
            Dim myFuel As Double
            ' Turns comma decimals into dots before conversion. Position data needs at least 31
            ' fields (indices 0 to 30), or the reads below fail.
            For i = 0 To myStr2.Count - 1
                myStr2(i) = Replace(myStr2(i), ",", ".")
            Next


            s1.FlapPosition = 0
            s1.latitude = CType(myStr2(1), Double)
            s1.longitude = CType(myStr2(2), Double)
            s1.altitude = CType(myStr2(3), Double)
            s1.speed = CType(myStr2(4), Double)
            s1.gForce = CType(myStr2(5), Double)
            s1.heading = CType(myStr2(6), Double)
            s1.simOnGround = CType(myStr2(7), Integer)
            s1.ElapsedTime = CType(myStr2(8), Double)
            s1.AltAboveGround = CType(myStr2(9), Double)
            s1.BankAngle = CType(myStr2(10), Double)
            s1.PitchAngle = CType(myStr2(11), Double)
            s1.VSI = CType(myStr2(12), Double)
            s1.Paused = CType(myStr2(13), Integer)
            s1.windHeading = CType(myStr2(14), Double)
            s1.windSpeed = CType(myStr2(15), Double)
            s1.LandingLightOn = CBool(myStr2(16))
            s1.NumberOfEngines = CType(myStr2(17), Integer)
            s1.GroundVel = CType(myStr2(18), Double)
            myFuel = CType(myStr2(19), Double)

            'Engines
            If myStr2(20) Then
                ' A single engine flag from the simulator sets all four engines on (-1) or off (0)
                ' together.
                s1.Engine1On = -1
                s1.Engine2On = -1
                s1.Engine3On = -1
                s1.Engine4On = -1
            Else
                s1.Engine1On = 0
                s1.Engine2On = 0
                s1.Engine3On = 0
                s1.Engine4On = 0

            End If



            s1.GearIsRetractable = CType(myStr2(21), Integer)

            ' X-Plane surface codes 159 to 172 are mapped onto the tracker's own surface numbers.
            ' Unlisted codes count as 0.
            s1.surfaceType = CType(myStr2(22), Integer)
            Select Case s1.surfaceType
                Case 159 'AU_SUBSTANCE_COVEREDINSNOW
                    s1.surfaceType = 3
                Case 160 'AU_SUBSTANCE_COVEREDINWATER (not needed)
                    s1.surfaceType = 4
                Case 161 'AU_SUBSTANCE_DRY
                    s1.surfaceType = 0
                Case 162 'AU_SUBSTANCE_PACKEDSNOW
                    s1.surfaceType = 1
                Case 163 'AU_SUBSTANCE_COVEREDINRWYSNOW
                    s1.surfaceType = 12
                Case 164 'AU_SURFACE_UNSPECIFIED (not needed)
                    s1.surfaceType = 14
                Case 165 'AU_SURFACE_WATER (not needed)
                    s1.surfaceType = 4
                Case 166 'AU_SUBSTANCE_WET
                    s1.surfaceType = 0
                Case 167 'AU_SUBSTANCE_WETSNOW
                    s1.surfaceType = 1
                Case 168 'AU_SUBSTANCE_NOWINDCHILL
                    s1.surfaceType = 12
                Case 169 'AU_SUBSTANCE_ICE (not needed)
                    s1.surfaceType = 4
                Case 170 'AU_SUBSTANCE_ICY (not needed)
                    s1.surfaceType = 0
                Case 171 'AU_SURFACE_UNKNOWN
                    s1.surfaceType = 2
                Case 172 'AU_UNEFINED
                    s1.surfaceType = 2
                Case Else
                    s1.surfaceType = 0
            End Select


            ' Fuel arrives in kilograms and is converted to pounds. For example, 100 kg gives
            ' 220.46 lb.
            s1.Fuel_Total_Quantity_Lbs = myFuel * 2.204622
            If genFleet.FuelType = 1 Then
                ' Gallons use the weight per gallon set on the next line. For example, 220.46 lb ×
                ' 0.16 gives about 35.3 gal at 6 lb/gal.
                s1.Fuel_Total_Quantity_Gallons = s1.Fuel_Total_Quantity_Lbs * 0.16
                s1.Fuel_Weight_Per_Gallon = 6
            Else
                s1.Fuel_Total_Quantity_Gallons = s1.Fuel_Total_Quantity_Lbs * 0.15
                s1.Fuel_Weight_Per_Gallon = 6.7
            End If

            ' Local time is today's date plus field 8 as whole seconds, the same field used as
            ' ElapsedTime. Zulu takes its year from the PC clock and its month, day and time from
            ' fields 26, 27 and 23 to 25.
            Dim ni As DateTime = Now
            s1.LocalTime = CDate(ni.ToShortDateString & " 00:00:00").AddSeconds(CInt(myStr2(8)))


            'this next line is what we will use in faa_time
            Dim zuluExact As String = ""

            'zulu
            s1.ZuluTime = CType(Now.Year & "/" & myStr2(26) & "/" & myStr2(27) & " " & myStr2(23) & ":" & myStr2(24) & ":" & myStr2(25), Date)


            'Because I will need it - local x, y, z store for aircraft exterior view
            s1.localX = CType(myStr2(28), Double)
            s1.localY = CType(myStr2(29), Double)
            s1.localZ = CType(myStr2(30), Double)

            'FSUIPC specific:
            s1.GearSpeedExceeded = 0
            ' The X-Plane message carries none of these warning flags, so they are reset to 0 on
            ' every update.
            s1.FlapSpeedExceeded = 0
            s1.Stalled = 0
            s1.Overspeed = 0


            ' Gear state is set to a fixed 32000 on every update, whatever the simulator reports.
            s1.GearState = 32000

            s1.timestamp = Now()
            Console.WriteLine(s1.altitude)

        End SyncLock
        ' Returning from inside SyncLock still releases the lock.
        Return True
    End Function
End Class
