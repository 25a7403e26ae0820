Public Class PaxSectorListTests
    Inherits WindowTest

    ' The route list's Aircraft Schedule: a sector added on the aircraft's schedule (the
    ' calendar's Add Sector) goes from its location to the airport chosen, takes the flight number
    ' and fares set in its details and shows in the routes; cancelling the details drops the
    ' sector again.
    <Fact>
    Public Sub ASectorAddedToAnAircraftsScheduleTakesItsDetailsAndShowsInTheRoutes()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", 2, 2)
        Dim f = OpenFromRibbon(Of frmPaxSectorList)(myMainForm.btnPaxRoutes)
        Assert.Equal(0, f.GridView1.RowCount)

        f.cboFleet.SelectedIndex = 1
        Answer(Of frmPaxAircraft)(Sub(d)
                                      AnswerMessageBoxes(DialogResult.OK)
                                      ChooseAirport("KBLI")
                                      Answer(Of frmRouteDetails)(Sub(r)
                                                                     r.txtIdent.Text = "TA77"
                                                                     r.spinEcon.EditValue = 123
                                                                     r.btnOk.PerformClick()
                                                                 End Sub)
                                      ' Its crew is left to assign later.
                                      Answer(Of frmCrewing)(Sub(c) c.DialogResult = DialogResult.Cancel)
                                      AddSectorAt(d.SchedulerControl1, 0)
                                      ChooseAirport("KORS")
                                      Answer(Of frmRouteDetails)(Sub(r) r.btnCancel.PerformClick())
                                      AddSectorAt(d.SchedulerControl1, 2)
                                      AnswerMessageBoxes()
                                      d.Close()
                                  End Sub)
        Answer(Of frm48Warn)(Sub(w) w.Close())
        f.btnAircraftSchedule.PerformClick()

        Assert.Equal(1, f.GridView1.RowCount)
        Assert.Equal(fleetId, CInt(f.GridView1.GetRowCellValue(0, "FleetId")))
        Assert.Equal("KAWO", f.GridView1.GetRowCellValue(0, "From ICAO"))
        Assert.Equal("KBLI", f.GridView1.GetRowCellValue(0, "To ICAO"))
        Assert.Equal("Mon, 00:00", f.GridView1.GetRowCellValue(0, "ETD Zulu"))
        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM Sector WHERE SectorFleetId = @p0", fleetId))
        Dim sector As New clsSector(CInt(PlayerScalar("SELECT SectorId FROM Sector WHERE SectorFleetId = @p0", fleetId)))
        Assert.Equal("TA77", sector.Ident)
        Assert.Equal(123.0, sector.PriceEcon)
    End Sub

    ' The schedule's Add Sector, under a day-first date setting: a sector on a Tuesday is stored as
    ' day 2 (Monday is 1), and one that would still be flying when a sector already there leaves
    ' is refused.
    <Fact>
    Public Sub AScheduledSectorKeepsItsDayAndOneOverlappingAnotherIsRefused()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", 2, 2)
        Call New clsSector With {.FromICAO = "KAWO", .ToICAO = "KBLI", .FleetId = fleetId, .FleetDesc = "DHC2",
            .DepartDay = 1, .DepartMins = 10, .ArrivalMins = 610, .FlightTime = 600}.Save()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Dim f = OpenFromRibbon(Of frmPaxSectorList)(myMainForm.btnPaxRoutes)
            f.cboFleet.SelectedIndex = 1
            Answer(Of frmPaxAircraft)(Sub(d)
                                          AnswerMessageBoxes(DialogResult.OK)
                                          For day = 1 To 0 Step -1
                                              ChooseAirport("KORS")
                                              Answer(Of frmRouteDetails)(Sub(r) r.btnOk.PerformClick())
                                              Answer(Of frmCrewing)(Sub(c) c.DialogResult = DialogResult.Cancel)
                                              AddSectorAt(d.SchedulerControl1, day)
                                          Next
                                          AnswerMessageBoxes()
                                          d.Close()
                                      End Sub)
            Answer(Of frm48Warn)(Sub(w) w.Close())
            f.btnAircraftSchedule.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try

        Assert.Equal(2L, PlayerScalar("SELECT COUNT(*) FROM Sector WHERE SectorFleetId = @p0", fleetId))
        Assert.Equal(2L, PlayerScalar("SELECT SectorDepartDay FROM Sector WHERE SectorDepartMins = 1440"))
    End Sub

    ' Crewing: a duty block of a long sector and then a short one asks its crew for what the
    ' long sector needs (a Beaver needs one, a sector of 8 hours or more one more).
    <Fact>
    Public Sub ABlockOfALongThenAShortSectorAsksForTheLongSectorsCrew()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", 3, 2)
        Dim longSector As New clsSector With {.FromICAO = "KAWO", .ToICAO = "KBLI", .FleetId = fleetId, .FleetDesc = "DHC2",
            .DepartDay = 1, .DepartMins = 60, .ArrivalMins = 660, .FlightTime = 600}
        longSector.Save()
        Dim shortSector As New clsSector With {.FromICAO = "KBLI", .ToICAO = "KAWO", .FleetId = fleetId, .FleetDesc = "DHC2",
            .DepartDay = 1, .DepartMins = 700, .ArrivalMins = 760, .FlightTime = 60}
        shortSector.Save()

        Dim asked As New List(Of String)
        Answer(Of frmCrewing)(Sub(c)
                                  asked.Add(c.LabelControl6.Text)
                                  c.DialogResult = DialogResult.Cancel
                              End Sub)
        AnswerMessageBoxes(DialogResult.OK)
        crew_requirements(fleetId, False)
        AnswerMessageBoxes()

        Assert.Equal({"Crew members required: 2"}, asked.ToArray())
    End Sub

    ' The crewing dialog's Clear Crew empties the seats of its own crew's sectors only; the
    ' aircraft's other crew keeps its pilot.
    <Fact>
    Public Sub ClearingOneCrewLeavesTheOtherCrewsSectorsSeated()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", 2, 2)
        PlayerExecute("INSERT INTO Sector (SectorFleetId, SectorCrewId, SectorCrewId_1) VALUES (@p0, 1, 7), (@p0, 2, 8)", fleetId)
        Using f As New frmCrewing(fleetId, 2, 1, 2, 2)
            f.clear_Crew()
        End Using
        Assert.Equal(7L, PlayerScalar("SELECT SectorCrewId_1 FROM Sector WHERE SectorFleetId = @p0 AND SectorCrewId = 1", fleetId))
        Assert.Equal(0L, PlayerScalar("SELECT SectorCrewId_1 FROM Sector WHERE SectorFleetId = @p0 AND SectorCrewId = 2", fleetId))
    End Sub

    ' Plan Sector's check at Monday 00:00 sees a sector of the aircraft leaving then and landing
    ' after the new one's window as a clash.
    <Fact>
    Public Sub PlanSectorSeesASectorLeavingAtTheSlotAsAClash()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", 2, 2)
        Dim busy As New clsSector With {.FromICAO = "KAWO", .ToICAO = "KGEG", .FleetId = fleetId, .FleetDesc = "M7",
            .DepartDay = 1, .DepartMins = 0, .ArrivalMins = 600, .FlightTime = 600}
        busy.Save()
        Dim f As New frmPaxAddSectorByAircraft(fleetId, "KAWO", "KBLI", 0)
        f.Show()
        AnswerMessageBoxes(DialogResult.OK)
        f.SimpleButton1.PerformClick()
        Assert.Equal("Can't do it", BoxTexts.Last())
    End Sub

    ' A route never processed is processed from yesterday, the last whole day: its sector flown
    ' every day is booked for yesterday, and yesterday is kept as the route's last process.
    <Fact>
    Public Sub ARouteNeverProcessedIsBookedFromYesterday()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", 3, 2)
        PlayerExecute("INSERT INTO Route (RouteFromICAO, RouteToICAO, RouteAircraft, RouteFleetId, RouteDistance, RouteDuration, RouteSeatsEcon, RoutePriceEcon) VALUES ('KAWO', 'KBLI', 'DHC2', @p0, 40, 30, 6, 50)", fleetId)
        Dim routeId As Integer = CInt(PlayerScalar("SELECT MAX(RouteId) FROM Route"))
        For day = 1 To 7
            PlayerExecute("INSERT INTO RouteSector (RouteSectorRoute, RouteSectorFlightNumber, RouteSectorFromICAO, RouteSectorToICAO, RouteSectorDay, RouteSectorDeparture) VALUES (@p0, 'TA1', 'KAWO', 'KBLI', @p1, '09:00')", routeId, day)
        Next
        ' Its count of days to process is shown first; a count of years ends the run there.
        AnswerMessageBoxes(Function(caption)
                               If CInt(Mid(BoxTexts.Last(), 7)) > 7 Then Throw New InvalidOperationException(BoxTexts.Last())
                               Return DialogResult.OK
                           End Function)
        process_route(routeId)
        AnswerMessageBoxes()

        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM RouteRes WHERE RouteResRoute = @p0", routeId))
        Assert.Equal(Today.AddDays(-1), CDate(PlayerScalar("SELECT RouteResETD FROM RouteRes WHERE RouteResRoute = @p0", routeId)).Date)
        Assert.Equal(Today.AddDays(-1), CDate(PlayerScalar("SELECT RouteLastProcess FROM Route WHERE RouteId = @p0", routeId)).Date)
    End Sub

    ' The schedule's consistency check keeps a crewed first sector that is in the air, marked as
    ' a conflict or already completed as it is, rather than setting it back to Pending.
    <Fact>
    Public Sub TheConsistencyCheckKeepsTheFirstSectorsStatus()
        NewCompany()
        For Each status In {"In Flight", "Conflict", "Completed"}
            Dim fleetId As Integer = AddAircraft("KAWO", 3, 2)
            Dim sector As New clsSector With {.FromICAO = "KAWO", .ToICAO = "KBLI", .FleetId = fleetId, .FleetDesc = "DHC2",
                .DepartDay = 1, .DepartMins = 600, .ArrivalMins = 640, .FlightTime = 40, .Status = status}
            sector.Save()
            PlayerExecute("UPDATE Sector SET SectorCrewNumReq = 1, SectorCrewId_1 = 1 WHERE SectorId = @p0", sector.ID)
            pax_check_consistency(fleetId, True)
            Assert.Equal(status, New clsSector(sector.ID).Status)
        Next
    End Sub

    ' A right click on the schedule's first slot of a day, then its menu's Add Sector.
    Private Sub AddSectorAt(schedule As DevExpress.XtraScheduler.SchedulerControl, day As Integer)
        Dim menu As ContextMenuStrip = Nothing
        Dim showing As DevExpress.XtraScheduler.PopupMenuShowingEventHandler = Sub(s, e) menu = e.Menu
        AddHandler schedule.PopupMenuShowing, showing
        Dim dayWidth As Integer = (schedule.Width - 46) \ Math.Max(1, schedule.Views.DayView.DayCount)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(schedule, {New MouseEventArgs(MouseButtons.Right, 1, 46 + day * dayWidth + dayWidth \ 2, 22, 0)})
        RemoveHandler schedule.PopupMenuShowing, showing
        Dim item = menu.Items.Cast(Of ToolStripItem)().Single(Function(x) x.Text = "Add Sector")
        menu.Close()
        item.PerformClick()
    End Sub
End Class
