''' <summary>
''' Available Missions: the missions the contacts (NPCs) offer at each airport that are not yet
''' accepted, with the contact's standing. Accepting moves a mission to frmAcceptedMissions.
''' </summary>
Public Class frmMission
    Private myMissionTable As New DataTable

    Private Sub frmMission_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isMyMissionsOpen = False
    End Sub

    ''' <summary>
    ''' Runs once per form instance, because setup_table adds fixed column names.
    ''' </summary>
    Private Sub frmMission_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyMissionsOpen = True
        setup_table()
        populate_mission_grid()
        GridView1.BestFitColumns()
    End Sub

    Sub setup_table()
        With myMissionTable
            .Columns.Add("MissionId", GetType(Integer))
            .Columns.Add("Airport")
            .Columns.Add("Contact")
            .Columns.Add("Standing")
            .Columns.Add("Type")
            .Columns.Add("To")
            .Columns.Add("Dist (NM)", GetType(Integer))
            .Columns.Add("Quantity", GetType(Integer))
            .Columns.Add("Pax", GetType(Integer))
            .Columns.Add("Time Limit", GetType(Integer))
            .Columns.Add("Fee", GetType(Double))
            .Columns.Add("Expires", GetType(DateTime))
        End With
        GridControl1.DataSource = myMissionTable
        GridView1.Columns("MissionId").Visible = False
        GridView1.Columns("Fee").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView1.Columns("Fee").DisplayFormat.FormatString = "c2"
        GridView1.Columns("Expires").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        GridView1.Columns("Expires").DisplayFormat.FormatString = ddMM + " HH:mm"
    End Sub

    ''' <summary>
    ''' Reloads the offered missions: not accepted, not resolved, not humanitarian aid (those have
    ''' their own browser) and not yet expired, grouped by airport.
    ''' </summary>
    Public Sub populate_mission_grid()
        Dim currentMission As Integer = get_mission_id()
        myMissionTable.Rows.Clear()

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT Mission.*, NPC.NPCName, NPC.NPCRep FROM Mission LEFT JOIN NPC ON NPC.NPCId = Mission.MissionNPC " &
                                                        "WHERE MissionAccepted = 0 AND MissionResult = 0 AND MissionAid = 0 ORDER BY MissionStartICAO ASC, MissionExpiry ASC", conn)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        Do While dr.Read
            If CDate(dr("MissionExpiry")) < Now Then Continue Do
            Dim myRow As DataRow = myMissionTable.NewRow
            myRow("MissionId") = dr("MissionId")
            myRow("Airport") = dr("MissionStartICAO")
            If Not IsDBNull(dr("NPCName")) Then
                myRow("Contact") = dr("NPCName")
                myRow("Standing") = NPC_RepText(dr("NPCRep"))
            End If
            myRow("Type") = get_type_desc(dr("MissionType"))
            ' The destination stays blank when it is missing or is the start airport.
            If Not IsDBNull(dr("MissionEndICAO")) Then
                If dr("MissionEndICAO") <> dr("MissionStartICAO") Then myRow("To") = dr("MissionEndICAO")
            End If
            myRow("Dist (NM)") = dr("MissionDistance")
            myRow("Quantity") = dr("MissionQuantity")
            myRow("Pax") = dr("MissionPax")
            myRow("Time Limit") = dr("MissionTimeLimit")
            myRow("Fee") = dr("MissionFee")
            myRow("Expires") = dr("MissionExpiry")
            myMissionTable.Rows.Add(myRow)
        Loop
        dr.Close()
        conn.Close()

        Me.Text = "Available Missions (" & myMissionTable.Rows.Count.ToString & ")"

        ' The mission that was focused before the reload is focused again while it is listed.
        For i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(i, "MissionId") = currentMission Then
                GridView1.FocusedRowHandle = i
                Exit For
            End If
        Next
        populate_mission_details(get_mission_id())
    End Sub

    ''' <summary>
    ''' The names the mission screens show for each MissionType.
    ''' </summary>
    Public Shared Function get_type_desc(ByVal missionType As Integer) As String
        Select Case missionType
            Case 1 : Return "Courier"
            Case 2 : Return "Smuggling"
            Case 3 : Return "Air Taxi"
            Case 4 : Return "Charter"
            Case 5 : Return "Recon"
            Case 6 : Return "Supply"
            Case 7 : Return "Ferry"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Returns 0 when no row is focused.
    ''' </summary>
    Public Function get_mission_id() As Integer
        Dim myId As Object = GridView1.GetFocusedRowCellValue("MissionId")
        If myId Is Nothing OrElse IsDBNull(myId) Then Return 0
        Return CInt(myId)
    End Function

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_mission_details(get_mission_id())
    End Sub

    Sub populate_mission_details(ByVal myid As Integer)
        If myid = 0 Then
            lblMissionNPC.Text = ""
            lblMissionLocation.Text = ""
            txtMissionDesc.Text = ""
            lblMissionExpiry.Text = "00d 00h 00m"
            lblMissionFee.Text = "0,000.00"
            btnAcceptMission.Enabled = False
            btnFlyMission.Enabled = False
            btnSupplyGoods.Enabled = False
            Exit Sub
        End If

        Dim myMission As New Mission(myid)
        Dim myNPC As New NPC(myMission.NPC)
        lblMissionNPC.Text = myNPC.Name & " (" & myNPC.GetStandingText & ")"
        lblMissionLocation.Text = Airport_Get_Long_Name(myMission.StartICAO)

        Dim details As String = myMission.Description
        ' Routine flights keep their departure time (minutes after midnight) in CommodityLimit and
        ' their length in TimeLimit.
        If myMission.Type = MissionType.Air_Taxi Or myMission.Type = MissionType.Charter Then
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

        ' A supply mission (6) is bookmarked rather than accepted, is never flown, and can be
        ' supplied from stock the player owns at its destination. A ferry (7) is flown from the
        ' Personal Fleet screen once accepted.
        btnAcceptMission.Enabled = True
        btnSupplyGoods.Text = "Supply Goods"
        btnSupplyGoods.Enabled = False
        If myMission.Type = 6 Then
            btnAcceptMission.Text = "Bookmark Mission"
            btnFlyMission.Enabled = False
            Dim qty As Double = commod_Get_owned_stock_at_airport(myMission.Commodity, myMission.EndICAO, True, 0)
            If qty > 0 Then
                btnSupplyGoods.Text = "Supply Goods (" & FormatNumber(qty, 0) & ")"
                btnSupplyGoods.Enabled = True
            End If
        Else
            btnAcceptMission.Text = "Accept Mission"
            btnFlyMission.Enabled = (myMission.Type <> MissionType.Ferry)
        End If
    End Sub

    Sub update_mission_expiry_value(myDate As Date)
        ' Minutes left, shown as days, hours and minutes; under 12 hours shows in red.
        Dim DateDifferenceMinutes As Long = DateDiff(DateInterval.Minute, Now, myDate)
        Dim TimeDays As Double = Math.Floor(DateDifferenceMinutes / 1440)
        Dim TimeHours As Double = Math.Floor((DateDifferenceMinutes - (TimeDays * 1440)) / 60)
        Dim TimeMins As Double = Math.Floor(DateDifferenceMinutes - (TimeDays * 1440) - (TimeHours * 60))
        lblMissionExpiry.Text = TimeDays.ToString & "d " & TimeHours.ToString & "h " & TimeMins.ToString & "m"
        If DateDifferenceMinutes < 720 Then
            lblMissionExpiry.ForeColor = Color.Red
        Else
            lblMissionExpiry.ForeColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Asks, then accepts (or, for a supply mission, bookmarks) the focused mission: courier and
    ''' smuggling goods go to base cargo, a ferry aircraft joins the fleet, and the expiry becomes
    ''' the accepted expiry. Returns False when nothing was accepted.
    ''' </summary>
    Function do_accept_mission(ByVal missionId As Integer) As Boolean
        If missionId = 0 Then Return False
        Dim myMission As New Mission(missionId)
        If myMission.Accepted Then Return True

        Dim myButtonTitle As String = "Accept"
        If myMission.Type = 6 Then myButtonTitle = "Bookmark"
        Dim myUserChoice As DialogResult = XtraMessageBox.Show(myButtonTitle & " this " & get_type_desc(myMission.Type) & " mission at " & myMission.StartICAO & "?", myButtonTitle & " Mission?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myUserChoice <> DialogResult.Yes Then Return False

        Dim missionReturn As Boolean = True
        If myMission.Type = MissionType.Reposition Or myMission.Type = MissionType.Smuggling Then
            missionReturn = Mission_Move_MissionGoods_to_BaseCargo(missionId)
        ElseIf myMission.Type = MissionType.Ferry Then
            missionReturn = Mission_Move_Aircraft(missionId)
        End If
        If missionReturn = False Then
            XtraMessageBox.Show("An issue occured accepting this mission.", "Accepting Mission Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Mission SET MissionAccepted = 1, MissionExpiry = MissionExpAccept WHERE MissionId = @id", conn)
        cmd.Parameters.AddWithValue("@id", missionId)
        cmd.ExecuteNonQuery()
        conn.Close()

        populate_mission_grid()
        If isMyAcceptedMissionsOpen Then myAcceptedMissions.populate_mission()
        myMainForm.pop_accepted_jobs()
        Return True
    End Function

    Private Sub btnAcceptMission_Click(sender As Object, e As EventArgs) Handles btnAcceptMission.Click
        do_accept_mission(get_mission_id())
    End Sub

    Private Sub btnFlyMission_Click(sender As Object, e As EventArgs) Handles btnFlyMission.Click
        ' The id is read before accepting, because accepting takes the mission off this list.
        Dim missionId As Integer = get_mission_id()
        If do_accept_mission(missionId) Then
            do_fly_MISSION_now(missionId)
        End If
    End Sub

    Private Sub btnSupplyGoods_Click(sender As Object, e As EventArgs) Handles btnSupplyGoods.Click
        Dim missionId As Integer = get_mission_id()
        If missionId = 0 Then Exit Sub
        Dim myForm As New frmMissionSupplyGoods(missionId)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()
        populate_mission_grid()
    End Sub

    ''' <summary>
    ''' Tops up the contacts' missions at every airport where the company is, then reloads.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Housekeeping_Generate_Missions(False)
        populate_mission_grid()
    End Sub
End Class
