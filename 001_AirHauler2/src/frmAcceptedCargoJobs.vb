' Lists the player's accepted cargo jobs that are in progress and not completed, in a grid next to
' a map, and keeps both in step. Load sets up the map, the three DataTables and the grid, then
' draws bases, pilots, aircraft, job paths and airports. Picking a row, or clicking a job route on
' the map, fills the detail text, the expiry countdown and the assigned-pilot and cargo-location
' tabs, and highlights that job's path. The map checkboxes call redraw_map, which clears and
' redraws every layer while isRedraw stops FocusedRowChanged from running mid-rebuild. The shared
' isMyCargoJobsOpen flag is True from Load until the form closes.
Imports DevExpress.XtraGrid
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors.Repository

Public Class frmAcceptedCargoJobs
    Private Sub frmAcceptedCargoJobs_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the shared flag that Load sets, so other code can tell this form is no longer
        ' open.
        isMyCargoJobsOpen = False
    End Sub
    Private Sub frmAcceptedCargoJobs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The constructor sets the same connection string, so the designer connection is ready
        ' both before and after Load.
        SqLiteConnection1.ConnectionString = myPlayerConnectionString

        isMyCargoJobsOpen = True
        Gmap_INIT(MyMap)
        If ZoomButtons = True Then
            picZoomIn.Visible = True
            picZoomOut.Visible = True
        Else
            picZoomIn.Visible = False
            picZoomOut.Visible = False
        End If


        ' setup extra row maps
        Dim myOverlayFour As New GMap.NET.WindowsForms.GMapOverlay("overlayFour")
        ' Adds one more overlay after those created by Gmap_INIT; the rest of this form reaches
        ' overlays only by index (0, 1, 2, 3 and 4).
        MyMap.Overlays.Add(myOverlayFour)

        ' Bases, pilots and aircraft are drawn before the job table exists, so these calls do not
        ' depend on the grid.
        Gmap_Draw_Bases(MyMap, False)
        GMap_Draw_ALL_Pilots(MyMap, 0, True)
        GMap_Draw_ALL_Aircraft(MyMap, 0, chkRangeCircles.Checked, 0, True)

        'Colorize progress bar
        With RepositoryItemProgressBar1
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            .EndColor = Color.Green
            .StartColor = Color.Green
            .ShowTitle = True
            .PercentView = False
            .ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        End With

        ' setup table and populate jobs
        setup_table()
        ' Must follow setup_table, because populate_jobs writes into the myTable columns that
        ' setup_table creates; populate_jobs also draws one path per job.
        populate_jobs()
        GridView1.BestFitColumns()

        ' draw airports in view
        If chkDrawAirports.Checked = True Then
            GMap_draw_airports_in_view(MyMap, MyMap.ViewArea.LocationTopLeft.Lat, MyMap.ViewArea.LocationTopLeft.Lng, MyMap.ViewArea.LocationRightBottom.Lat, MyMap.ViewArea.LocationRightBottom.Lng)
        End If

        ' Draws every job path again, now that the grid is bound and BestFitColumns has run.
        draw_paths()

        ' Centres the map on the airport returned by base_get_first.
        MyMap.Position = New GMap.NET.PointLatLng(Airport_Get_lat(base_get_first), Airport_Get_Lon(base_get_first))
        GMap_Draw_Jobs(MyMap, "", False, True, currentICAO)
        populate_AI_in_flight()
        Dim tempPlayer As New Player
        ' The VA transfer button is shown only when the player belongs to a VA company, meaning
        ' the id is above zero.
        If tempPlayer.VACompanyID > 0 Then
            btnTransferToVA.Visible = True
        Else
            btnTransferToVA.Visible = False
        End If
        populate_context_menu()
        ' From here on, handlers that check isLoading (map zoom and the two unbound checkbox
        ' handlers) stop skipping their work.
        isLoading = False
    End Sub
    Sub New()
        InitializeComponent()
        SqLiteConnection1.ConnectionString = myPlayerConnectionString

    End Sub
    ''' <summary>
    ''' True until the end of Load, so zoom and checkbox handlers that test it do nothing while the
    ''' form is still being built.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Set by OnPositionChanged and read and cleared in MouseUp, so airports are redrawn only after
    ''' a left-button pan that actually moved the map.
    ''' </summary>
    Private hasPositionChanged As Boolean = False
    ''' <summary>
    ''' While True, GridView1_FocusedRowChanged returns at once, so rebinding the grid during a
    ''' redraw does not reload job details or move the map.
    ''' </summary>
    Dim isRedraw As Boolean = False
    Dim zoomOnRouteClick As Boolean = False
    ''' <summary>
    ''' Backing table for GridView1, created once by setup_table and refilled by populate_jobs.
    ''' </summary>
    Dim myTable As New DataTable
    ''' <summary>
    ''' Holds the raw delivered amount of the cell most recently given the progress bar editor; the
    ''' progress bar display text reads it straight back.
    ''' </summary>
    Dim RawDelivered As String = ""
    Dim totalIncome As Double = 0
    Dim mapContextMenu As ContextMenuStrip
    ''' <summary>
    ''' Rows for the Assigned Pilots tab (GridView2), rebuilt for each selected job.
    ''' </summary>
    Dim AssPilot As New DataTable
    ''' <summary>
    ''' Rows for the Cargo Locations tab (GridView3); each row has exactly one non-zero id,
    ''' BaseCargoId or FleetCargoId, showing where the cargo is.
    ''' </summary>
    Dim CargoLoc As New DataTable

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
    End Sub
    ''' <summary>
    ''' Syncs the grid to a clicked job route: the row with the same JobId is focused and selected,
    ''' and the highlighted path is redrawn for it.
    ''' </summary>
    Private Sub MyMap_OnRouteClick(ByVal item As GMap.NET.WindowsForms.GMapRoute, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyMap.OnRouteClick

        ' Routes tagged with "p", "f" or "m" are not jobs and are ignored. Every other route tag is
        ' converted to an Integer job id here.
        If Strings.Left(item.Tag, 1) = "p" Then Exit Sub
        If Strings.Left(item.Tag, 1) = "f" Then Exit Sub
        If Strings.Left(item.Tag, 1) = "m" Then Exit Sub
        Dim routeJobId As Integer = 0
        ' Implicit conversion: any tag not caught above must be numeric, and it is taken as the
        ' job's JobId.
        routeJobId = item.Tag

        Dim x As Integer = 0


        GridView1.ClearSelection()

        ' Every row is checked, so a JobId repeated in the grid would leave the last matching row
        ' focused.
        For x = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(x, "JobId") = routeJobId Then

                GridView1.FocusedRowHandle = x
                GridView1.SelectRow(x)

                Dim myJob As New CargoJob(routeJobId)

                ' Overlay 2 holds the single highlighted job route, so it is cleared before the
                ' path is drawn again with the highlight flag set.
                MyMap.Overlays(2).Routes.Clear()
                ' As in the other calls in this form, destination ICAO comes before origin ICAO.
                GMap_draw_path(myJob.ToICAO, myJob.FromICAO, routeJobId, MyMap, False, True, False, "")

                ' Zooms to the whole route only when zoomOnRouteClick is True.
                If zoomOnRouteClick Then
                    MyMap.ZoomAndCenterRoute(item) 'Zoom to fit whole route  
                End If
            End If

        Next

    End Sub

    Private Sub btnFlyNow_Click_1(sender As Object, e As EventArgs) Handles btnFlyNow.Click
        ' Uses the focused grid row's JobId, so it acts on whatever row is currently focused.
        CargoJobFlyNow.do_fly_now(GridView1.GetFocusedRowCellValue("JobId"))
    End Sub

    Private Sub btnAssignAI_Click_1(sender As Object, e As EventArgs) Handles btnAssignAI.Click
        do_assign_job_to_Ai(GridView1.GetFocusedRowCellValue("JobId"))
    End Sub
    ''' <summary>
    ''' Called only once, from Load; a second call would fail because DataTable rejects column names
    ''' it already has.
    ''' </summary>
    Sub setup_table()
        With myTable
            .Columns.Add("JobId")
            .Columns.Add("From")
            .Columns.Add("To")
            ' Typed numeric and date columns let the grid sort these by value instead of as text.
            .Columns.Add("Dist (NM)", GetType(Integer))
            .Columns.Add("Cargo")
            .Columns.Add("Quantity (Lbs)", GetType(Integer))
            .Columns.Add("Fee", GetType(Integer))
            .Columns.Add("Delivered")
            .Columns.Add("RawDelivered")
            .Columns.Add("Expires", GetType(DateTime))
        End With
        With AssPilot
            .Columns.Add("PilotId")
            .Columns.Add("Pilot")
            .Columns.Add("Aircraft")
        End With
        GridControl2.DataSource = AssPilot
        ' The Id columns stay in the tables for lookups but are hidden from the user.
        GridView2.Columns("PilotId").Visible = False

        With CargoLoc
            .Columns.Add("FleetCargoId")
            .Columns.Add("BaseCargoId")
            .Columns.Add("Location")
            .Columns.Add("Quantity", GetType(Integer))
        End With
        GridControl3.DataSource = CargoLoc
        GridView3.Columns("FleetCargoId").Visible = False
        GridView3.Columns("BaseCargoId").Visible = False

    End Sub
    ''' <summary>
    ''' Clears the routes on overlays 0 to 2, then draws one unhighlighted path per grid row, so the
    ''' map matches the current grid contents.
    ''' </summary>
    Sub draw_paths()
        MyMap.Overlays(0).Routes.Clear()
        MyMap.Overlays(1).Routes.Clear()
        MyMap.Overlays(2).Routes.Clear()


        Dim x As Integer = 0
        For x = 0 To GridView1.RowCount - 1
            GMap_draw_path(GridView1.GetRowCellValue(x, "To"), GridView1.GetRowCellValue(x, "From"), GridView1.GetRowCellValue(x, "JobId"), MyMap, False, False, False, "")
        Next

    End Sub
    ''' <summary>
    ''' Builds the map context menu from the player database: Bases, Aircraft and Pilots submenus,
    ''' then a Search item. Every item uses map_context_menu_click, which dispatches on Tag.
    ''' </summary>
    Sub populate_context_menu()

        ' Items are added and never removed, so this must run only once per form; Load is its only
        ' caller here.
        mapContextMenu = ContextMenuStrip1

        Dim tsmiBases = New ToolStripMenuItem() With {.Text = "Bases", .Name = "Bases"}
        mapContextMenu.Items.Add(tsmiBases)

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)

        myConnection.Open()
        Dim myCommand As New SQLiteCommand("SELECT * FROM Base ORDER BY BaseICAO ASC", myConnection)
        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader

        If myReader.HasRows Then
            Do While myReader.Read
                Dim tsmi = New ToolStripMenuItem()

                tsmi.Text = myReader("BaseICAO") & ", " & myReader("BaseName")
                ' A base's Tag is its plain ICAO, which reaches the final Else branch of
                ' map_context_menu_click.
                tsmi.Tag = myReader("BaseICAO")
                AddHandler tsmi.Click, AddressOf map_context_menu_click
                tsmiBases.DropDownItems.Add(tsmi)

            Loop
        End If

        ' The reader must be closed before the same command runs its next query on this
        ' connection.
        myReader.Close()
        Dim tsmiAircraft = New ToolStripMenuItem() With {.Text = "Aircraft", .Name = "Aircraft"}
        myCommand.CommandText = "SELECT * FROM Fleet WHERE FleetInactive = 0 ORDER BY FleetLocation ASC"
        myReader = myCommand.ExecuteReader
        mapContextMenu.Items.Add(tsmiAircraft)

        If myReader.HasRows Then
            Do While myReader.Read
                Dim tsmi = New ToolStripMenuItem()
                tsmi.Text = myReader("FleetLocation") & ", " & myReader("FleetDesc")

                ' The "Fleet-" prefix routes this item to the aircraft branch of
                ' map_context_menu_click, which splits on "-" to get the id back; for example
                ' "Fleet-12" gives 12.
                tsmi.Tag = "Fleet-" & myReader("Fleetid")
                AddHandler tsmi.Click, AddressOf map_context_menu_click
                tsmiAircraft.DropDownItems.Add(tsmi)

            Loop
        End If
        myReader.Close()

        Dim tsmiPilots = New ToolStripMenuItem() With {.Text = "Pilots", .Name = "Pilots"}
        myCommand.CommandText = "SELECT * FROM Pilot ORDER BY PilotLocation ASC"
        myReader = myCommand.ExecuteReader
        mapContextMenu.Items.Add(tsmiPilots)

        If myReader.HasRows Then
            Do While myReader.Read
                Dim tsmi = New ToolStripMenuItem()
                tsmi.Text = myReader("PilotLocation") & ", " & myReader("PilotName")
                ' A pilot's Tag is the pilot's location ICAO, so clicking a pilot centres the map
                ' on that airport.
                tsmi.Tag = myReader("PilotLocation")
                AddHandler tsmi.Click, AddressOf map_context_menu_click
                tsmiPilots.DropDownItems.Add(tsmi)

            Loop
        End If

        myReader.Close()
        myConnection.Close()


        Dim tsmi_search = New ToolStripMenuItem() With {.Text = "Search", .Name = "Search"}
        tsmi_search.Tag = "Search"
        AddHandler tsmi_search.Click, AddressOf map_context_menu_click
        mapContextMenu.Items.Add(tsmi_search)


    End Sub
    ''' <summary>
    ''' Moves the map to what a context menu item names: a searched airport, an aircraft (its live
    ''' marker if flying, else its airport) or a plain ICAO tag. Any exception is swallowed, so a
    ''' bad tag simply does nothing.
    ''' </summary>
    Sub map_context_menu_click(ByVal sender As Object, ByVal e As EventArgs)

        Dim myItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If myItem IsNot Nothing Then
            Try
                If myItem.Tag = "Search" Then
                    Dim myICAO As String = ""


                    ' ok lets get the from object
                    Dim frmSearch As New frmSDAirportChooser(False, False, True, 0, 0.0, "", False)
                    frmSearch.StartPosition = FormStartPosition.CenterParent
                    ' Modal airport chooser; on Cancel it is disposed and nothing changes on the
                    ' map.
                    Dim result As DialogResult = frmSearch.ShowDialog()
                    If result = System.Windows.Forms.DialogResult.OK Then
                        myICAO = frmSearch.myICAO

                    Else
                        frmSearch.Dispose()
                        Exit Sub
                    End If
                    frmSearch.Dispose()

                    ' An empty ICAO from the chooser leaves the map as it is.
                    If myICAO <> "" Then

                        Gmap_Draw_Airport(myICAO, MyMap, "", "", "", False)
                        GMap_Position_Airport(myICAO, MyMap)
                    End If
                ElseIf Strings.Left(myItem.Tag, 6) = "Fleet-" Then

                    Dim ss As String() = Split(myItem.Tag, "-")
                    ' Implicit conversion of the text after "Fleet-" to the fleet id.
                    Dim planeid As Integer = ss(1)
                    Dim thisPlane As New FleetAircraft(planeid)
                    If thisPlane.IsFlying = True Then
                        Dim myMapoverlay As Integer = 0
                        ' Overlay 4 is searched for in-flight aircraft markers, tagged "F"
                        ' followed by the fleet id, for example "F12".
                        myMapoverlay = 4
                        Dim a As Integer = 0
                        Dim b As Integer = MyMap.Overlays.Item(myMapoverlay).Markers.Count - 1
                        For a = 0 To b
                            ' Only the first matching marker is used; if none matches, the map
                            ' does not move.
                            If MyMap.Overlays.Item(myMapoverlay).Markers(a).Tag = "F" & planeid.ToString Then
                                Dim MySelector As GMap.NET.PointLatLng = New GMap.NET.PointLatLng(MyMap.Overlays.Item(myMapoverlay).Markers(a).Position.Lat, MyMap.Overlays.Item(myMapoverlay).Markers(a).Position.Lng)
                                MyMap.Position = MySelector
                                MyMap.Refresh()
                                Exit For
                            End If

                        Next
                    Else ' it's not flying so we will draw it somewhere
                        ' A parked aircraft is shown by drawing and centring on its current
                        ' airport.
                        Dim myICAO As String = thisPlane.Location

                        Gmap_Draw_Airport(myICAO, MyMap, "", "", "", False)
                        GMap_Position_Airport(myICAO, MyMap)
                    End If

                Else
                    ' Bases and pilots both carry a bare ICAO in Tag.
                    Gmap_Draw_Airport(myItem.Tag, MyMap, "", "", "", False)
                    GMap_Position_Airport(myItem.Tag, MyMap)
                End If

            Catch ex As System.Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Reloads myTable from CargoJobs rows where JobInProgress is non-zero and JobCompleted is 0,
    ''' totals their fees into lblIncome, rebinds GridView1 and redraws every job path.
    ''' </summary>
    Sub populate_jobs(Optional ByVal resetPosition As Boolean = True)
        ' Clearing rows keeps the columns from setup_table, so this can run any number of times.
        myTable.Rows.Clear()
        totalIncome = 0
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New SQLiteCommand("SELECT * FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted = 0", myConnection)
        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader
        If myReader.HasRows Then
            Do While myReader.Read
                Dim myrow As DataRow = myTable.NewRow
                myrow("JobId") = myReader("JobId")
                myrow("From") = myReader("JobFromICAO")
                myrow("To") = myReader("JobToICAO")
                myrow("Dist (NM)") = myReader("JobDistance")
                myrow("Cargo") = myReader("JobCargoDesc")
                myrow("Quantity (Lbs)") = myReader("JobWeightLBS")
                myrow("Fee") = myReader("JobFee")
                ' Percentage delivered for the progress bar, for example 100 / 2000 lbs * 500
                ' delivered = 25; CInt rounds halves to even, so 2.5 shows as 2.
                myrow("Delivered") = CInt(100 / myReader("JobWeightLBS") * myReader("JobDelivered"))
                ' The unrounded amount goes to a hidden column so the progress bar text can show
                ' it next to the percentage.
                myrow("RawDelivered") = myReader("JobDelivered")
                myrow("Expires") = myReader("JobExpiry")
                myTable.Rows.Add(myrow)
                totalIncome = totalIncome + myReader("JobFee")
            Loop
        End If
        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        ' Rebinding fires FocusedRowChanged; redraw_map sets isRedraw around this call so that
        ' handler does nothing.
        GridControl1.DataSource = myTable
        GridView1.Columns("JobId").Visible = False
        GridView1.Columns("RawDelivered").Visible = False
        GridView1.Columns("Delivered").AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridView1.Columns("Fee").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView1.Columns("Fee").DisplayFormat.FormatString = "c2"
        GridView1.Columns("Expires").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' ddMM is a date pattern defined outside this form; the time is appended in 24-hour form.
        GridView1.Columns("Expires").DisplayFormat.FormatString = ddMM & " HH:mm"
        lblIncome.Text = "Total Income: " & FormatCurrency(totalIncome, 0)
        draw_paths()
    End Sub

    ''' <summary>
    ''' Lets the player pick a fleet aircraft, then opens the CargoLoading dialog for that aircraft;
    ''' Cancel in the chooser ends here.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim myJobId As Integer = 0
        Dim myFleetId As Integer = 0

        myJobId = GridView1.GetFocusedRowCellValue("JobId")
        If myJobId = 0 Then

        End If

        Dim result As DialogResult

        Dim frmFleet As New frmSDFleetChooser2(0, 0, False, "", True, False, True, 0)
        frmFleet.StartPosition = FormStartPosition.CenterParent
        result = frmFleet.ShowDialog()

        If result = System.Windows.Forms.DialogResult.OK Then
            myFleetId = frmFleet.GetSelectedId

        Else
            Exit Sub
        End If

        frmFleet.Dispose()


        Dim frmLoading As New CargoLoading(myFleetId, False, False, "", 0, False, 0, False, DateTime.MinValue)
        frmLoading.StartPosition = FormStartPosition.CenterParent
        result = frmLoading.ShowDialog()

    End Sub
    ''' <summary>
    ''' Public so other forms can read the JobId of the focused row; it is 0 when no row is focused.
    ''' </summary>
    Public Function get_job_id() As Integer
        Dim myJobId As Integer = 0
        myJobId = GridView1.GetFocusedRowCellValue("JobId")
        Return myJobId
    End Function

    ''' <summary>
    ''' On a new focused row: fills the details and tabs, highlights the job's path and centres the
    ''' map on the job's start airport. Errors, such as no focused row, are swallowed.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If Me.isRedraw = True Then
            Exit Sub
        End If


        Try
            Dim cargoJobId As String = GridView1.GetFocusedRowCellValue("JobId")
            populate_job_details(cargoJobId)

            GMap_highlight_Path(GridView1.GetFocusedRowCellValue("JobId"), MyMap, True)

            Dim myICAO As String
            myICAO = CargoJob_get_StartICAO(GridView1.GetFocusedRowCellValue("JobId"))
            ' The map is moved only when CargoJob_get_StartICAO returns a value.
            If IsNothing(myICAO) = False Then
                GMap_Position_Airport(myICAO, MyMap)
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' An id of 0 resets the detail text, fee and countdown and stops the expiry timer; any other
    ''' id loads that CargoJob and fills every detail area.
    ''' </summary>
    Public Sub populate_job_details(ByVal myid As Integer)
        If myid = 0 Then
            txtJobDetailDesc.Text = ""
            lblExpiry.Text = "00:00:00"
            lblFee.Text = "0,000.00"
            timerExpiryDisplay.Enabled = False

        Else

            Dim myJob As New CargoJob(myid)
            Dim myFromICAO As String = myJob.FromICAO
            Dim myToICAO As String = myJob.ToICAO

            Dim stringme As String = ""
            stringme = "From: " & myJob.FromICAO & ", " & myJob.FromCity
            stringme = stringme & vbCrLf
            stringme = stringme & "To: " & myJob.ToICAO & ", " & myJob.ToCity
            stringme = stringme & vbCrLf & vbCrLf
            stringme = stringme & "Cargo: " & myJob.WeightLBS & " lbs of " & myJob.CargoDesc
            stringme = stringme & vbCrLf & vbCrLf
            stringme = stringme & "Expires: " & myJob.Expiry.ToString(ddMM & " HH:mm")

            txtJobDetailDesc.Text = stringme

            Dim mySDJobFromAirport As New Airport(myFromICAO)
            Dim mySDJobToAirport As New Airport(myToICAO)
            txtJobDetailDesc.Text = txtJobDetailDesc.Text & vbCrLf & vbCrLf & "Departure Information: " & vbCrLf & mySDJobFromAirport.GetInfo(False, False)
            txtJobDetailDesc.Text = txtJobDetailDesc.Text & vbCrLf & vbCrLf & "Arrival Information: " & vbCrLf & mySDJobToAirport.GetInfo(False, False)

            lblFee.Text = FormatCurrency(myJob.Fee, 2)
            ' ExpiryDate and ExpiryId are kept in form fields so the countdown can be recomputed
            ' after this method returns, while timerExpiryDisplay is enabled.
            ExpiryDate = myJob.Expiry
            ExpiryId = myid
            update_expiry_value()
            timerExpiryDisplay.Enabled = True
            ' Same highlight redraw as in the route-click handler: overlay 2 is cleared first so
            ' only this job's path is highlighted.
            MyMap.Overlays(2).Routes.Clear()
            GMap_draw_path(myToICAO, myFromICAO, myid, MyMap, False, True, False, "")
            populate_assigned_pilots(myid)
            populate_cargo_location(myid)
        End If

    End Sub
    ''' <summary>
    ''' One AssPilot row per AI_Job row for the job; the aircraft text gets " - Registry" added when
    ''' the registry is not empty.
    ''' </summary>
    Sub populate_assigned_pilots(ByVal myid As Object)
        AssPilot.Rows.Clear()
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim mySQLite As New SQLiteCommand("SELECT * FROM AI_Job WHERE AI_Job_JobId = @myid", myConnection)
        mySQLite.Parameters.AddWithValue("@myid", myid)
        Dim dr As SQLiteDataReader = mySQLite.ExecuteReader
        If dr.HasRows Then
            Dim tempPilot As Pilot
            Dim tempFleet As FleetAircraft
            Do While dr.Read
                tempPilot = New Pilot(dr("AI_Job_PilotId"))
                tempFleet = New FleetAircraft(dr("AI_Job_FleetId"))
                Dim myRow As DataRow = AssPilot.NewRow()
                myRow("PilotId") = tempPilot.ID
                myRow("Pilot") = tempPilot.Name
                myRow("Aircraft") = tempFleet.Desc
                If tempFleet.Registry <> "" Then
                    myRow("Aircraft") = myRow("Aircraft") & " - " & tempFleet.Registry

                End If
                AssPilot.Rows.Add(myRow)


            Loop

        End If
        dr.Close()
        myConnection.Close()
        GridControl2.DataSource = AssPilot
        If AssPilot.Rows.Count > 0 Then
            ' The tab title shows the count when there are rows, for example "Assigned Pilots
            ' (2)".
            XtraTabPage2.Text = "Assigned Pilots" & " (" & AssPilot.Rows.Count.ToString & ")"
        Else
            XtraTabPage2.Text = "Assigned Pilots"
        End If
    End Sub
    ''' <summary>
    ''' Lists where a job's cargo sits: base storage rows first, then aircraft rows. The unused id
    ''' column in each row is set to 0.
    ''' </summary>
    Sub populate_cargo_location(ByVal myid As Object)

        CargoLoc.Rows.Clear()
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim mySQLite As New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoJobId = @myid", myConnection)
        mySQLite.Parameters.AddWithValue("@myid", myid)
        Dim dr As SQLiteDataReader = mySQLite.ExecuteReader
        If dr.HasRows Then
            Do While dr.Read
                Dim myRow As DataRow = CargoLoc.NewRow()
                myRow("BaseCargoId") = dr("BaseCargoId")
                myRow("FleetCargoId") = 0
                myRow("Location") = "Base Storage: " & dr("BaseCargoICAO")
                myRow("Quantity") = dr("BaseCargoQuantity")
                CargoLoc.Rows.Add(myRow)
            Loop
        End If

        dr.Close()
        ' Reuses the command and its @myid parameter, so the second query filters on the same job
        ' id.
        mySQLite.CommandText = "SELECT * FROM FleetCargo WHERE FleetCargoJobId = @myid"
        dr = mySQLite.ExecuteReader
        If dr.HasRows Then
            Do While dr.Read
                Dim myRow As DataRow = CargoLoc.NewRow()
                myRow("BaseCargoId") = 0
                myRow("FleetCargoId") = dr("FleetCargoId")
                Dim myFleet As New FleetAircraft(dr("FleetCargoFleetId"))
                myRow("Location") = "Aircraft: " & myFleet.Desc
                If myFleet.Registry <> "" Then
                    myRow("Location") = "Aircraft: " & myFleet.Desc & " - " & myFleet.Registry
                End If
                myRow("Quantity") = dr("FleetCargoQuantity")
                CargoLoc.Rows.Add(myRow)
            Loop
        End If

        dr.Close()
        myConnection.Close()
        GridControl3.DataSource = CargoLoc
        If CargoLoc.Rows.Count > 0 Then
            XtraTabPage3.Text = "Cargo Locations" & " (" & CargoLoc.Rows.Count.ToString & ")"
        Else
            XtraTabPage3.Text = "Cargo Location"
        End If
    End Sub
    Dim ExpiryDate As DateTime
    Dim ExpiryId As Integer = 0
    ''' <summary>
    ''' Shows the whole minutes between now and ExpiryDate as "Xd Yh Zm", green while the job is
    ''' still open and red with a "- " prefix once it has expired.
    ''' </summary>
    Sub update_expiry_value()
        Dim i As Long = 0
        Dim pastExpiry As Boolean = False
        If Now > ExpiryDate Then
            ' DateDiff counts minute boundaries crossed, so the result can be up to a minute off
            ' the exact difference.
            i = DateDiff(DateInterval.Minute, ExpiryDate, Now)
            pastExpiry = True
        Else
            i = DateDiff(DateInterval.Minute, Now, ExpiryDate)
        End If

        ' Splitting the minutes into days, hours and minutes: 1530 minutes becomes 1d 1h 30m.
        Dim expirySpan As New TimeSpan(0, CInt(i), 0)

        If pastExpiry = True Then
            lblExpiry.Text = "- " & expirySpan.Days.ToString & "d " & expirySpan.Hours.ToString & "h " & expirySpan.Minutes.ToString & "m"
        Else
            lblExpiry.Text = expirySpan.Days.ToString & "d " & expirySpan.Hours.ToString & "h " & expirySpan.Minutes.ToString & "m"
        End If


        If pastExpiry = True Then
            lblExpiry.ForeColor = Color.Red
        Else
            lblExpiry.ForeColor = Color.Green
        End If

    End Sub

    ''' <summary>
    ''' Clears the map and redraws bases, jobs and each optional layer chosen by the checkboxes,
    ''' then reloads details for the focused row, since the row-change handler was blocked during
    ''' the rebuild.
    ''' </summary>
    Sub redraw_map(ByVal ResetPosition As Boolean)
        Console.WriteLine("Redraw Map " & Now.Ticks.ToString)
        isRedraw = True
        Gmap_clear(MyMap)
        Gmap_Draw_Bases(MyMap, False)
        populate_jobs(ResetPosition)
        If chkDrawMissions.Checked = True Then
            Gmap_Draw_Missions(MyMap, "", False, False, 0, "")
        End If
        If chkDrawPilots.Checked = True Then
            GMap_Draw_ALL_Aircraft(MyMap, 0, chkRangeCircles.Checked, 3, chkDrawPilots.Checked)
            GMap_Draw_ALL_Pilots(MyMap, 3, chkDrawPilots.Checked)
        End If

        If chkDrawAirports.Checked = True Then
            ' draw_airports_in_view clears isRedraw itself when it finishes, so from this call on
            ' the flag is already False.
            draw_airports_in_view(MyMap, MyMap.ViewArea.LocationTopLeft.Lat, MyMap.ViewArea.LocationTopLeft.Lng, MyMap.ViewArea.LocationRightBottom.Lat, MyMap.ViewArea.LocationRightBottom.Lng)
        End If


        If chkDrawJobs.Checked = True Then
            Gmap_Draw_Jobs(MyMap, "", False, True, "")
        End If


        isRedraw = False
        populate_job_details(GridView1.GetFocusedRowCellValue("JobId"))
    End Sub
    ''' <summary>
    ''' Redraws the jobs of the newly selected airport and of the previous one, so both are drawn
    ''' again after the selection moves.
    ''' </summary>
    Sub redraw_jobs_only(ByVal myicao As String)

        Gmap_Draw_Jobs(MyMap, currentICAO, False, False, Me.currentICAO)
        Gmap_Draw_Jobs(MyMap, prevICAO, False, False, "")
    End Sub

    Private Sub chkRangeCircles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If isLoading Then
            Exit Sub
        End If
        If chkRangeCircles.Checked = True Then

        Else
            ' Unticking range circles clears overlay 3's markers before the full redraw.
            MyMap.Overlays(3).Markers.Clear()
        End If
        redraw_map(False)
    End Sub

    Private Sub chkDrawAirports_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If isLoading Then
            Exit Sub
        End If
        MyMap.Overlays(0).Markers.Clear()
        redraw_map(False)
    End Sub

    Private Sub MyMap_MouseUp(sender As Object, e As MouseEventArgs) Handles MyMap.MouseUp
        ' Only a left-button release after an actual pan redraws airports; the flag is reset on
        ' every mouse-up.
        If e.Button = System.Windows.Forms.MouseButtons.Left And hasPositionChanged = True Then
            If chkDrawAirports.Checked = True Then
                draw_airports_in_view(MyMap, MyMap.ViewArea.LocationTopLeft.Lat, MyMap.ViewArea.LocationTopLeft.Lng, MyMap.ViewArea.LocationRightBottom.Lat, MyMap.ViewArea.LocationRightBottom.Lng)
            End If
        End If
        hasPositionChanged = False

    End Sub

    Private Sub MyMap_OnPositionChanged(ByVal point As GMap.NET.PointLatLng) Handles MyMap.OnPositionChanged
        hasPositionChanged = True
    End Sub

    Private Sub MyMap_OnMapZoomChanged() Handles MyMap.OnMapZoomChanged

        If isLoading Then
            Exit Sub
        End If

        If chkDrawAirports.Checked = True Then
            draw_airports_in_view(MyMap, MyMap.ViewArea.LocationTopLeft.Lat, MyMap.ViewArea.LocationTopLeft.Lng, MyMap.ViewArea.LocationRightBottom.Lat, MyMap.ViewArea.LocationRightBottom.Lng)
        End If

    End Sub

    ''' <summary>
    ''' Map and bounds handed from draw_airports_in_view to do_airport_in_view through these fields,
    ''' not through parameters.
    ''' </summary>
    Private AirportDrawMap As GMap.NET.WindowsForms.GMapControl
    Private AirportLat1 As Double
    Private AirportLat2 As Double
    Private AirportLon1 As Double
    Private AirportLon2 As Double
    ''' <summary>
    ''' Stores the view bounds in the fields above, then draws the airports in view at the map's
    ''' current zoom; isRedraw is set first so row-change events are ignored while drawing.
    ''' </summary>
    Sub draw_airports_in_view(ByVal mapControl As Object, ByVal lat1 As Object, ByVal lon1 As Object, ByVal lat2 As Object, ByVal lon2 As Object)
        AirportDrawMap = mapControl
        AirportLat1 = lat1
        AirportLat2 = lat2
        AirportLon1 = lon1
        AirportLon2 = lon2
        Try
            isRedraw = True
            do_airport_in_view(AirportDrawMap.Zoom)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Queries enabled airports strictly inside the stored bounds, keeps only those with no marker
    ''' on overlay 0 yet, and draws them in red. It always returns True.
    ''' </summary>
    Function do_airport_in_view(ByVal ZoomLevel As Double)

        Dim drawMap As GMap.NET.WindowsForms.GMapControl = AirportDrawMap
        Dim lat1 As Double = AirportLat1
        Dim lat2 As Double = AirportLat2
        Dim lon1 As Double = AirportLon1
        Dim lon2 As Double = AirportLon2

        Dim temp As Double
        Dim templat As Double

        ' Sorts the bounds so lat1 <= lat2; the view's top-left latitude is the larger one, so for
        ' example 52 and 48 become 48 and 52.
        If lat2 < lat1 Then
            temp = lat1
            templat = lat2
            lat1 = templat
            lat2 = temp
        End If


        Dim temp2 As Double
        Dim templon As Double

        If lon2 < lon1 Then
            temp2 = lon1
            templon = lon2
            lon1 = templon
            lon2 = temp2
        End If
        Dim extraCriteria As String = ""

        ' Fewer airports at lower zoom by minimum gate count: 9 needs 3 gates and 5 needs 20. Zoom
        ' levels that are not whole numbers below 10, such as 7.5, reach the last branch and need
        ' 25.
        If ZoomLevel >= 10 Then
        ElseIf ZoomLevel = 9 Then
            extraCriteria = " AND AirportGates >= 3"
        ElseIf ZoomLevel = 8 Then
            extraCriteria = " AND AirportGates >= 5"
        ElseIf ZoomLevel = 7 Then
            extraCriteria = " AND AirportGates >= 10"
        ElseIf ZoomLevel = 6 Then
            extraCriteria = " AND AirportGates >=15"
        ElseIf ZoomLevel = 5 Then
            extraCriteria = " AND AirportGates >= 20"
        Else
            extraCriteria = " AND AirportGates >= 25"
        End If

        Dim sSQL As String = "SELECT AirportICAO FROM Airport " _
& " WHERE AirportDisabled = 0 AND (AirportLon > @lon1 AND AirportLon < @lon2)" _
& " AND (AirportLat > @lat1 AND AirportLat < @lat2)" & extraCriteria
        Dim myICAO As String = ""
        Dim myConnection As New SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim mySQLite As New SQLiteCommand(sSQL, myConnection)
        mySQLite.Parameters.AddWithValue("@lon1", lon1)
        mySQLite.Parameters.AddWithValue("@lon2", lon2)
        mySQLite.Parameters.AddWithValue("@lat1", lat1)
        mySQLite.Parameters.AddWithValue("@lat2", lat2)
        Dim dr As SQLiteDataReader = mySQLite.ExecuteReader
        Dim once As Boolean = True
        Dim dranother As Boolean = True
        Dim drother As Boolean = True
        Dim disposeCount As Double = 0


        Dim isMatch As Boolean = False
        Dim icaoList(0) As String
        Dim listCounter As Integer = 0
        While dr.Read
            isMatch = False

            For Each marker As GMap.NET.WindowsForms.GMapMarker In drawMap.Overlays(0).Markers
                ' do something with each marker here
                If marker.Tag = "@" & dr("AirportICAO") Then
                    isMatch = True
                    Exit For
                End If
            Next

            If Not isMatch Then
                ' The array grows one slot per new airport; it starts with one slot, so the
                ' drawing loop below always makes at least one call.
                ReDim Preserve icaoList(listCounter)
                icaoList(listCounter) = dr("AirportICAO")
                listCounter = listCounter + 1

            End If



        End While

        Dim airportColour As String = "Red"
        For listCounter = 0 To icaoList.Length - 1
            myICAO = ""

            Try

                ' Each draw has its own Try, so one failing airport does not stop the rest from
                ' being drawn.
                Gmap_Draw_Airport(icaoList(listCounter), drawMap, airportColour, myICAO, "", False)
            Catch ex As System.Exception
            End Try


        Next

        dr.Close()
        myConnection.Close()

        myConnection = Nothing

        dr = Nothing

        isRedraw = False

        Return True
    End Function
    ''' <summary>
    ''' Cancels the focused job only when its JobId is above zero. On success the overview, if open,
    ''' and this grid are refreshed; the main form's accepted-jobs list is refreshed in either case.
    ''' </summary>
    Private Sub btnCancelJob_Click(sender As Object, e As EventArgs) Handles btnCancelJob.Click
        Dim myJobId As Integer = 0
        If GridView1.GetFocusedRowCellValue("JobId") > 0 Then
            myJobId = GridView1.GetFocusedRowCellValue("JobId")
        Else
            Exit Sub
        End If
        Dim tempJob As New CargoJob(myJobId)
        If tempJob.Cancel(False) Then
            If isMyOverviewOpen Then
                myOverview.populate_jobs_from_other()
            End If
            populate_jobs()
            draw_paths()
        End If

        tempJob = Nothing
        myMainForm.pop_accepted_jobs()
    End Sub

    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit
        ' Each cell of the Delivered column gets the shared progress bar editor, and RawDelivered
        ' is set for the display text handler.
        If e.Column.Name = "colDelivered" Then
            RawDelivered = GridView1.GetRowCellValue(e.RowHandle, "RawDelivered")
            e.RepositoryItem = RepositoryItemProgressBar1
        End If
    End Sub

    Private Sub RepositoryItemProgressBar1_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles RepositoryItemProgressBar1.CustomDisplayText
        ' Shows the percentage and the raw delivered amount, for example "25% (500)".
        e.DisplayText = e.Value & "% (" & RawDelivered & ")"
    End Sub


    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        populate_jobs()
    End Sub

    Private Sub picZoomIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picZoomIn.Click
        MyMap.Zoom += 1
    End Sub


    Private Sub picZoomOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picZoomOut.Click
        MyMap.Zoom -= 1
    End Sub

    Private Sub btnTransferToVA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTransferToVA.Click
        ' The grid is reloaded only when the transfer reports success.
        If JOBS_do_transfer_to_VA(GridView1.GetFocusedRowCellValue("JobId")) Then
            populate_jobs()
        End If
    End Sub

    Private Sub AI_InFlight_Timer_Tick(sender As Object, e As EventArgs) Handles AI_InFlight_Timer.Tick
        populate_AI_in_flight()
    End Sub
    Function populate_AI_in_flight()
        GMap_populate_AI_in_flight(MyMap)
    End Function

    Private Sub MyMap_Load(sender As Object, e As EventArgs) Handles MyMap.Load

    End Sub

    Private prevICAO As String = ""
    Private currentICAO As String = ""

    Dim lastSelected As Integer = 0

    Private Sub MyMap_OnMarkerClick(ByVal item As GMap.NET.WindowsForms.GMapMarker, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyMap.OnMarkerClick
        ' Airport markers, tagged "@" plus the ICAO, change the current airport and redraw jobs
        ' for it and the previous one; "+" markers do nothing and "!" markers return early.
        If Strings.Left(item.Tag, 1) = "@" Then
            Dim stkey As String = Strings.Right(item.Tag, item.Tag.ToString.Length - 1)
            If currentICAO <> stkey Then
                ' lastSelected is reset only when a different airport is chosen.
                lastSelected = 0
            End If
            prevICAO = currentICAO
            currentICAO = stkey
            redraw_jobs_only(currentICAO)
        ElseIf Strings.Left(item.Tag, 1) = "+" Then

        ElseIf Strings.Left(item.Tag, 1) = "!" Then
            Exit Sub

        End If

    End Sub

    Private Sub chkDrawJobs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If isLoading Then
            Exit Sub
        End If
        Try
            redraw_map(False)
        Catch ex As Exception
            Console.WriteLine("Map Job Draw Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Redraws straight away with no isLoading check, so it also runs if the box changes while the
    ''' form is loading.
    ''' </summary>
    Private Sub chkDrawPilots_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrawPilots.CheckedChanged
        redraw_map(False)
    End Sub

    Private Sub chkPaxRoute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        redraw_map(False)
    End Sub

    Private Sub chkRangeCircles_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkRangeCircles.CheckedChanged
        redraw_map(False)
    End Sub

    Private Sub chkDrawJobs_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkDrawJobs.CheckedChanged
        redraw_map(False)
    End Sub

    Private Sub chkDrawMissions_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawMissions.CheckedChanged
        redraw_map(False)
    End Sub

    Private Sub chkDrawAirports_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkDrawAirports.CheckedChanged
        redraw_map(False)
    End Sub

End Class
