''' <summary>
''' Pilots and operations: the roster of the company's AI pilots (every Pilot row above id 1, the
''' player), with each pilot's details, type ratings, assigned jobs, running tasks and log, and a
''' map of bases, aircraft and pilots.
''' </summary>
Public Class frmOps

    ''' <summary>
    ''' Backing tables for the roster and the four detail grids; each is created once and given its
    ''' columns in setup_tables, and its rows are replaced on every reload while the grids stay
    ''' bound to the same objects.
    ''' </summary>
    Private myPilotTable As New DataTable
    Private myTypeTable As New DataTable
    Private myJobTable As New DataTable
    Private myTaskTable As New DataTable
    Private myLogTable As New DataTable
    ''' <summary>
    ''' Id of the focused pilot; 0 when the roster is empty.
    ''' </summary>
    Private myPilotId As Integer = 0
    ''' <summary>
    ''' True from construction until the end of Load and while populate_pilots swaps rows;
    ''' FocusedRowChanged does nothing while it is set.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' Clears the shared flag that Load sets to True.
    ''' </summary>
    Private Sub frmOps_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isMyOpsOpen = False
    End Sub

    Private Sub frmOps_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyOpsOpen = True

        ' The map control is initialised before anything draws on it or moves it.
        Gmap_INIT(pilotMap)
        setup_tables()
        ' The roster is loaded before the map is positioned, since populate_pilots sets myPilotId
        ' from the focused row.
        populate_pilots()
        redraw_map()

        ' With no pilots, the map centres on the airport that base_get_first returns.
        If myPilotId > 0 Then
            GMap_Position_Pilot(myPilotId, pilotMap)
        Else
            GMap_Position_Airport(base_get_first(), pilotMap)
        End If
        ' Cleared last, so focus changes during setup neither reload the details nor move the map
        ' away from the position chosen above.
        isLoading = False
    End Sub

    ''' <summary>
    ''' Must run once, before any populate call, because adding a column name a table already has
    ''' throws.
    ''' </summary>
    Sub setup_tables()
        With myPilotTable
            .Columns.Add("PilotId", GetType(Integer))
            .Columns.Add("Name")
            .Columns.Add("Rank")
            .Columns.Add("Location")
            .Columns.Add("Status")
            .Columns.Add("Busy")
            .Columns.Add("Monthly Salary", GetType(Double))
            .Columns.Add("Cargo Jobs", GetType(Integer))
            .Columns.Add("Pax Flights", GetType(Integer))
            .Columns.Add("Missions", GetType(Integer))
            .Columns.Add("Failed", GetType(Integer))
        End With

        With myTypeTable
            .Columns.Add("Type")
            .Columns.Add("Awarded", GetType(Date))
            .Columns.Add("Status")
        End With

        With myJobTable
            .Columns.Add("Job", GetType(Integer))
            .Columns.Add("From")
            .Columns.Add("To")
            .Columns.Add("Cargo")
            .Columns.Add("Weight (lbs)", GetType(Integer))
            .Columns.Add("Aircraft")
            .Columns.Add("Assigned", GetType(Date))
        End With

        With myTaskTable
            .Columns.Add("Task")
            .Columns.Add("From")
            .Columns.Add("To")
            .Columns.Add("Starts", GetType(Date))
            .Columns.Add("Ends", GetType(Date))
        End With

        With myLogTable
            .Columns.Add("Time", GetType(Date))
            .Columns.Add("Location")
            .Columns.Add("Entry")
        End With
    End Sub

    ''' <summary>
    ''' Reloads the roster, keeping the focused pilot when they are still employed, and then that
    ''' pilot's details.
    ''' </summary>
    Public Sub populate_pilots()
        ' The pilot to refocus after the reload; myPilotId changes only in populate_pilot_details,
        ' which runs at the end.
        Dim keepId As Integer = myPilotId
        ' Focus moves while the rows are replaced; the details are shown once, at the end.
        Dim wasLoading As Boolean = isLoading
        ' Restoring the earlier value rather than setting False keeps isLoading True when this
        ' runs from Load.
        isLoading = True

        myPilotTable.Rows.Clear()

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        ' The LEFT JOIN keeps a pilot whose rank has no L_Rank row; that pilot's Rank cell is then
        ' empty.
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT Pilot.*, L_RankDesc FROM Pilot LEFT JOIN L_Rank ON L_RankId = PilotRank WHERE PilotId > 1 ORDER BY PilotName ASC", myConnection)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader

        Do While myReader.Read
            Dim myRow As DataRow = myPilotTable.NewRow
            myRow("PilotId") = CInt(myReader("PilotId"))
            myRow("Name") = myReader("PilotName")
            myRow("Rank") = myReader("L_RankDesc")
            myRow("Location") = myReader("PilotLocation")
            myRow("Status") = myReader("PilotStatus")
            ' A null PilotBusy counts as not busy.
            If Not IsDBNull(myReader("PilotBusy")) AndAlso CBool(myReader("PilotBusy")) Then
                myRow("Busy") = "Yes"
            Else
                myRow("Busy") = "No"
            End If
            myRow("Monthly Salary") = myReader("PilotMonthlySalary")
            myRow("Cargo Jobs") = myReader("PilotJobsCompleted")
            myRow("Pax Flights") = myReader("PilotPaxFlightsCompleted")
            myRow("Missions") = myReader("PilotMissionCompleted")
            myRow("Failed") = myReader("PilotJobsFailed")
            myPilotTable.Rows.Add(myRow)
        Loop

        myReader.Close()
        myConnection.Close()

        gridPilots.DataSource = myPilotTable
        GridView1.Columns("PilotId").Visible = False
        GridView1.BestFitColumns()

        ' If keepId is not in the new rows (0, or a fired pilot), focus stays where the grid put
        ' it, and populate_pilot_details then shows that row's pilot, or none when the roster is
        ' empty.
        Dim x As Integer
        For x = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(x, "PilotId") = keepId Then
                GridView1.FocusedRowHandle = x
                Exit For
            End If
        Next
        ' Restored before the detail call; populate_pilot_details itself does not check isLoading,
        ' so the details load during Load too.
        isLoading = wasLoading

        populate_pilot_details()
    End Sub

    ''' <summary>
    ''' Called when a pilot changes elsewhere (a rank up): the roster and the focused pilot's
    ''' details are read again.
    ''' </summary>
    Public Sub populate_pilot_Details_from_elsewhere()
        ' populate_pilots keeps the focused pilot and rereads that pilot's details, so no separate
        ' detail call is needed.
        populate_pilots()
    End Sub

    ''' <summary>
    ''' Shows the focused pilot's details, type ratings, assignments and log.
    ''' </summary>
    Sub populate_pilot_details()
        ' With no focused row the value is Nothing; Nothing and DBNull both give 0, which disables
        ' the three pilot buttons and blanks the panel.
        Dim focused As Object = GridView1.GetFocusedRowCellValue("PilotId")
        If IsNothing(focused) OrElse IsDBNull(focused) Then
            myPilotId = 0
        Else
            myPilotId = CInt(focused)
        End If

        btnAddTypeRating.Enabled = myPilotId > 0
        btnFirePilot.Enabled = myPilotId > 0
        btnSkillTree.Enabled = myPilotId > 0

        ' Cleared before the empty-roster exit as well, so a previous pilot's rows never linger.
        myTypeTable.Rows.Clear()
        myJobTable.Rows.Clear()
        myTaskTable.Rows.Clear()
        myLogTable.Rows.Clear()

        If myPilotId = 0 Then
            lblName.Text = "No pilot selected"
            lblRank.Text = "Rank:"
            progressRank.EditValue = 0
            lblLocation.Text = "Location:"
            lblHome.Text = "Home Airport:"
            lblStatus.Text = "Status:"
            lblSalary.Text = "Monthly Salary:"
            lblJoined.Text = "Joined:"
            lblJobs.Text = "Jobs:"
            lblMTOW.Text = "MTOW Limit:"
            lblSkillPoints.Text = "Skill Points Available:"
            ' The grids are still bound, so they show the emptied tables.
            bind_detail_grids()
            Exit Sub
        End If

        Dim myPilot As New Pilot(myPilotId)

        lblName.Text = myPilot.Name
        lblRank.Text = "Rank: " & myPilot.RankText
        ' A negative percentage shows as an empty bar.
        progressRank.EditValue = Math.Max(0, myPilot.Check_Percent_to_Next_Rank())
        ' An empty Location leaves the label bare instead of looking up a name for an empty code.
        If myPilot.Location = "" Then
            lblLocation.Text = "Location:"
        Else
            lblLocation.Text = "Location: " & Airport_Get_Long_Name(myPilot.Location)
        End If
        lblHome.Text = "Home Airport: " & myPilot.HomeAirport
        If myPilot.Busy Then
            lblStatus.Text = "Status: " & myPilot.Status & " (busy)"
        Else
            lblStatus.Text = "Status: " & myPilot.Status
        End If
        lblSalary.Text = "Monthly Salary: " & FormatCurrency(myPilot.MonthlySalary, 0) & ", next pay day " & myPilot.NextPayDay.ToShortDateString
        lblJoined.Text = "Joined: " & myPilot.JoinDate.ToShortDateString
        lblJobs.Text = "Jobs: " & myPilot.JobsCompleted.ToString & " cargo, " & myPilot.PaxJobsCompleted.ToString & " passenger, " & myPilot.MissionCompleted.ToString & " missions, " & myPilot.JobsFailed.ToString & " failed"
        lblMTOW.Text = "MTOW Limit: " & FormatNumber(myPilot.MTOW_Limit_for_Rank(), 0) & " lbs"
        lblSkillPoints.Text = "Skill Points Available: " & myPilot.SkillPointsAvailable().ToString

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        ' Type ratings: an award date still ahead means the pilot is training on that type.
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = @pilot ORDER BY PilotTypeRatingType ASC", myConnection)
        ' One command serves all four queries: only CommandText changes, and this @pilot parameter
        ' stays bound throughout. Each reader is closed before the next ExecuteReader on this
        ' connection.
        myCommand.Parameters.AddWithValue("@pilot", myPilotId)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader
        Do While myReader.Read
            Dim myRow As DataRow = myTypeTable.NewRow
            myRow("Type") = myReader("PilotTypeRatingType")
            ' A null award date leaves both Awarded and Status empty. For example, an award dated
            ' yesterday gives Rated, and one dated a week ahead gives In Training.
            If Not IsDBNull(myReader("PilotTypeRatingAwarded")) Then
                myRow("Awarded") = CDate(myReader("PilotTypeRatingAwarded"))
                If CDate(myReader("PilotTypeRatingAwarded")) > Now Then
                    myRow("Status") = "In Training"
                Else
                    myRow("Status") = "Rated"
                End If
            End If
            myTypeTable.Rows.Add(myRow)
        Loop
        myReader.Close()

        ' Jobs assigned to the pilot, with the aircraft that flies them.
        myCommand.CommandText = "SELECT AI_Job.*, JobFromICAO, JobToICAO, JobCargoDesc, JobWeightLBS, FleetDesc, FleetRegistry FROM AI_Job LEFT JOIN CargoJobs ON JobId = AI_Job_JobId LEFT JOIN Fleet ON FleetId = AI_Job_FleetId WHERE AI_Job_PilotId = @pilot ORDER BY AI_JobId ASC"
        ' The LEFT JOINs above keep an assignment whose job or aircraft row is missing; those
        ' columns then read as DBNull.
        myReader = myCommand.ExecuteReader
        Do While myReader.Read
            Dim myRow As DataRow = myJobTable.NewRow
            myRow("Job") = CInt(myReader("AI_Job_JobId"))
            myRow("From") = myReader("JobFromICAO")
            myRow("To") = myReader("JobToICAO")
            myRow("Cargo") = myReader("JobCargoDesc")
            myRow("Weight (lbs)") = myReader("JobWeightLBS")
            ' Aircraft is the registry and the description joined by a space, and it stays empty
            ' when no Fleet row matched.
            If Not IsDBNull(myReader("FleetDesc")) Then myRow("Aircraft") = myReader("FleetRegistry").ToString & " " & myReader("FleetDesc").ToString
            If Not IsDBNull(myReader("AI_Job_AssignedAt")) Then myRow("Assigned") = CDate(myReader("AI_Job_AssignedAt"))
            myJobTable.Rows.Add(myRow)
        Loop
        myReader.Close()

        ' Tasks the pilot has queued or running.
        myCommand.CommandText = "SELECT * FROM AI_Task WHERE AI_TaskPilot = @pilot ORDER BY AI_TaskETD ASC"
        ' Tasks come ordered by ETD; a null ETD or ETA leaves Starts or Ends empty.
        myReader = myCommand.ExecuteReader
        Do While myReader.Read
            Dim myRow As DataRow = myTaskTable.NewRow
            myRow("Task") = myReader("AI_TaskDesc")
            myRow("From") = myReader("AI_TaskFrom")
            myRow("To") = myReader("AI_TaskTo")
            If Not IsDBNull(myReader("AI_TaskETD")) Then myRow("Starts") = CDate(myReader("AI_TaskETD"))
            If Not IsDBNull(myReader("AI_TaskETA")) Then myRow("Ends") = CDate(myReader("AI_TaskETA"))
            myTaskTable.Rows.Add(myRow)
        Loop
        myReader.Close()

        ' The pilot's log, newest first.
        myCommand.CommandText = "SELECT * FROM AILog WHERE AILogPilotId = @pilot ORDER BY AILogTimestamp DESC"
        myReader = myCommand.ExecuteReader
        Do While myReader.Read
            Dim myRow As DataRow = myLogTable.NewRow
            ' Rows with a null timestamp are kept, with Time left empty.
            If Not IsDBNull(myReader("AILogTimestamp")) Then myRow("Time") = CDate(myReader("AILogTimestamp"))
            myRow("Location") = myReader("AILogLocation")
            myRow("Entry") = myReader("AILogDesc")
            myLogTable.Rows.Add(myRow)
        Loop
        myReader.Close()

        myConnection.Close()

        bind_detail_grids()
    End Sub

    ''' <summary>
    ''' Rebinds the same tables and refits the columns to their new content; both detail paths call
    ''' it.
    ''' </summary>
    Sub bind_detail_grids()
        gridTypes.DataSource = myTypeTable
        gridJobs.DataSource = myJobTable
        gridTasks.DataSource = myTaskTable
        gridLog.DataSource = myLogTable
        GridView2.BestFitColumns()
        GridView3.BestFitColumns()
        GridView4.BestFitColumns()
        GridView5.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Draws bases, the company's aircraft, its pilots and the AI flights under way.
    ''' </summary>
    Public Sub redraw_map()
        ' Clears the map first, so each redraw starts empty rather than stacking markers from
        ' earlier draws.
        Gmap_clear(pilotMap)
        Gmap_Draw_Bases(pilotMap, False)
        GMap_Draw_ALL_Aircraft(pilotMap, 0, False, 0, True)
        GMap_Draw_ALL_Pilots(pilotMap, 0, True)
        GMap_populate_AI_in_flight(pilotMap)
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Skipped while loading, because Load and populate_pilots show the details themselves.
        If isLoading Then Exit Sub
        populate_pilot_details()
        ' The map follows the focused pilot only when there is one.
        If myPilotId > 0 Then
            GMap_Position_Pilot(myPilotId, pilotMap)
        End If
    End Sub

    Private Sub pilotMap_OnMarkerClick(ByVal item As GMap.NET.WindowsForms.GMapMarker, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pilotMap.OnMarkerClick
        ' Pilot markers are tagged "+" and the pilot id; clicking one focuses that pilot's row.
        If Strings.Left(item.Tag, 1) <> "+" Then Exit Sub
        ' Everything after the "+" is the id; for example, a tag of "+12" gives 12.
        Dim clickedId As Integer = CInt(Strings.Mid(item.Tag, 2))
        Dim x As Integer
        For x = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(x, "PilotId") = clickedId Then
                ' Setting the focus raises FocusedRowChanged, which loads that pilot's details and
                ' centres the map on them; a pilot not in the roster changes nothing.
                GridView1.FocusedRowHandle = x
                Exit For
            End If
        Next
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Reloads the roster, keeping the focused pilot, then redraws the whole map.
        populate_pilots()
        redraw_map()
    End Sub

    Private Sub btnAddTypeRating_Click(sender As Object, e As EventArgs) Handles btnAddTypeRating.Click
        If myPilotId = 0 Then Exit Sub
        Dim myForm As New frmSDAddTypeRating(myPilotId)
        myForm.StartPosition = FormStartPosition.CenterParent
        Dim myResult As DialogResult = myForm.ShowDialog()
        myForm.Dispose()
        ' Only an OK result reloads; populate_pilots keeps this pilot focused and rereads their
        ' ratings.
        If myResult = Windows.Forms.DialogResult.OK Then
            populate_pilots()
        End If
    End Sub

    ' The pilot's skill tree, where his points are spent; his details are read again once it closes.
    Private Sub btnSkillTree_Click(sender As Object, e As EventArgs) Handles btnSkillTree.Click
        If myPilotId = 0 Then Exit Sub
        Dim myForm As New frmSkillTree(myPilotId)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()
        ' Only the detail panel is reread; the roster grid and the map are left as they are.
        populate_pilot_details()
    End Sub

    Private Sub btnFirePilot_Click(sender As Object, e As EventArgs) Handles btnFirePilot.Click
        If myPilotId = 0 Then Exit Sub
        Dim myPilot As New Pilot(myPilotId)
        ' Nothing reloads unless Fire returns True.
        If myPilot.Fire() Then
            ' Set to zero so that populate_pilots has no id to refocus and takes whatever row the
            ' grid focuses.
            myPilotId = 0
            populate_pilots()
            redraw_map()
        End If
    End Sub

End Class
