' Drives the mission side of the airport overview form: it draws mission routes and markers on the
' GMap control, fills the description, fee, expiry, NPC and button states for the selected
' mission, loads the NPC portrait, and handles the accept, fly, sell and transfer buttons. Mission
' data is read from the player SQLite database, or through the Mission, Airport, NPC and Commod
' objects. Accepting goes through do_accept_mission. It asks the user to confirm, moves goods or
' aircraft for some mission types, marks the row accepted, then rebuilds GridView4 and refocuses
' the same mission. The methods share form state: previousMissionRoute, the expiry countdown
' fields, currentICAO, and the map overlays (overlay 0 holds mission routes, overlay 2 the
' highlighted path).
Imports Devart.Data.SQLite
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class frmAirportOverview
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Draws one mission on myMap according to its MissionType. Types 1 to 4 are drawn by
    ''' GMap_draw_path, type 5 (recon) as a dashed polyline through its waypoints, and type 6 as a
    ''' marker at the destination airport. A missionId of 0 draws nothing, and any other type value
    ''' falls through without drawing. The highlight flag only changes the colour of the recon line.
    ''' </summary>
    Sub populate_mission_Gmap(ByVal missionId As Integer,
                              Optional ByVal highlight As Boolean = False)

        'This code draws the active / highlighted mission route between two points
        If missionId = 0 Then Exit Sub

        ' The connection is opened for this call only and is closed and disposed at the end, after
        ' the reader is closed.
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        Dim sql As String = "SELECT * FROM Mission WHERE MissionId = @id"
        Dim command As SQLiteCommand = New SQLiteCommand(sql, conn)
        command.Parameters.AddWithValue("@id", missionId)
        Dim reader As SQLiteDataReader = command.ExecuteReader

        reader.Read()

        ' Types 1 to 4 make the same call, passing the end ICAO before the start ICAO. The
        ' returned route is kept in previousMissionRoute.
        Select Case reader("MissionType")
            Case 1
                previousMissionRoute = GMap_draw_path(reader("MissionEndICAO"), reader("MissionStartICAO"), reader("MissionID"), myMap, False, False, False, "")

            Case 2
                previousMissionRoute = GMap_draw_path(reader("MissionEndICAO"), reader("MissionStartICAO"), reader("MissionID"), myMap, False, False, False, "")

            Case 3
                previousMissionRoute = GMap_draw_path(reader("MissionEndICAO"), reader("MissionStartICAO"), reader("MissionID"), myMap, False, False, False, "")

            Case 4
                previousMissionRoute = GMap_draw_path(reader("MissionEndICAO"), reader("MissionStartICAO"), reader("MissionID"), myMap, False, False, False, "")

            Case 5 'recon
                ' A second connection is used for the waypoint query, so the outer reader can stay
                ' open on conn while its fields are still read below.
                Dim conn_r = New SQLiteConnection(myPlayerConnectionString)
                conn_r.Open()

                Dim sql_r As String = "SELECT * FROM MissionWaypoint WHERE MissionWaypointMissionId = @id"
                Dim command_r As SQLiteCommand = New SQLiteCommand(sql_r, conn_r)
                command_r.Parameters.AddWithValue("@id", reader("MissionId"))
                Dim reader_r As SQLiteDataReader = command_r.ExecuteReader

                ' Points are ordered start airport, then waypoints in the order the query returns
                ' them, then end airport. With two waypoints this gives four points and three
                ' dashed segments.
                Dim ptCollection As New List(Of GMap.NET.PointLatLng)

                'get starting airport
                Dim pt_a As New GMap.NET.PointLatLng(Airport_Get_lat(reader("MissionStartICAO")), Airport_Get_Lon(reader("MissionStartICAO")))
                ptCollection.Add(pt_a)

                Do While reader_r.Read
                    Dim pt_wp As New GMap.NET.PointLatLng(reader_r("MissionWaypointLat"), reader_r("MissionWaypointLon"))

                    ptCollection.Add(pt_wp)
                Loop
                'get ending airport
                Dim pt_b As New GMap.NET.PointLatLng(Airport_Get_lat(reader("MissionEndICAO")), Airport_Get_Lon(reader("MissionEndICAO")))
                ptCollection.Add(pt_b)

                reader_r.Close()
                conn_r.Close()

                'is currently showing a mission route?
                Dim i As Integer = 0
                Dim routeExists As Boolean = False
                ' Overlay 0 is searched for a route whose Tag matches this mission, so a recon
                ' route already on the map is not added twice. If one is found,
                ' previousMissionRoute is left unchanged.
                For i = 0 To myMap.Overlays(0).Routes.Count - 1
                    If myMap.Overlays(0).Routes.Item(i).Tag = reader("MissionID") Then
                        'yes, already mapped
                        routeExists = True
                        Exit For
                    End If
                Next

                If routeExists = False Then
                    Dim myRoute As New GMap.NET.WindowsForms.GMapRoute(ptCollection, reader("MissionId"))
                    myRoute.Stroke.Width = 1
                    If highlight = True Then
                        myRoute.Stroke.Color = Color.Red
                    Else
                        myRoute.Stroke.Color = Color.DarkCyan
                    End If
                    myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                    myRoute.Name = reader("MissionID").ToString & " " & reader("MissionStartICAO") & " -> " & reader("MissionEndICAO")
                    ' The Tag holds the mission id, and this is the value the duplicate check
                    ' above matches on.
                    myRoute.Tag = reader("MissionID")
                    myRoute.IsHitTestVisible = True
                    myMap.Overlays(0).Routes.Add(myRoute)
                    previousMissionRoute = myRoute
                End If

            ' A supply mission has no route. Instead, a blue marker is drawn at the destination,
            ' labelled with the airport name and the commodity description.
            Case 6
                'a supply mission
                Dim myCommod = New Commod(CInt(reader("MissionCommodity")), "")
                Dim myICAO = New Airport(reader("MissionEndICAO").ToString)
                Gmap_Draw_Airport(reader("MissionEndICAO"), myMap, "Blue", myICAO.Name, myCommod.Desc, False)
        End Select

        reader.Close()
        conn.Close()
        conn.Dispose()

    End Sub


    ''' <summary>
    ''' Fills the mission detail panel for the mission id selected in the grid. An id of 0 clears
    ''' the panel and disables the action buttons. Otherwise the method builds the description text,
    ''' fee, expiry countdown, NPC label and portrait, sets the buttons for the mission type, and
    ''' draws the path on the highlight overlay. Any exception is caught and only written to the
    ''' console, which can leave the panel partly updated.
    ''' </summary>
    Sub populate_mission_details(myid As Object)

        Try

            ' myid is an Object, so this comparison is late-bound.
            If myid = 0 Then
                txtMissionDesc.Text = ""
                lblMissionExpiry.Text = "00:00:00"
                lblMissionFee.Text = "0,000.00"
                btnFlyMission.Enabled = False
                btnAcceptMission.Enabled = False
                btnSupplyGoods.Enabled = False
                Exit Sub
            End If

            Dim routedetails As String
            Dim StartICAO As String
            Dim endICAO As String
            Dim myMission = New Mission(CInt(myid))

            StartICAO = myMission.StartICAO
            endICAO = myMission.EndICAO

            routedetails = ""

            routedetails = myMission.Description

            'For Routine Flights we include timing information with the description
            If myMission.Type = MissionType.Air_Taxi Or myMission.Type = MissionType.Charter Then
                ' For air taxi and charter missions, CommodityLimit is read as minutes after
                ' midnight on a fixed base date, and only the time of day is shown. Arrival is
                ' that time plus TimeLimit minutes. For example, 390 and 95 give a departure of
                ' 06:30 and an arrival of 08:05.
                Dim myClock As Date = DateAdd(DateInterval.Minute, myMission.CommodityLimit, CDate("2016/01/01 00:00:00"))
                routedetails = routedetails & vbNewLine & vbNewLine &
                "Departure Time: " & myClock.ToShortTimeString & " Z" & ",  Arrival Time:" & DateAdd(DateInterval.Minute, myMission.TimeLimit, myClock).ToShortTimeString & " Z"
            End If

            'Info about the start airpot
            Dim Ap_start = New Airport(StartICAO)

            'Info about the destination airport
            Dim Ap_end = New Airport(endICAO)

            ' Departure and arrival blocks are appended after the description, each separated by a
            ' blank line.
            routedetails = routedetails & vbNewLine & vbNewLine &
                "Departure Information: " & vbNewLine &
                Ap_start.GetInfo(False, False)

            routedetails = routedetails & vbNewLine & vbNewLine &
                "Arrival Information: " & vbNewLine &
                Ap_end.GetInfo(False, False)

            txtMissionDesc.Text = routedetails

            '==============================MISSION INFO===============================

            lblMissionFee.Text = FormatCurrency(myMission.Fee, 2)

            'Keep track of the expiry date for the REAL-TIME countdown 
            ExpiryDateMission = myMission.Expiry
            ' The expiry date and the mission id are stored on the form so the countdown routines
            ' can keep updating the label after this method returns.
            ExpiryIdMission = myid
            'this will fire the other subs to do the time left countdown
            update_mission_expiry_value(ExpiryDateMission)

            Dim myNPC = New NPC(myMission.NPC)

            lblMissionNPC.Text = myNPC.Name & " (" & myNPC.GetStandingText & ")"

            '========================MISSION CREW PHOTO========================================
            populate_mission_pic(myMission.NPC)

            ' Captions and label visibility are reset before the type switch, because the bookmark
            ' case changes them. Without this reset, a previously selected bookmark's captions
            ' would stay on screen.
            btnSupplyGoods.Text = "Supply Goods"

            lblMissionFee.Visible = True
            LabelControl4.Visible = True
            btnAcceptMission.Text = "Accept Mission"
            btnCancelMission.Text = "Cancel Mission"

            ' Cases 1 to 5 and 7 set the same states. Accept is enabled only while the mission is
            ' not accepted, and Fly and Cancel become available only once it is. A type outside 1
            ' to 7 leaves the enabled and visible states from the previous selection.
            Select Case myMission.Type
                Case 1
                    btnAcceptMission.Enabled = True
                    btnSupplyGoods.Enabled = False

                    btnFlyMission.Visible = True
                    btnAcceptMission.Visible = True
                    btnSupplyGoods.Visible = False

                    If myMission.Accepted Then
                        btnFlyMission.Enabled = True
                        btnAcceptMission.Enabled = False
                        btnCancelMission.Visible = True
                    Else
                        btnFlyMission.Enabled = False
                        btnAcceptMission.Enabled = True
                        btnCancelMission.Visible = False
                    End If

                Case 2
                    btnAcceptMission.Enabled = True
                    btnSupplyGoods.Enabled = False

                    btnFlyMission.Visible = True
                    btnAcceptMission.Visible = True
                    btnSupplyGoods.Visible = False

                    If myMission.Accepted Then
                        btnFlyMission.Enabled = True
                        btnAcceptMission.Enabled = False
                        btnCancelMission.Visible = True
                    Else
                        btnFlyMission.Enabled = False
                        btnAcceptMission.Enabled = True
                        btnCancelMission.Visible = False
                    End If

                Case 3
                    btnAcceptMission.Enabled = True
                    btnSupplyGoods.Enabled = False

                    btnFlyMission.Visible = True
                    btnAcceptMission.Visible = True
                    btnSupplyGoods.Visible = False

                    If myMission.Accepted Then
                        btnFlyMission.Enabled = True
                        btnAcceptMission.Enabled = False
                        btnCancelMission.Visible = True
                    Else
                        btnFlyMission.Enabled = False
                        btnAcceptMission.Enabled = True
                        btnCancelMission.Visible = False
                    End If

                Case 4
                    btnAcceptMission.Enabled = True
                    btnSupplyGoods.Enabled = False

                    btnFlyMission.Visible = True
                    btnAcceptMission.Visible = True
                    btnSupplyGoods.Visible = False

                    If myMission.Accepted Then
                        btnFlyMission.Enabled = True
                        btnAcceptMission.Enabled = False
                        btnCancelMission.Visible = True
                    Else
                        btnFlyMission.Enabled = False
                        btnAcceptMission.Enabled = True
                        btnCancelMission.Visible = False
                    End If

                Case 5
                    btnAcceptMission.Enabled = True
                    btnSupplyGoods.Enabled = False

                    btnFlyMission.Visible = True
                    btnAcceptMission.Visible = True
                    btnSupplyGoods.Visible = False

                    If myMission.Accepted Then
                        btnFlyMission.Enabled = True
                        btnAcceptMission.Enabled = False
                        btnCancelMission.Visible = True
                    Else
                        btnFlyMission.Enabled = False
                        btnAcceptMission.Enabled = True
                        btnCancelMission.Visible = False
                    End If

                ' Type 6 is treated as a bookmark. Accept becomes "Bookmark Mission", Cancel
                ' becomes "Remove Bookmark", Fly and the fee labels are hidden, and Supply Goods
                ' is shown instead.
                Case 6
                    'a user bookmark
                    '============================================================================

                    btnFlyMission.Enabled = False
                    btnAcceptMission.Enabled = True
                    btnAcceptMission.Text = "Bookmark Mission"
                    btnCancelMission.Visible = True
                    btnCancelMission.Text = "Remove Bookmark"

                    btnSupplyGoods.Enabled = True

                    btnFlyMission.Visible = False
                    btnAcceptMission.Visible = True
                    btnSupplyGoods.Visible = True

                    lblMissionFee.Visible = False
                    LabelControl4.Visible = False

                    ' qty is the owned stock of the mission commodity at the destination airport.
                    ' Zero disables Supply Goods. Any other amount is shown in the caption, so
                    ' 1250 gives "Supply Goods (1,250)", with grouping that follows the current
                    ' culture.
                    Dim qty As Double = commod_Get_owned_stock_at_airport(myMission.Commodity, myMission.EndICAO, True, 0)

                    If qty = 0 Then
                        btnSupplyGoods.Enabled = False
                        btnSupplyGoods.Text = "Supply Goods"
                    Else
                        btnSupplyGoods.Text = "Supply Goods (" & FormatNumber(qty, 0) & ")"
                        btnSupplyGoods.Enabled = True
                    End If
                Case 7
                    btnAcceptMission.Enabled = True
                    btnSupplyGoods.Enabled = False

                    btnFlyMission.Visible = True
                    btnAcceptMission.Visible = True
                    btnSupplyGoods.Visible = False

                    If myMission.Accepted Then
                        btnFlyMission.Enabled = True
                        btnAcceptMission.Enabled = False
                        btnCancelMission.Visible = True
                    Else
                        btnFlyMission.Enabled = False
                        btnAcceptMission.Enabled = True
                        btnCancelMission.Visible = False
                    End If


            End Select


            'Draw the flight path

            myMap.Overlays(2).Routes.Clear()

            'start overlay zero = job routes
            'start overlay one = GIS markers
            'start overlay two = highlight

            GMap_draw_path(Ap_start.ICAO, Ap_end.ICAO, CInt(myid), myMap, False, True, True, "")

        Catch ex As Exception
            Console.WriteLine("Mission selection - overview grid - error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the NPC by id, then reads the image blob from the NPC database using that NPC's
    ''' CrewPic value. If no row is found, the picture box is cleared.
    ''' </summary>
    Sub populate_mission_pic(myid As Object)

        Dim myNPC = New NPC(CInt(myid))

        Dim bmpOriginal As Bitmap
        Dim conn3 = New SQLiteConnection(myNPCConnectionString)
        conn3.Open()

        Dim sql3 As String = "SELECT * FROM NPC WHERE ID = @id"
        Dim command3 As SQLiteCommand = New SQLiteCommand(sql3, conn3)
        command3.Parameters.AddWithValue("@id", myNPC.CrewPic)

        Dim reader3 As SQLiteDataReader = command3.ExecuteReader

        ' When the query returns no row, bmpOriginal stays Nothing and the check below clears the
        ' image.
        If reader3.HasRows = True Then
            reader3.Read()
            bmpOriginal = CType(BlobToImage(reader3("Mugshot")), Bitmap)
        End If

        reader3.Close()
        conn3.Close()
        conn3.Dispose()

        If bmpOriginal Is Nothing Then
            PictureEdit1.Image = Nothing
            Exit Sub
        End If

        ' The portrait is drawn onto a new bitmap of the same size after pixels of
        ' Color.Transparent are made transparent. This new bitmap, not the decoded one, is given
        ' to PictureEdit1.
        Dim bmpTransparent As Bitmap = New Bitmap(bmpOriginal.Width, bmpOriginal.Height)

        Dim canvas As Graphics = Graphics.FromImage(bmpTransparent)
        bmpOriginal.MakeTransparent(Color.Transparent)
        canvas.DrawImage(bmpOriginal, 0, 0)
        canvas.Dispose()


        'assign the bitmap to the picture box  
        PictureEdit1.Image = bmpTransparent


    End Sub

    ''' <summary>
    ''' Remembers the focused mission id before accepting, because populate_mission rebuilds
    ''' GridView4 and loses the focus. After a successful accept, the same mission is refocused and
    ''' any open accepted-missions form is refreshed.
    ''' </summary>
    Private Sub btnAcceptMission_Click(sender As Object, e As EventArgs) Handles btnAcceptMission.Click

        Dim currentMission As Integer = 0
        ' If the focused row has no positive MissionId, currentMission stays 0, and the refocus
        ' loop below matches no row unless a row has id 0.
        If GridView4.GetFocusedRowCellValue("MissionId") > 0 Then
            currentMission = CInt(GridView4.GetFocusedRowCellValue("MissionId"))
        End If

        If do_accept_mission() Then
            populate_mission(currentICAO)

            'select the originally selected mission in the grid
            Dim selectedHandle As Integer = 0
            For selectedHandle = 0 To GridView4.RowCount - 1
                If GridView4.GetRowCellValue(selectedHandle, "MissionId") = currentMission Then
                    GridView4.FocusedRowHandle = selectedHandle
                    Exit For
                End If
            Next

            'update the accepted missions form
            If isMyAcceptedMissionsOpen = True Then
                myAcceptedMissions.populate_mission()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns True if the focused mission is already accepted or the user accepts it successfully,
    ''' and False if the user declines or the goods or aircraft move fails. The function has no
    ''' declared type, so Exit Function with no focused mission returns Nothing, which callers using
    ''' If treat as False.
    ''' </summary>
    Public Function do_accept_mission()

        If GridView4.GetFocusedRowCellValue("MissionId") > 0 Then
        Else
            Exit Function
        End If

        'accept the mission
        'Failure? Refund & reset mission

        Dim myMission = New Mission(CInt(GridView4.GetFocusedRowCellValue("MissionId")))

        Dim isMissionAlreadyAccepted As Boolean = myMission.Accepted

        Dim missionId As Integer = myMission.ID
        Dim StartIcao As Object = myMission.StartICAO
        Dim missionType As Object = myMission.Type
        Dim myName As Object = myMission.Name
        Dim myMissionTypeDescription As String = ""

        ' An accepted mission skips the prompt entirely, which lets btnFlyMission_Click go
        ' straight to flying it.
        If isMissionAlreadyAccepted = True Then
            Return (True)
        End If

        ' Maps the type number to the word used in the prompt. Unknown types leave it empty, so
        ' the prompt reads "Accept this  mission at ...".
        Select Case missionType
            Case 1
                myMissionTypeDescription = "Courier"
            Case 2
                myMissionTypeDescription = "Smuggling"
            Case 3
                myMissionTypeDescription = "Air Taxi"
            Case 4
                myMissionTypeDescription = "Charter"
            Case 5
                myMissionTypeDescription = "Recon"
            Case 6
                myMissionTypeDescription = "Supply"
            Case 7
                myMissionTypeDescription = "Ferry"
            Case Else
                'nothing
        End Select

        Dim myButtonTitle As String = "Accept"
        ' Supply missions (type 6) are bookmarked rather than accepted, so the prompt wording
        ' changes to match the Bookmark Mission caption set in populate_mission_details.
        If missionType = 6 Then myButtonTitle = "Bookmark"

        Dim myUserChoice As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(myButtonTitle & " this " & myMissionTypeDescription & " mission at " & StartIcao & "?", myButtonTitle & " Mission?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myUserChoice = System.Windows.Forms.DialogResult.Yes Then
            'go ahead and update this mission to accepted, plus reset if timer to start running down
            Dim missionReturn As Boolean = False
            ' Courier and smuggling missions move their goods into base cargo, and ferry missions
            ' move the aircraft. All other types have nothing to move and count as succeeded.
            If missionType = 1 Or missionType = 2 Then
                'cargo delivery
                missionReturn = Mission_Move_MissionGoods_to_BaseCargo(missionId)
            ElseIf missionType = 7 Then
                missionReturn = Mission_Move_Aircraft(missionId)
            Else
                missionReturn = True
            End If

            ' On failure the mission row is not updated, so the mission stays unaccepted.
            If missionReturn = False Then
                MessageBox("An issue occured accepting this mission.", "Accepting Mission Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return (False)
            Else

                Dim conn2 As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
                conn2.Open()
                'now update the mission to say it has been accepted (and reset the expiry time based on the time user started flight)
                Dim sql2 As String = "UPDATE Mission SET MissionAccepted = 1, MissionExpiry = MissionExpAccept WHERE MissionId = @id"
                Dim command2 As SQLiteCommand = New SQLiteCommand(sql2, conn2)
                command2.Parameters.AddWithValue("@id", missionId)
                command2.ExecuteNonQuery()
                conn2.Close()
                conn2 = Nothing

                'update the accepted missions grid
                populate_mission(myMission.StartICAO)
                ' The main form's accepted-jobs list is refreshed as well, so it shows the newly
                ' accepted mission.
                myMainForm.pop_accepted_jobs()
                'reselect the original selected row but now in the accepted missions grid
                Dim selectedHandle As Integer = 0
                ' After the grid is rebuilt, the accepted mission is both selected and focused
                ' again by matching its MissionId.
                For selectedHandle = 0 To GridView4.RowCount - 1
                    If GridView4.GetRowCellValue(selectedHandle, "MissionId") = missionId Then
                        GridView4.SelectRow(selectedHandle)
                        GridView4.FocusedRowHandle = selectedHandle
                        Exit For
                    End If
                Next

                Return (True)

            End If


        Else
            Return (False)

        End If

    End Function
    ''' <summary>
    ''' Fly first runs the accept flow, which returns at once if the mission is already accepted. It
    ''' then flies whichever mission is focused, which do_accept_mission has refocused to the
    ''' accepted one.
    ''' </summary>
    Private Sub btnFlyMission_Click(sender As Object, e As EventArgs) Handles btnFlyMission.Click

        If do_accept_mission() Then
            do_fly_MISSION_now(CInt(GridView4.GetFocusedRowCellValue("MissionId")))
        End If


    End Sub
    ''' <summary>
    ''' Selling needs a pilot at the current airport. The sell dialog gets the focused cargo row,
    ''' and the commodity list is reloaded only when the dialog returns OK.
    ''' </summary>
    Private Sub btnCommodSell_Click(sender As Object, e As EventArgs) Handles btnCommodSell.Click
        Dim myAP = New Airport(currentICAO)
        Dim pilotAtLoc = myAP.HasPilotAtLoc

        If pilotAtLoc > 0 Then
            'pilot here - good to sell
        Else
            MessageBox("You must have a pilot at this Aiport to trade commodities!", "Nobody here to do the transaction!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim sellForm As New frmOverviewSellCommod(currentICAO, GridView2.GetFocusedRowCellValue("CargoId"), 0)
        sellForm.StartPosition = FormStartPosition.CenterParent
        If sellForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            populate_commod(currentICAO, True)
        End If
        sellForm.Dispose()


    End Sub
    ''' <summary>
    ''' Toggling whether job items count as stock reloads the stock list for the current airport.
    ''' </summary>
    Private Sub chkStockIncJobItems_CheckedChanged(sender As Object, e As EventArgs) Handles chkStockIncJobItems.CheckedChanged
        populate_stock(currentICAO)
    End Sub
    ''' <summary>
    ''' Transfers the job focused in GridView1, passing its JobId cell value as-is.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnTransferToVA.Click
        JOBS_do_transfer_to_VA(GridView1.GetFocusedRowCellValue("JobId"))
    End Sub

    Private Sub myMap_Load(sender As Object, e As EventArgs) Handles myMap.Load

    End Sub
End Class
