Partial Public Class frmAirportOverview
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets up the map, the grids' tables and the drawing options saved at the last close, opens on
    ''' the first base and draws the map once the form is ready.
    ''' </summary>
    Private Sub frmAirportOverview_Load(sender As Object, e As EventArgs) Handles Me.Load
        isMyOverviewOpen = True
        Gmap_INIT(myMap)
        picZoomIn.Visible = ZoomButtons
        picZoomOut.Visible = ZoomButtons

        setup_tables()

        ' The check boxes' handlers do nothing while isLoading is True.
        chkDrawJobs.Checked = Env_Load_bool("Overview_DrawJobs", True)
        chkDrawMissions.Checked = Env_Load_bool("Overview_DrawMissions", True)
        chkDrawAirports.Checked = Env_Load_bool("Overview_DrawAirports", False)
        chkRangeCircles.Checked = Env_Load_bool("Overview_DrawRangeCircles", True)
        chkPaxRoute.Checked = Env_Load_bool("Overview_Pax_Route", False)
        chkDrawPilots.Checked = Env_Load_bool("Overview_Draw_Pilots", True)

        Dim myPlayer As New Player
        btnTransferToVA.Visible = myPlayer.VACompanyID > 0

        select_airport(base_get_first())

        timerExpiryDisplay.Enabled = True
        AI_InFlight_Timer.Enabled = True
        isLoading = False
        redraw_map(True)
        populate_AI_in_flight()
    End Sub

    ''' <summary>
    ''' The column names are the ones the populate_ functions fill. Columns without a type hold
    ''' strings; Expires is a date so the expiry timer can compare it with Now.
    ''' </summary>
    Private Sub setup_tables()
        With myJobTable.Columns
            .Add("JobId")
            .Add("InOut")
            .Add("From ICAO")
            .Add("To ICAO")
            .Add("Dist (NM)", GetType(Integer))
            .Add("Cargo")
            .Add("Quantity", GetType(Integer))
            .Add("Fee", GetType(Integer))
            .Add("JobInProgress")
            .Add("JobCompleted")
            .Add("Expires", GetType(DateTime))
            .Add("Delivered", GetType(Integer))
        End With
        Gridjobs.DataSource = myJobTable
        GridView1.Columns("JobId").Visible = False
        GridView1.Columns("JobInProgress").Visible = False
        GridView1.Columns("JobCompleted").Visible = False
        GridView1.Columns("Delivered").Visible = False
        GridView1.Columns("Fee").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView1.Columns("Fee").DisplayFormat.FormatString = "c2"
        GridView1.Columns("Expires").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        GridView1.Columns("Expires").DisplayFormat.FormatString = ddMM & " HH:mm"

        With myPaxTable.Columns
            .Add("ID")
            .Add("To ICAO")
            .Add("City")
            .Add("Scheduled Time (Z)")
            .Add("Aircraft")
            .Add("Dist (NM)", GetType(Integer))
            .Add("Duration", GetType(Integer))
        End With
        GridPax.DataSource = myPaxTable
        GridPaxView.Columns("ID").Visible = False

        With myCommodTable.Columns
            .Add("Id")
            .Add("Commodity")
            .Add("Price", GetType(Double))
            .Add("Current Stock", GetType(Integer))
            .Add("My Stock", GetType(Double))
            .Add("CargoId")
        End With

        With myMissionTable.Columns
            .Add("MissionId")
            .Add("Start")
            .Add("End")
            .Add("Dist (NM)", GetType(Integer))
            .Add("Name")
            .Add("Description")
            .Add("Expires", GetType(DateTime))
            .Add("Time Limit", GetType(Integer))
            .Add("Fee", GetType(Double))
            .Add("Quantity", GetType(Double))
            .Add("% Complete", GetType(Integer))
        End With
        GridMission.DataSource = myMissionTable
        GridView4.Columns("MissionId").Visible = False
        GridView4.Columns("Fee").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView4.Columns("Fee").DisplayFormat.FormatString = "c2"

        With myPartTable.Columns
            .Add("Id")
            .Add("Aircraft Type")
            .Add("Part")
            .Add("Cost", GetType(Double))
            .Add("Weight", GetType(Double))
        End With
        partsGrid.DataSource = myPartTable
        partGridView.Columns("Id").Visible = False
        partGridView.Columns("Cost").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        partGridView.Columns("Cost").DisplayFormat.FormatString = "c0"
    End Sub

    ''' <summary>
    ''' Makes myICAO the selected airport: its name in the header, green when it is a base, and all
    ''' its tabs filled. Choosing another airport forgets the last selected job.
    ''' </summary>
    Private Sub select_airport(ByVal myICAO As String)
        If myICAO = "" Then Exit Sub
        If currentICAO <> myICAO Then lastSelected = 0
        prevICAO = currentICAO
        currentICAO = myICAO
        lblICAO.Text = myICAO
        lblAirportText.Text = Airport_Get_Long_Name(myICAO)
        If Base_check_base_owned(myICAO, False) Then
            lblICAO.ForeColor = Color.Green
        Else
            lblICAO.ForeColor = Me.DefaultAppearance.ForeColor
        End If
        chartICAO.Clear()
        chartICAO.Add(myICAO)
        populate_airport_details(myICAO)
    End Sub

    ''' <summary>
    ''' Fills every tab for myICAO: jobs, pax routes, commodity market, missions, aircraft, pilots,
    ''' stock, parts shop and the charts of the airports in chartICAO.
    ''' </summary>
    Public Sub populate_airport_details(ByVal myICAO As String)
        If myICAO = "" Then Exit Sub
        populate_jobs(myICAO)
        populate_pax(myICAO)
        populate_commod(myICAO)
        populate_mission(myICAO)
        populate_fleet(myICAO)
        populate_pilots(myICAO)
        populate_stock(myICAO)
        populate_Parts(myICAO)
        populate_charts_work()
    End Sub

    ''' <summary>
    ''' Reloads the selected airport and redraws the map where it is, for other forms whose changes
    ''' (cargo moved, aircraft bought) show here.
    ''' </summary>
    Public Sub populate_all()
        populate_airport_details(currentICAO)
        redraw_map(False)
    End Sub

    ''' <summary>
    ''' Clears the map and draws bases, then jobs, missions, pax routes, aircraft and pilots and
    ''' airports in view as the check boxes ask, and the selected airport. ResetPosition centres the
    ''' map on the selected airport. On the commodity tab the map shows the focused commodity's
    ''' prices instead.
    ''' </summary>
    Public Sub redraw_map(ByVal ResetPosition As Boolean)
        If isLoading Or isDrawingMap Then Exit Sub
        If XtraTabControl1.SelectedTabPage.Name = "tabCommod" Then
            map_draw_commods(GridView2.GetFocusedRowCellValue("CargoId"), GridView2.GetFocusedRowCellValue("Price"))
            Exit Sub
        End If
        isDrawingMap = True
        isRedraw = True
        Try
            Gmap_clear(myMap)
            Gmap_Draw_Bases(myMap, False)
            If chkDrawJobs.Checked Then Gmap_Draw_Jobs(myMap, "", False, False, currentICAO)
            If chkDrawMissions.Checked Then Gmap_Draw_Missions(myMap, "", False, False, 0, "")
            If chkPaxRoute.Checked Then Gmap_Draw_Pax_Sectors(myMap, "", False)
            If chkDrawPilots.Checked Then
                GMap_Draw_ALL_Aircraft(myMap, 0, chkRangeCircles.Checked, 3, True)
                GMap_Draw_ALL_Pilots(myMap, 3, True)
            End If
            If currentICAO <> "" Then
                Gmap_Draw_Airport(currentICAO, myMap)
                If ResetPosition Then GMap_Position_Airport(currentICAO, myMap)
            End If
            If chkDrawAirports.Checked Then
                draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)
            End If
        Finally
            isRedraw = False
            isDrawingMap = False
        End Try
        ' Clearing the map took the focused job's or mission's highlighted path with it.
        If XtraTabControl1.SelectedTabPage.Name = "XtraTabPage5" Then
            populate_mission_details(GridView4.GetFocusedRowCellValue("MissionId"))
        Else
            populate_job_detail(GridView1.GetFocusedRowCellValue("JobId"))
        End If
    End Sub

    ''' <summary>
    ''' Shows one job: route, cargo and both airports, its fee and the expiry countdown, and its path
    ''' highlighted on the map. Accept and Assign to AI are offered only for a job not yet in
    ''' progress. An id of 0 shows the selected airport's information instead.
    ''' </summary>
    Public Sub populate_job_detail(ByVal myid As Integer)
        myMap.Overlays(2).Routes.Clear()
        If myid = 0 Then
            If currentICAO <> "" Then
                Dim myAP As New Airport(currentICAO)
                txtJobDetailDesc.Text = myAP.GetInfo(False, False)
            End If
            lblFee.Text = FormatCurrency(0, 2)
            lblExpiry.Text = ""
            ExpiryId = 0
            btnAcceptJob.Enabled = False
            btnFlyNow.Enabled = False
            btnAssignAI.Enabled = False
            Exit Sub
        End If

        Dim myJob As New CargoJob(myid)
        Dim stringme As String = "From: " & myJob.FromICAO & ", " & myJob.FromCity & vbCrLf &
            "To: " & myJob.ToICAO & ", " & myJob.ToCity & vbCrLf & vbCrLf &
            "Cargo: " & myJob.WeightLBS & " lbs of " & myJob.CargoDesc & vbCrLf & vbCrLf &
            "Expires: " & myJob.Expiry.ToString(ddMM & " HH:mm")
        Dim myFromAirport As New Airport(myJob.FromICAO)
        Dim myToAirport As New Airport(myJob.ToICAO)
        stringme = stringme & vbCrLf & vbCrLf & "Departure Information: " & vbCrLf & myFromAirport.GetInfo(False, False)
        stringme = stringme & vbCrLf & vbCrLf & "Arrival Information: " & vbCrLf & myToAirport.GetInfo(False, False)
        txtJobDetailDesc.Text = stringme

        lblFee.Text = FormatCurrency(myJob.Fee, 2)
        ExpiryDate = myJob.Expiry
        ExpiryId = myid
        show_countdown(lblExpiry, ExpiryDate)

        Dim inProgress As Boolean = CargoJob_check_InProgress(myid)
        btnAcceptJob.Enabled = Not inProgress
        btnAssignAI.Enabled = Not inProgress
        btnFlyNow.Enabled = True

        GMap_draw_path(myJob.ToICAO, myJob.FromICAO, myid, myMap, False, True, False, "")
    End Sub

    ''' <summary>
    ''' Lists the parts for sale at myICAO in the Parts Shop tab.
    ''' </summary>
    Public Sub populate_Parts(ByVal myICAO As String)
        myPartTable.Rows.Clear()
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Part WHERE PartICAO = @icao ORDER BY PartAircraftType ASC", myConnection)
        myCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader
        While myReader.Read
            Dim myRow As DataRow = myPartTable.NewRow
            myRow("Id") = myReader("PartId")
            myRow("Aircraft Type") = myReader("PartAircraftType")
            myRow("Part") = myReader("PartName")
            myRow("Cost") = myReader("PartCost")
            myRow("Weight") = myReader("PartWeight")
            myPartTable.Rows.Add(myRow)
        End While
        myReader.Close()
        myConnection.Close()
        partsGrid.DataSource = myPartTable
        If myPartTable.Rows.Count > 0 Then
            PartsPage.Text = "Parts Shop (" & myPartTable.Rows.Count.ToString & ")"
        Else
            PartsPage.Text = "Parts Shop"
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the map's right-click menu each time it opens: bases, aircraft and pilots to jump
    ''' to, and an airport search.
    ''' </summary>
    Public Sub populate_context_menu()
        mapContextMenu = ContextMenuStrip1
        mapContextMenu.Items.Clear()

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        ' Each query gives one submenu: its caption, then the item text and tag of each row.
        Dim myMenus(,) As String = {{"Bases", "SELECT BaseICAO || ', ' || BaseName, BaseICAO FROM Base ORDER BY BaseICAO ASC"},
                                    {"Aircraft", "SELECT FleetLocation || ', ' || FleetDesc, 'Fleet-' || FleetId FROM Fleet WHERE FleetInactive = 0 ORDER BY FleetLocation ASC"},
                                    {"Pilots", "SELECT PilotLocation || ', ' || PilotName, PilotLocation FROM Pilot ORDER BY PilotLocation ASC"}}
        For i As Integer = 0 To myMenus.GetUpperBound(0)
            Dim tsmiGroup = New ToolStripMenuItem() With {.Text = myMenus(i, 0), .Name = myMenus(i, 0)}
            mapContextMenu.Items.Add(tsmiGroup)
            myCommand.CommandText = myMenus(i, 1)
            Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader
            While myReader.Read
                Dim tsmi = New ToolStripMenuItem() With {.Text = "" & myReader(0), .Tag = "" & myReader(1)}
                AddHandler tsmi.Click, AddressOf map_context_menu_click
                tsmiGroup.DropDownItems.Add(tsmi)
            End While
            myReader.Close()
        Next
        myConnection.Close()

        Dim tsmiSearch = New ToolStripMenuItem() With {.Text = "Search", .Name = "Search", .Tag = "Search"}
        AddHandler tsmiSearch.Click, AddressOf map_context_menu_click
        mapContextMenu.Items.Add(tsmiSearch)
    End Sub

    ''' <summary>
    ''' "Search" asks for an airport, "Fleet-id" goes to that aircraft (its marker when it is
    ''' flying, otherwise its airport), and any other tag is an airport ICAO. An airport chosen this
    ''' way becomes the selected airport.
    ''' </summary>
    Private Sub map_context_menu_click(ByVal sender As Object, ByVal e As EventArgs)
        Dim myItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If myItem Is Nothing Then Exit Sub
        Dim myICAO As String = myItem.Tag

        If myICAO = "Search" Then
            Dim frmSearch As New frmSDAirportChooser(False, False, True, 0, 0.0, "", False)
            frmSearch.StartPosition = FormStartPosition.CenterParent
            If frmSearch.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                myICAO = frmSearch.myICAO
            Else
                myICAO = ""
            End If
            frmSearch.Dispose()
        ElseIf Strings.Left(myICAO, 6) = "Fleet-" Then
            Dim thisPlane As New FleetAircraft(CInt(Mid(myICAO, 7)))
            myICAO = thisPlane.Location
            If thisPlane.IsFlying Then
                ' Aircraft in flight are drawn on overlay 4, tagged "F" and the fleet id.
                For Each marker As GMap.NET.WindowsForms.GMapMarker In myMap.Overlays(4).Markers
                    If marker.Tag = "F" & thisPlane.ID.ToString Then
                        myMap.Position = marker.Position
                        Exit Sub
                    End If
                Next
            End If
        End If

        If myICAO = "" Then Exit Sub
        Gmap_Draw_Airport(myICAO, myMap)
        GMap_Position_Airport(myICAO, myMap)
        select_airport(myICAO)
    End Sub

    ''' <summary>
    ''' Counts down to myExpiry on the mission panel.
    ''' </summary>
    Public Sub update_mission_expiry_value(ByVal myExpiry As Date)
        show_countdown(lblMissionExpiry, myExpiry)
    End Sub

    ''' <summary>
    ''' Shows the whole days, hours and minutes to myExpiry in green, or those since it in red with
    ''' a leading "- ", as in "1d 2h 5m".
    ''' </summary>
    Private Sub show_countdown(ByVal myLabel As LabelControl, ByVal myExpiry As Date)
        Dim pastExpiry As Boolean = Now > myExpiry
        Dim expirySpan As New TimeSpan(0, CInt(Math.Abs(DateDiff(DateInterval.Minute, Now, myExpiry))), 0)
        myLabel.Text = If(pastExpiry, "- ", "") & expirySpan.Days.ToString & "d " & expirySpan.Hours.ToString & "h " & expirySpan.Minutes.ToString & "m"
        myLabel.ForeColor = If(pastExpiry, Color.Red, Color.Green)
    End Sub

    ''' <summary>
    ''' Brings the job and mission countdowns up to date; clicking the job's countdown does the
    ''' same at once.
    ''' </summary>
    Private Sub timerExpiryDisplay_Tick(sender As Object, e As EventArgs) Handles timerExpiryDisplay.Tick, lblExpiry.Click
        If ExpiryId > 0 Then show_countdown(lblExpiry, ExpiryDate)
        If ExpiryIdMission > 0 Then update_mission_expiry_value(ExpiryDateMission)
    End Sub

    ''' <summary>
    ''' Accepts the focused job after asking: it is marked in progress and its goods are put at its
    ''' departure airport, as the Available Jobs screen does. False when no job is focused, it is
    ''' already in progress, or the user says no.
    ''' </summary>
    Public Function do_accept_job(ByVal isFlyNowButton As Boolean) As Boolean
        Dim myJobId As Integer = GridView1.GetFocusedRowCellValue("JobId")
        If myJobId = 0 Then Return False
        If CargoJob_check_InProgress(myJobId) Then Return False

        Dim myJob As New CargoJob(myJobId)
        Dim strFlyNowText As String = ""
        Dim strCaption As String = "Accept Job?"
        If isFlyNowButton Then
            strFlyNowText = " and fly it now"
            strCaption = "Accept & Fly Job?"
        End If
        If XtraMessageBox.Show("Accept job for " & myJob.CargoDesc & " to " & myJob.ToICAO & strFlyNowText & "?", strCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then
            Return False
        End If

        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = @jobId", con)
        cmd.Parameters.AddWithValue("@jobId", myJobId)
        cmd.ExecuteNonQuery()
        con.Close()

        CargoJob_Move_JobGoods_to_BaseCargo(myJobId)
        Return True
    End Function

    ''' <summary>
    ''' After a job here was accepted or given to AI: this airport's jobs are reloaded with the same
    ''' job focused, the map recoloured, and the other job lists refreshed.
    ''' </summary>
    Private Sub refresh_after_job_change(ByVal myJobId As Integer)
        lastSelected = myJobId
        populate_jobs(currentICAO)
        redraw_map(False)
        If isMyCargoJobsOpen Then myCargoJobs.populate_jobs(True)
        If isMyAvailCargoJobsOpen Then myAvailCargoJobs.populate_jobs()
        myMainForm.pop_accepted_jobs()
    End Sub

    Private Sub btnAcceptJob_Click(sender As Object, e As EventArgs) Handles btnAcceptJob.Click
        Dim myJobId As Integer = GridView1.GetFocusedRowCellValue("JobId")
        If do_accept_job(False) Then refresh_after_job_change(myJobId)
    End Sub

    ''' <summary>
    ''' A job not yet accepted is accepted first; the flight then starts through the fly-now path.
    ''' </summary>
    Private Sub btnFlyNow_Click(sender As Object, e As EventArgs) Handles btnFlyNow.Click
        Dim myJobId As Integer = GridView1.GetFocusedRowCellValue("JobId")
        If myJobId = 0 Then Exit Sub
        If CargoJob_check_InProgress(myJobId) = False Then
            If do_accept_job(True) = False Then Exit Sub
            refresh_after_job_change(myJobId)
        End If
        CargoJobFlyNow.do_fly_now(myJobId)
    End Sub

    Private Sub btnAssignAI_Click(sender As Object, e As EventArgs) Handles btnAssignAI.Click
        Dim myJobId As Integer = GridView1.GetFocusedRowCellValue("JobId")
        If do_assign_job_to_Ai(myJobId) Then refresh_after_job_change(myJobId)
    End Sub

    ''' <summary>
    ''' Buying, like selling, needs a pilot at this airport. The market list is reloaded after a
    ''' purchase.
    ''' </summary>
    Private Sub btnCommodBuy_Click(sender As Object, e As EventArgs) Handles btnCommodBuy.Click
        Dim myAP = New Airport(currentICAO)
        If myAP.HasPilotAtLoc <= 0 Then
            MessageBox("You must have a pilot at this Aiport to trade commodities!", "Nobody here to do the transaction!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim buyForm As New frmOverviewBuyCommod(currentICAO, GridView2.GetFocusedRowCellValue("CargoId"))
        buyForm.StartPosition = FormStartPosition.CenterParent
        If buyForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            populate_commod(currentICAO, True)
            populate_stock(currentICAO)
        End If
        buyForm.Dispose()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If isDrawingMap Then Exit Sub
        populate_job_detail(GridView1.GetFocusedRowCellValue("JobId"))
    End Sub

    ''' <summary>
    ''' Shows the focused commodity's details and, on the commodity tab, its prices around the map.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(sender As Object, e As EventArgs) Handles GridView2.FocusedRowChanged, GridCommod.Click
        populate_commod_detail(GridView2.GetFocusedRowCellValue("Id"))
        If XtraTabControl1.SelectedTabPage.Name = "tabCommod" Then
            map_draw_commods(GridView2.GetFocusedRowCellValue("CargoId"), GridView2.GetFocusedRowCellValue("Price"))
        End If
    End Sub

    ''' <summary>
    ''' Shows the focused mission's details and draws it on the map in place of the one drawn before.
    ''' </summary>
    Private Sub GridView4_FocusedRowChanged(sender As Object, e As EventArgs) Handles GridView4.FocusedRowChanged, GridMission.Click
        If isDrawingMap Then Exit Sub
        Dim myMissionId As Integer = GridView4.GetFocusedRowCellValue("MissionId")
        populate_mission_details(myMissionId)
        If previousMissionRoute IsNot Nothing Then myMap.Overlays(0).Routes.Remove(previousMissionRoute)
        previousMissionRoute = Nothing
        populate_mission_Gmap(myMissionId, True)
    End Sub

    ''' <summary>
    ''' Jobs already in progress are written in the map's accepted-job colour.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        Dim inProgress As String = "" & GridView1.GetRowCellValue(e.RowHandle, "JobInProgress")
        If inProgress = "1" Or inProgress.ToLower = "true" Then
            e.Appearance.ForeColor = colAcceptedColour
        End If
    End Sub

    ''' <summary>
    ''' Commodities the company holds stock of here, and so can sell, are written in green.
    ''' </summary>
    Private Sub GridView2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView2.CustomDrawCell
        If Val("" & GridView2.GetRowCellValue(e.RowHandle, "My Stock")) > 0 Then
            e.Appearance.ForeColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Missions past their expiry are written in red.
    ''' </summary>
    Private Sub GridView4_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView4.CustomDrawCell
        Dim myExpiry As Object = GridView4.GetRowCellValue(e.RowHandle, "Expires")
        If TypeOf myExpiry Is Date AndAlso myExpiry < Now Then
            e.Appearance.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' A left click on an airport marker makes it the selected airport (the right button opens the
    ''' map menu). Markers of pilots (+), aircraft (F) and factories (!) select nothing.
    ''' </summary>
    Private Sub myMap_OnMarkerClick(item As GMap.NET.WindowsForms.GMapMarker, e As MouseEventArgs) Handles myMap.OnMarkerClick
        Dim myTag As String = "" & item.Tag
        If Strings.Left(myTag, 1) = "@" And e.Button = System.Windows.Forms.MouseButtons.Left Then
            select_airport(Mid(myTag, 2))
        End If
    End Sub

    Private Sub myMap_OnMapDrag() Handles myMap.OnMapDrag
        hasPositionChanged = True
    End Sub

    ''' <summary>
    ''' The right button opens the map menu. Letting go of the left button after the map was
    ''' dragged fills in the airports now in view.
    ''' </summary>
    Private Sub myMap_MouseUp(sender As Object, e As MouseEventArgs) Handles myMap.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            ContextMenuStrip1.Show(myMap, e.Location)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Left And hasPositionChanged Then
            If chkDrawAirports.Checked And XtraTabControl1.SelectedTabPage.Name <> "tabCommod" Then
                draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)
            End If
        End If
        hasPositionChanged = False
    End Sub
End Class
