''' <summary>
''' The METAR the SimConnect tracker hands to the simulator (set_weather, run by its weather timer):
''' the simulator's clock is the flight's start, and the report's time group gives its day, hour and
''' minute in two digits each.
''' </summary>
Public Class MetarTimeTests
    Inherits WindowTest

    Private ReadOnly stateFile As String = Path.Combine(Path.GetTempPath(), "ah2-sim-" & Guid.NewGuid().ToString("N") & ".txt")

    <Fact>
    Public Sub TheMetarSentToTheSimulatorHasATwoDigitDayHourAndMinute()
        NewCompany()
        Using service As New OnlineServiceStandIn()
            Dim tracker = OpenTrackerAtKSEA()

            Assert.True(tracker.set_weather("KSEA"))
            Assert.StartsWith("KSEA 050907Z ", SentMetar())
        End Using
    End Sub

    ' No live report for the airport asked (KAWO has none): the weather last reported (KSEA's) is
    ' sent again, to each station, and on every later call while no report comes.
    <Fact>
    Public Sub WithoutALiveReportTheLastReportedWeatherIsSentAgain()
        NewCompany()
        Using service As New OnlineServiceStandIn()
            Dim tracker = OpenTrackerAtKSEA()

            Assert.True(tracker.set_weather("KSEA"))
            Assert.True(tracker.set_weather("KAWO"))
            Assert.Matches(" 18008KT 10SM +FEW030 BKN250 ", SentMetar())
            Assert.True(tracker.set_weather("KAWO"))
            Assert.Matches(" 18008KT 10SM +FEW030 BKN250 ", SentMetar())
        End Using
    End Sub

    ' The tracker connected to the simulator with the aircraft on the ground at KSEA.
    Private Function OpenTrackerAtKSEA() As frmFlightTrackerSimConnect
        Dim fleetId As Integer = AddAircraft("KSEA", rated:=True)
        Dim ksea As New Airport("KSEA")
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", stateFile)
        File.WriteAllLines(stateFile, {"TITLE = " & New FleetAircraft(fleetId).FlightSimAircraft, "SIM ON GROUND = 1",
            "PLANE LATITUDE = " & ksea.Lat.ToString(Globalization.CultureInfo.InvariantCulture),
            "PLANE LONGITUDE = " & ksea.Lon.ToString(Globalization.CultureInfo.InvariantCulture)})
        ' Held in the program's tracker variable before it is shown, as every Fly Now does (the
        ' main window's timers read it while the tracker is open).
        Dim tracker As New frmFlightTrackerSimConnect(fleetId, "KSEA", New FuelArray() {}, False, #5/5/2024 9:07:00 AM#, EndICAO:="KPAE")
        myFlightTracker = tracker
        tracker.Show()
        PumpUntil(Function() tracker.lblMon.Text = "Connected!" AndAlso s1.ZuluTime.Date = #5/5/2024#)
        Return tracker
    End Function

    ' The last METAR the simulator was given.
    Private Function SentMetar() As String
        Return File.ReadAllLines(stateFile).Single(Function(l) l.StartsWith("METAR = ")).Substring(8)
    End Function

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", Nothing)
        File.Delete(stateFile)
    End Sub
End Class
