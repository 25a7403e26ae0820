''' <summary>
''' Routes: the weekly scheduled passenger sectors of the aircraft in passenger configuration, for
''' all aircraft or the one chosen in the Aircraft list. The buttons open the schedule, crewing,
''' copy, planning and performance dialogs for the focused sector or its aircraft.
''' </summary>
Public Class frmPaxSectorList
    Private mySectorTable As New DataTable
    ''' <summary>
    ''' fleetIds(i) is the FleetId of cboFleet item i; item 0, "All Aircraft", holds 0.
    ''' </summary>
    Private fleetIds As New List(Of Integer)
    Private isLoading As Boolean = True

    Private Sub frmPaxSectorList_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isMyPaxSectorListOpen = False
    End Sub

    ''' <summary>
    ''' Runs once per form instance, because setup_table adds fixed column names.
    ''' </summary>
    Private Sub frmPaxSectorList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyPaxSectorListOpen = True
        setup_table()
        pop_fleet()
        isLoading = False
        pop_table()
        GridView1.BestFitColumns()
    End Sub

    Sub setup_table()
        With mySectorTable
            .Columns.Add("Id", GetType(Integer))
            .Columns.Add("FleetId", GetType(Integer))
            .Columns.Add("Aircraft")
            .Columns.Add("Flight")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Day")
            .Columns.Add("ETD Zulu")
            .Columns.Add("ETA Zulu")
            .Columns.Add("Duration", GetType(Integer))
            .Columns.Add("Status")
            .Columns.Add("Crew required", GetType(Integer))
            .Columns.Add("Capt")
            .Columns.Add("FO")
            .Columns.Add("SO")
            .Columns.Add("CP")
            .Columns.Add("Last Processed", GetType(DateTime))
        End With
        GridControl1.DataSource = mySectorTable
        GridView1.Columns("Id").Visible = False
        GridView1.Columns("FleetId").Visible = False
        GridView1.Columns("Last Processed").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        GridView1.Columns("Last Processed").DisplayFormat.FormatString = ddMM + " HH:mm"
    End Sub

    ''' <summary>
    ''' Refills the Aircraft list with the active aircraft in passenger configuration, keeping the
    ''' chosen aircraft while it is still listed.
    ''' </summary>
    Sub pop_fleet()
        Dim currentFleet As Integer = get_filter_fleet_id()
        isLoading = True
        cboFleet.Properties.Items.Clear()
        fleetIds.Clear()
        cboFleet.Properties.Items.Add("All Aircraft")
        fleetIds.Add(0)

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT FleetId, FleetDesc, FleetLocation FROM Fleet WHERE FleetConfig = 2 AND FleetInactive = 0 ORDER BY FleetDesc ASC", conn)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        Do While dr.Read
            cboFleet.Properties.Items.Add(dr("FleetDesc").ToString & " (" & dr("FleetLocation").ToString & ")")
            fleetIds.Add(CInt(dr("FleetId")))
        Loop
        dr.Close()
        conn.Close()

        cboFleet.SelectedIndex = Math.Max(fleetIds.IndexOf(currentFleet), 0)
        isLoading = False
    End Sub

    ''' <summary>
    ''' Reloads the sectors of the chosen aircraft (all aircraft for item 0), in departure order.
    ''' </summary>
    Public Sub pop_table()
        Dim currentSector As Integer = get_sector_id()
        Dim myFleetId As Integer = get_filter_fleet_id()
        mySectorTable.Rows.Clear()

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Sector WHERE (@fleetid = 0 OR SectorFleetId = @fleetid) ORDER BY SectorFleetId ASC, SectorDepartMins ASC", conn)
        cmd.Parameters.AddWithValue("@fleetid", myFleetId)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        Do While dr.Read
            Dim myRow As DataRow = mySectorTable.NewRow
            myRow("Id") = dr("SectorId")
            myRow("FleetId") = dr("SectorFleetId")
            myRow("Aircraft") = dr("SectorFleetDesc")
            myRow("Flight") = dr("SectorIdent")
            myRow("From ICAO") = dr("SectorFromICAO")
            myRow("To ICAO") = dr("SectorToICAO")
            myRow("Day") = getPaxDay(dr("SectorDepartDay"))
            myRow("ETD Zulu") = week_time(dr("SectorDepartMins"))
            myRow("ETA Zulu") = week_time(dr("SectorArrivalMins"))
            myRow("Duration") = dr("SectorArrivalMins") - dr("SectorDepartMins")
            myRow("Status") = dr("SectorStatus")
            myRow("Crew required") = dr("SectorCrewNumReq")
            myRow("Capt") = dr("SectorCrewName_1")
            myRow("FO") = dr("SectorCrewName_2")
            myRow("SO") = dr("SectorCrewName_3")
            myRow("CP") = dr("SectorCrewName_4")
            myRow("Last Processed") = dr("SectorLastProcessed")
            mySectorTable.Rows.Add(myRow)
        Loop
        dr.Close()
        conn.Close()

        Me.Text = "Passenger Routes (" & mySectorTable.Rows.Count.ToString & " sectors)"

        For i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(i, "Id") = currentSector Then
                GridView1.FocusedRowHandle = i
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reloads the Aircraft list and the sectors, e.g. after a flight changed an aircraft.
    ''' </summary>
    Public Sub refresh_all()
        pop_fleet()
        pop_table()
    End Sub

    ''' <summary>
    ''' Reloads the sectors only; the Aircraft list and its choice stay as they are.
    ''' </summary>
    Public Sub refresh_all_no_filter()
        pop_table()
    End Sub

    ''' <summary>
    ''' Sector times are minutes from Monday 00:00 (01-DEC-2014 was a Monday), shown as weekday
    ''' and time, e.g. 1490 is "Tue, 00:50".
    ''' </summary>
    Private Function week_time(ByVal mins As Integer) As String
        Dim myTime As Date = New Date(2014, 12, 1).AddMinutes(mins)
        Return getPaxDay(((CInt(myTime.DayOfWeek) + 6) Mod 7) + 1) & ", " & myTime.ToString("HH:mm")
    End Function

    Private Function get_filter_fleet_id() As Integer
        If cboFleet.SelectedIndex < 0 OrElse cboFleet.SelectedIndex >= fleetIds.Count Then Return 0
        Return fleetIds(cboFleet.SelectedIndex)
    End Function

    ''' <summary>
    ''' Returns 0 when no sector is focused.
    ''' </summary>
    Public Function get_sector_id() As Integer
        Dim myId As Object = GridView1.GetFocusedRowCellValue("Id")
        If myId Is Nothing OrElse IsDBNull(myId) Then Return 0
        Return CInt(myId)
    End Function

    ''' <summary>
    ''' The focused sector's aircraft, else the aircraft chosen in the list; 0 when neither.
    ''' </summary>
    Function get_selected_fleet_id() As Integer
        Dim myId As Object = GridView1.GetFocusedRowCellValue("FleetId")
        If myId IsNot Nothing AndAlso Not IsDBNull(myId) Then Return CInt(myId)
        Return get_filter_fleet_id()
    End Function

    Private Function ask_for_fleet() As Integer
        Dim myFleetId As Integer = get_selected_fleet_id()
        If myFleetId = 0 Then
            XtraMessageBox.Show("Please choose an aircraft in the Aircraft list first!", "No Aircraft Selected", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return myFleetId
    End Function

    Private Function ask_for_sector() As Integer
        Dim mySectorId As Integer = get_sector_id()
        If mySectorId = 0 Then
            XtraMessageBox.Show("Please select a sector first!", "No Sector Selected", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return mySectorId
    End Function

    Private Function count_sectors(ByVal myFleetId As Integer) As Integer
        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(SectorId) FROM Sector WHERE SectorFleetId = @fleetid", conn)
        cmd.Parameters.AddWithValue("@fleetid", myFleetId)
        Dim myCount As Integer = CInt(cmd.ExecuteScalar())
        conn.Close()
        Return myCount
    End Function

    ''' <summary>
    ''' After sectors are added: a sector departing within 48 hours first flies next week. Shown
    ''' until the player ticks "Don't show again" (Pax48Warning).
    ''' </summary>
    Private Sub show_48_warning()
        If Pax48Warning Then Exit Sub
        Dim myWarn As New frm48Warn
        myWarn.StartPosition = FormStartPosition.CenterParent
        myWarn.ShowDialog()
        myWarn.Dispose()
    End Sub

    Private Sub cboFleet_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFleet.SelectedIndexChanged
        If isLoading Then Exit Sub
        pop_table()
    End Sub

    Private Sub btnFlySector_Click(sender As Object, e As EventArgs) Handles btnFlySector.Click
        Dim mySectorId As Integer = ask_for_sector()
        If mySectorId = 0 Then Exit Sub
        do_fly_sector(mySectorId)
        pop_table()
    End Sub

    ''' <summary>
    ''' The aircraft's weekly schedule, where its sectors are added, removed and crewed.
    ''' </summary>
    Private Sub btnAircraftSchedule_Click(sender As Object, e As EventArgs) Handles btnAircraftSchedule.Click
        Dim myFleetId As Integer = ask_for_fleet()
        If myFleetId = 0 Then Exit Sub
        Dim numBefore As Integer = count_sectors(myFleetId)
        Dim myForm As New frmPaxAircraft(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()
        If count_sectors(myFleetId) > numBefore Then show_48_warning()
        pop_table()
    End Sub

    ''' <summary>
    ''' Works out the crews the aircraft's schedule needs and opens frmCrewing for each.
    ''' </summary>
    Private Sub btnCrewing_Click(sender As Object, e As EventArgs) Handles btnCrewing.Click
        Dim myFleetId As Integer = ask_for_fleet()
        If myFleetId = 0 Then Exit Sub
        crew_requirements(myFleetId, False)
        pop_table()
    End Sub

    ''' <summary>
    ''' Copies the focused sector's day of its aircraft's schedule to the days ticked in
    ''' frmPaxDayCopy, replacing the sectors those days had.
    ''' </summary>
    Private Sub btnCopyDay_Click(sender As Object, e As EventArgs) Handles btnCopyDay.Click
        Dim mySectorId As Integer = ask_for_sector()
        If mySectorId = 0 Then Exit Sub
        Dim mySector As New clsSector(mySectorId)
        If mySector.DepartDay < 1 Or mySector.DepartDay > 7 Then Exit Sub

        Dim myForm As New frmPaxDayCopy
        Dim dayChecks() As DevExpress.XtraEditors.CheckEdit = {myForm.chkMon, myForm.chkTue, myForm.chkWed, myForm.chkThu, myForm.chkFri, myForm.chkSat, myForm.chkSun}
        myForm.lblday.Text = WeekdayName(mySector.DepartDay, False, FirstDayOfWeek.Monday)
        myForm.lblAircraft.Text = mySector.FleetDesc
        dayChecks(mySector.DepartDay - 1).Enabled = False
        myForm.StartPosition = FormStartPosition.CenterParent
        Dim toDays As New List(Of Integer)
        If myForm.ShowDialog() = DialogResult.OK Then
            For i As Integer = 0 To 6
                If dayChecks(i).Checked And i + 1 <> mySector.DepartDay Then toDays.Add(i + 1)
            Next
        End If
        myForm.Dispose()
        If toDays.Count = 0 Then Exit Sub

        copy_day(mySector.FleetId, mySector.DepartDay, toDays)
        pop_table()
    End Sub

    ''' <summary>
    ''' Deletes the aircraft's sectors on each target day, then copies the source day's sectors to
    ''' it, shifted by whole days. A copy that would end after Sunday 23:59 (minute 10080) is left
    ''' out. The crews are then worked out again and the sequence checked.
    ''' </summary>
    Sub copy_day(ByVal myFleetId As Integer, ByVal fromDay As Integer, ByVal toDays As List(Of Integer))
        Dim sourceIds As New List(Of Integer)
        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT SectorId FROM Sector WHERE SectorFleetId = @fleetid AND SectorDepartDay = @day ORDER BY SectorDepartMins ASC", conn)
        cmd.Parameters.AddWithValue("@fleetid", myFleetId)
        cmd.Parameters.AddWithValue("@day", fromDay)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        Do While dr.Read
            sourceIds.Add(CInt(dr("SectorId")))
        Loop
        dr.Close()

        Dim numSkipped As Integer = 0
        For Each toDay As Integer In toDays
            Dim delCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Sector WHERE SectorFleetId = @fleetid AND SectorDepartDay = @day", conn)
            delCmd.Parameters.AddWithValue("@fleetid", myFleetId)
            delCmd.Parameters.AddWithValue("@day", toDay)
            delCmd.ExecuteNonQuery()

            Dim shiftMins As Integer = (toDay - fromDay) * 1440
            For Each sourceId As Integer In sourceIds
                Dim source As New clsSector(sourceId)
                If source.ArrivalMins + shiftMins > 10080 Then
                    numSkipped += 1
                    Continue For
                End If
                Dim mySector As New clsSector
                mySector.Ident = source.Ident
                mySector.FleetId = source.FleetId
                mySector.FleetDesc = source.FleetDesc
                mySector.FromICAO = source.FromICAO
                mySector.ToICAO = source.ToICAO
                mySector.DepartDay = toDay
                mySector.DepartMins = source.DepartMins + shiftMins
                mySector.ArrivalMins = source.ArrivalMins + shiftMins
                mySector.FlightTime = source.FlightTime
                mySector.LastProcessed = Now
                mySector.Save()
            Next
        Next
        conn.Close()

        crew_requirements(myFleetId, True)
        pax_check_consistency(myFleetId, False)
        If numSkipped > 0 Then
            XtraMessageBox.Show(numSkipped.ToString & " sector(s) were not copied, as they would end after Sunday 23:59!", "Sectors not copied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        show_48_warning()
    End Sub

    ''' <summary>
    ''' Checks whether a new sector fits the aircraft's schedule, starting from the focused sector.
    ''' </summary>
    Private Sub btnPlanSector_Click(sender As Object, e As EventArgs) Handles btnPlanSector.Click
        Dim myFleetId As Integer = ask_for_fleet()
        If myFleetId = 0 Then Exit Sub
        Dim myFrom As String = ""
        Dim myTo As String = ""
        Dim myDuration As Integer = 0
        If get_sector_id() > 0 Then
            myFrom = GridView1.GetFocusedRowCellValue("From ICAO").ToString
            myTo = GridView1.GetFocusedRowCellValue("To ICAO").ToString
            myDuration = CInt(GridView1.GetFocusedRowCellValue("Duration"))
        End If
        Dim myForm As New frmPaxAddSectorByAircraft(myFleetId, myFrom, myTo, myDuration)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()
    End Sub

    ''' <summary>
    ''' The passenger routes (PaxRoute) of the aircraft laid out on its week.
    ''' </summary>
    Private Sub btnRoutePlanner_Click(sender As Object, e As EventArgs) Handles btnRoutePlanner.Click
        Dim myFleetId As Integer = ask_for_fleet()
        If myFleetId = 0 Then Exit Sub
        Dim myForm As New frmPax_ScheduleByAircraft(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()
    End Sub

    ''' <summary>
    ''' The results (SectorResult) of every flight of the focused sector.
    ''' </summary>
    Private Sub btnSectorPerf_Click(sender As Object, e As EventArgs) Handles btnSectorPerf.Click
        Dim mySectorId As Integer = ask_for_sector()
        If mySectorId = 0 Then Exit Sub
        Dim myForm As New frmSectorPerf(mySectorId)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()
    End Sub

    ''' <summary>
    ''' The passenger route list (frmSimplePax), a window of its own in the main form.
    ''' </summary>
    Private Sub btnRouteList_Click(sender As Object, e As EventArgs) Handles btnRouteList.Click
        If isMySimplePaxOpen Then
            mySimplePax.BringToFront()
        Else
            mySimplePax = New frmSimplePax
            mySimplePax.MdiParent = Me.MdiParent
            mySimplePax.StartPosition = FormStartPosition.CenterParent
            mySimplePax.WindowState = FormWindowState.Maximized
            mySimplePax.Show()
        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        refresh_all()
    End Sub
End Class
