' Drives the airport overview map and its side panels. Layer check boxes, route clicks and map pan
' or zoom all redraw markers, and each handler exits early while the shared isLoading flag is set.
' Overlay 0 holds airport markers, tagged "@" plus the ICAO, and overlay 3 holds aircraft, pilots
' and range circles. Airport drawing is split in two: draw_airports_in_view stores the map and
' view corners in shared fields, and do_airport_in_view reads them back. Parts are bought from the
' player database only when a pilot is at currentICAO, and a purchase moves the row from Part to
' OwnedPart.
Imports AirHauler2.Classes
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports Devart.Data.SQLite
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports System.ComponentModel
Imports System.Math
Imports DevExpress.XtraCharts
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports Ionic.Zip
Imports DevExpress.XtraScheduler
Imports DevExpress.Sparkline
Imports DevExpress.XtraBars

Partial Public Class frmAirportOverview
    Inherits XtraForm

    Private Sub chkDrawAirports_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawAirports.CheckedChanged
        If isLoading Then Exit Sub
        Try

            ' When turned on, the airport overlay is emptied first so the markers for the current
            ' view are drawn from scratch after the general redraw.
            If chkDrawAirports.Checked Then
                Try
                    myMap.Overlays(0).Markers.Clear()
                    redraw_map(True)
                    draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)
                Catch ex As Exception
                    Console.WriteLine("Map Airport in View Draw:  " & ex.Message.ToString & ";;;;" & ex.InnerException.ToString)
                End Try
            Else
                ' When turned off, the airport markers are cleared and the rest of the map is
                ' redrawn without them.
                myMap.Overlays(0).Markers.Clear()
                redraw_map(True)
            End If
        Catch
        End Try
    End Sub

    Private Sub chkDrawMissions_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawMissions.CheckedChanged
        If isLoading Then Exit Sub
        redraw_map(True)
    End Sub

    Private Sub chkDrawJobs_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawJobs.CheckedChanged
        If isLoading Then Exit Sub
        Try
            redraw_map(True)
        Catch ex As Exception
            Console.WriteLine("Map Job Draw Error: " & ex.Message)
        End Try
    End Sub

    Private Sub myMap_OnRouteClick(item As GMapRoute, e As MouseEventArgs) Handles myMap.OnRouteClick
        ' Route tags beginning with "p", "m" or "f" belong to other kinds of routes, and a tag of
        ' 0 has no job, so these clicks are ignored. Any other tag is used as a cargo job ID.
        If Strings.Left(item.Tag, 1) = "p" Then Exit Sub
        If Strings.Left(item.Tag, 1) = "m" Then Exit Sub
        If Strings.Left(item.Tag, 1) = "f" Then Exit Sub
        If item.Tag = 0 Then Exit Sub
        Dim aCargoJob As New CargoJob(item.Tag)
        ' If the clicked job starts at another airport, the whole form switches to that origin
        ' airport. Otherwise only the matching grid row is selected.
        If currentICAO <> aCargoJob.FromICAO Then
            lblICAO.Text = aCargoJob.FromICAO
            lblAirportText.Text = Airport_Get_Long_Name(aCargoJob.FromICAO)

            ' The current ICAO is kept in prevICAO before it is overwritten.
            prevICAO = currentICAO
            currentICAO = aCargoJob.FromICAO

            ' The chart's airport list is rebuilt with the destination first and then the origin.
            chartICAO.Clear()
            chartICAO.Add(aCargoJob.ToICAO)
            chartICAO.Add(aCargoJob.FromICAO)
            GMap_Position_Airport(aCargoJob.FromICAO, myMap)
            ' The airport label turns green when the origin is an owned base, and returns to the
            ' default colour otherwise.
            If Base_check_base_owned(aCargoJob.FromICAO, False) Then
                lblICAO.ForeColor = Color.Green
            Else
                lblICAO.ForeColor = Me.DefaultAppearance.ForeColor
            End If
            populate_airport_details(aCargoJob.FromICAO)
            GridView1.ClearSelection()

            ' The grid rows are searched one by one for the row whose JobId matches the clicked
            ' job, and the first match is focused and selected.
            For i = 0 To GridView1.RowCount() - 1 Step 1
                If GridView1.GetRowCellValue(i, "JobId") = aCargoJob.ID Then
                    GridView1.FocusedRowHandle = i
                    GridView1.SelectRow(i)
                    Exit For
                End If
            Next

            ' The job details are loaded only on this path. When the job is at the current
            ' airport, the branch below just selects its row.
            populate_job_detail(item.Tag)
            Exit Sub
        Else
            GridView1.ClearSelection()
            For i = 0 To GridView1.RowCount() - 1 Step 1
                If GridView1.GetRowCellValue(i, "JobId") = aCargoJob.ID Then
                    GridView1.FocusedRowHandle = i
                    GridView1.SelectRow(i)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub myMap_RegionChanged(sender As Object, e As EventArgs) Handles myMap.RegionChanged

    End Sub

    Private Sub myMap_OnPositionChanged(ByVal point As PointLatLng) Handles myMap.OnPositionChanged
        ' This flag lets the picture-edit mouse-up handler know that the map has moved before it
        ' reloads airports.
        hasPositionChanged = True
        ' On the commodity tab the map shows commodity markers for the focused commodity row
        ' instead of airports, so airport drawing is skipped.
        If XtraTabControl1.SelectedTabPage.Name = "tabCommod" Then
            map_draw_commods(GridView2.GetFocusedRowCellValue("CargoId"), GridView2.GetFocusedRowCellValue("Prices"))
            Exit Sub
        Else
            If chkDrawAirports.Checked Then
                draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)
            End If
        End If

    End Sub



    ''' <summary>
    ''' The map and view corners are stored in shared fields and read back by do_airport_in_view.
    ''' Any exception from the query or drawing is swallowed by the empty Catch here.
    ''' </summary>
    Public Sub draw_airports_in_view(myMap As Object, lat1 As Object, lon1 As Object, lat2 As Object, lon2 As Object)
        AirportDrawMap = myMap
        AirportLat1 = lat1
        AirportLat2 = lat2
        AirportLon1 = lon1
        AirportLon2 = lon2
        Try
            ' isRedraw stays True while the airports are being queried and drawn, and
            ' do_airport_in_view sets it back to False when it finishes.
            isRedraw = True
            do_airport_in_view(AirportDrawMap.Zoom)
        Catch
        End Try
    End Sub

    Function do_airport_in_view(ByVal ZoomLevel As Double)
        Dim myMap As GMapControl = AirportDrawMap
        Dim lat1 As Double = AirportLat1
        Dim lat2 As Double = AirportLat2
        Dim lon1 As Double = AirportLon1
        Dim lon2 As Double = AirportLon2

        Dim Temp As Double
        ' The ViewArea's top-left latitude is normally larger than its bottom-right latitude, so
        ' the pair is swapped to make lat1 the minimum. For example, corners at 52 and 48 become
        ' lat1 = 48 and lat2 = 52, as the BETWEEN-style filter needs.
        If lat2 < lat1 Then
            Temp = lat1
            lat1 = lat2
            lat2 = Temp
        End If

        ' The longitudes are ordered in the same way, so lon1 is the western bound and lon2 the
        ' eastern bound.
        If lon2 < lon1 Then
            Dim tempLon As Double
            tempLon = lon1
            lon1 = lon2
            lon2 = tempLon
        End If

        Dim myZoom As String = ""
        myZoom = ""
        ' ZoomLOD is a comma-separated list of minimum gate counts, one entry per zoom level, and
        ' the first entry is for zoom 3.
        Dim result() As String = Split(ZoomLOD, ",")


        ' The gate filter hides smaller airports at low zoom so that wide views are not flooded
        ' with markers.
        myZoom = " AND AirportGates >= @gates"

        Dim sSQL As String
        Dim MyAirport As String
        ' The bounds are strict, so an airport lying exactly on the view edge is not returned.
        sSQL = "SELECT AirportICAO" &
          " FROM Airport " &
          " WHERE AirportDisabled = 0 AND (AirportLon > @lon1 AND AirportLon < @lon2) AND (AirportLat > @lat1 AND AirportLat < @lat2)" & myZoom

        MyAirport = ""
        Dim mySQLConnection As New SQLiteConnection(myStaticConnectionString)
        mySQLConnection.Open()
        Dim mySQLCommand As New SQLiteCommand(sSQL, mySQLConnection)
        mySQLCommand.Parameters.AddWithValue("@lon1", lon1)
        mySQLCommand.Parameters.AddWithValue("@lon2", lon2)
        mySQLCommand.Parameters.AddWithValue("@lat1", lat1)
        mySQLCommand.Parameters.AddWithValue("@lat2", lat2)
        ' The zoom level picks the gate threshold. For example, at zoom 5 the index is 5 - 3 = 2,
        ' which is the third value in ZoomLOD.
        mySQLCommand.Parameters.AddWithValue("@gates", result(ZoomLevel - 3))
        Dim mySQLReader As SQLiteDataReader
        mySQLReader = mySQLCommand.ExecuteReader

        Dim blnMatch As Boolean = True
        Dim blnMatch2 As Boolean = True
        Dim blnMatch3 As Boolean = True

        Dim k As Double = 0
        Dim blnVisited As Boolean = False

        Dim myPilots(0) As String
        Dim myInt As Integer = 0
        ' Each ICAO returned is checked against the markers already on overlay 0 by its "@ICAO"
        ' tag. Only airports not yet drawn are collected, so panning adds new markers without
        ' duplicating existing ones.
        Do Until Not mySQLReader.Read
            Dim myFound As Boolean = False
            Dim pilotMarker As GMapMarker
            For Each pilotMarker In myMap.Overlays(0).Markers
                If pilotMarker.Tag = "@" & mySQLReader("AirportICAO") Then
                    myFound = True
                    Exit For
                End If
            Next

            If Not myFound Then
                ' The array is grown by one slot for each new ICAO, keeping the entries already
                ' collected.
                ReDim Preserve myPilots(myInt)
                myPilots(myInt) = mySQLReader("AirportICAO")
                myInt += 1
            End If

        Loop
        Dim myTextString As String = "Red"

        ' Each new airport is drawn separately inside its own Try, so one failing marker does not
        ' stop the rest.
        For myInt = 0 To myPilots.Length - 1 Step 1
            MyAirport = ""
            Try

                Gmap_Draw_Airport(myPilots(myInt), myMap, myTextString, MyAirport, "", False)
            Catch
            End Try
        Next
        ' The reader and connection are closed only after drawing, so they stay open while the
        ' markers are being drawn.
        mySQLReader.Close()
        mySQLConnection.Close()
        mySQLConnection = Nothing
        mySQLReader = Nothing

        isRedraw = False
        Return True
    End Function

    Private Sub RepositoryItemPictureEdit1_MouseUp(sender As Object, e As MouseEventArgs) Handles RepositoryItemPictureEdit1.MouseUp
        ' Airports are reloaded only on a left-button release after the map has moved, and only
        ' when airport drawing is turned on.
        If e.Button = Windows.Forms.MouseButtons.Left And hasPositionChanged Then

            Try
                If chkDrawAirports.Checked Then
                    GMap_draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)
                End If
            Catch
            End Try

        End If
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles chkRangeCircles.CheckedChanged
        If isLoading Then Exit Sub
        ' Turning range circles off clears overlay 3, which also holds aircraft and pilots, before
        ' the partial redraw.
        If chkRangeCircles.Checked = False Then
            myMap.Overlays(3).Markers.Clear()
        End If
        redraw_map(False)
    End Sub

    Private Sub chkPaxRoute_CheckedChanged(sender As Object, e As EventArgs) Handles chkPaxRoute.CheckedChanged
        If isLoading Then Exit Sub
        redraw_map(True)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' isPopulating is held True while the jobs, airport details and map are reloaded for the
        ' current airport.
        isPopulating = True
        Dim result As Integer
        result = populate_jobs(currentICAO)
        populate_airport_details(currentICAO)
        redraw_map(False)
        isPopulating = False
    End Sub

    ''' <summary>
    ''' Runs the same reload as the toolbar refresh button, for use by callers outside this form.
    ''' </summary>
    Function populate_jobs_from_other()
        isPopulating = True
        Dim result As Integer
        result = populate_jobs(currentICAO)
        populate_airport_details(currentICAO)
        redraw_map(False)
        isPopulating = False
    End Function

    Private Sub myMap_OnMapZoomChanged() Handles myMap.OnMapZoomChanged
        If isLoading Then Exit Sub
        ' On the commodity tab, the Exit Sub below also skips the zoom-level label update.
        If XtraTabControl1.SelectedTabPage.Name = "tabCommod" Then
            map_draw_commods(GridView2.GetFocusedRowCellValue("CargoId"), GridView2.GetFocusedRowCellValue("Price"))
            Exit Sub
        Else
            If chkDrawAirports.Checked Then
                draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)
            End If
        End If
        lblZoomLevel.Text = "Zoom Level: " & myMap.Zoom
    End Sub

    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit

    End Sub

    Private Sub timer_HideExpiredJobs_Tick(sender As Object, e As EventArgs) Handles timer_HideExpiredJobs.Tick
        ' Rows are walked from last to first because DeleteRow shifts later rows up, and a forward
        ' loop would skip the row after each deletion. Only rows that are not in progress and
        ' whose Expires time has passed are deleted.
        For i = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellValue(i, "JobInProgress") = 0 And GridView1.GetRowCellValue(i, "Expires") < Now Then
                GridView1.DeleteRow(i)
            End If
        Next
    End Sub


    Private Sub partGridView_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles partGridView.FocusedRowChanged
        ' An Id of 0 or less means no part is selected, so the detail fields are blanked without a
        ' query.
        If partGridView.GetFocusedRowCellValue("Id") > 0 Then
            Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
            mySQLConnection.Open()
            Dim mySQLCommand As New SQLiteCommand("SELECT * FROM Part WHERE PartId = @partId", mySQLConnection)
            mySQLCommand.Parameters.AddWithValue("@partId", partGridView.GetFocusedRowCellValue("Id"))
            Dim mySqlReader As SQLiteDataReader
            mySqlReader = mySQLCommand.ExecuteReader
            ' If the part is no longer in the Part table, the fields are blanked as well.
            If mySqlReader.HasRows Then

                mySqlReader.Read()
                Me.txtPartDetails.Text = "Aircraft Type: " & mySqlReader("PartAircraftType") & vbNewLine & _
                "Item Description: " & mySqlReader("PartName")
                lblPartCost.Text = FormatCurrency(mySqlReader("PartCost"), 0)
                lblPartWeight.Text = FormatNumber(mySqlReader("PartWeight"), 0)
            Else
                Me.txtPartDetails.Text = ""
                Me.lblPartCost.Text = ""
                Me.lblPartWeight.Text = ""
            End If
            mySqlReader.Close()

            mySQLConnection.Close()
            mySQLConnection = Nothing
        Else
            Me.txtPartDetails.Text = ""
            Me.lblPartCost.Text = ""
            Me.lblPartWeight.Text = ""
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim myResult As Boolean = buy_part()
        If myResult Then
            populate_Parts(currentICAO)
        End If
    End Sub

    ''' <summary>
    ''' Buys the focused part and returns True only when the purchase completed. Callers use that
    ''' result to reload the parts list.
    ''' </summary>
    Public Function buy_part() As Boolean

        Dim aAirport As New Airport(currentICAO)
        Dim myPilot As Integer = 0
        ' HasPilotAtLoc gives the pilot found at this airport, or a value of 0 or less when there
        ' is none. A positive value is also passed to the finance entry below.
        myPilot = aAirport.HasPilotAtLoc

        If myPilot > 0 Then
        Else
            MessageBox("You must have a pilot at this Aiport to buy parts!", "Nobody here to complete purchase!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        Dim myPartId As Integer = partGridView.GetFocusedRowCellValue("Id")
        Dim blnBoot As Boolean = False
        Dim mySQLConnection As SQLiteConnection

        If myPartId > 0 Then

            mySQLConnection = New SQLiteConnection(myPlayerConnectionString)
            mySQLConnection.Open()
            Dim mySQLCommand As New SQLiteCommand("SELECT * FROM Part WHERE PartId = @partId", mySQLConnection)
            mySQLCommand.Parameters.AddWithValue("@partId", myPartId)
            Dim mySqlReader As SQLiteDataReader
            mySqlReader = mySQLCommand.ExecuteReader

            If mySqlReader.HasRows Then
                mySqlReader.Read()

                ' The purchase goes ahead only if the company can afford the part's cost and the
                ' user confirms.
                If Company_Can_Afford(mySqlReader("PartCost")) Then
                    Dim Result As DialogResult
                    Result = MessageBox("Buy this " & mySqlReader("PartAircraftType") & " " & mySqlReader("PartName") & " for " & FormatCurrency(mySqlReader("PartCost"), 0) & "?", "Buy Part?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If Result = DialogResult.Yes Then
                        ' Cash is deducted and a negative finance entry is logged before the owned
                        ' part is inserted.
                        Company_Deduct_Cash(mySqlReader("PartCost"))
                        finance_add_entry(mySqlReader("PartCost") * -1, 3, "Purchased " & mySqlReader("PartAircraftType") & " " & mySqlReader("PartName") & " at " & mySqlReader("PartICAO"), Now, myPilot, False, 1)
                        Dim myPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
                        myPlayerConnection.Open()
                        ' The owned part is inserted on its own connection while the reader on the
                        ' first connection is still open, copying the shop row's fields.
                        Dim mySQLCommand3 As New SQLiteCommand("INSERT INTO OwnedPart (OwnedPartICAO, OwnedPartAircraftType, OwnedPartType, OwnedPartName, OwnedPartCost, OwnedPartWeight) VALUES (@icao, @aircraftType, @type, @name, @cost, @weight)", myPlayerConnection)
                        mySQLCommand3.Parameters.AddWithValue("@icao", mySqlReader("PartICAO"))
                        mySQLCommand3.Parameters.AddWithValue("@aircraftType", mySqlReader("PartAircraftType"))
                        mySQLCommand3.Parameters.AddWithValue("@type", mySqlReader("PartType"))
                        mySQLCommand3.Parameters.AddWithValue("@name", mySqlReader("PartName"))
                        mySQLCommand3.Parameters.AddWithValue("@cost", mySqlReader("PartCost"))
                        mySQLCommand3.Parameters.AddWithValue("@weight", mySqlReader("PartWeight"))
                        mySQLCommand3.ExecuteNonQuery()

                        'Get ID of last inserted row
                        mySQLCommand3.Parameters.Clear()
                        ' last_insert_rowid is per connection in SQLite, so it must run on the
                        ' same connection as the INSERT to return the new OwnedPart ID.
                        mySQLCommand3.CommandText = "SELECT last_insert_rowid()"
                        Dim myId As Integer = mySQLCommand3.ExecuteScalar

                        ' blnBoot records a completed purchase. It controls the removal of the
                        ' shop row and the function's return value.
                        blnBoot = True
                        MessageBox("Part Purchased!", "Buy Part - Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        'Ship to Base?
                        If Base_check_base_owned(mySqlReader("PartICAO"), False) Then
                        Else
                            Result = MessageBox("Ship this item to a Base?", "Ship Part to base?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If Result = DialogResult.Yes Then
                                Part_ship_to_base(myId)
                            End If
                        End If

                        myPlayerConnection.Close()
                    Else
                        'user cancelled the purchase
                        Return False
                    End If
                Else
                    'cannot afford item
                    MessageBox("You cannot afford to buy this part!", "Buy Part", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
                ' The reader must be closed before the same command and connection are reused for
                ' the DELETE.
                mySqlReader.Close()

                ' After a purchase the part is deleted from the Part table so it can no longer be
                ' offered or bought again.
                If blnBoot Then
                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.CommandText = "DELETE FROM Part WHERE PartId = @id"
                    mySQLCommand.Parameters.AddWithValue("@id", myPartId)
                    mySQLCommand.ExecuteNonQuery()
                End If

            End If
            mySQLConnection.Close()
            mySQLConnection = Nothing
        Else
            MessageBox("No Part Selected for Purchase!", "Buy Part", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If blnBoot Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Redraw_aircraft_pilots()
        ' Overlay 3 is cleared first so aircraft and pilots are not drawn twice. Range circles are
        ' drawn only if that box is checked.
        myMap.Overlays(3).Markers.Clear()
        GMap_Draw_ALL_Aircraft(myMap, 0, chkRangeCircles.Checked, 3, True)
        GMap_Draw_ALL_Pilots(myMap, 3, True)
        Return True
    End Function

    Private Sub btnSupplyGoods_Click(sender As Object, e As EventArgs) Handles btnSupplyGoods.Click
        Dim myMission As Integer
        myMission = GridView4.GetFocusedRowCellValue("MissionId")
        ' A MissionId of 0 means no mission row is focused, so nothing happens.
        If myMission > 0 Then
            Dim myForm As New frmMissionSupplyGoods(myMission)
            myForm.StartPosition = FormStartPosition.CenterScreen
            ' The supply dialog is modal, so the mission list is reloaded only after it closes.
            myForm.ShowDialog()
            myForm.Dispose()
            populate_mission(currentICAO)
            Exit Sub
        End If
    End Sub

    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        ' Changing Zoom raises the map's zoom-changed event, and its handler redraws the markers
        ' and updates the zoom label.
        myMap.Zoom += 1
    End Sub
    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        myMap.Zoom -= 1
    End Sub

    Private Sub btnCancelMission_Click(sender As Object, e As EventArgs) Handles btnCancelMission.Click


        Dim missionId As Integer = GridView4.GetFocusedRowCellValue("MissionId")
        If missionId = 0 Then Exit Sub

        Dim aMission As New Mission(missionId)


        ' Missions of type 6 are treated as bookmarks here, so both the confirmation wording and
        ' the result message differ, while the same Cancel call is used.
        If aMission.Type = 6 Then
            Dim Result As DialogResult
            Result = MessageBox("Are you sure you want to remove the bookmark from this mission?", "Remove bookmark?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Result <> DialogResult.Yes Then
                Exit Sub
            End If
        Else
            Dim Result As DialogResult
            Result = MessageBox("Are you sure you want to cancel this mission?", "Cancel Mission?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Result <> DialogResult.Yes Then
                Exit Sub
            End If
        End If

        ' The mission list is reloaded only when Cancel reports success.
        If aMission.Cancel Then
            If aMission.Type = 6 Then
                MessageBox("Bookmark Removed!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox("Mission Cancelled!", "Mission Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            populate_mission(currentICAO)
        End If

        ' The accepted-missions window, if it is open, is refreshed whether or not the cancel
        ' succeeded.
        If isMyAcceptedMissionsOpen Then myAcceptedMissions.populate_mission()

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        populate_context_menu()
    End Sub

    Private Sub chkDrawPilots_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawPilots.CheckedChanged
        redraw_map(True)
    End Sub

    Private Sub frmAirportOverview_ImeModeChanged(sender As Object, e As EventArgs) Handles Me.ImeModeChanged

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Exports the jobs grid to Excel under the name "Jobs".
        ExportToExcel(Gridjobs, "Jobs")
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' Exports the missions grid to Excel under the name "Missions".
        ExportToExcel(GridMission, "Missions")
    End Sub
End Class
