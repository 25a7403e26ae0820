Public Class AirportOverviewTests
    Inherits WindowTest

    ' The Overview Map opens on the company's base; Draw Airports adds the static data's airports
    ' in view around it, and clicking an airport on the map chooses it, with its name, its job
    ' list, the job's details and its path on the map following the focused job. Accept Job
    ' (after a yes) puts the job in progress with its goods at its departure airport, and the
    ' Accepted Jobs screen then lists it.
    <Fact>
    Public Sub AnAirportChosenOnTheMapListsItsJobsAndOneAcceptedThereMovesToTheAcceptedJobs()
        CargoCompany()
        Dim jobId As Integer = LightestJobFrom("KAWO")
        Dim job As New CargoJob(jobId)
        Dim overview = OpenFromRibbon(Of frmAirportOverview)(myMainForm.btnOverview)
        Assert.Equal("KAWO", overview.lblICAO.Text)

        overview.chkDrawAirports.Checked = True
        Assert.Contains("@KPAE", overview.myMap.Overlays(0).Markers.Select(Function(m) CStr(m.Tag)))
        ClickAirportMarker(overview.myMap, "KPAE")
        Assert.Equal("KPAE", overview.lblICAO.Text)
        Assert.StartsWith("KPAE, Snohomish County", overview.lblAirportText.Text)

        ClickAirportMarker(overview.myMap, job.ToICAO)
        Assert.Equal(job.ToICAO, overview.lblICAO.Text)
        Dim listed As New List(Of Integer)
        For r As Integer = 0 To overview.GridView1.RowCount - 1
            listed.Add(CInt(overview.GridView1.GetRowCellValue(r, "JobId")))
        Next
        Assert.Equal(CInt(PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobToICAO = '" & job.ToICAO & "' OR JobFromICAO = '" & job.ToICAO & "'")), listed.Count)
        overview.GridView1.FocusedRowHandle = listed.IndexOf(jobId)
        Assert.Equal(FormatCurrency(job.Fee, 2), overview.lblFee.Text)
        Assert.Equal(1, overview.myMap.Overlays(2).Routes.Count)

        AnswerMessageBoxes(DialogResult.Yes)
        overview.btnAcceptJob.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal(1L, PlayerScalar("SELECT JobInProgress FROM CargoJobs WHERE JobId = " & jobId))
        Assert.Equal(job.WeightLBS, CDbl(PlayerScalar("SELECT BaseCargoQuantity FROM BaseCargo WHERE BaseCargoICAO = 'KAWO' AND BaseCargoJobId = " & jobId)))
        Assert.Equal(jobId, CInt(overview.GridView1.GetFocusedRowCellValue("JobId")))
        Assert.False(overview.btnAcceptJob.Enabled)
        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedJobsList)
        Assert.Equal(1, accepted.GridView1.RowCount)
        Assert.Equal(jobId, CInt(accepted.GridView1.GetRowCellValue(0, "JobId")))
    End Sub

    ' The map's viewport worker (the airports in view that the route list's map and the
    ' overview's job grid draw in the background): a draw whose query fails, here on a missing
    ' static database, ends quietly, and the next draw still runs and adds the airports in view.
    <Fact>
    Public Sub AViewportDrawWhoseQueryFailsLeavesTheNextDrawToRun()
        NewCompany()
        Dim overview = OpenFromRibbon(Of frmAirportOverview)(myMainForm.btnOverview)
        Dim staticDB As String = myStaticConnectionString
        myStaticConnectionString = "Data Source=" & Path.Combine(Path.GetDirectoryName(playerDBPath), "missing.db")
        Try
            DrawAirportsInView(overview.myMap)
        Finally
            myStaticConnectionString = staticDB
        End Try
        Assert.DoesNotContain("@KPAE", overview.myMap.Overlays(0).Markers.Select(Function(m) CStr(m.Tag)))

        DrawAirportsInView(overview.myMap)
        Assert.Contains("@KPAE", overview.myMap.Overlays(0).Markers.Select(Function(m) CStr(m.Tag)))
    End Sub

    ' The viewport worker adds its airports to the map on the window's own thread: while that
    ' thread is busy, the map's markers stay as they were, and once it handles its messages the
    ' airports in view are there.
    <Fact>
    Public Sub TheViewportWorkerAddsItsAirportsOnTheWindowsThread()
        NewCompany()
        Dim overview = OpenFromRibbon(Of frmAirportOverview)(myMainForm.btnOverview)
        Dim before = overview.myMap.Overlays(0).Markers.Select(Function(m) CStr(m.Tag)).ToList()
        Dim view = overview.myMap.ViewArea
        GMap_draw_airports_in_view(overview.myMap, view.LocationTopLeft.Lat, view.LocationTopLeft.Lng, view.LocationRightBottom.Lat, view.LocationRightBottom.Lng)
        Threading.Thread.Sleep(2000)
        Assert.Equal(before, overview.myMap.Overlays(0).Markers.Select(Function(m) CStr(m.Tag)).ToList())

        DrawAirportsInView(overview.myMap)
        Assert.Contains("@KPAE", overview.myMap.Overlays(0).Markers.Select(Function(m) CStr(m.Tag)))
    End Sub

    ' The Accepted Jobs map redrawn with Draw Missions on: highlighting the job there, as
    ' choosing it does, colours its route, the mission's "m"-tagged route beside it notwithstanding,
    ' and a click on that route is not taken for a job's.
    <Fact>
    Public Sub AJobIsHighlightedOnTheAcceptedJobsMapBesideADrawnMission()
        CargoCompany()
        Dim jobId As Integer = LightestJobFrom("KAWO")
        AcceptJob(jobId)
        PlayerExecute("INSERT INTO Mission (MissionStartICAO, MissionEndICAO) VALUES ('KAWO', 'KPAE')")
        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedJobsList)
        accepted.chkDrawMissions.Checked = False
        accepted.chkDrawMissions.Checked = True
        Assert.Contains("m1", accepted.MyMap.Overlays(0).Routes.Select(Function(r) CStr(r.Tag)))

        GMap_highlight_Path(jobId, accepted.MyMap, True)
        Assert.Equal(colHighlightColour, accepted.MyMap.Overlays(0).Routes.First(Function(r) jobId.Equals(r.Tag)).Stroke.Color)

        Dim mission = accepted.MyMap.Overlays(0).Routes.First(Function(r) CStr(r.Tag) = "m1")
        ClickMap(accepted.MyMap, mission.Points(mission.Points.Count \ 2))
    End Sub

    ' The viewport worker's draw, on the map's view, let run to its end with the window's
    ' messages handled meanwhile.
    Private Sub DrawAirportsInView(map As GMap.NET.WindowsForms.GMapControl)
        Dim view = map.ViewArea
        GMap_draw_airports_in_view(map, view.LocationTopLeft.Lat, view.LocationTopLeft.Lng, view.LocationRightBottom.Lat, view.LocationRightBottom.Lng)
        Dim worker = CType(GetType(Module_GMap_Drawing).GetField("t", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing), Threading.Thread)
        PumpUntil(Function() Not worker.IsAlive)
    End Sub

    ' A left click on the map at an airport's marker, as the mouse gives it.
    Private Sub ClickAirportMarker(map As GMap.NET.WindowsForms.GMapControl, icao As String)
        ClickMap(map, map.Overlays.SelectMany(Function(o) o.Markers).First(Function(m) "" & m.Tag = "@" & icao).Position)
    End Sub

    Private Sub ClickMap(map As GMap.NET.WindowsForms.GMapControl, position As GMap.NET.PointLatLng)
        Dim at = map.FromLatLngToLocal(position)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, CInt(at.X), CInt(at.Y), 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(map, {e})
        Next
        Application.DoEvents()
    End Sub
End Class
