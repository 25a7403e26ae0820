''' <summary>
''' Accepted Missions: the missions the company has accepted (or, for supply missions, bookmarked)
''' and not yet resolved, flown through do_fly_MISSION_now.
''' </summary>
Public Class frmAcceptedMissions
    ''' <summary>
    ''' Holds the grid's rows. setup_table builds its columns once, and populate_mission clears and
    ''' refills the rows on every reload. The hidden MissionId column is how the focused row is
    ''' mapped back to a mission.
    ''' </summary>
    Private myMissionTable As New DataTable

    Private Sub frmAcceptedMissions_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the open flag that Load sets, so the flag is true only while this form is
        ' showing.
        isMyAcceptedMissionsOpen = False
    End Sub

    ''' <summary>
    ''' Runs once per form instance, because setup_table adds fixed column names.
    ''' </summary>
    Private Sub frmAcceptedMissions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyAcceptedMissionsOpen = True
        ' setup_table has to come before populate_mission, because the rows need the table columns
        ' and the grid columns are created when the table is bound.
        setup_table()
        populate_mission()
        GridView1.BestFitColumns()
    End Sub

    Sub setup_table()
        With myMissionTable
            .Columns.Add("MissionId", GetType(Integer))
            .Columns.Add("Type")
            .Columns.Add("Contact")
            .Columns.Add("From")
            .Columns.Add("To")
            .Columns.Add("Dist (NM)", GetType(Integer))
            .Columns.Add("Quantity", GetType(Integer))
            .Columns.Add("Pax", GetType(Integer))
            .Columns.Add("Time Limit", GetType(Integer))
            .Columns.Add("Fee", GetType(Double))
            .Columns.Add("Expires", GetType(DateTime))
            .Columns.Add("% Complete", GetType(Double))
        End With
        ' Binding the table creates the grid columns, so the column lookups below only work after
        ' this line. The Expires format adds hours and minutes to the ddMM pattern.
        GridControl1.DataSource = myMissionTable
        GridView1.Columns("MissionId").Visible = False
        GridView1.Columns("Fee").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView1.Columns("Fee").DisplayFormat.FormatString = "c2"
        GridView1.Columns("Expires").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        GridView1.Columns("Expires").DisplayFormat.FormatString = ddMM + " HH:mm"
    End Sub

    ''' <summary>
    ''' Reloads the accepted, unresolved missions. Called by the other screens whenever a mission is
    ''' accepted, cancelled or progresses.
    ''' </summary>
    Public Sub populate_mission()
        ' Reads the focused mission before the rows are cleared, because clearing drops the focus.
        ' The loop after the reload moves focus back to the same MissionId if that mission is
        ' still listed.
        Dim currentMission As Integer = get_mission_id()
        myMissionTable.Rows.Clear()

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        ' The LEFT JOIN keeps missions whose NPC has no row; NPCName is then null and Contact
        ' stays blank. MissionResult = 0 selects unresolved missions, and the soonest expiry comes
        ' first.
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT Mission.*, NPC.NPCName FROM Mission LEFT JOIN NPC ON NPC.NPCId = Mission.MissionNPC " &
                                                        "WHERE MissionAccepted = 1 AND MissionResult = 0 ORDER BY MissionExpiry ASC", conn)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        Do While dr.Read
            Dim myRow As DataRow = myMissionTable.NewRow
            myRow("MissionId") = dr("MissionId")
            myRow("Type") = frmMission.get_type_desc(dr("MissionType"))
            If Not IsDBNull(dr("NPCName")) Then myRow("Contact") = dr("NPCName")
            myRow("From") = dr("MissionStartICAO")
            ' To is left blank when the end airport is null or is the same as the start, so a
            ' mission that returns to its start shows only From.
            If Not IsDBNull(dr("MissionEndICAO")) Then
                If dr("MissionEndICAO") <> dr("MissionStartICAO") Then myRow("To") = dr("MissionEndICAO")
            End If
            myRow("Dist (NM)") = dr("MissionDistance")
            myRow("Quantity") = dr("MissionQuantity")
            myRow("Pax") = dr("MissionPax")
            myRow("Time Limit") = dr("MissionTimeLimit")
            myRow("Fee") = dr("MissionFee")
            myRow("Expires") = dr("MissionExpiry")
            myRow("% Complete") = dr("MissionPercentComplete")
            myMissionTable.Rows.Add(myRow)
        Loop
        dr.Close()
        conn.Close()

        Me.Text = "Accepted Missions (" & myMissionTable.Rows.Count.ToString & ")"

        ' If the saved id is 0 or no longer listed, nothing matches and focus stays wherever the
        ' grid put it. Details are then refreshed explicitly, so the panel matches the focused row
        ' even when focus did not change.
        For i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(i, "MissionId") = currentMission Then
                GridView1.FocusedRowHandle = i
                Exit For
            End If
        Next
        populate_mission_details(get_mission_id())
    End Sub

    ''' <summary>
    ''' Returns 0 when no row is focused.
    ''' </summary>
    Public Function get_mission_id() As Integer
        Dim myId As Object = GridView1.GetFocusedRowCellValue("MissionId")
        ' The grid returns Nothing when it is empty or no row is focused, which is how callers get
        ' 0.
        If myId Is Nothing OrElse IsDBNull(myId) Then Return 0
        Return CInt(myId)
    End Function

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_mission_details(get_mission_id())
    End Sub

    Sub populate_mission_details(ByVal myid As Integer)
        ' With no mission, the panel is reset and every action button is disabled, so no action
        ' can run against mission 0.
        If myid = 0 Then
            lblMissionNPC.Text = ""
            lblMissionLocation.Text = ""
            txtMissionDesc.Text = ""
            lblMissionExpiry.Text = "00d 00h 00m"
            lblMissionFee.Text = "0,000.00"
            btnFlyMission.Enabled = False
            btnCancelMission.Enabled = False
            btnSupplyGoods.Enabled = False
            Exit Sub
        End If

        Dim myMission As New Mission(myid)
        Dim myNPC As New NPC(myMission.NPC)
        lblMissionNPC.Text = myNPC.Name & " (" & myNPC.GetStandingText & ")"
        lblMissionLocation.Text = Airport_Get_Long_Name(myMission.StartICAO)

        Dim details As String = myMission.Description
        If myMission.Type = MissionType.Air_Taxi Or myMission.Type = MissionType.Charter Then
            ' For these two types, CommodityLimit is read as the departure minute of the day,
            ' added to a fixed midnight so that only the time of day is used. For example, 570
            ' shows 09:30, and a TimeLimit of 90 then shows arrival at 11:00.
            Dim myClock As Date = DateAdd(DateInterval.Minute, myMission.CommodityLimit, CDate("2016/01/01 00:00:00"))
            details = details & vbNewLine & vbNewLine & "Departure Time: " & myClock.ToShortTimeString & " Z" & ",  Arrival Time:" & DateAdd(DateInterval.Minute, myMission.TimeLimit, myClock).ToShortTimeString & " Z"
        End If
        Dim DepartureAirport As New Airport(myMission.StartICAO)
        Dim ArrivalAirport As New Airport(myMission.EndICAO)
        details = details & vbNewLine & vbNewLine & "Departure Information: " & vbNewLine & DepartureAirport.GetInfo(False, False)
        details = details & vbNewLine & vbNewLine & "Arrival Information: " & vbNewLine & ArrivalAirport.GetInfo(False, False)
        txtMissionDesc.Text = details

        lblMissionFee.Text = FormatCurrency(myMission.Fee, 2)
        update_mission_expiry_value(myMission.Expiry)

        ' A supply mission (6) is only a bookmark: it is never flown, its bookmark can be removed,
        ' and it can be supplied from stock the player owns at its destination.
        btnCancelMission.Enabled = True
        btnSupplyGoods.Text = "Supply Goods"
        btnSupplyGoods.Enabled = False
        If myMission.Type = 6 Then
            btnCancelMission.Text = "Remove Bookmark"
            btnFlyMission.Enabled = False
            ' Stock the player owns of the mission's commodity at its end airport. The button
            ' shows and enables only when this is above zero.
            Dim qty As Double = commod_Get_owned_stock_at_airport(myMission.Commodity, myMission.EndICAO, True, 0)
            If qty > 0 Then
                btnSupplyGoods.Text = "Supply Goods (" & FormatNumber(qty, 0) & ")"
                btnSupplyGoods.Enabled = True
            End If
        Else
            btnCancelMission.Text = "Cancel Mission"
            btnFlyMission.Enabled = True
        End If
    End Sub

    Sub update_mission_expiry_value(myDate As Date)
        ' Minutes left, shown as days, hours and minutes; under 12 hours shows in red.
        Dim DateDifferenceMinutes As Long = DateDiff(DateInterval.Minute, Now, myDate)
        Dim TimeDays As Double = Math.Floor(DateDifferenceMinutes / 1440)
        Dim TimeHours As Double = Math.Floor((DateDifferenceMinutes - (TimeDays * 1440)) / 60)
        Dim TimeMins As Double = Math.Floor(DateDifferenceMinutes - (TimeDays * 1440) - (TimeHours * 60))
        lblMissionExpiry.Text = TimeDays.ToString & "d " & TimeHours.ToString & "h " & TimeMins.ToString & "m"
        ' 720 minutes is the 12-hour threshold, so a mission that has already expired also shows
        ' red.
        If DateDifferenceMinutes < 720 Then
            lblMissionExpiry.ForeColor = Color.Red
        Else
            lblMissionExpiry.ForeColor = Color.Green
        End If
    End Sub

    Private Sub btnFlyMission_Click(sender As Object, e As EventArgs) Handles btnFlyMission.Click
        Dim missionId As Integer = get_mission_id()
        ' Guards against a click when no row is focused, even though populate_mission_details
        ' disables the buttons in that case.
        If missionId = 0 Then Exit Sub
        do_fly_MISSION_now(missionId)
    End Sub

    ''' <summary>
    ''' Cancelling costs reputation with the contact and removes the mission; removing a bookmark
    ''' puts the supply mission back on the available list.
    ''' </summary>
    Private Sub btnCancelMission_Click(sender As Object, e As EventArgs) Handles btnCancelMission.Click
        Dim missionId As Integer = get_mission_id()
        If missionId = 0 Then Exit Sub
        Dim aMission As New Mission(missionId)

        Dim Result As DialogResult
        If aMission.Type = 6 Then
            Result = XtraMessageBox.Show("Are you sure you want to remove the bookmark from this mission?", "Remove bookmark?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Else
            Result = XtraMessageBox.Show("Are you sure you want to cancel this mission?", "Cancel Mission?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End If
        ' Closing the message box or answering No leaves the mission untouched.
        If Result <> DialogResult.Yes Then Exit Sub

        ' Only the success message depends on Cancel's result. The lists below are refreshed
        ' whatever the outcome.
        If aMission.Cancel Then
            If aMission.Type = 6 Then
                XtraMessageBox.Show("Bookmark Removed!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                XtraMessageBox.Show("Mission Cancelled!", "Mission Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        ' Refreshes this list, the missions grid when that form is open, and the main form's
        ' accepted jobs, so all three show the cancellation or the removed bookmark.
        populate_mission()
        If isMyMissionsOpen Then myMissions.populate_mission_grid()
        myMainForm.pop_accepted_jobs()
    End Sub

    Private Sub btnSupplyGoods_Click(sender As Object, e As EventArgs) Handles btnSupplyGoods.Click
        Dim missionId As Integer = get_mission_id()
        If missionId = 0 Then Exit Sub
        ' Opens the supply dialog modally. The list reloads after it closes, so the stock count
        ' and completion shown here reflect whatever was supplied.
        Dim myForm As New frmMissionSupplyGoods(missionId)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()
        populate_mission()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        populate_mission()
    End Sub
End Class
