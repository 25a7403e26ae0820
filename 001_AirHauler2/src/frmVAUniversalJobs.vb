' Shows open universal cargo jobs from the VA web service in a grid and on a GMap map, and lets
' the user accept one either for the VA (isNonVA False) or for the player's own company (isNonVA
' True). Load and redraw_map run the same sequence: VA bases and fleet when there is a company,
' then populate_jobs, which fills myjobTable and binds it to the grid, then airport markers and
' job routes. Selecting a grid row, clicking a job route and clicking a base marker all end in
' populate_job_detail through the grid's focused row. setup_table must run once before any
' populate method, because each of them writes into the columns it creates.
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Drawing.Drawing2D
Imports GMap.NET.MapProviders
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.Reflection
Imports System.Collections.Generic
Imports System.ComponentModel


Public Class frmVAUniversalJobs
    ''' <summary>
    ''' Downloaded jobs, bound to jobGrid and searched by ID in draw_all, populate_job_detail and
    ''' do_accept_job. Untyped columns are strings, so ID is stored as text and compared with
    ''' integers through VB conversion.
    ''' </summary>
    Dim myjobTable As New DataTable
    Dim myBaseTable As New DataTable
    Dim myFleetTable As New DataTable
    ''' <summary>
    ''' VA company ID, read from Player on load and on redraw; sent as the co value for the base and
    ''' fleet downloads.
    ''' </summary>
    Dim myCompanyId As Integer
    ''' <summary>
    ''' Set while populate_jobs rebinds the grid, so FocusedRowChanged does not load details for
    ''' rows that are being replaced.
    ''' </summary>
    Dim isPopulating As Boolean = False
    ''' <summary>
    ''' Set on closing so populate_map, which pumps messages with DoEvents, stops drawing once the
    ''' form is closing.
    ''' </summary>
    Dim ExitSignal As Boolean = False
    ''' <summary>
    ''' Chooses which global open flag is kept, which accept button and checkboxes are shown, and
    ''' which map layers are drawn.
    ''' </summary>
    Dim isNonVA As Boolean = False
    Sub New(nonVA As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        isNonVA = nonVA
    End Sub
    ''' <summary>
    ''' Clears the global open flag for this mode, so other code can tell that this window is gone.
    ''' </summary>
    Private Sub frmVAUniversalJobs_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If isNonVA Then
            isMyUniversalCoOpen = False
        Else
            isMyUniversalOpen = False
        End If

        ExitSignal = True

    End Sub


    ''' <summary>
    ''' Order matters: setup_table runs before populate_jobs, and populate_jobs runs before
    ''' populate_airports and Position_First_VA_Base, because both read the grid rows.
    ''' </summary>
    Private Sub frmVAUniversalJobs_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If isNonVA Then
            isMyUniversalCoOpen = True
        Else
            isMyUniversalOpen = True
        End If
        Dim myplayer As New Player
        myCompanyId = myplayer.VACompanyID

        Gmap_INIT(myMap)

        setup_table()


        ' Base and pilot layers are offered only in company mode; VA mode hides their checkboxes.
        If isNonVA Then


        Else
            chkDrawBases.Visible = False
            chkDrawPilots.Visible = False
        End If

        ' In VA mode with a company, company bases (blue) and fleet markers are loaded. In VA mode
        ' without a company btnAcceptJob is hidden. Company mode always shows it.
        If Not isNonVA Then
            If myplayer.VACompanyID > 0 Then
                Console.WriteLine("Universal - Start Bases: " & Now.ToLongTimeString)
                populate_bases()
                Console.WriteLine("Universal - Start Fleet: " & Now.ToLongTimeString)
                populate_fleet()
                Console.WriteLine("Universal - Start Jobs: " & Now.ToLongTimeString)
                Console.WriteLine("Universal - Start Position: " & Now.ToLongTimeString)


            Else
                btnAcceptJob.Visible = False
            End If
        Else
            btnAcceptJob.Visible = True
        End If

        populate_jobs()
        If Not isNonVA AndAlso myplayer.VACompanyID > 0 Then Position_First_VA_Base(myMap)
        Console.WriteLine("Universal - Start Map: " & Now.ToLongTimeString)
        populate_airports()
        If chkDrawJobs.Checked Then draw_all()


        ' In VA mode the base and pilot branches draw nothing.
        If chkDrawBases.Checked Then

            If isNonVA Then
                Gmap_Draw_Bases(myMap, True)
            Else

            End If
        End If

        If chkDrawPilots.Checked Then

            If isNonVA Then

                GMap_Draw_ALL_Aircraft(myMap, 0, False, 0, True)
                GMap_Draw_ALL_Pilots(myMap, 0, True)


            Else

            End If


        End If

        ' Rows(0) throws when no jobs were loaded, and the empty Catch then skips detail loading.
        ' VA users without a company see their local bases, and the map is centred on the first
        ' job's departure instead of a VA base.
        Try
            Dim myRow As DataRow

            myRow = myjobTable.Rows(0)

            If Not isNonVA Then
                If myplayer.VACompanyID = 0 Then
                    populate_player_bases()
                    GMap_Position_Airport(myRow("From ICAO"), myMap)
                End If

            End If


            populate_job_detail(myRow("ID"))
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Clears the map and rebuilds the job list and every layer by repeating Load's steps; the
    ''' layer and filter checkboxes call it. Unlike Load, it centres on the first VA base only after
    ''' all layers are drawn, and it does not load job details.
    ''' </summary>
    Sub redraw_map()
        Dim myplayer As New Player
        myCompanyId = myplayer.VACompanyID
        Me.myMap.SuspendLayout()
        Gmap_clear(Me.myMap)




        If Not isNonVA Then
            If myplayer.VACompanyID > 0 Then
                Console.WriteLine("Universal - Start Bases: " & Now.ToLongTimeString)
                populate_bases()
                Console.WriteLine("Universal - Start Fleet: " & Now.ToLongTimeString)
                populate_fleet()
                Console.WriteLine("Universal - Start Jobs: " & Now.ToLongTimeString)
                Console.WriteLine("Universal - Start Position: " & Now.ToLongTimeString)


            Else
                btnAcceptJob.Visible = False
            End If
        Else
            btnAcceptJob.Visible = True
        End If



        populate_jobs()
        Console.WriteLine("Universal - Start Map: " & Now.ToLongTimeString)
        populate_airports()
        If chkDrawJobs.Checked Then draw_all()


        If chkDrawBases.Checked Then

            If isNonVA Then
                Gmap_Draw_Bases(Me.myMap, True)
            Else

            End If
        End If

        If chkDrawPilots.Checked Then

            If isNonVA Then

                GMap_Draw_ALL_Aircraft(Me.myMap, 0, False, 0, True)
                GMap_Draw_ALL_Pilots(Me.myMap, 0, True)

            Else

            End If


        End If

        If Not isNonVA AndAlso myplayer.VACompanyID > 0 Then Position_First_VA_Base(Me.myMap)

        Me.myMap.ResumeLayout()
    End Sub
    ''' <summary>
    ''' Draws one route per row of myjobTable. GMap_draw_path skips a job whose route already
    ''' exists, so repeated calls add no duplicates.
    ''' </summary>
    Sub draw_all()
        Dim count As Integer = 0

        Dim myRow As DataRow
        For count = 0 To myjobTable.Rows.Count - 1

            myRow = myjobTable.Rows(count)

            GMap_draw_path(myRow("From ICAO"), myRow("To ICAO"), myRow("ID"), Me.myMap)
        Next
    End Sub
    ''' <summary>
    ''' Must run only once per form instance, because Columns.Add throws for a name that already
    ''' exists. Columns without a type default to String.
    ''' </summary>
    Public Sub setup_table()

        With myjobTable
            .Columns.Add("ID")
            .Columns.Add("From ICAO")
            .Columns.Add("From City")
            .Columns.Add("From Country")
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
            .Columns.Add("Aircraft Condition", GetType(Integer))

            .Columns.Add("Cruise Speed")
            .Columns.Add("MTOW")
            .Columns.Add("Empty Weight")
            .Columns.Add("Fuel Capacity LBS")
            .Columns.Add("Fuel Current LBS")
            .Columns.Add("Range")

        End With
    End Sub
    Sub populate_jobs()
        isPopulating = True
        ' Collects the ICAOs of active local bases and fleet locations, plus VA bases when chkBase
        ' is checked, to use as the base filter.
        Dim myStartingICAOList As New List(Of String)
        ' Each location found below widens a longitude band by 3 degrees on either side. Both
        ' bounds start at 0, so the band always includes longitude 0: bases at 10 and 20 give min
        ' 0 (7 is not below 0) and max 23, so "0;23;" is sent.
        Dim myminlon As Double = 0
        Dim mymaxlon As Double = 0
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT BaseICAO FROM Base WHERE BaseInactive = 0", myConnection)
        Dim myADODR As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader

        Do While myADODR.Read
            Dim mylon As Double = Airport_Get_Lon(myADODR("BaseICAO"))
            If mylon - 3 < myminlon Then myminlon = mylon - 3
            If mylon + 3 > mymaxlon Then mymaxlon = mylon + 3
            myStartingICAOList.Add((myADODR("BaseICAO")))
        Loop
        myADODR.Close()

        ' Reuses the open connection and command for fleet locations; every aircraft location
        ' widens the band in the same way as a base.
        myCommand.CommandText = "SELECT FleetLocation FROM Fleet"
        myADODR = myCommand.ExecuteReader

        Do While myADODR.Read
            Dim mylon As Double = Airport_Get_Lon(myADODR("FleetLocation"))
            If mylon - 3 < myminlon Then myminlon = mylon - 3
            If mylon + 3 > mymaxlon Then mymaxlon = mylon + 3
            myStartingICAOList.Add((myADODR("FleetLocation")))
        Loop
        myADODR.Close()
        myConnection.Close()

        ' With the base filter on, VA bases from the web service also count as job endpoints; the
        ' first ';' field of each '<BR>' record is taken as the ICAO. An "ERROR" or empty reply
        ' adds nothing.
        If chkBase.Checked Then

            Dim myValues As String = ""
            Dim myplayer As New Player

            myValues = myplayer.VACompanyID & ";" & myplayer.VAEmailAddress & ";" & myplayer.VAUserPassword & ";" & myplayer.VAEmailAddress & ";"

            Dim results As String = post_text_to_web(VAURL & "VA/GetBaseList.aspx", myValues.ToString())
            'Parse table

            If results <> "ERROR" And results <> "" Then
                Dim myList() As String = Split(results, "<BR>")

                Dim count As Integer = 0
                For count = 0 To myList.Count - 1
                    If myList(count) <> "" Then
                        Dim myRowValue() As String = Split(myList(count), ";")

                        myStartingICAOList.Add(myRowValue(0))


                    End If
                Next
            End If
        End If
        Dim results2 As String
        Dim myresults2 As String
        results2 = myminlon.ToString & ";" & mymaxlon.ToString & ";"

        ' Cleared before the download, so an empty reply leaves an empty grid rather than old
        ' jobs.
        myjobTable.Clear()
        Console.WriteLine("Universal - Start Download: " & Now.ToLongTimeString)
        myresults2 = post_text_to_web(VAURL & "VA/getUniversalJobListLoc.aspx", results2)
        Console.WriteLine("Universal - End Download: " & Now.ToLongTimeString)
        ' Each '<BR>' record is a ';' list: 0 ID, 1 cargo, 2 cargo type, 3 distance, 4 from ICAO,
        ' 5 to ICAO, 6 from city, 7 to city, 8 fee, 9 expiry, 10 quantity, 19 from country.
        Dim mylist2() As String = Split(myresults2, "<BR>")

        Dim count2 As Integer = 0
        For count2 = 0 To mylist2.Count - 1
            If mylist2(count2) <> "" Then

                Dim myRowValue2() As String = Split(mylist2(count2), ";")
                Dim myBuild As Boolean = True



                ' A job whose origin or destination does not resolve to a local airport (ID 0) is
                ' dropped, so every listed job can be drawn and detailed.
                Dim myFrom As New Airport(myRowValue2(4))
                If myFrom.ID = 0 Then
                    myBuild = False
                End If
                Dim myTo As New Airport(myRowValue2(5))
                If myTo.ID = 0 Then
                    myBuild = False
                End If

                If myBuild Then
                    Dim bBuild As Boolean = False
                    ' Base filter: a job is kept when either end is in myStartingICAOList; with
                    ' the filter off, every resolvable job is kept.
                    If chkBase.Checked Then
                        If myStartingICAOList.IndexOf(myRowValue2(4)) > -1 Then
                            bBuild = True
                        ElseIf myStartingICAOList.IndexOf(myRowValue2(5)) > -1 Then
                            bBuild = True
                        End If
                    Else
                        bBuild = True
                    End If

                    If bBuild Then
                        Dim myrow3 As DataRow
                        myrow3 = myjobTable.NewRow
                        ' CType parses these fields in the current culture; a value that does not
                        ' parse throws out of populate_jobs.
                        myrow3("ID") = CType(myRowValue2(0), Integer)
                        myrow3("From ICAO") = myRowValue2(4)
                        myrow3("From City") = myRowValue2(6)
                        myrow3("To ICAO") = myRowValue2(5)
                        myrow3("To City") = myRowValue2(7)
                        myrow3("Distance") = CType(myRowValue2(3), Integer)
                        myrow3("Cargo") = myRowValue2(1)
                        myrow3("CargoType") = CType(myRowValue2(2), Integer)
                        myrow3("Quantity") = CType(myRowValue2(10), Double)
                        myrow3("Fee") = CType(myRowValue2(8), Double)
                        myrow3("Expiry") = CType(myRowValue2(9), Date)
                        myrow3("From Country") = myRowValue2(19)
                        myjobTable.Rows.Add(myrow3)
                    End If
                End If


            End If
        Next
        Console.WriteLine("Universal - End Parse: " & Now.ToLongTimeString)
        ' Rebinding resets the grid. ID and CargoType stay in the table for lookups but are hidden
        ' in the view.
        jobGrid.DataSource = myjobTable

        GridView1.Columns("ID").Visible = False
        GridView1.Columns("CargoType").Visible = False
        GridView1.BestFitColumns()
        isPopulating = False
    End Sub
    ''' <summary>
    ''' Draws a red marker at the departure airport of each grid row. DoEvents runs every 100
    ''' markers so the window stays responsive on long lists.
    ''' </summary>
    Sub populate_airports()
        Dim count As Integer = 0
        Dim mycount As Integer = 0
        For count = 0 To GridView1.RowCount - 1
            Gmap_Draw_Airport(GridView1.GetRowCellValue(count, "From ICAO"), Me.myMap, "Red", "", "", False)
            mycount = mycount + 1
            If mycount >= 100 Then
                Application.DoEvents()
                mycount = 0
            End If
        Next

    End Sub

    ''' <summary>
    ''' Draws each grid row's route and calls DoEvents after every row, logging working set and
    ''' paged memory in K. FormClosing can run inside DoEvents and sets ExitSignal, which ends the
    ''' loop early.
    ''' </summary>
    Sub populate_map()
        Dim count As Integer = 0
        For count = 0 To GridView1.RowCount - 1

            GMap_draw_path(GridView1.GetRowCellValue(count, "From ICAO"), GridView1.GetRowCellValue(count, "To ICAO"), GridView1.GetRowCellValue(count, "ID"), Me.myMap)


            Dim scProcess As Process = Process.GetCurrentProcess()
            Dim myMemory As String = _
            "Mem Usage: " & _
            scProcess.WorkingSet / 1024 & _
            " K" & vbCrLf & _
            "Paged Memory: " & _
            scProcess.PagedMemorySize / 1024 & _
            " K"


            Application.DoEvents()
            Console.WriteLine("Draw: " & count.ToString & "  " & myMemory)
            If ExitSignal Then Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Centres the map on the departure of grid row 0. With no rows the cell value is Nothing,
    ''' which VB compares equal to "", so the map is left unchanged.
    ''' </summary>
    Sub Position_First_VA_Base(ByVal mymap As GMapControl)
        Dim myStartAP As String = GridView1.GetRowCellValue(0, "From ICAO")
        If myStartAP <> "" Then
            Dim myNew As New PointLatLng(Airport_Get_lat(myStartAP), Airport_Get_Lon(myStartAP))

            mymap.Position = myNew
            mymap.Refresh()


        End If
    End Sub
    ''' <summary>
    ''' Fetches the company's bases as one ';'-separated list of ICAOs with no '&lt;BR&gt;' records.
    ''' It fills myBaseTable through Airport lookups and then draws each base in blue; a marker that
    ''' fails to draw is skipped silently.
    ''' </summary>
    Sub populate_bases()
        myBaseTable.Clear()
        Dim results As String = get_text_from_web(VAURL & "VA/GetBaseList.aspx?co=" & myCompanyId)
        Dim mylist() As String = Split(results, ";")
        Dim count As Integer = 0
        For count = 0 To mylist.Count - 1
            If mylist(count) <> "" Then

                Dim [myBase] As New Airport(mylist(count))
                Dim myrow As DataRow
                myrow = myBaseTable.NewRow
                myrow("ICAO") = [myBase].ICAO
                myrow("Name") = [myBase].Name
                myrow("City") = [myBase].City
                myrow("State") = [myBase].State
                myrow("Country") = [myBase].Country
                myBaseTable.Rows.Add(myrow)

            End If
        Next


        For Each rw In myBaseTable.Rows


            Try
                Gmap_Draw_Airport(rw("ICAO"), myMap, "Blue", "", "", False)

            Catch
            End Try

        Next
    End Sub
    ''' <summary>
    ''' Draws the player's active local bases in blue; Load uses it in VA mode when the player has
    ''' no VA company.
    ''' </summary>
    Sub populate_player_bases()

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT BaseICAO FROM Base WHERE BaseInactive = 0", myConnection)
        Dim myADODR As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader

        Do While myADODR.Read
            Try
                Gmap_Draw_Airport(myADODR("BaseICAO"), myMap, "Blue", "", "", False)

            Catch
            End Try
        Loop
        myADODR.Close()
        myConnection.Close()
    End Sub
    ''' <summary>
    ''' Downloads the company fleet ('&lt;BR&gt;' records, ';' fields) into myFleetTable: 0 ID, 2
    ''' description, 3 registry, 4 type, 5 variation, 6 aircraft, 7 MTOW, 8 empty weight, 9 fuel
    ''' capacity, 10 range, 14 condition, 15 current fuel, 17 in use, 23 config, 24 location. FS
    ''' Manufacturer is set to empty and Cruise Speed to 0.
    ''' </summary>
    Sub populate_fleet()
        myFleetTable.Clear()
        Dim results As String = get_text_from_web(VAURL & "VA/GetFleetList.aspx?co=" & myCompanyId)
        Dim mylist() As String = Split(results, "<BR>")
        Dim count As Integer = 0
        For count = 0 To mylist.Count - 1
            If mylist(count) <> "" Then

                Dim myFleet() As String = Split(mylist(count), ";")
                Dim myrow As DataRow
                myrow = myFleetTable.NewRow
                myrow("ID") = myFleet(0)
                myrow("Description") = myFleet(2)
                myrow("Registry") = myFleet(3)
                myrow("FS Aircraft") = myFleet(6)
                myrow("FS Manufacturer") = ""
                myrow("FS Variation") = myFleet(5)
                myrow("FS Type") = myFleet(4)
                myrow("Current Loc") = myFleet(24)
                myrow("In Use") = myFleet(17)
                myrow("Config") = myFleet(23)
                myrow("Aircraft Condition") = CType(myFleet(14), Integer)
                myrow("Cruise Speed") = 0
                myrow("MTOW") = myFleet(7)
                myrow("Empty Weight") = myFleet(8)
                myrow("Fuel Capacity LBS") = myFleet(9)
                myrow("Fuel Current LBS") = myFleet(15)
                myrow("Range") = myFleet(10)
                myFleetTable.Rows.Add(myrow)
            End If
        Next

        For Each rw In myFleetTable.Rows

            With Me.myMap
                Dim mybooFound As Boolean = False
                ' Scans overlay 0 for a marker tagged 'F' plus the aircraft ID; a new marker is
                ' added only when none is found.
                For Each m As GMap.NET.WindowsForms.GMapMarker In .Overlays(0).Markers
                    If m.Tag = "F" & rw("ID").ToString Then mybooFound = True
                Next

                If mybooFound = False Then
                    'ADD
                    Dim myAC As Object = rw("Current Loc")
                    Gmap_Draw_Airport(myAC, myMap, "", "", "", False)


                    Dim myMarker As New GMapMarker_Custom(New PointLatLng(Airport_Get_lat(myAC), Airport_Get_Lon(myAC)), "Aircraft", rw("Description"), 0)
                    myMarker.ToolTipText = rw("Description") & " - " & rw("Registry")
                    ' The '!' prefix marks aircraft markers, which myMap_OnMarkerClick ignores.
                    myMarker.Tag = "!" & rw("ID").ToString
                    .Overlays(0).Markers.Add(myMarker)
                End If
            End With

        Next
    End Sub
    ''' <summary>
    ''' Makes sure both airport markers exist, then adds a dashed, clickable job route to overlay 0
    ''' and returns it. Returns Nothing when both ends are the same airport or when a route with the
    ''' same "ID FROM -&gt; TO" name is already present. This keeps repeated calls from
    ''' populate_job_detail and draw_all from stacking duplicates.
    ''' </summary>
    Function GMap_draw_path(ByVal fromICAO As String, ByVal toICAO As String, ByVal myJobId As Integer, ByVal myMap As GMapControl) As GMapRoute
        Gmap_Draw_Airport(fromICAO, myMap, "", "", "", False)
        Gmap_Draw_Airport(toICAO, myMap, "", "", "", False)


        If fromICAO = toICAO Then
            Exit Function
        End If


        With myMap
            Dim count1 As Integer = 0
            Dim myFound As Boolean = False
            For count1 = 0 To .Overlays(0).Routes.Count - 1

                If .Overlays(0).Routes(count1).Name = myJobId.ToString & " " & fromICAO & " -> " & toICAO Then
                    Exit Function
                End If
            Next

        End With

        ' The polyline has 21 points: the start, 19 interpolated points and the end.
        Dim myRoute As New List(Of PointLatLng)

        Dim startLatLon As New PointLatLng(Airport_Get_lat(fromICAO), Airport_Get_Lon(fromICAO))
        Dim endLatLon As New PointLatLng(Airport_Get_lat(toICAO), Airport_Get_Lon(toICAO))

        Dim i As Integer

        Dim hasSplit As Boolean = False


        myRoute.Add(startLatLon)

        Dim d As Double = 0
        Dim f As Double = 0
        Dim A As Double = 0
        Dim B As Double = 0

        Dim lat1 As Double = rad2deg(startLatLon.Lat)
        Dim lon1 As Double = rad2deg(startLatLon.Lng)
        Dim lat2 As Double = rad2deg(endLatLon.Lat)
        Dim lon2 As Double = rad2deg(endLatLon.Lng)



        ' distance between points
        d = 2 * Math.Asin(Math.Sqrt(Math.Pow((Math.Sin((lat1 - lat2) / 2)), 2) _
                + Math.Cos(lat1) * Math.Cos(lat2) _
                * Math.Pow(Math.Sin((lon1 - lon2) / 2), 2)))

        B = 0


        ' B steps from 0.05 to 0.95. A and f weight the start and end points by sin((1-B)d)/sin d
        ' and sin(Bd)/sin d, and x, y, z is their blend.
        For i = 0 To 18
            B = B + 0.05
            A = Math.Sin((1 - B) * d) / Math.Sin(d)
            f = Math.Sin(B * d) / Math.Sin(d)

            Dim x As Double = A * Math.Cos(lat1) * Math.Cos(lon1) + f * Math.Cos(lat2) * Math.Cos(lon2)
            Dim y As Double = A * Math.Cos(lat1) * Math.Sin(lon1) + f * Math.Cos(lat2) * Math.Sin(lon2)
            Dim z As Double = A * Math.Sin(lat1) + f * Math.Sin(lat2)

            Dim longitude As Double = Math.Atan2(z, Math.Sqrt(Math.Pow(x, 2) + Math.Pow(y, 2))) * 180 / Math.PI
            Dim latitude As Double = Math.Atan2(y, x) * 180 / Math.PI


            ' PointLatLng takes latitude first. The first argument is atan2(z, √(x²+y²)) and the
            ' second is atan2(y, x), both in degrees.
            Dim myPoint As New PointLatLng(longitude, latitude)


            myRoute.Add(myPoint)

        Next


        myRoute.Add(endLatLon)


        Dim myNewRoute As GMapRoute = New GMapRoute(myRoute, myJobId.ToString)

        myNewRoute.Stroke.Width = 3


        ' Routes with both ends at owned bases get colBaseToBaseColour. All others get
        ' colJobLineColour.
        If Base_check_base_owned(fromICAO, False) And Base_check_base_owned(toICAO, False) Then
            myNewRoute.Stroke.Color = colBaseToBaseColour
        Else
            myNewRoute.Stroke.Color = colJobLineColour
        End If


        myNewRoute.Stroke.DashStyle = DashStyle.Dash
        myNewRoute.Name = myJobId.ToString & " " & fromICAO & " -> " & toICAO
        ' The Tag holds the job ID as an Integer; myMap_OnRouteClick matches it against the grid's
        ' ID column.
        myNewRoute.Tag = myJobId
        ' Hit-testing must be on for OnRouteClick to fire for this route.
        myNewRoute.IsHitTestVisible = True


        myMap.Overlays(0).Routes.Add(myNewRoute)
        Return myNewRoute

    End Function

    Private Sub jobGrid_Click(sender As System.Object, e As System.EventArgs) Handles jobGrid.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' An empty grid yields Nothing, which converts to 0 and makes populate_job_detail clear
        ' the panel.
        If Not isPopulating Then
            populate_job_detail(GridView1.GetFocusedRowCellValue("ID"))
        End If
    End Sub
    ''' <summary>
    ''' ID 0 resets the detail labels. Otherwise it finds the job by a linear scan and writes route,
    ''' cargo and expiry text plus both airports' info. It then shows the fee in the current
    ''' culture's currency format, refreshes the countdown, draws the route and centres the map on
    ''' the departure. With an empty table the lookup throws, and Load and chkBase_CheckedChanged
    ''' catch that.
    ''' </summary>
    Sub populate_job_detail(ByVal myID As Integer)
        If myID = 0 Then
            Me.txtJobDetailDesc.Text = ""
            Me.lblExpiry.Text = "00:00:00"

            Me.lblFee.Text = "0,000.00"
            Exit Sub
        End If


        Dim count As Integer = 0
        Dim myRow As DataRow

        For count = 0 To myjobTable.Rows.Count - 1

            myRow = myjobTable.Rows(count)
            If myRow("ID") = myID Then Exit For

        Next
        Dim myFromICAO As String = myRow("From ICAO")
        Dim myToICAO As String = myRow("To ICAO")
        Dim myDetails As String = ""

        myDetails = "From: " & myFromICAO & ", "
        myDetails = myDetails & myRow("From City")
        myDetails = myDetails & vbCrLf
        myDetails = myDetails & "To: " & myToICAO & ", "
        myDetails = myDetails & myRow("To City")
        myDetails = myDetails & vbCrLf & vbCrLf
        myDetails = myDetails & "Cargo: " & myRow("Quantity").ToString & " lbs of " & myRow("Cargo").ToString
        myDetails = myDetails & vbCrLf & vbCrLf
        myDetails = myDetails & "Expires: " & CType(myRow("Expiry"), Date).ToString

        Me.txtJobDetailDesc.Text = myDetails

        Dim myFrom As New Airport(myFromICAO)
        Dim myTo As New Airport(myToICAO)

        Me.txtJobDetailDesc.Text = Me.txtJobDetailDesc.Text & vbCrLf & vbCrLf & "Departure Information: " & vbCrLf & myFrom.GetInfo(False, False)
        Me.txtJobDetailDesc.Text = Me.txtJobDetailDesc.Text & vbCrLf & vbCrLf & "Arrival Information: " & vbCrLf & myTo.GetInfo(False, False)

        Me.lblFee.Text = FormatCurrency(myRow("Fee"), 2)

        Dim myExpiry As Date = CType(myRow("Expiry"), Date)
        update_expiry_value(myExpiry)


        GMap_draw_path(myRow("From ICAO"), myRow("To ICAO"), myID, Me.myMap)
        Dim myNew As New PointLatLng(myFrom.Lat, myFrom.Lon)
        Me.myMap.Position = myNew
        Me.myMap.Refresh()


    End Sub
    ''' <summary>
    ''' Shows the time left as "Xd Yh Zm", comparing the expiry with the current UTC time. For
    ''' example, 3000 minutes gives 2d 2h 0m in green. Below 720 minutes the text turns red. An
    ''' expired job goes negative through Floor: -30 minutes shows -1d 23h 30m.
    ''' </summary>
    Sub update_expiry_value(ByVal ExpiryDate As Object)
        Dim myDays As Object
        Dim myHours As Object
        Dim myMins As Object


        Dim myMinutes As Long = DateDiff(DateInterval.Minute, Now.ToUniversalTime, CType(ExpiryDate, Date))

        myDays = Math.Floor(myMinutes / 1440)
        myHours = Math.Floor((myMinutes - (myDays * 1440)) / 60)
        myMins = Math.Floor(myMinutes - (myDays * 1440) - (myHours * 60))


        Me.lblExpiry.Text = myDays.ToString & "d " & myHours.ToString & "h " & myMins.ToString & "m"

        If myMinutes < 720 Then
            Me.lblExpiry.ForeColor = Color.Red
        Else
            Me.lblExpiry.ForeColor = Color.Green
        End If

    End Sub

    ''' <summary>
    ''' Accepts the focused job for the VA by posting company ID, e-mail, password, job ID,
    ''' simulator version and handle. On OK it refreshes this list and the VA cargo jobs window if
    ''' that is open. MISSING also refreshes, since the job is gone. ERROR or LOCAL ERROR shows a
    ''' warning, and any other reply is ignored.
    ''' </summary>
    Private Sub btnAcceptJob_Click(sender As System.Object, e As System.EventArgs) Handles btnAcceptJob.Click
        If GridView1.GetFocusedRowCellValue("ID") Is Nothing Then Exit Sub
        Dim dr As DialogResult
        dr = XtraMessageBox.Show("Do you want to accept this job?", "Accept Job for VA", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dr = Windows.Forms.DialogResult.Yes Then
            Dim player As New Player
            Dim myvalue As String = player.VACompanyID & ";" & player.VAEmailAddress & ";" & player.VAUserPassword & ";" & GridView1.GetFocusedRowCellValue("ID").ToString & ";" & myFSVer & ";" & player.Handle & ";"

            Dim results As String = post_text_to_web(VAURL & "VA/POST/JobAccept2.aspx", myvalue)
            If results = "OK" Then
                XtraMessageBox.Show("Job Accepted!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                populate_jobs()
                If isMyVACargoJobsOpen Then
                    myVACargoJobs.populate_VA_jobs()
                End If
            ElseIf results = "ERROR" Or results = "LOCAL ERROR" Then
                MessageBox("Unable to Accept this Job!  Check your permissions!", "Unable to Accept!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf results = "MISSING" Then
                MessageBox("This Job is no longer available!", "No longer avialable!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                populate_jobs()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes only the list; map markers and routes stay as they are.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_jobs()
    End Sub

    Private Sub myMap_Load(sender As System.Object, e As System.EventArgs) Handles myMap.Load

    End Sub


    ''' <summary>
    ''' Marker tags begin with a one-character prefix. An '@' marker focuses the first grid row
    ''' whose departure is the rest of the tag, and that loads its details. '+' and '!' markers do
    ''' nothing.
    ''' </summary>
    Private Sub myMap_OnMarkerClick(item As GMap.NET.WindowsForms.GMapMarker, e As System.Windows.Forms.MouseEventArgs) Handles myMap.OnMarkerClick
        If Strings.Left(item.Tag, 1) = "@" Then
            Dim myBaseICAO As String = Strings.Right(item.Tag, item.Tag.ToString.Length - 1)
            Dim count As Integer = 0
            For count = 0 To GridView1.RowCount - 1
                If GridView1.GetRowCellValue(count, "From ICAO") = myBaseICAO Then
                    GridView1.FocusedRowHandle = count
                    Exit For
                End If
            Next


            Exit Sub
        ElseIf Strings.Left(item.Tag, 1) = "+" Then
            Exit Sub
        ElseIf Strings.Left(item.Tag, 1) = "!" Then

        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles btnAcceptCompany.Click
        do_accept_job()
    End Sub
    ''' <summary>
    ''' Accepts the focused job for the player's company; with no focused row, Nothing converts to
    ''' ID 0 and nothing happens. The server is asked first. Only after an OK reply is a local
    ''' in-progress CargoJob built from the row and its goods moved into base cargo.
    ''' </summary>
    Public Sub do_accept_job()
        Dim myJobID As Integer = GridView1.GetFocusedRowCellValue("ID")
        If myJobID = 0 Then Exit Sub

        Dim dr As DialogResult
        dr = XtraMessageBox.Show("Do you want to accept this job?", "Accept Job for Company", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dr = Windows.Forms.DialogResult.Yes Then
            Dim player As New Player
            Dim myCo As New clsCompany
            ' Fields sent: player handle, company name, a fixed third value, job ID, simulator
            ' version and 0.
            Dim myvalue As String = player.Handle & ";" & myCo.Name & ";SERVICE_KEY_PLACEHOLDER;" & myJobID.ToString & ";" & myFSVer & ";0;"

            Dim results As String = post_text_to_web(VAURL & "VA/POST/CompanyJobAccept.aspx", myvalue)
            If results = "OK" Then


                Dim count As Integer = 0
                Dim myRow As DataRow

                For count = 0 To myjobTable.Rows.Count - 1

                    myRow = myjobTable.Rows(count)
                    If myRow("ID") = myJobID Then Exit For

                Next

                If myRow("ID") = 0 Then

                    Exit Sub
                End If
                Dim myJob As New CargoJob
                With myJob
                    .ToICAO = myRow("To ICAO")
                    .ToCity = myRow("To City")
                    .FromICAO = myRow("From ICAO")
                    .FromCity = myRow("From City")
                    ' UD5 keeps the universal job's ID on the local job.
                    .UD5 = myRow("ID")
                    .Distance = myRow("Distance")
                    .CargoType = myRow("CargoType")
                    .CargoDesc = myRow("Cargo")
                    .WeightLBS = myRow("Quantity")

                    .Fee = myRow("Fee")
                    .OriginalFee = myRow("Fee")

                    ' The stored expiry is treated as UTC, as in update_expiry_value, and
                    ' converted to local time for the local job.
                    .Expiry = CType(myRow("Expiry"), Date).ToLocalTime

                    .InProgress = True
                    .AddInProgress()
                End With

                ' An ID still 0 after AddInProgress counts as a failed insert, and the goods are
                ' not moved.
                If myJob.ID = 0 Then
                    MessageBox("Unable to Accept this Job!  An Error occured!", "Unable to Accept!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                CargoJob_Move_JobGoods_to_BaseCargo(myJob.ID)
                XtraMessageBox.Show("Job Accepted to your Company!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                populate_jobs()
                If isMyCargoJobsOpen Then
                    myCargoJobs.populate_jobs(True)
                End If
            ElseIf results = "ERROR" Or results = "LOCAL ERROR" Then
                MessageBox("Unable to Accept this Job!", "Unable to Accept!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf results = "MISSING" Then
                MessageBox("This Job is no longer available!", "No longer avialable!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                populate_jobs()
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Unchecking clears every route in overlay 0, not only job routes. Checking redraws all jobs
    ''' and ignores any error.
    ''' </summary>
    Private Sub chkDrawJobs_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDrawJobs.CheckedChanged
        If chkDrawJobs.Checked Then
            Me.myMap.SuspendLayout()
            Try

                draw_all()

            Catch
            End Try

            Me.myMap.ResumeLayout()
        Else
            Me.myMap.Overlays(0).Routes.Clear()
        End If


    End Sub


    ''' <summary>
    ''' Routes with tags beginning 'p', 'm' or 'f', or equal to 0, are not job routes and are
    ''' ignored. For a job route, focusing the matching grid row raises FocusedRowChanged and fills
    ''' the detail panel; the loop keeps scanning after a match.
    ''' </summary>
    Private Sub myMap_OnRouteClick(item As GMap.NET.WindowsForms.GMapRoute, e As System.Windows.Forms.MouseEventArgs) Handles myMap.OnRouteClick
        If Strings.Left(item.Tag, 1) = "p" Then
            Exit Sub
        ElseIf Strings.Left(item.Tag, 1) = "m" Then
            Exit Sub
        ElseIf Strings.Left(item.Tag, 1) = "f" Then
            Exit Sub
        ElseIf item.Tag = 0 Then
            Exit Sub
        End If
        Dim count As Integer = 0
        For count = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(count, "ID") = item.Tag Then
                GridView1.FocusedRowHandle = count
            End If

        Next


    End Sub

    ''' <summary>
    ''' Both layer checkboxes rebuild the whole map and fetch the jobs again.
    ''' </summary>
    Private Sub chkDrawPilots_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawPilots.CheckedChanged

        redraw_map()

    End Sub

    Private Sub chkDrawBases_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawBases.CheckedChanged

        redraw_map()
    End Sub

    ''' <summary>
    ''' Rebuilds the list with the new base filter, then shows the first job; with an empty list the
    ''' exception from Rows(0) is swallowed.
    ''' </summary>
    Private Sub chkBase_CheckedChanged(sender As Object, e As EventArgs) Handles chkBase.CheckedChanged
        redraw_map()

        Try
            Dim myRow As DataRow

            myRow = myjobTable.Rows(0)
            populate_job_detail(myRow("ID"))
        Catch
        End Try

    End Sub


End Class
