''' <summary>
''' Shows the player's virtual airline contract jobs in a grid and on a GMap map, along with the
''' company's bases and fleet. On load it reads the company ID and prepares the map. It then defines
''' three DataTables and fills them from text pages fetched from the VA web service. Along the way
''' it draws blue base markers, aircraft markers and one dashed route per job. Jobs are bound to
''' jobGrid, and populate_map, Position_First_VA_Base and the focused-row handler all read through
''' GridView1, so binding must come first. Selecting a row finds the job by ID in myjobTable and
''' fills the detail text, fee and expiry countdown, then re-centres the map.
''' </summary>
Public Class frmVAContractJobs

    ''' <summary>
    ''' One row per contract job, rebuilt by populate_jobs. It is the grid's data source and the
    ''' lookup table for populate_job_detail.
    ''' </summary>
    Private myjobTable As New DataTable
    ''' <summary>
    ''' Company bases, filled only to drive the blue airport markers; it is never bound to a control
    ''' here.
    ''' </summary>
    Private myBaseTable As New DataTable
    ''' <summary>
    ''' Fleet rows are kept only long enough to place aircraft markers. Several numeric-looking
    ''' columns are untyped, so they hold the raw strings.
    ''' </summary>
    Private myFleetTable As New DataTable
    ''' <summary>
    ''' Read once on load and appended as the co= query value in the base and fleet requests.
    ''' </summary>
    Private myCompanyId As Integer

    Private Sub frmVAContractJobs_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '*** FLAG FORM AS NOW BEING CLOSED *** '
        isMyVAContractJobOpen = False
    End Sub

    Private Sub frmVAContractJobs_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The shared flag is set here and cleared in FormClosing, so it stays true for as long as
        ' this form is open.
        isMyVAContractJobOpen = True

        Dim pC As New Player
        myCompanyId = pC.VACompanyID

        ' This must run before populate_bases and populate_fleet, because they draw onto myMap and
        ' populate_fleet indexes Overlays(0).
        Gmap_INIT(myMap)

        ' Columns must exist before any populate call adds rows. The order after it matters too:
        ' populate_jobs binds the grid that populate_map and Position_First_VA_Base then read.
        setup_table()
        populate_bases()
        populate_fleet()
        populate_jobs()
        populate_map()

        ' Despite the name, this centres on the From ICAO of grid row 0, which is the first job's
        ' departure airport.
        Position_First_VA_Base(myMap)
    End Sub

    Public Sub setup_table()
        With myjobTable
            .Columns.Add("ID")
            .Columns.Add("From ICAO")
            .Columns.Add("From City")
            .Columns.Add("To ICAO")
            .Columns.Add("To City")
            .Columns.Add("Distance", GetType(Integer))
            .Columns.Add("Cargo")
            .Columns.Add("CargoType", GetType(Integer))
            .Columns.Add("Quantity", GetType(Double))
            .Columns.Add("Fee", GetType(Double))
            .Columns.Add("Expiry", GetType(Date))
        End With

        With myBaseTable
            .Columns.Add("ICAO")
            .Columns.Add("Name")
            .Columns.Add("City")
            .Columns.Add("State")
            .Columns.Add("Country")
        End With

        With myFleetTable
            .Columns.Add("ID")
            .Columns.Add("Description")
            .Columns.Add("Registry")
            .Columns.Add("FS Aircraft")
            .Columns.Add("FS Manufacturer")
            .Columns.Add("FS Variation")
            .Columns.Add("FS Type")
            .Columns.Add("Current Loc")
            .Columns.Add("In Use")
            .Columns.Add("Config")
            .Columns.Add("Aircraft Condition", GetType(Integer)) '0-100%'
            .Columns.Add("Cruise Speed")
            .Columns.Add("MTOW")
            .Columns.Add("Empty Weight")
            .Columns.Add("Fuel Capacity LBS")
            .Columns.Add("Fuel Current LBS")
            .Columns.Add("Range")
        End With

    End Sub
   
    Public Sub populate_jobs()

        ' Clearing first means a repeat call replaces the job rows instead of appending
        ' duplicates.
        myjobTable.Clear()

        Dim mywebstring As String = get_text_from_web(VAURL & "VA/getContractJobList.aspx")
        ' Records are separated by "<BR>" and fields by ";". Empty segments, such as one after a
        ' trailing "<BR>", are skipped by the check below.
        Dim pBases() As String = Split(mywebstring, "<BR>")
        For i As Integer = 0 To pBases.Count - 1
            If pBases(i) <> "" Then
                Dim pInfo() As String = Split(pBases(i), ";")

                'ID;cargo_desc;cargo_type;dist;FromIcao;ToIcao;fromCity;toCty;fee;expiry;qty

                Dim newRow As DataRow = myjobTable.NewRow
                ' Fields are taken by position from the layout in the comment above, not in column
                ' order. ID, distance and cargo type go through CInt, quantity and fee through
                ' CDbl, and expiry through CDate.
                newRow("ID") = CInt(pInfo(0))

                newRow("From ICAO") = pInfo(4)
                newRow("From City") = pInfo(6)

                newRow("To ICAO") = pInfo(5)
                newRow("To City") = pInfo(7)

                newRow("Distance") = CInt(pInfo(3))
                newRow("Cargo") = pInfo(1)

                newRow("CargoType") = CInt(pInfo(2))
                newRow("Quantity") = CDbl(pInfo(10))

                newRow("Fee") = CDbl(pInfo(8))
                newRow("Expiry") = CDate(pInfo(9))

                myjobTable.Rows.Add(newRow)

            End If

        Next

        ' Binding here is what makes GridView1 rows available to populate_map and to the
        ' focused-row handler.
        jobGrid.DataSource = myjobTable
    End Sub

    Public Sub populate_map()
        'go through the table and grab every job, draw line on map'
        Dim i As Integer
        ' This walks the grid view's rows rather than myjobTable, so the routes follow the rows
        ' the view currently exposes.
        For i = 0 To GridView1.RowCount - 1
            GMap_draw_path(CStr(GridView1.GetRowCellValue(i, "To ICAO")), CStr(GridView1.GetRowCellValue(i, "From ICAO")), CInt(GridView1.GetRowCellValue(i, "ID")), myMap)
        Next
    End Sub

    Public Sub Position_First_VA_Base(ByVal mymap As GMap.NET.WindowsForms.GMapControl)
        ' Row 0 of the grid is read here. The map only moves when that ICAO is not empty.
        Dim myicao As String = CStr(GridView1.GetRowCellValue(0, "From ICAO"))

        If myicao <> "" Then
            Dim latlon As New GMap.NET.PointLatLng(Airport_Get_lat(myicao), Airport_Get_Lon(myicao))
            mymap.Position = latlon
            mymap.Refresh()
        End If
       
    End Sub

    Public Sub populate_bases()
        'get our bases list'
        myBaseTable.Clear()
        ' The base list is one ";"-separated string of tokens. Each non-empty token is handed to
        ' the Airport constructor, and the row copies that object's properties.
        Dim mywebstring As String = get_text_from_web(VAURL & "VA/GetBaseList.aspx?co=" & myCompanyId)

        Dim pBases() As String = Split(mywebstring, ";")
        For i As Integer = 0 To pBases.Count - 1
            If pBases(i) <> "" Then
                Dim pAp As New Airport(pBases(i))
                Dim newRow As DataRow = myBaseTable.NewRow

                newRow("ICAO") = pAp.ICAO
                newRow("Name") = pAp.Name
                newRow("City") = pAp.City
                newRow("State") = pAp.State
                newRow("Country") = pAp.Country

                myBaseTable.Rows.Add(newRow)
            End If
        Next

        ' Every base gets a "Blue" marker once the whole table is built.
        For Each row In myBaseTable.Rows
            'draw bases as ICAO markers'
            Gmap_Draw_Airport(row("ICAO"), myMap, "Blue")
        Next
    End Sub

    Public Sub populate_fleet()

        ' The fleet text uses the same "<BR>" and ";" layout as jobs, but with at least 25 fields
        ' per record, since index 24 is read. Manufacturer is always blank and cruise speed is
        ' always 0.
        myFleetTable.Clear()
        'get the fleet list from web'
        Dim mywebstring As String = get_text_from_web(VAURL & "VA/GetFleetList.aspx?co=" & myCompanyId)

        Dim pFleet() As String = Split(mywebstring, "<BR>")
        For i As Integer = 0 To pFleet.Count - 1
            If pFleet(i) <> "" Then
                Dim pInfo() As String = Split(pFleet(i), ";")
                Dim newRow As DataRow = myFleetTable.NewRow
                newRow("ID") = pInfo(0)
                newRow("Description") = pInfo(2)
                newRow("Registry") = pInfo(3)
                newRow("FS Aircraft") = pInfo(6)
                newRow("FS Manufacturer") = ""
                newRow("FS Variation") = pInfo(5)
                newRow("FS Type") = pInfo(4)

                newRow("Current Loc") = pInfo(24)
                newRow("In Use") = pInfo(17)
                newRow("Config") = pInfo(23)

                ' Condition is the only fleet field converted to a number. It is stored as
                ' Integer, with the column noted as 0-100%.
                newRow("Aircraft Condition") = CInt(pInfo(14))
                newRow("Cruise Speed") = 0
                newRow("MTOW") = pInfo(7)
                newRow("Empty Weight") = pInfo(8)
                newRow("Fuel Capacity LBS") = pInfo(9)
                newRow("Fuel Current LBS") = pInfo(15)

                newRow("Range") = pInfo(10)

                myFleetTable.Rows.Add(newRow)
            End If
        Next
        
        ' For each aircraft this scans every marker in the first overlay for one tagged "F"
        ' followed by the aircraft ID. The aircraft is drawn only when no such marker exists.
        For Each row In myFleetTable.Rows
            'check if any of the fleet listed is already drawn in our FS markers'
            Dim myresult = myMap.Overlays(0).Markers
            Dim myFound As Boolean = False
            For Each mm As GMap.NET.WindowsForms.GMapMarker In myresult
                If mm.Tag = "F" & (row("ID").ToString) Then '!' = FS, F = VA Fleet.'
                    myFound = True
                End If
            Next

            If myFound = False Then
                'we have a Fleet record in VA but no FS record so create it'
                Dim myicao As Object = row("Current Loc")
                Gmap_Draw_Airport(myicao, myMap)
                Dim _custommarker_ As GMapMarker_Custom = New GMapMarker_Custom(New GMap.NET.PointLatLng(Airport_Get_lat(myicao), Airport_Get_Lon(myicao)), "Aircraft", (row("Description")), 0)

                _custommarker_.ToolTipText = row("Description") & " - " & row("Registry")
                ' New aircraft markers are tagged "!" plus the aircraft ID, and the tooltip shows
                ' description and registry.
                _custommarker_.Tag = "!" & (row("ID").ToString)
                myMap.Overlays(0).Markers.Add(_custommarker_)

            End If
        Next

    End Sub

    ''' <summary>
    ''' populate_map passes the job's To ICAO first, so toICAO receives the destination and fromICAO
    ''' the departure.
    ''' </summary>
    Public Function GMap_draw_path(ByVal toICAO As String, ByVal fromICAO As String, ByVal myJobId As Integer, ByVal myMap As GMap.NET.WindowsForms.GMapControl) As GMap.NET.WindowsForms.GMapRoute
        'flag something is wrong if toICAO = frmICAO'

        'draw the two airport marker first'
        Gmap_Draw_Airport(fromICAO, myMap)
        Gmap_Draw_Airport(toICAO, myMap)

        ' Both airport markers are drawn even when the endpoints match. In that case no route is
        ' added and Nothing is returned.
        If fromICAO = toICAO Then Return Nothing 'don't draw same place'

        'the routine for the XYZ intercept calculations are based on following website'
        'http://www.geospatialmethods.org/spheres/GCDXIntermediate.html'
        With myMap
            Dim points As New List(Of GMap.NET.PointLatLng)

            'get the actual locations'
            Dim fromLocation As GMap.NET.PointLatLng = New GMap.NET.PointLatLng(Airport_Get_lat(fromICAO), Airport_Get_Lon(fromICAO))
            Dim toLocation As GMap.NET.PointLatLng = New GMap.NET.PointLatLng(Airport_Get_lat(toICAO), Airport_Get_Lon(toICAO))
            Dim i As Integer = 0
            Dim _route As GMap.NET.WindowsForms.GMapRoute
            Dim myfound As Boolean = False

            points.Add(fromLocation)
            Dim dAngularDistance As Double = 0
            Dim a As Double = 0
            Dim b As Double = 0
            Dim intermediate_fraction As Double = 0
            Dim latF As Double = rad2deg(fromLocation.Lat)
            Dim lonF As Double = rad2deg(fromLocation.Lng)
            Dim latT As Double = rad2deg(toLocation.Lat)
            Dim lonT As Double = rad2deg(toLocation.Lng)

            ' This computes the angular distance between the two endpoints using the haversine
            ' form, which the interpolation below divides by through Math.Sin.
            dAngularDistance = 2 * Math.Asin(Math.Sqrt(((Math.Sin((latF - latT) / 2)) ^ 2) + Math.Cos(latF) * Math.Cos(latT) * (Math.Sin((lonF - lonT) / 2)) ^ 2))

            intermediate_fraction = 0
            i = 0

            Do
                ' The fraction rises 0.05 per pass. The loop runs for i = 0 to 18, giving 19
                ' intermediate points at fractions 0.05 to 0.95. With the two endpoints, the route
                ' holds 21 points.
                intermediate_fraction = intermediate_fraction + 0.05

                ' Here a and b weight the start and end vectors. At fraction 0.05, a =
                ' sin(0.95d)/sin(d) and b = sin(0.05d)/sin(d), so the point lies near the
                ' departure.
                a = Math.Sin((1 - intermediate_fraction) * dAngularDistance) / Math.Sin(dAngularDistance)


                b = Math.Sin(intermediate_fraction * dAngularDistance) / Math.Sin(dAngularDistance)


                Dim x As Double = a * Math.Cos(latF) * Math.Cos(lonF) + b * Math.Cos(latT) * Math.Cos(lonT)
                Dim y As Double = a * Math.Cos(latF) * Math.Sin(lonF) + b * Math.Cos(latT) * Math.Sin(lonT)
                Dim z As Double = a * Math.Sin(latF) + b * Math.Sin(latT)

                ' The blended x, y, z vector is turned back into latitude and longitude, converted
                ' to degrees for PointLatLng.
                Dim latI As Double = Math.Atan2(z, Math.Sqrt((x ^ 2) + (y ^ 2))) * 180 / Math.PI
                Dim lonI As Double = Math.Atan2(y, x) * 180 / Math.PI


                Dim myintermediatePoint As New GMap.NET.PointLatLng(latI, lonI)
                points.Add(myintermediatePoint)

                i = i + 1
            Loop Until i > 18


            points.Add(toLocation)
            
            _route = New GMap.NET.WindowsForms.GMapRoute(points, myJobId.ToString)
            ' A route between two airports that Base_check_base_owned reports as owned gets
            ' colBaseToBaseColour. Every other route gets colJobLineColour.
            _route.Stroke.Width = 1.0F

            'VA base-to-base, different line color'
            If Base_check_base_owned(fromICAO) = True And Base_check_base_owned(toICAO) = True Then
                _route.Stroke.Color = colBaseToBaseColour
            Else
                _route.Stroke.Color = colJobLineColour
            End If

            _route.Stroke.DashStyle = Drawing2D.DashStyle.Dash
            _route.Name = myJobId.ToString & " " & fromICAO & " -> " & toICAO
            ' The route is named "ID FROM -> TO" and tagged with the job ID. Hit testing is
            ' enabled so the route can respond to the mouse.
            _route.Tag = myJobId

            _route.IsHitTestVisible = True '<--very important'
            .Overlays(0).Routes.Add(_route)

            Return _route

        End With
      

    End Function

    Public Sub populate_job_detail(ByVal myID As Integer)
        'use text info to fill the txtJobDetail text and buttons
        If myID = 0 Then
            ' An ID of 0 resets the detail text, expiry and fee to placeholders and skips the
            ' lookup.
            txtJobDetailDesc.Text = ""
            lblExpiry.Text = "00:00:00"
            lblFee.Text = "0,000.00"
            Exit Sub
        End If
        'display info'
        Dim rowIndex As Integer = 0
        Dim row As DataRow = Nothing

        ' This is a linear search that stops at the first row whose ID matches myID.
        For rowIndex = 0 To myjobTable.Rows.Count - 1
            row = myjobTable.Rows(rowIndex)
            If row("ID") = myID Then
                'found one'
                Exit For
            End If
        Next

        'show details'
        Dim fromICAO As String = row("From ICAO")
        Dim toICAO As String = row("To ICAO")

        Dim myDetail As String = ""
        myDetail = "From: " & fromICAO & ", " & row("From City")
        myDetail = myDetail & vbNewLine
        myDetail = myDetail & "To: " & toICAO & ", " & row("To City")
        myDetail = myDetail & vbNewLine & vbNewLine
        myDetail = myDetail & "Cargo: " & row("Quantity").ToString & " lbs of " & row("Cargo").ToString
        myDetail = myDetail & vbNewLine & vbNewLine
        ' The text is built in a fixed order: route, cargo quantity in lbs, and expiry. Airport
        ' GetInfo blocks for departure and arrival are then appended.
        myDetail = myDetail & "Expires: " & CDate(row("Expiry")).ToString

        txtJobDetailDesc.Text = myDetail

        'grab airport information of from and to'
        Dim ap1 As New Airport(fromICAO)
        Dim ap2 As New Airport(toICAO)

        txtJobDetailDesc.Text = txtJobDetailDesc.Text & vbNewLine & vbNewLine & "Departure Information: " & vbNewLine & ap1.GetInfo
        txtJobDetailDesc.Text = txtJobDetailDesc.Text & vbNewLine & vbNewLine & "Arrival Information: " & vbNewLine & ap2.GetInfo

        ' The fee is shown as currency with two decimals, and the expiry countdown is refreshed
        ' from the same row.
        lblFee.Text = FormatCurrency(row("Fee"), 2)
        Dim myExpiry As Date = CDate(row("Expiry"))
        update_expiry_value(myExpiry)

        'center the map on the fromICAO'
        Dim latlon As New GMap.NET.PointLatLng(Airport_Get_lat(fromICAO), Airport_Get_Lon(fromICAO))
        myMap.Position = latlon
        myMap.Refresh()

    End Sub
  
    Public Sub update_expiry_value(ExpiryDate As Object)
        ' The time left is counted in whole minutes and split into days, hours and minutes with
        ' Math.Floor. For example, 1530 minutes gives 1d, then (1530-1440)/60 = 1h, then 30m.
        Dim mydifference As Long = DateDiff(DateInterval.Minute, Now, ExpiryDate)
        Dim mydays = Math.Floor(mydifference / (24 * 60))
        Dim myhours = Math.Floor((mydifference - (mydays * 24 * 60)) / 60)
        Dim myminutes = Math.Floor(mydifference - (mydays * 24 * 60) - (myhours * 60))
        lblExpiry.Text = mydays.ToString & "d " & myhours.ToString & "h " & myminutes.ToString & "m"

        ' Anything under 720 minutes (12 hours) is shown in red. An already expired job stays red
        ' and floors to a negative day count: -30 minutes shows "-1d 23h 30m".
        If mydifference < 12 * 60 Then
            lblExpiry.ForeColor = Color.Red
        Else
            lblExpiry.ForeColor = Color.Green
        End If

    End Sub

    ''' <summary>
    ''' Every change of the focused row reloads the details from that row's ID cell.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        'show job details'
        populate_job_detail(GridView1.GetFocusedRowCellValue("ID"))
    End Sub

End Class
