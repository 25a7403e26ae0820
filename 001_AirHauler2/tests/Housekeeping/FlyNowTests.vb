''' <summary>
''' A cargo job flown by the player (Accepted Jobs ▸ Fly Now, do_fly_now): the aircraft is chosen
''' and loaded, the flight planned, and the FSX/P3D tracker follows the simulator (the SimConnect
''' stand-in, driven through its state file) from the ramp to the landing, where the cargo is
''' unloaded and the flight finished.
''' </summary>
Public Class FlyNowTests
    Private stateFile As String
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

    <Fact>
    Public Sub ACargoJobIsFlownFromTheRampToItsDestinationAndPaid()
        NewCompany()
        Dim fleetId As Integer = HkBuyAircraft("KAWO")
        aircraftTitle = New FleetAircraft(fleetId).FlightSimAircraft
        Call New Pilot(1).Add_Type_Rating(New FleetAircraft(fleetId).FlightSimType, Now.AddDays(-1))
        Dim jobId As Integer = HkNewJob(fleetId, "KPAE")
        HkAcceptJob(jobId)
        Dim fee As Double = New CargoJob(jobId).Fee
        Dim cash As Double = Company_get_cash()
        ' The simulator runs on another machine, its folder shared here: the program writes the
        ' flight files there and shows what to set up in the simulator.
        Dim simDir As String = Path.Combine(Path.GetTempPath(), "ah2-fs-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(simDir)
        myFSPath = simDir & "/"
        Env_Save_Value("FSPath", myFSPath)
        Env_Save_Value("WideFS", "", True)
        isWideFS = True
        stateFile = Path.Combine(Path.GetTempPath(), "ah2-sim-" & Guid.NewGuid().ToString("N") & ".txt")
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        Dim kawo As New Airport("KAWO")
        Dim kpae As New Airport("KPAE")
        Sim(kawo.Lat, kawo.Lon, "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1")
        Try
            ' The chooser lists the fleet, and the loading window the job's cargo waiting here,
            ' once they have loaded.
            HkAnswerWhen(Of frmSDFleetChooser2)(Function(f) f.GridView1.RowCount > 0,
                                                Sub(f)
                                                    For i As Integer = 0 To f.GridView1.RowCount - 1
                                                        If CInt(f.GridView1.GetDataRow(i)("ID")) = fleetId Then f.GridView1.FocusedRowHandle = i
                                                    Next
                                                    f.SimpleButton1.PerformClick()
                                                End Sub)
            HkAnswerWhen(Of CargoLoading)(Function(f) f.ListBoxControl1.Items.Count > 0,
                                          Sub(f)
                                              f.ListBoxControl1.SelectedIndex = 0
                                              f.SimpleButton1.PerformClick()
                                              f.SimpleButton4.PerformClick()
                                          End Sub)
            Answer(Of frmPlanFlight)(Sub(f) f.btnOK.PerformClick())
            Answer(Of NetworkModeDialog)(Sub(f) f.SimpleButton1.PerformClick())
            AnswerMessageBoxes(DialogResult.OK, DialogResult.Yes)
            Answer(Of frmFlightTrackerSimConnect)(Sub(t) Fly(t, kawo, kpae))

            Assert.True(CBool(do_fly_now(jobId)))
        Finally
            AnswerMessageBoxes()
            Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", Nothing)
            File.Delete(stateFile)
            Directory.Delete(simDir, True)
        End Try

        Assert.Equal("KPAE", New FleetAircraft(fleetId).Location)
        ' Delivered on time and intact: paid in full, less the landing fee at the destination.
        Assert.Equal(1L, HkCount("SELECT JobStatus FROM CargoJobs WHERE JobId = @p0 AND JobCompleted <> 0", jobId))
        Assert.Equal(cash + fee - fleet_get_landing_fees(fleetId, "KPAE"), Company_get_cash(), 2)
        Assert.Equal(1L, HkCount("SELECT COUNT(*) FROM PilotLog WHERE FromICAO = 'KAWO' AND ToICAO = 'KPAE'"))
    End Sub

    ' Flies the tracker's aircraft through the simulator: each step waits for the tracker's word
    ' in the simulator, then moves the aircraft on; at the end the cargo is unloaded and the
    ' flight finished from the tracker's own buttons.
    Private Sub Fly(t As frmFlightTrackerSimConnect, from As Airport, dest As Airport)
        Dim steps As New Queue(Of Tuple(Of Func(Of Boolean), Action))
        Dim [Step] = Sub(ready As Func(Of Boolean), act As Action) steps.Enqueue(Tuple.Create(ready, act))
        Dim Says = Function(words As String) As Func(Of Boolean)
                       Return Function() If(SimText(), "").Contains(words)
                   End Function
        [Step](Says("Start up and Taxi"), Sub() Sim(from.Lat, from.Lon, "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "GROUND VELOCITY = 10", "AIRSPEED INDICATED = 10"))
        [Step](Says("Taxi and Take Off"), Sub() Sim((from.Lat + dest.Lat) / 2, (from.Lon + dest.Lon) / 2, "SIM ON GROUND = 0", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 1500", "INDICATED ALTITUDE = 1600", "AIRSPEED INDICATED = 110", "GROUND VELOCITY = 110", "VERTICAL SPEED = 5"))
        [Step](Says("En-Route"), Sub() Sim(dest.Lat, dest.Lon, "SIM ON GROUND = 1", "GENERAL ENG COMBUSTION:1 = 1", "PLANE ALT ABOVE GROUND = 0", "INDICATED ALTITUDE = 600", "AIRSPEED INDICATED = 60", "GROUND VELOCITY = 55", "VERTICAL SPEED = -2"))
        [Step](Says("Landed!"), Sub() Sim(dest.Lat, dest.Lon, "SIM ON GROUND = 1", "BRAKE PARKING POSITION = 1"))
        [Step](Says("Alt-Tab back to AirHauler"), Sub()
                                                          HkAnswerWhen(Of CargoLoading)(Function(f) f.ListBoxControl2.Items.Count > 0,
                                                                                        Sub(f)
                                                                                            f.ListBoxControl2.SelectedIndex = 0
                                                                                            f.SimpleButton2.PerformClick()
                                                                                            f.SimpleButton4.PerformClick()
                                                                                        End Sub)
                                                          t.btnBuyFuel.PerformClick()
                                                      End Sub)
        [Step](Function() True, Sub()
                                    Answer(Of frmFlight_Result)(Sub(f) f.SimpleButton1.PerformClick())
                                    t.btnFinishFlightMonitoring.PerformClick()
                                End Sub)
        Dim timer As New Timer With {.Interval = 200}
        Dim giveUp As Date = Now.AddMinutes(2)
        AddHandler timer.Tick, Sub()
                                   If steps.Count = 0 OrElse t.IsDisposed OrElse Now > giveUp Then
                                       timer.Stop()
                                       timer.Dispose()
                                       If Not t.IsDisposed AndAlso t.Visible Then t.Close()
                                       Return
                                   End If
                                   If steps.Peek().Item1.Invoke() Then steps.Dequeue().Item2.Invoke()
                               End Sub
        timer.Start()
    End Sub
End Class
