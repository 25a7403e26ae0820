' Shows the virtual airline's cargo jobs in a grid and on a map, and fetches them as text from the
' airline's web pages. Load builds the two tables, initializes the map and fills both from the
' server. The focused grid row then drives the detail text, the fee and expiry labels and the
' per-airport cargo grid. Map route clicks lead back to the grid by using the route tag as the job
' ID. Accept and cancel act on the focused row's ID, and a successful cancel reloads the job list.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms.ToolTips

Public Class frmVACargoJobs

    Private myJobTable As New DataTable
    Private myCargoLocTable As New DataTable

    Private Sub frmVACargoJobs_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Global flag that other code can check to see whether this form is open, in the same way
        ' that this form checks isMyVAEventsOpen.
        isMyVACargoJobsOpen = True

        setup_Tables()

        ' draw_paths clears Overlays 0 through 2, so the map must be initialized before
        ' populate_VA_jobs runs.
        Gmap_INIT(Map1) ' initialize empty map
        populate_VA_jobs()

        ' Row handling and map highlighting start only when the grid has a focused job with a
        ' positive ID.
        If GridView1.GetFocusedRowCellValue("ID") > 0 Then
            GMap_highlight_Path(GridView1.GetFocusedRowCellValue("ID"), Map1, True)
            Dim myICAO As String = GridView1.GetFocusedRowCellValue("From ICAO")
            GMap_Position_Airport(myICAO, Map1)
        End If

    End Sub

    Sub setup_Tables()

        ' Untyped columns hold strings; Quantity, Remaining, Fee and Expiry are typed so that they
        ' sort and format as numbers and dates.
        With myJobTable
            .Columns.Add("ID")
            .Columns.Add("From ICAO")
            .Columns.Add("From City")
            .Columns.Add("To ICAO")
            .Columns.Add("To City")
            .Columns.Add("Distance")
            .Columns.Add("Cargo")
            .Columns.Add("CargoType")
            .Columns.Add("Quantity", GetType(Double))
            .Columns.Add("Remaining", GetType(Double))
            .Columns.Add("Fee", GetType(Double))
            .Columns.Add("Expiry - UTC", GetType(Date))
            .Columns.Add("Added By")
            .Columns.Add("Status")
        End With

        With myCargoLocTable
            .Columns.Add("Airport ICAO")
            .Columns.Add("Quantity", GetType(Double))
        End With

    End Sub

    ''' <summary>
    ''' Reloads the job table from the server, rebinds the grid, redraws every route and then posts
    ''' a second request to tick.aspx.
    ''' </summary>
    Sub populate_VA_jobs()

        myJobTable.Clear()

        Dim myVAPilot As New Player()

        '<companyID> <username> <password> <email> ;
        Dim myPostString As String = myVAPilot.VACompanyID & ";" & myVAPilot.VAEmailAddress & ";" & myVAPilot.VAUserPassword & ";" & myVAPilot.VAEmailAddress & ";"
        Dim myResult As String = post_text_to_web(VAURL & "VA/getJobList.aspx", myPostString.ToString())

        ' The server may return "ERROR" or an empty string; in either case the grid is still bound
        ' to the now empty table.
        If myResult <> "ERROR" And myResult <> "" Then

            ' Each job is one "<BR>"-separated line of ";"-separated fields, read by position: 0
            ' ID, 2 cargo, 3 type, 4 distance, 5 and 6 ICAOs, 7 fee, 8 expiry, 9 quantity, 11
            ' amount subtracted from quantity, 14 added by, 16 status, 18 and 19 cities.
            Dim myResultLines() As String = Split(myResult, "<BR>")

            For i As Integer = 0 To myResultLines.Count - 1

                If myResultLines(i) <> "" Then

                    Dim myResultData() As String = Split(myResultLines(i), ";")

                    Dim myFromICAO As String = myResultData(5)
                    Dim myToICAO As String = myResultData(6)

                    Dim myDepAirport As New Airport(myFromICAO)
                    Dim myArrAirport As New Airport(myToICAO)

                    Dim myValidData As Boolean = True

                    ' A job is dropped when either airport has a zero latitude or longitude, so
                    ' every route drawn on the map has two known endpoints.
                    If myDepAirport.Lat = 0 Or myDepAirport.Lon = 0 Or myArrAirport.Lat = 0 Or myArrAirport.Lon = 0 Then myValidData = False

                    If myValidData = True Then
                        Dim myNewRow As DataRow = myJobTable.NewRow
                        myNewRow("ID") = CInt(myResultData(0))
                        myNewRow("From ICAO") = myResultData(5) 'from
                        myNewRow("From City") = myResultData(18) 'from
                        myNewRow("To ICAO") = myResultData(6) 'to
                        myNewRow("To City") = myResultData(19) 'to
                        myNewRow("Distance") = myResultData(4) 'distance
                        myNewRow("Cargo") = myResultData(2) 'Cargo
                        myNewRow("CargoType") = CInt(myResultData(3))
                        myNewRow("Quantity") = CDbl(myResultData(9)) 'quantity
                        ' For example, a quantity of 1000 with 250 in field 11 gives Remaining
                        ' 750.
                        myNewRow("Remaining") = CDbl(myResultData(9)) - CDbl(myResultData(11))
                        myNewRow("Fee") = CDbl(myResultData(7)) 'fee
                        myNewRow("Expiry - UTC") = CDate(myResultData(8)) 'Expiry
                        myNewRow("Added By") = myResultData(14) 'Added by
                        myNewRow("Status") = myResultData(16) 'status

                        myJobTable.Rows.Add(myNewRow)
                    End If

                End If

            Next

        End If

        jobGrid.DataSource = myJobTable

        ' ID, Status and CargoType stay in the table for lookups but are hidden from the user.
        GridView1.Columns("ID").Visible = False
        GridView1.Columns("Status").Visible = False
        GridView1.Columns("CargoType").Visible = False

        GridView1.BestFitColumns()

        draw_paths()

        'tick
        myPostString = myVAPilot.VAUserName & ";" & myVAPilot.VAUserPassword & ";" & myVAPilot.VAEmailAddress & ";" & myVAPilot.VACompanyID.ToString() & ";"
        myPostString = post_text_to_web(VAURL & "VA/POST/tick.aspx", myPostString)

    End Sub

    Sub draw_paths()

        Map1.Overlays(0).Routes.Clear()
        Map1.Overlays(1).Routes.Clear()
        Map1.Overlays(2).Routes.Clear()

        ' Each route is drawn from the grid's visible rows, in grid order, using the job ID as its
        ' tag.
        For i As Integer = 0 To GridView1.RowCount - 1

            GMap_draw_path(GridView1.GetRowCellValue(i, "To ICAO"), GridView1.GetRowCellValue(i, "From ICAO"), GridView1.GetRowCellValue(i, "ID"), Map1, False, False, False, "")

        Next

    End Sub

    Sub populate_job_detail(myID As Integer)

        ' ID 0 means no job is focused, so the detail text and labels are reset to placeholders.
        If myID = 0 Then

            txtJobDetailDesc.Text = ""
            lblExpiry.Text = "00:00:00"
            lblFee.Text = "0,000.00"

        Else

            'for is quicker
            Dim i As Integer = 0
            Dim myRow As DataRow

            ' Finds the table row whose ID matches by scanning the rows.
            For i = 0 To myJobTable.Rows.Count - 1

                myRow = myJobTable.Rows(i)

                If myRow("ID") = myID Then Exit For

            Next

            Dim myFromICAO As String = myRow("From ICAO")
            Dim myToICAO As String = myRow("To ICAO")
            Dim myDesc As String = ""

            myDesc = "From: " + myFromICAO + ", " & myRow("From City")
            myDesc &= vbCrLf
            myDesc = myDesc + "To: " + myToICAO + ", " & myRow("To City")

            myDesc &= vbCrLf & vbCrLf
            myDesc += ("Cargo: " & myRow("Quantity").ToString() & " lbs of " & myRow("Cargo").ToString())

            myDesc &= vbCrLf & vbCrLf
            myDesc += "Expires: " + CDate(myRow("Expiry - UTC")).ToString()

            txtJobDetailDesc.Text = myDesc

            Dim myDepAirport As New Airport(myFromICAO)
            Dim myArrAirport As New Airport(myToICAO)

            ' Airport information from GetInfo is appended under the job summary for both ends of
            ' the route.
            txtJobDetailDesc.Text = txtJobDetailDesc.Text & vbCrLf & vbCrLf & "Departure Information: " & vbCrLf & myDepAirport.GetInfo(False, False)
            txtJobDetailDesc.Text = txtJobDetailDesc.Text & vbCrLf & vbCrLf & "Arrival Information: " & vbCrLf & myArrAirport.GetInfo(False, False)

            lblFee.Text = FormatCurrency(myRow("Fee"), 2)

            Dim myExpiryDate As Date = CDate(myRow("Expiry - UTC"))

            update_expiry_value(myExpiryDate)

            ' Also refreshes the lower grid with cargo locations for this same job.
            populate_cargo_loc(myID)

            ' Moves the map to the departure airport.
            Dim newCoord As New GMap.NET.PointLatLng(myDepAirport.Lat, myDepAirport.Lon)
            Map1.Position = newCoord

            Map1.Refresh()

        End If

    End Sub

    Sub populate_cargo_loc(myID As Integer)

        'get cargo delivered to data and
        myCargoLocTable.Clear()

        ' ID 0 binds the cleared, empty table, so the cargo-location grid is emptied.
        If myID = 0 Then
            GridControl1.DataSource = myCargoLocTable
        Else

            'get user profile
            Dim myVAPilot As New Player()

            '<job_reference_id> <companyID> 
            Dim myPostString As String = myID.ToString() & ";" & myVAPilot.VACompanyID.ToString() & ";"
            ' The request sends the job ID and the company ID, and the reply text replaces the
            ' post string.
            myPostString = post_text_to_web(VAURL & "VA/POST/CargoLoc.aspx", myPostString)

            Console.WriteLine("> " & myPostString)

            Dim myResultLines() As String = Split(myPostString, "<BR>")

            For i As Integer = 0 To myResultLines.Count - 1

                ' The line that is exactly "OK" and lines with fewer than six fields are skipped.
                ' Every other line is parsed, using fields 3 and 5.
                If myResultLines(i) <> "OK" AndAlso Split(myResultLines(i), ";").Length > 5 Then

                    Dim myResultData() As String = Split(myResultLines(i), ";")

                    Dim myRowData As DataRow = myCargoLocTable.NewRow
                    myRowData("Airport ICAO") = myResultData(3)
                    ' Field 5 arrives as text and is converted to the column's Double type when it
                    ' is assigned.
                    myRowData("Quantity") = myResultData(5)

                    myCargoLocTable.Rows.Add(myRowData)

                End If

            Next

            GridControl1.DataSource = myCargoLocTable

        End If

    End Sub

    ''' <summary>
    ''' Shows the time left until the UTC expiry as days, hours and minutes, and colours the label
    ''' by urgency.
    ''' </summary>
    Sub update_expiry_value(ExpiryDate)

        ' Now is converted to UTC so that it matches the expiry column, which holds UTC times.
        Dim myDiff As Long = DateAndTime.DateDiff(DateInterval.Minute, Date.Now.ToUniversalTime(), CDate(ExpiryDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        ' For example, 1500 minutes gives 1 day, floor(60/60) = 1 hour and 0 minutes, shown as "1d
        ' 1h 0m". For -30 minutes, floor gives -1 day, 23 hours and 30 minutes.
        Dim myDays = Math.Floor(myDiff / (60 * 24))
        Dim myHours = Math.Floor((myDiff - (myDays * 60 * 24)) / 60)
        Dim myMinutes = Math.Floor(myDiff - (myDays * 60 * 24) - (myHours * 60))

        lblExpiry.Text = myDays.ToString() & "d " & myHours.ToString() & "h " & myMinutes.ToString & "m"

        ' Less than 720 minutes (12 hours) left, including expired jobs, turns the label red;
        ' otherwise it is green.
        If myDiff < 12 * 60 Then
            lblExpiry.ForeColor = Color.Red
        Else
            lblExpiry.ForeColor = Color.Green
        End If

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        ' Focusing a row refreshes the details, highlights that job's route and positions the map
        ' on its departure airport.
        populate_job_detail(GridView1.GetFocusedRowCellValue("ID"))
        GMap_highlight_Path(GridView1.GetFocusedRowCellValue("ID"), Map1, True)
        Dim myICAO As String = GridView1.GetFocusedRowCellValue("From ICAO")
        GMap_Position_Airport(myICAO, Map1)

    End Sub

    Private Sub btnCancelJob_Click(sender As Object, e As EventArgs) Handles btnCancelJob.Click

        Dim myID As Integer = GridView1.GetFocusedRowCellValue("ID")

        ' Does nothing when no job is focused.
        If myID = 0 Then Exit Sub

        Dim cCancelled As Boolean = VA_Cancel_Job(myID)

        If cCancelled Then

            populate_VA_jobs()

            ' Cancelling a job also reloads the events form, but only if that form is open.
            If isMyVAEventsOpen Then myVAEvents.populate_VA_Events()

        End If

    End Sub

    Private Sub btnAcceptJob_Click(sender As Object, e As EventArgs) Handles btnAcceptJob.Click

        Dim myVACargoJobID As Integer = GridView1.GetFocusedRowCellValue("ID")
        ' The first argument is 0 and the second is the focused job's ID.
        Dim cOK As Boolean = VA_cargo_do_fly_now(0, myVACargoJobID)

    End Sub

    Private Sub frmVACargoJobs_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isMyVACargoJobsOpen = False
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_VA_jobs()
    End Sub

    Private Sub Map1_OnRouteClick(item As GMapRoute, e As MouseEventArgs) Handles Map1.OnRouteClick

        ' Routes whose tag starts with "p" are not job routes and are ignored; any other tag is
        ' read as a job ID.
        If Strings.Left(item.Tag, 1) = "p" Then Exit Sub

        Dim myVACargoJobID As Integer = item.Tag

        For i As Integer = 0 To GridView1.RowCount - 1

            If GridView1.GetRowCellValue(i, "ID") = myVACargoJobID Then

                ' Focusing the matching row raises FocusedRowChanged, which updates the details
                ' and the map.
                GridView1.FocusedRowHandle = i

                Dim myCargoJob As New CargoJob(myVACargoJobID)
                ' Overlay 2 is cleared and the clicked job's route is redrawn there, with the
                ' sixth flag set to True, unlike in draw_paths.
                Map1.Overlays(2).Routes.Clear()
                GMap_draw_path(myCargoJob.ToICAO, myCargoJob.FromICAO, myVACargoJobID, Map1, False, True, False, "")

            End If

        Next

    End Sub
End Class
