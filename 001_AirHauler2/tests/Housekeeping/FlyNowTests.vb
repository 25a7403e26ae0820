''' <summary>
''' A cargo job flown by the player from Fly Now on the Accepted Jobs screen (do_fly_now), with the
''' simulator on another machine (networked mode): the dialogs it asks in turn (fleet chooser,
''' cargo loading, flight plan, networked-mode set-up), then the FSX/P3D tracker following the
''' simulator (the SimConnect stand-in, driven through its state file) from the ramp to the
''' landing, where the cargo is unloaded, the job paid and the flight finished.
''' </summary>
Public Class FlyNowTests
    Inherits WindowTest

    Private ReadOnly simDir As String = Path.Combine(Path.GetTempPath(), "ah2-fs-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly stateFile As String = Path.Combine(simDir, "sim.txt")
    Private aircraftTitle As String

    ' Writes the simulator's state: the user aircraft at lat/lon with the given variables.
    Private Sub Sim(lat As Double, lon As Double, ParamArray variables() As String)
        Dim lines As New List(Of String) From {
            "TITLE = " & aircraftTitle,
            "PLANE LATITUDE = " & lat.ToString(Globalization.CultureInfo.InvariantCulture),
            "PLANE LONGITUDE = " & lon.ToString(Globalization.CultureInfo.InvariantCulture),
            "NUMBER OF ENGINES = 1",
            "FUEL TANK LEFT MAIN QUANTITY = 20",
            "FUEL TANK RIGHT MAIN QUANTITY = 20",
            "FUEL TOTAL QUANTITY = 40",
            "FUEL WEIGHT PER GALLON = 6"}
        lines.AddRange(variables)
        File.WriteAllLines(stateFile, lines)
    End Sub

    ' What the tracker last showed in the simulator.
    Private Function SimText() As String
        Return File.ReadAllLines(stateFile).Where(Function(l) l.StartsWith("TEXT = ")).Select(Function(l) l.Substring(7)).FirstOrDefault()
    End Function

    ' Waits, 30 seconds at most, until the tracker shows the words in the simulator.
    Private Sub Says(words As String)
        PumpUntil(Function() If(SimText(), "").Contains(words), 30)
    End Sub

    ' Parks the aircraft at the airport at 12:00 on 1 June 2024, shows the tracker that tracker
    ' makes, and starts up and taxies out: it returns the tracker once it asks for the take-off.
    Private Function TaxiOut(at As Airport, tracker As Func(Of frmFlightTrackerSimConnect)) As frmFlightTrackerSimConnect
        Sim(at.Lat, at.Lon, "ZULU DATETIME = 2024-06-01 12:00:00", "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1")
        Dim t = tracker()
        myFlightTracker = t
        t.Show()
        Says("Start up and Taxi")
        Sim(at.Lat, at.Lon, "ZULU DATETIME = 2024-06-01 12:00:00", "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "GROUND VELOCITY = 10")
        Says("Taxi and Take Off")
        Return t
    End Function

    <Fact>
    Public Sub ACargoJobIsFlownThroughTheDialogsAndTheTrackerToItsDestinationAndPaid()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", rated:=True)
        ' It has stood at KAWO before (a last position), so no gate is drawn for it at random.
        Dim parked As New FleetAircraft(fleetId) With {.Lat = 48.1607, .Lon = -122.159}
        parked.Save()
        aircraftTitle = parked.FlightSimAircraft
        Dim unrated As Integer = AddAircraft("KAWO", 2)
        Dim jobId As Integer = NewJobOffer(fleetId, "KPAE")
        AcceptJob(jobId)
        Dim job As New CargoJob(jobId)
        Dim cash As Double = Company_get_cash()

        ' The simulator runs on another machine, its folder shared here and set in Options: the
        ' program writes the flight files there and shows what to set up in the simulator.
        Directory.CreateDirectory(simDir)
        Answer(Of frmOptionsForm)(Sub(o)
                                      o.txtFSPath.Text = simDir
                                      o.chkWideFS.Checked = True
                                      o.SimpleButton1.PerformClick()
                                  End Sub)
        myMainForm.mnu_do_options_options()
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        Dim kawo As New Airport("KAWO")
        Dim kpae As New Airport("KPAE")
        Sim(kawo.Lat, kawo.Lon, "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1")

        Dim jobs = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedCargoJobs)
        For r = 0 To jobs.GridView1.RowCount - 1
            If CInt(jobs.GridView1.GetRowCellValue(r, "JobId")) = jobId Then jobs.GridView1.FocusedRowHandle = r
        Next
        ' The chooser offers the aircraft the player is rated on, and the loading window the job's
        ' cargo waiting here, once they have loaded.
        Dim offered As New List(Of Integer)
        ChooseFleetAircraft(fleetId, offered)
        Answer(Of CargoLoading)(Sub(l)
                                    l.ListBoxControl1.SelectedIndex = 0
                                    l.SimpleButton1.PerformClick()
                                    l.SimpleButton4.PerformClick()
                                End Sub, Function(l) l.ListBoxControl1.Items.Count > 0)
        Answer(Of frmPlanFlight)(Sub(p)
                                     p.txtWaypoint.Text = "PAE"
                                     p.btnAdd.PerformClick()
                                     p.cboGate.SelectedIndex = 2
                                     p.btnOK.PerformClick()
                                 End Sub)
        Dim setUp As String = Nothing
        Dim aboard As Object = Nothing
        Answer(Of NetworkModeDialog)(Sub(n)
                                         setUp = n.txtDep.Text & " " & n.txtArr.Text & " " & n.txtPayload.Text
                                         aboard = PlayerScalar("SELECT SUM(FleetCargoQuantity) FROM FleetCargo WHERE FleetCargoFleetId = @p0 AND FleetCargoJobId = @p1", fleetId, jobId)
                                         n.SimpleButton1.PerformClick()
                                     End Sub)
        AnswerMessageBoxes(DialogResult.OK, DialogResult.Yes)
        Dim tracked As String = Nothing
        Answer(Of frmFlightTrackerSimConnect)(Sub(t)
                                                  ' It connects to the simulator on its connect timer.
                                                  PumpUntil(Function() t.lblMon.Text = "Connected!")
                                                  Screenshot(t, "flynow-tracker.png")
                                                  tracked = t.lblFrom.Text & " " & t.lblTo.Text & " " & t.lblMon.Text
                                                  Fly(t, kawo, kpae)
                                              End Sub)
        jobs.btnFlyNow.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal({fleetId}, offered.ToArray())
        Assert.Equal(job.WeightLBS, CDbl(aboard))
        ' The payload to set up is the cargo, shared out over the C172's three cargo stations in
        ' whole pounds, and the fixed 170 lbs the program adds to it.
        Assert.StartsWith("KAWO KPAE ", setUp)
        Assert.InRange(CDbl(setUp.Split(" "c)(2)), job.WeightLBS + 170 - 1.5, job.WeightLBS + 170 + 1.5)
        Dim plan = File.ReadAllText(Path.Combine(simDir, "AH2.pln"))
        Assert.Contains("<DeparturePosition>PARKING 3</DeparturePosition>", plan)
        Assert.Contains("PAE", plan)
        Assert.Equal("KAWO KPAE Connected!", tracked)
        Assert.Equal("KPAE", New FleetAircraft(fleetId).Location)
        ' Delivered on time and intact: paid in full, less the landing fee at the destination.
        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobId = @p0 AND JobCompleted <> 0", jobId))
        Assert.Equal(cash + job.Fee - fleet_get_landing_fees(fleetId, "KPAE"), Company_get_cash(), 2)
        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM PilotLog WHERE FromICAO = 'KAWO' AND ToICAO = 'KPAE'"))
    End Sub

    ' Fly Now's fleet chooser starts on an aircraft standing at the job's departure airport, so
    ' OK flies that one, not the first listed.
    <Fact>
    Public Sub TheFleetChooserStartsOnAnAircraftAtTheJobsDeparture()
        NewCompany()
        AddAircraft("KPAE", rated:=True)
        Dim here As Integer = AddAircraft("KAWO", rated:=True)
        Dim chosen As Integer = -1
        Answer(Of frmSDFleetChooser2)(Sub(c) chosen = c.GetSelectedId(), Function(c) c.GridView1.RowCount > 1)
        Assert.False(CargoJobFlyNow.do_fly_now(NewJobOffer(here, "KPAE")))
        Assert.Equal(here, chosen)
    End Sub

    ' With the temp-folder option (the Fly Now screens' temp path), the flight file is written
    ' in the temp folder beside the plan it copies, not in the simulator's folder.
    <Fact>
    Public Sub TheFlightFileIsWrittenBesideItsPlanInTheTempFolder()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        Dim kawo As New Airport("KAWO")
        Dim kpae As New Airport("KPAE")
        Dim route() As CargoJobFlyNow.waypoint = {New CargoJobFlyNow.waypoint With {.Ident = "KAWO", .Lat = kawo.Lat, .Lon = kawo.Lon},
                                                 New CargoJobFlyNow.waypoint With {.Ident = "KPAE", .Lat = kpae.Lat, .Lon = kpae.Lon}}
        Dim fsPath As String = myFSPath
        Directory.CreateDirectory(simDir)
        myFSPath = simDir & "\"
        Try
            Assert.True(create_PLN("KAWO", "KPAE", route, 3000, True, False))
            Assert.True(create_FLT("KAWO", "KPAE", fleetId, 0, CargoJobFlyNow.populate_fuel_array(fleetId), CargoJobFlyNow.populate_Cargo_array(fleetId), Now, route, 3000, True))
        Finally
            myFSPath = fsPath
        End Try
        Assert.Contains("description=KAWO, KPAE", File.ReadAllText(Path.Combine(Path.GetTempPath(), "AH2", "AH2.flt")))
    End Sub

    <Fact>
    Public Sub FuelLoadingThatFailsLeavesTheTrackerTakingData()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        ' Not connected to the simulator, so sending it the fuel fails.
        Using tracker As New frmFlightTrackerSimConnect(fleetId, "KAWO", New FuelArray() {}, False, Now)
            Assert.ThrowsAny(Of Exception)(Sub() tracker.do_fuel_loading_from_array())
            Assert.True(tracker.XP_Parse_S1_Data("99"))
        End Using
    End Sub

    ' The tracker of a mission flight reads how long that mission's cargo has been under way.
    <Fact>
    Public Sub TheTrackerReadsTheTimeElapsedOfItsMissionsCargo()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        PlayerExecute("INSERT INTO FleetCargo (FleetCargoFleetId, FleetCargoMissionId, FleetCargoTimeElapsed) VALUES (@p0, 7, 42)", fleetId)
        Using tracker As New frmFlightTrackerSimConnect(fleetId, "KAWO", New FuelArray() {}, False, Now, MissionId:=7)
            Assert.Equal(42, tracker.get_mission_Elapsed())
        End Using
    End Sub

    ' Copy to Clipboard on the tracker's flight log before anything is logged leaves the
    ' clipboard as it was.
    <Fact>
    Public Sub CopyingAnEmptyFlightLogLeavesTheClipboardAsItWas()
        NewCompany()
        Clipboard.SetText("before")
        Using tracker As New frmFlightTrackerSimConnect(AddAircraft("KAWO"), "KAWO", New FuelArray() {}, False, Now)
            tracker.CopyToClipboardToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("before", Clipboard.GetText())
    End Sub

    ' Fuel bought from the connected tracker's Buy Fuel dialog is the fuel the simulator is given.
    <Fact>
    Public Sub FuelBoughtWhileConnectedIsLoadedIntoTheSimulator()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        aircraftTitle = New FleetAircraft(fleetId).FlightSimAircraft
        Directory.CreateDirectory(simDir)
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        Dim kawo As New Airport("KAWO")
        Sim(kawo.Lat, kawo.Lon, "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1")
        myFlightTracker = New frmFlightTrackerSimConnect(fleetId, "KAWO", CargoJobFlyNow.populate_fuel_array(fleetId), False, Now)
        myFlightTracker.Show()
        PumpUntil(Function() myFlightTracker.lblMon.Text = "Connected!")
        AnswerMessageBoxes(DialogResult.OK)
        ' Filled up, so every tank is full, the left main one too.
        Answer(Of CargoLoading)(Sub(l)
                                    l.trackFuel.Value = l.trackFuel.Properties.Maximum
                                    l.SimpleButton4.PerformClick()
                                End Sub)
        myFlightTracker.btnBuyFuel.PerformClick()
        Dim left = CType(CargoJobFlyNow.populate_fuel_array(fleetId), FuelArray()).First(Function(f) f.TankName = "LeftMain")
        Assert.Contains("FUEL TANK LEFT MAIN QUANTITY = " & left.TankCapacity, File.ReadAllLines(stateFile))
    End Sub

    ' A touch-and-go (down, then off again without shutting down) opens a new sector: it is logged
    ' from its own take-off, and at shutdown both legs count against the 50-hour check. The
    ' simulator's clock moves 4 minutes at most at a time, or the tracker takes it for a time jump.
    <Fact>
    Public Sub ATouchAndGoLogsEachLegFromItsOwnTakeOffAndCountsBothLegsAgainstMaintenance()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        Dim check As Double = New FleetAircraft(fleetId).TimeTo50HourCheck
        aircraftTitle = New FleetAircraft(fleetId).FlightSimAircraft
        Directory.CreateDirectory(simDir)
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        Dim kawo As New Airport("KAWO")
        Dim kpae As New Airport("KPAE")
        Dim Up = Sub(minute As Integer) Sim(kpae.Lat, kpae.Lon, "ZULU DATETIME = 2024-06-01 12:0" & minute & ":00", "SIM ON GROUND = 0", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 1500", "AIRSPEED INDICATED = 110", "GROUND VELOCITY = 110")
        Dim Down = Sub(minute As Integer) Sim(kpae.Lat, kpae.Lon, "ZULU DATETIME = 2024-06-01 12:0" & minute & ":00", "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "INDICATED ALTITUDE = 600", "AIRSPEED INDICATED = 60", "GROUND VELOCITY = 55", "VERTICAL SPEED = -2")
        Dim t = TaxiOut(kawo, Function() New frmFlightTrackerSimConnect(fleetId, "KAWO", CargoJobFlyNow.populate_fuel_array(fleetId), False, Now))
        Up(0)
        Says("En-Route")
        ' Off at 12:00, down at 12:04, off again at 12:05, down at 12:08, engines off.
        Down(4)
        Says("Landed!")
        Up(5)
        PumpUntil(Function() t.barText1.Caption = "En-route")
        Down(8)
        Says("Landed!")
        Sim(kpae.Lat, kpae.Lon, "ZULU DATETIME = 2024-06-01 12:08:00", "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1")
        Says("Alt-Tab back to AirHauler")
        Answer(Of frmFlight_Result)(Sub(f) f.SimpleButton1.PerformClick())
        t.btnFinishFlightMonitoring.PerformClick()

        Assert.Equal("4,3", PlayerScalar("SELECT group_concat(Duration) FROM PilotLog"))
        Assert.Equal(check - 7 / 60, New FleetAircraft(fleetId).TimeTo50HourCheck, 2)
    End Sub

    ' With the fuel-burn option on, the fuel burn of a finished flight that the player takes for
    ' the aircraft's stats is saved on the flown aircraft and on its aircraft type; the fleet
    ' aircraft whose number is the type's keeps its own.
    <Fact>
    Public Sub TheFuelBurnTakenAfterAFlightIsSavedOnTheAircraftAndItsType()
        NewCompany()
        Dim other As Integer = AddAircraft("KPAE")
        Dim fleetId As Integer = AddAircraft("KAWO")
        Dim typeId As Integer = New FleetAircraft(fleetId).AircraftId
        Assert.Equal(typeId, other)
        Dim otherBurn As Double = New FleetAircraft(other).FuelBurnPerHourUSG
        aircraftTitle = New FleetAircraft(fleetId).FlightSimAircraft
        Directory.CreateDirectory(simDir)
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        Dim kawo As New Airport("KAWO")
        Dim kpae As New Airport("KPAE")
        Dim burnOption As Boolean = envFuelBurn
        envFuelBurn = True
        Try
            ' Off at 12:00 with 40 USG, down at 12:04 with 35: 75 USG an hour.
            Dim t = TaxiOut(kawo, Function() New frmFlightTrackerSimConnect(fleetId, "KAWO", CargoJobFlyNow.populate_fuel_array(fleetId), False, Now))
            Sim(kpae.Lat, kpae.Lon, "ZULU DATETIME = 2024-06-01 12:00:00", "SIM ON GROUND = 0", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 1500", "AIRSPEED INDICATED = 110", "GROUND VELOCITY = 110")
            Says("En-Route")
            Sim(kpae.Lat, kpae.Lon, "ZULU DATETIME = 2024-06-01 12:04:00", "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "INDICATED ALTITUDE = 600", "AIRSPEED INDICATED = 60", "GROUND VELOCITY = 55", "VERTICAL SPEED = -2", "FUEL TOTAL QUANTITY = 35")
            Says("Landed!")
            Sim(kpae.Lat, kpae.Lon, "ZULU DATETIME = 2024-06-01 12:04:00", "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1", "FUEL TOTAL QUANTITY = 35")
            Says("Alt-Tab back to AirHauler")
            Answer(Of frmFlight_Result)(Sub(f) f.SimpleButton1.PerformClick())
            AnswerMessageBoxes(DialogResult.Yes)
            t.btnFinishFlightMonitoring.PerformClick()
        Finally
            envFuelBurn = burnOption
        End Try

        Assert.Equal(75.0, New FleetAircraft(fleetId).FuelBurnPerHourUSG)
        Assert.Equal(75.0, New Aircraft(typeId).FuelBurnPerHourUSG)
        Assert.Equal(otherBurn, New FleetAircraft(other).FuelBurnPerHourUSG)
    End Sub

    ' A type rating flight banked steeply on the way, then flown wings level to a normal landing
    ' and shutdown, fails on its bank angle.
    <Fact>
    Public Sub ATypeRatingFlightBankedSteeplyOnTheWayFailsOnItsBankAngle()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        aircraftTitle = New FleetAircraft(fleetId).FlightSimAircraft
        Directory.CreateDirectory(simDir)
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        Dim kawo As New Airport("KAWO")
        Dim Up = Sub(minute As Integer, bank As Integer) Sim(kawo.Lat, kawo.Lon, "ZULU DATETIME = 2024-06-01 12:0" & minute & ":00", "SIM ON GROUND = 0", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 1500", "AIRSPEED INDICATED = 110", "GROUND VELOCITY = 110", "PLANE BANK DEGREES = " & bank)
        Dim t = TaxiOut(kawo, Function() New frmFlightTrackerSimConnect(fleetId, "KAWO", CargoJobFlyNow.populate_fuel_array(fleetId), False, Now, 0, True, EndICAO:="KAWO"))
        Up(0, 0)
        PumpUntil(Function() t.barText1.Caption = "En-route")
        Up(1, 60)
        Pump(3000)
        Up(2, 0)
        Pump(3000)
        Sim(kawo.Lat, kawo.Lon, "ZULU DATETIME = 2024-06-01 12:04:00", "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "INDICATED ALTITUDE = 600", "AIRSPEED INDICATED = 60", "GROUND VELOCITY = 55", "VERTICAL SPEED = -2")
        PumpUntil(Function() t.barText1.Caption.StartsWith("Landed"))
        Dim bankPassed As Boolean? = Nothing
        Dim notes As String = Nothing
        Answer(Of frmTypeRatingResult)(Sub(r)
                                           bankPassed = r.chkBank.Checked
                                           notes = r.MemoEdit1.Text
                                           r.Close()
                                       End Sub)
        Sim(kawo.Lat, kawo.Lon, "ZULU DATETIME = 2024-06-01 12:04:00", "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1")
        PumpUntil(Function() bankPassed.HasValue, 30)

        Assert.False(bankPassed)
        Assert.Contains("Bank Angle too high!", notes)
    End Sub

    ' A failure the aircraft draws at the start that may come at any time (a control, type 13)
    ' and is drawn not to come at take-off comes once its time into the flight has passed, and is
    ' kept on the aircraft. The flight's planned take-off is its start, as the Fly Now screens set it.
    <Fact>
    Public Sub AnAnytimeFailureDrawnForLaterComesDuringTheFlightAndIsKept()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        aircraftTitle = New FleetAircraft(fleetId).FlightSimAircraft
        Directory.CreateDirectory(simDir)
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        Dim kawo As New Airport("KAWO")
        Dim kpae As New Airport("KPAE")
        Dim At = Function(minute As Integer) "ZULU DATETIME = 2024-06-01 12:" & minute.ToString("00") & ":00"
        Dim drawn As Random = rnd
        rnd = New FailureDraws()
        Try
            takeOffTime = #6/1/2024 12:00:00 PM#
            TaxiOut(kawo, Function() New frmFlightTrackerSimConnect(fleetId, "KAWO", CargoJobFlyNow.populate_fuel_array(fleetId), False, takeOffTime, EndICAO:="KPAE"))
            ' Off at 12:00, then on 2 minutes at a time, as the tracker takes a gap of more than 5
            ' minutes between the samples it reads for a time jump; the failure's time is 15 minutes at most.
            For minute As Integer = 0 To 16 Step 2
                Sim(kpae.Lat, kpae.Lon, At(minute), "SIM ON GROUND = 0", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 1500", "AIRSPEED INDICATED = 110", "GROUND VELOCITY = 110")
                PumpUntil(Function() s1.ZuluTime = #6/1/2024 12:00:00 PM#.AddMinutes(minute))
                Pump(2000)
            Next
        Finally
            rnd = drawn
        End Try

        Assert.NotEqual(0, New FleetAircraft(fleetId).failure(13))
    End Sub

    ' The draws of the failure check at the start of a flight: a failure (0 of 0 to 99), of type
    ' 13 (of 0 to 14), not at take-off (99 of 1 to 99); any other draw is the least of its range.
    Private Class FailureDraws
        Inherits Random

        Public Overrides Function [Next](minValue As Integer, maxValue As Integer) As Integer
            If minValue = 0 AndAlso maxValue = 100 Then Return 0
            If minValue = 0 AndAlso maxValue = 15 Then Return 13
            If minValue = 1 AndAlso maxValue = 100 Then Return 99
            Return minValue
        End Function
    End Class

    ' Flies the tracker's aircraft through the simulator: each step waits for the tracker's word
    ' in the simulator, then moves the aircraft on; at the end the cargo is unloaded and the
    ' flight finished from the tracker's own buttons.
    Private Sub Fly(t As frmFlightTrackerSimConnect, from As Airport, dest As Airport)
        Dim giveUp As Date = Now.AddMinutes(2)
        Dim Says = Function(words As String) As Boolean
                       PumpUntil(Function() t.IsDisposed OrElse If(SimText(), "").Contains(words), (giveUp - Now).TotalSeconds)
                       Return Not t.IsDisposed AndAlso If(SimText(), "").Contains(words)
                   End Function
        If Not Says("Start up and Taxi") Then Return
        Sim(from.Lat, from.Lon, "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "GROUND VELOCITY = 10", "AIRSPEED INDICATED = 10")
        If Not Says("Taxi and Take Off") Then Return
        Sim((from.Lat + dest.Lat) / 2, (from.Lon + dest.Lon) / 2, "SIM ON GROUND = 0", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 1500", "INDICATED ALTITUDE = 1600", "AIRSPEED INDICATED = 110", "GROUND VELOCITY = 110", "VERTICAL SPEED = 5")
        If Not Says("En-Route") Then Return
        Sim(dest.Lat, dest.Lon, "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 0", "INDICATED ALTITUDE = 600", "AIRSPEED INDICATED = 60", "GROUND VELOCITY = 55", "VERTICAL SPEED = -2")
        If Not Says("Landed!") Then Return
        Sim(dest.Lat, dest.Lon, "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1")
        If Not Says("Alt-Tab back to AirHauler") Then Return
        Answer(Of CargoLoading)(Sub(f)
                                    f.ListBoxControl2.SelectedIndex = 0
                                    f.SimpleButton2.PerformClick()
                                    f.SimpleButton4.PerformClick()
                                End Sub, Function(f) f.ListBoxControl2.Items.Count > 0)
        t.btnBuyFuel.PerformClick()
        Answer(Of frmFlight_Result)(Sub(f) f.SimpleButton1.PerformClick())
        t.btnFinishFlightMonitoring.PerformClick()
    End Sub

    ' An aircraft type with more cargo stations than the program fills (59) carries the whole of
    ' its cargo in those it fills: element 0 holds the fixed 170 lbs.
    <Fact>
    Public Sub CargoSharedOverTheFirst59StationsLosesNone()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        Using con As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            con.Open()
            For s As Integer = 1 To 60
                Using cmd As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Aircraft_Cargo (Aircraft_Cargo_Aircraft, Aircraft_Cargo_Station, Aircraft_Cargo_Weight) VALUES (1, @name, 100)", con)
                    cmd.Parameters.AddWithValue("@name", "Hold " & s)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Assert.True(buy_commod(300, "KAWO", 3, False, fleetId))
        Dim stations As Array = CargoJobFlyNow.populate_Cargo_array(fleetId)
        Assert.Equal(59, stations.Length)
        Assert.Equal(300.0 + 170, stations.Cast(Of Double)().Sum())
    End Sub

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", Nothing)
        If Directory.Exists(simDir) Then Directory.Delete(simDir, True)
    End Sub
End Class
