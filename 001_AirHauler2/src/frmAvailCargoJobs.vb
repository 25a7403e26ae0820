Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite

Public Class frmAvailCargoJobs
    Private previousRoute As GMapRoute = Nothing
    Private zoomOnRouteClick As Boolean = False
    Private myJobTable As New DataTable
    Private Sub frmAvailCargoJobs_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Other screens check this flag before calling into this form, so it must be cleared when
        ' the form goes away.
        isMyAvailCargoJobsOpen = False
    End Sub

    ''' <summary>
    ''' Runs once per form instance. setup_tables adds fixed column names to myJobTable, and a
    ''' second call would throw because a DataTable rejects duplicate column names.
    ''' </summary>
    Private Sub frmAvailCargoJobs_Load(sender As Object, e As EventArgs) Handles Me.Load
        isMyAvailCargoJobsOpen = True

        'Set up the tables (this happens so the user can change the order of the columns and the layout is remembered)
        setup_tables()

        'setup the GMap
        Gmap_INIT(myMap)
        ' Set starting point to the first Airport created in the base
        myMap.Position = New PointLatLng(Airport_Get_lat(base_get_first()), Airport_Get_Lon(base_get_first()))
        ' Gmap_INIT has to run before this and before draw_GMAP_jobs, because the overlays those
        ' calls use are created there.
        Gmap_Draw_Bases(myMap, False)

        'draw the pilots
        GMap_Draw_ALL_Pilots(myMap, 0, True)
        'draw our aircraft
        GMap_Draw_ALL_Aircraft(myMap, 0, False, 0, True)

        'setup the job list
        populate_jobs()

        ' This comes after populate_jobs so the column widths fit the loaded rows rather than an
        ' empty table.
        GridView1.BestFitColumns()

        ' Routes are built from the grid's rows, so the grid must be filled first. The map is then
        ' re-centred on the first base, replacing the position set above.
        draw_GMAP_jobs()

        GMap_Position_Airport(base_get_first(), myMap)
    End Sub

    ''' <summary>
    ''' Clears and redraws every job route. Overlays 0 to 2 must already exist or the Item calls
    ''' throw. Clearing first stops repeated refreshes from stacking duplicate routes.
    ''' </summary>
    Sub draw_GMAP_jobs()
        Dim mydata As DataRow
        Dim i As Integer = 0

        'reset the jobs gmap
        myMap.Overlays.Item(0).Routes.Clear()
        myMap.Overlays.Item(1).Routes.Clear()
        myMap.Overlays.Item(2).Routes.Clear()

        'draw all the jobs
        For i = 0 To GridView1.RowCount - 1
            ' myMap_OnRouteClick expects each route's Tag to hold the JobId passed here.
            GMap_draw_path(GridView1.GetRowCellValue(i, "To ICAO"), GridView1.GetRowCellValue(i, "From ICAO"), GridView1.GetRowCellValue(i, "JobId"), myMap, False, False, False, "")
        Next

        mydata = GridView1.GetDataRow(0)
        If mydata Is Nothing Then
            Exit Sub
        End If
    End Sub

    Sub draw_all_jobs()
        Dim mydata As DataRow
        Dim i As Integer = 0

        'draw all the jobs
        For i = 1 To GridView1.RowCount - 1
            mydata = GridView1.GetDataRow(i)
        Next

        mydata = GridView1.GetDataRow(0)
        If mydata Is Nothing Then
            Exit Sub
        End If
        Try

        Catch
        End Try
    End Sub


    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Only the grid is reloaded here. Map routes for the new jobs appear after Refresh.
        NEW_Generate_Jobs(False)
        populate_jobs()
    End Sub

    ''' <summary>
    ''' The grid's columns come from these DataTable names, not the designer's field names, so every
    ''' GridView1.Columns lookup must use these exact strings. Columns given no type are strings:
    ''' JobId sorts as text, so "10" comes before "9". Typed columns sort numerically.
    ''' </summary>
    Sub setup_tables()
        With myJobTable
            .Columns.Add("JobId")
            .Columns.Add("InOut")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Dist (NM)", GetType(Integer))
            .Columns.Add("Cargo")
            .Columns.Add("Quantity", GetType(Integer))
            .Columns.Add("Fee", GetType(Integer))
            .Columns.Add("JobInProgress")
            .Columns.Add("JobCompleted")
            .Columns.Add("Expires", GetType(DateTime))
            .Columns.Add("Delivered", GetType(Integer))
        End With
        ' The designer's columns name the CargoJobs fields; they go, so the grid makes its columns from
        ' this table.
        GridView1.Columns.Clear()
        GridControl1.DataSource = myJobTable

        GridView1.Columns("JobId").Visible = False
        GridView1.Columns("JobInProgress").Visible = False
        GridView1.Columns("JobCompleted").Visible = False
        GridView1.Columns("Expires").Visible = True
        GridView1.Columns("Delivered").Visible = False

        GridView1.Columns("Fee").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' Fee is an Integer column, so the cents part is always zero. For example, 1250 shows as
        ' 1,250.00 in the current culture's currency.
        GridView1.Columns("Fee").DisplayFormat.FormatString = "c2"

        GridView1.Columns("Expires").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' ddMM provides the day and month order. The details pane builds its Expires text from the
        ' same prefix, so both show the same order.
        GridView1.Columns("Expires").DisplayFormat.FormatString = ddMM + " HH:mm"
        GridView1.BestFitColumns()
    End Sub
    ''' <summary>
    ''' Rebuilds the list from the database every time. The rows are cleared first so that repeated
    ''' calls don't duplicate jobs.
    ''' </summary>
    Sub populate_jobs()

        Dim con As SQLiteConnection
        Dim strSQL As String
        Dim command As SQLiteCommand
        Dim reader As SQLiteDataReader
        Dim mydata As DataRow
        Dim mycount As Integer = 0

        'clear the table
        myJobTable.Rows.Clear()

        con = New SQLiteConnection(myPlayerConnectionString)
        con.Open()

        ' Only jobs that are neither completed nor accepted are listed. The soonest expiry comes
        ' first, so row 0 is the next job to lapse.
        strSQL = "SELECT * FROM CargoJobs WHERE JobCompleted = 0 AND  JobInProgress = 0 ORDER BY JobExpiry ASC"
        command = New SQLiteCommand(strSQL, con)
        command.Parameters.AddWithValue("@mydate", Now())
        reader = command.ExecuteReader

        If reader.HasRows Then
            Do While reader.Read
                mydata = myJobTable.NewRow
                mydata("JobId") = reader("JobId")
                mydata("From ICAO") = reader("JobFromICAO")
                mydata("To ICAO") = reader("JobToICAO")
                mydata("Dist (NM)") = reader("JobDistance")
                mydata("Cargo") = reader("JobCargoDesc")
                mydata("Quantity") = reader("JobWeightLbs")
                mydata("Fee") = reader("JobFee")
                mydata("JobInProgress") = reader("JobInProgress")
                mydata("Expires") = reader("JobExpiry")
                mydata("JobCompleted") = reader("JobCompleted")
                mydata("Delivered") = reader("JobDelivered")
                myJobTable.Rows.Add(mydata)
                mycount += 1
            Loop
        End If

        reader.Close()
        GridControl1.DataSource = myJobTable
        GridView1.Columns("JobId").Visible = False

        'draw the job details
        populate_job_details(GridView1.GetFocusedRowCellValue("JobId"))

        con.Close()
        con = Nothing
    End Sub


    ''' <summary>
    ''' The list is refilled before the routes are redrawn, because draw_GMAP_jobs reads the grid's
    ''' rows.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_jobs()
        draw_GMAP_jobs()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        'draw the job details
        populate_job_details(GridView1.GetFocusedRowCellValue("JobId"))
        'highlight the route
        GMap_highlight_Path(GridView1.GetFocusedRowCellValue("JobId"), myMap, True)
    End Sub

    ''' <summary>
    ''' An empty grid gives Nothing for the focused JobId, which converts to 0. That case takes this
    ''' branch and clears all three panes.
    ''' </summary>
    Sub populate_job_details(ByVal myid As Integer)
        If myid = 0 Then
            txtFromDetails.Text = ""
            txtToDetails.Text = ""
            txtJobDetails.Text = "Please select a job!"
            Exit Sub
        End If

        Dim mydepapt As String
        Dim myarrapt As String

        Dim mystring As String
        Dim mycity As Object
        Dim mycity2 As Object
        Dim mycargojob As New CargoJob(myid)

        Dim con As SQLiteConnection

        con = New SQLiteConnection(myPlayerConnectionString)
        con.Open()

        mydepapt = mycargojob.FromICAO
        myarrapt = mycargojob.ToICAO

        mystring = ""
        If IsDBNull(mycargojob.FromCity) Then
        Else
            ' If the city is DBNull, mycity stays Nothing, and concatenating Nothing adds nothing
            ' after the comma.
            mycity = mycargojob.FromCity
        End If
        mystring = "From: " & mycargojob.FromICAO & ", " & mycity
        mystring = mystring & vbNewLine
        If IsDBNull(mycargojob.ToCity) Then
        Else
            mycity2 = mycargojob.ToCity
        End If
        mystring = mystring & "To: " & mycargojob.ToICAO & ", " & mycity2
        mystring = mystring & vbNewLine
        mystring = mystring & vbNewLine

        mystring = mystring & "Cargo: " & mycargojob.WeightLBS.ToString & " lbs of " & mycargojob.CargoDesc
        mystring = mystring & vbNewLine
        mystring = mystring & vbNewLine

        mystring = mystring & "Expires: " & mycargojob.Expiry.ToString(ddMM & "/yyyy HH:mm")

        txtJobDetails.Text = mystring

        ' get the departure information
        Dim myHomeAirport As New Airport(mydepapt)
        Dim myDestAirport As New Airport(myarrapt)


        txtFromDetails.Text = "Departure Information: " & vbNewLine & myHomeAirport.GetInfo(False, False)
        txtToDetails.Text = "Arrival Information: " & vbNewLine & myDestAirport.GetInfo(False, False)

        con.Close()
        con = Nothing
    End Sub

    Private Sub btnMnuAcceptJob_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMnuAcceptJob.ItemClick
        'Accept the current focused Job
        If do_accept_job(False) = True Then
            populate_jobs()
            If isMyCargoJobsOpen Then
                myCargoJobs.populate_jobs(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only once the job is marked in progress and its goods have been moved. A
    ''' declined prompt or a job already in progress returns False with nothing written, and callers
    ''' refresh only on True.
    ''' </summary>
    Function do_accept_job(ByVal isFlyNowButton As Boolean) As Boolean
        Dim blnInProgress As Boolean = False
        Dim intjobId As Integer = 0
        Dim strToICAO As String = ""
        Dim strCargoDesc As String = ""

        blnInProgress = GridView1.GetFocusedRowCellValue("JobInProgress")
        intjobId = GridView1.GetFocusedRowCellValue("JobId")
        strToICAO = GridView1.GetFocusedRowCellValue("To ICAO")
        strCargoDesc = GridView1.GetFocusedRowCellValue("Cargo")
        'Job must not be in progress
        If blnInProgress = True Then
            Return False
        End If

        Dim strFlyNowText As String = ""
        Dim strCaption As String = "Accept Job?"
        If isFlyNowButton Then
            strFlyNowText = " and fly it now?"
            strCaption = "Accept & Fly Job?"
        End If
        'confirm we do really wanna change job
        Dim dlgRes As Windows.Forms.DialogResult = XtraMessageBox.Show("Accept job for " & strCargoDesc & " to " & strToICAO & strFlyNowText & "?", strCaption, Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Question)
        If dlgRes <> Windows.Forms.DialogResult.Yes Then
            Return False
        End If

        Dim con As New SQLiteConnection(myPlayerConnectionString)
        con.Open()

        'Set in progress = true for the current record
        Dim cmdPrev As New SQLiteCommand("UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = @jobId", con)
        cmdPrev.Parameters.AddWithValue("@jobId", intjobId)
        cmdPrev.ExecuteNonQuery()
        con.Close()

        ' This runs after the database update, so the job is already flagged in progress when its
        ' goods move.
        CargoJob_Move_JobGoods_to_BaseCargo(intjobId)

        Return True
    End Function

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        'Accept the current focused Job
        If do_accept_job(False) = True Then
            populate_jobs()
            If isMyCargoJobsOpen Then
                myCargoJobs.populate_jobs(True)
            End If
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GMap_Draw_ALL_Pilots(myMap, 0, True)
    End Sub

    ''' <summary>
    ''' A job already in progress is skipped silently, and nothing is written unless the user
    ''' confirms.
    ''' </summary>
    Private Sub btnAssignAI_Click(sender As Object, e As EventArgs) Handles btnAssignAI.Click
        'assign the job to an AI pilot
        'check if its an ai job or inprogress

        Dim intjobId As Integer = 0
        Dim blnInProgress As Boolean = False
        Dim strToICAO As String = ""
        Dim strCargoDesc As String = ""
        intjobId = GridView1.GetFocusedRowCellValue("JobId")
        blnInProgress = GridView1.GetFocusedRowCellValue("JobInProgress")
        strToICAO = GridView1.GetFocusedRowCellValue("To ICAO")
        strCargoDesc = GridView1.GetFocusedRowCellValue("Cargo")

        'Job must not be in progress
        If blnInProgress = True Then
            Exit Sub
        End If

        'confirm we do really wanna change job
        Dim dlgRes As Windows.Forms.DialogResult = XtraMessageBox.Show("Accept job for " & strCargoDesc & " to " & strToICAO & "?", "Accept Job?", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Question)
        If dlgRes <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Module_CargoJob_Functions.do_assign_job_to_Ai(intjobId)
    End Sub

    ''' <summary>
    ''' Two dialogs are needed: a fleet aircraft first, then a pilot for that aircraft and job.
    ''' Cancelling either dialog, or a chooser returning 0, ends the call with nothing written.
    ''' </summary>
    Private Sub do_assign_job_to_Ai(ByVal myJobId As Integer)
        Dim intAISelFleetId As Integer = 0 'the fleet id selected
        Dim intAISelPilotId As Integer = 0 'the ai pilot selected
        Dim frmChooseFleet As frmSDFleetChooser2
        Dim frmChoosePilot As frmSDAIPilotChooser
        Dim dlgResult As DialogResult

        'make sure we have a job to process
        If myJobId = 0 Then
            Exit Sub
        End If

        frmChooseFleet = New frmSDFleetChooser2(1, 0, False, "", False, False, True, 0)
        frmChooseFleet.StartPosition = FormStartPosition.CenterParent
        dlgResult = frmChooseFleet.ShowDialog()
        'we have a result
        If dlgResult = Windows.Forms.DialogResult.OK Then
            intAISelFleetId = frmChooseFleet.GetSelectedId
            frmChooseFleet.Dispose()
        Else
            'user cancelled
            Exit Sub
        End If

        If intAISelFleetId = 0 Then
            'no aircraft
            Exit Sub
        End If

        'a fleet has been selected so need to get the ai pilot
        frmChoosePilot = New frmSDAIPilotChooser(intAISelFleetId, myJobId, False, 0)
        frmChoosePilot.StartPosition = FormStartPosition.CenterParent
        dlgResult = frmChoosePilot.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            intAISelPilotId = frmChoosePilot.GetSelectedId
        Else
            'user cancelled
            Exit Sub
        End If

        If intAISelPilotId = 0 Then
            'no pilot
            Exit Sub
        End If

        'insert the sql into the job table
        Dim con As New SQLiteConnection(myPlayerConnectionString)
        con.Open()
        ' The AI_Job row is inserted before the CargoJobs update, and both use the same open
        ' connection.
        Dim cmd As New SQLiteCommand("INSERT INTO AI_Job (AI_Job_JobId, AI_Job_FleetId, AI_Job_PilotId) VALUES (@JobId, @FleetId, @PilotId)", con)
        cmd.Parameters.AddWithValue("@JobId", myJobId)
        cmd.Parameters.AddWithValue("@FleetId", intAISelFleetId)
        cmd.Parameters.AddWithValue("@PilotId", intAISelPilotId)
        cmd.ExecuteNonQuery()
        'set the job to in progress (so cant be selected by the player) and is an AI job
        Dim cmd3 As New SQLiteCommand("UPDATE CargoJobs SET JobInProgress = 1, JobStatus = 3, JobIsAI = 1, JobCurrentPilot = @pilotId WHERE JobId = @jobId", con)
        cmd3.Parameters.AddWithValue("@pilotId", intAISelPilotId)
        cmd3.Parameters.AddWithValue("@jobId", myJobId)
        cmd3.ExecuteNonQuery()

        con.Close()

        CargoJob_Move_JobGoods_to_BaseCargo(myJobId)
    End Sub


    ''' <summary>
    ''' Returns 0 when no row is focused, because Nothing converts to 0.
    ''' </summary>
    Public Function get_job_id() As Integer
        'This functions returns the jobid for the currently selected JobId (focused row)
        Dim intId As Integer = 0

        intId = GridView1.GetFocusedRowCellValue("JobId")
        Return intId
    End Function

#Region "map manipulation"
    Private Sub myMap_MouseDown(sender As Object, e As MouseEventArgs) Handles myMap.MouseDown
        If TypeOf sender Is GMapRoute Then
            'its a route?

        End If
        If TypeOf sender Is GMapMarker Then

        End If
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

#End Region

    ''' <summary>
    ''' The chooser's aircraft id is the only selection passed on to CargoLoading.
    ''' </summary>
    Private Sub mnuBtnLoadCargo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBtnLoadCargo.ItemClick
        'Bring up the cargo loading form so we can load the cargo goods onto the aircraft
        Dim intJobid As Integer = 0 'the id of the job selected
        Dim intAcId As Integer = 0 'the fleet id selected
        Dim frmCB As CargoLoading 'the form used to load the cargo on to the aircraft
        Dim frmCh As frmSDFleetChooser2
        Dim result As DialogResult

        intJobid = GridView1.GetFocusedRowCellValue("JobId")
        If intJobid = 0 Then
        End If
        'Let the user choose the aircraft for this job
        frmCh = New frmSDFleetChooser2(1, 0, False, "", False, False, True, 0)
        frmCh.StartPosition = FormStartPosition.CenterParent
        result = frmCh.ShowDialog()
        'we have a result
        If result = Windows.Forms.DialogResult.OK Then
            intAcId = frmCh.GetSelectedId
            frmCh.Dispose()
        Else
            'no result then exit
            Exit Sub
        End If

        'we have an aircraft, so now lets show the cargo onloading for this aircraft

        'just showdialog this..
        frmCB = New CargoLoading(intAcId, False, False, "", 0, False, 0, False, #12:00:00 AM#)
        frmCB.StartPosition = FormStartPosition.CenterParent
        result = frmCB.ShowDialog()

    End Sub

    Private Sub btnFlyNow_Click(sender As Object, e As EventArgs) Handles btnFlyNow.Click
        Dim intJobid As Integer = GridView1.GetFocusedRowCellValue("JobId") 'the job accepted, read before the list reloads
        'Accept the current focused Job
        If do_accept_job(True) = True Then
            populate_jobs()
            If isMyCargoJobsOpen Then
                myCargoJobs.populate_jobs(True)
            End If
        Else
            Exit Sub
        End If

        'fly the job now
        CargoJobFlyNow.do_fly_now(intJobid)
    End Sub

    ''' <summary>
    ''' Setting FocusedRowHandle raises FocusedRowChanged, which refreshes the details and
    ''' highlights the path. previousRoute holds the one route drawn red, so the next click can set
    ''' it back to blue.
    ''' </summary>
    Private Sub myMap_OnRouteClick(item As GMapRoute, e As MouseEventArgs) Handles myMap.OnRouteClick
        'draw the job details associated with this route
        Dim intJobid As Integer = item.Tag
        Dim intCount As Integer = 0

        For intCount = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(intCount, "JobId") = intJobid Then
                GridView1.FocusedRowHandle = intCount
                If previousRoute Is Nothing Then
                Else
                    previousRoute.Stroke.Color = Color.Blue
                End If
                item.Stroke.Color = Color.Red
                previousRoute = item

                If zoomOnRouteClick Then
                    myMap.ZoomAndCenterRoute(item)
                End If
            End If


        Next

    End Sub

    Private Sub btnCancelJob_Click(sender As Object, e As EventArgs) Handles btnCancelJob.Click
        Dim intJobid As Integer = 0
        intJobid = GridView1.GetFocusedRowCellValue("JobId")
        ' The list reloads only when CargoJob_Cancel reports success.
        If CargoJob_Cancel(intJobid) = True Then
            'refresh
            populate_jobs()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub myMap_Load(sender As Object, e As EventArgs) Handles myMap.Load

    End Sub
End Class
