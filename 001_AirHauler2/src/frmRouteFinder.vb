' Plans a navigation route between the two airport codes given to the form and draws it on a map.
' Loading the form draws both airports, the bases and the nav data, then centres the view on the
' origin. Both planners build an airportData array from origin to destination. Each queries the
' NavData table of the SQLite nav database inside latitude/longitude boxes and, per query, keeps
' the row closest to the destination. The button runs the great-circle sampler, while
' do_find_route walks quadrant by quadrant. Either result goes to draw_nav_route, which replaces
' the routes on overlay index 1 with one dashed segment per consecutive pair of points.
Imports GMap.NET.MapProviders
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.ToolTips
Imports GMap.NET.WindowsForms.Markers
Imports System.Math
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors

Public Class frmRouteFinder

    ''' <summary>
    ''' Find a route (nav route between myFrom+MyTO)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmRouteFinder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Overlays(0) and Overlays(1) are read below and by draw_nav_route. After this call and
        ' the overlay added next, at least two overlays must therefore exist.
        Call Gmap_INIT(Me.MyMap)

        ' prepare mainmap
        Dim MainOverlay As New GMapOverlay("overlayTwo")
        Me.MyMap.Overlays.Add(MainOverlay)

        Me.MyMap.Overlays(0).Markers.Clear()
        Me.MyMap.Overlays(1).Markers.Clear()

        ' myFrom and myTo are already set when this runs, because the constructor stores them
        ' right after InitializeComponent and before the form can load.
        Call Gmap_Draw_Airport(myFrom, Me.MyMap, "", "", "", False)
        Call Gmap_Draw_Airport(myTo, Me.MyMap, "", "", "", False)

        Call Gmap_Draw_Bases(Me.MyMap, False)
        Call GMap_Position_Airport(Me.myFrom, Me.MyMap)
        Call GMap_draw_NavData(Me.MyMap, 0)

    End Sub

    ''' <summary>
    ''' Origin and destination ICAO codes from the constructor; both planners resolve them through
    ''' getAirportData.
    ''' </summary>
    Private myFrom As String
    Private myTo As String

    ''' <summary>
    ''' The two codes must be passed here, since Load and both planners read them and nothing else
    ''' assigns them.
    ''' </summary>
    Sub New(myFromICAO As String, myToICAO As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.myFrom = myFromICAO
        Me.myTo = myToICAO
    End Sub

    ''' <summary>
    ''' structured datatype to hold relevant information about a navAirport.
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure airportData
        Dim icao As String ' ICAO Code
        Dim lat As Double
        Dim lon As Double
        Dim type As Integer 'Type is the navType (enumerated by vor/ndb/WAY). This information is provided by the navigation DB
        ''' <summary>
        ''' Id column of the chosen NavData row; stays 0 for airports built by getAirportData.
        ''' </summary>
        Dim NavID As Integer
        ''' <summary>
        ''' Distance from this point to the destination as returned by distance(..., "N"); the
        ''' planners compare it to keep the candidate nearest the destination.
        ''' </summary>
        Dim distToDest As Double
    End Structure
    ''' <summary>
    ''' The button runs the great-circle sampler, not the quadrant walk.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call do_find_route_alternate()
    End Sub

    ''' <summary>
    ''' test
    ''' </summary>
    ''' <remarks></remarks>
    Sub do_find_route_alternate()
        ' Samples points along the great circle from origin to destination, looks for a nav point
        ' near each, and keeps them in sampling order. The listbox is cleared so each run shows
        ' only its own route.
        ListBoxControl1.Items.Clear()
        Dim AirportFrom As airportData = getAirportData(myFrom)
        Dim AirportTo As airportData = getAirportData(myTo)

        Dim currentAirport As airportData
        Dim navList() As airportData
        ' navList starts with one slot for the origin. navListIndex is always the next free slot,
        ' and the array grows by one per added point through ReDim Preserve.
        ReDim navList(0)
        Dim navListIndex As Integer = 0

        currentAirport = AirportFrom
        ListBoxControl1.Items.Add(currentAirport.icao)
        navList(0) = currentAirport
        navListIndex = navListIndex + 1

        Dim myPoints As New List(Of PointLatLng)
        Dim PointFrom As New PointLatLng(AirportFrom.lat, AirportFrom.lon)
        Dim PointTo As New PointLatLng(AirportTo.lat, AirportTo.lon)

        myPoints.Add(PointFrom)

        Dim d As Double = 0.0 ' Angular Distance between the two points...
        Dim A As Double = 0.0
        Dim B As Double = 0.0

        Dim f As Double = 0.0

        Dim lat1 As Double = rad2deg(PointFrom.Lat)
        Dim lon1 As Double = rad2deg(PointFrom.Lng)
        Dim lat2 As Double = rad2deg(PointTo.Lat)
        Dim lon2 As Double = rad2deg(PointTo.Lng)

        ' d is the central angle between the endpoints by the haversine formula. The interpolation
        ' below divides by Sin(d), so identical endpoints give d = 0 and every interpolated
        ' coordinate becomes NaN.
        d = 2 * Asin(Sqrt((Sin((lat1 - lat2) / 2) ^ 2) + Cos(lat1) * Cos(lat2) * (Sin((lon1 - lon2) / 2) ^ 2)))

        f = 0 ' f = fraction of the distance On the distance (spanning from 0->0.5->1.0)...
        Dim i As Integer = 0.0
        Dim dat As Double
        ' f is raised before use, so the 19 passes sample f = 0.05, 0.10 ... 0.95. With PointFrom
        ' first and PointTo last, myPoints holds 21 points.
        For i = 0 To 18
            f = f + 0.05

            ' A and B weight the two endpoint vectors; at f = 0.5 both equal Sin(d/2)/Sin(d),
            ' which gives the midpoint of the arc.
            A = Sin((1 - f) * d) / Sin(d)
            B = Sin(f * d) / Sin(d)

            ' The weighted sum is a vector on the unit sphere; Atan2 turns it back into latitude
            ' and longitude, scaled by 180/PI into degrees for PointLatLng.
            Dim x As Double = A * Cos(lat1) * Cos(lon1) + B * Cos(lat2) * Cos(lon2)
            Dim y As Double = A * Cos(lat1) * Sin(lon1) + B * Cos(lat2) * Sin(lon2)
            Dim z As Double = A * Sin(lat1) + B * Sin(lat2)

            dat = Atan2(z, Sqrt((x ^ 2) + (y ^ 2))) * 180 / PI
            Dim lon As Double = Atan2(y, x) * 180 / PI
            Dim tmpPoint As New PointLatLng(dat, lon)
            myPoints.Add(tmpPoint)
        Next

        myPoints.Add(PointTo)


        ' do it again
        Dim k As Integer = 0
        ' Step is read from Text. Text that is not a number falls back to 0.7.
        Dim pointstep As Double
        If Not Double.TryParse(TextEdit1.Text, pointstep) Then pointstep = 0.7

        ' k runs from 1 to Count - 2, so only the 19 interpolated points are searched and the
        ' endpoints at index 0 and Count - 1 are skipped.
        For k = 1 To myPoints.Count - 2

            ' Box of plus or minus pointstep degrees. At latitude 60 a degree of longitude is half
            ' its equator length, so the box covers less ground east-west.
            Dim minLat As Object = mypoints.Item(k).Lat - pointstep
            Dim maxLat As Object = mypoints.Item(k).Lat + pointstep
            Dim minLon As Object = mypoints.Item(k).Lng - pointstep
            Dim maxLon As Object = mypoints.Item(k).Lng + pointstep

            Dim sqlNavString As String = "SELECT * FROM NavData WHERE (Lon > @lonmin AND Lon < @lonmax) AND (Lat > @latmin AND Lat < @latmax) AND Ref <> @icao"
            Dim isAdded As Boolean = False
            ' The Type filter is appended only when at least one box is ticked; with none ticked
            ' every type matches. Ticking VOR and WAY yields " AND (Type = 1 OR Type = 3)".
            If chkVOR.Checked = True Or chkNDB.Checked = True Or chkWAY.Checked = True Then
                sqlNavString = sqlNavString & " AND ("
                If chkVOR.Checked = True Then
                    sqlNavString = sqlNavString & "Type = 1"
                    isAdded = True
                End If

                If chkNDB.Checked = True Then
                    If isAdded = True Then
                        sqlNavString = sqlNavString & " OR "
                    End If
                    sqlNavString = sqlNavString & "Type = 2"
                    isAdded = True
                End If

                If chkWAY.Checked = True Then
                    If isAdded = True Then
                        sqlNavString = sqlNavString & " OR "
                    End If
                    sqlNavString = sqlNavString & "Type = 3"
                End If
                sqlNavString = sqlNavString & ")"
            End If


            Dim tmpAirport As airportData
            tmpAirport.icao = ""

            ' A new connection is opened and closed for every sample point.
            Dim navDB_con As New Devart.Data.SQLite.SQLiteConnection(myNavConnectionString)
            navDB_con.Open()

            Dim cmd As New Devart.Data.SQLite.SQLiteCommand(sqlNavString, navDB_con)
            cmd.Parameters.AddWithValue("@lonmin", minLon)
            cmd.Parameters.AddWithValue("@lonmax", maxLon)
            cmd.Parameters.AddWithValue("@latmin", minLat)
            cmd.Parameters.AddWithValue("@latmax", maxLat)
            ' currentAirport is not reassigned in this method, so every query excludes only rows
            ' whose Ref equals the origin code.
            cmd.Parameters.AddWithValue("@icao", currentAirport.icao)

            Dim sdr As Devart.Data.SQLite.SQLiteDataReader
            sdr = cmd.ExecuteReader()

            If sdr.HasRows Then

                ' tmpAirport is fresh for each sample point, so the first row seeds the best
                ' candidate. The While loop then replaces it only with rows strictly closer to the
                ' destination, and on ties the earlier row stays.
                If tmpAirport.icao = "" Then
                    sdr.Read()
                    tmpAirport.icao = sdr("Ref")
                    tmpAirport.lat = sdr("Lat")
                    tmpAirport.lon = sdr("Lon")
                    tmpAirport.type = sdr("Type")
                    tmpAirport.NavID = sdr("Id")
                    tmpAirport.distToDest = distance(tmpAirport.lat, tmpAirport.lon, AirportTo.lat, AirportTo.lon, "N")
                End If

                While sdr.Read
                    If distance(sdr("lat"), sdr("lon"), AirportTo.lat, AirportTo.lon, "N") < tmpAirport.distToDest Then
                        tmpAirport.icao = sdr("Ref")
                        tmpAirport.lat = sdr("Lat")
                        tmpAirport.lon = sdr("Lon")
                        tmpAirport.type = sdr("Type")
                        tmpAirport.NavID = sdr("Id")
                        tmpAirport.distToDest = distance(tmpAirport.lat, tmpAirport.lon, AirportTo.lat, AirportTo.lon, "N")
                    End If
                End While


                Dim y As Integer = 0
                Dim inList As Boolean = False
                ' Linear search by code: a nav point already chosen for an earlier sample is not
                ' added again, so neighbouring samples that pick the same point give one entry.
                For y = 0 To navList.Count - 1
                    If navList(y).icao = tmpAirport.icao Then
                        inList = True
                        Exit For
                    End If
                Next

                If inList = False Then
                    ReDim Preserve navList(navListIndex)
                    navList(navListIndex) = tmpAirport
                    navListIndex = navListIndex + 1
                    ListBoxControl1.Items.Add(tmpAirport.icao & vbTab & tmpAirport.type)
                End If

            Else

            End If

            sdr.Close()
            navDB_con.Close()

            If tmpAirport.icao <> "" Then
            End If
        Next
        ' The destination is appended after the loop, so the array ends with AirportTo and has
        ' navListIndex + 1 entries. A sample whose box returned no rows adds nothing.
        ReDim Preserve navList(navListIndex)
        navList(navListIndex) = AirportTo
        MsgBox("Done")
        draw_nav_route(navList)


    End Sub

    ''' <summary>
    ''' Try to find a route (list of navAirports
    ''' </summary>
    ''' <remarks></remarks>
    Sub do_find_route()

        ' Greedy walk: from the current point it searches a box in the quadrant facing the
        ' destination, then the next quadrant clockwise, and takes the hit nearest the destination
        ' as the next point. It repeats until that point is the destination or a search finds
        ' nothing.
        Dim AirportFrom As airportData = getAirportData(myFrom)
        Dim AirportTo As airportData = getAirportData(myTo)

        Dim currentAirport As airportData
        Dim navList() As airportData
        ReDim navList(0)
        Dim navListIndex As Integer = 0

        currentAirport = AirportFrom
        ListBoxControl1.Items.Add(currentAirport.icao)
        navList(0) = currentAirport
        navListIndex = navListIndex + 1

        Dim sqlAllowed As Boolean = True

        ' The loop ends only when a step lands on the destination code, which the snap further
        ' down supplies, or when the inner search finds no candidate.
        Do Until currentAirport.icao = AirportTo.icao

            Dim allowedDistance As Double = 1.2
            sqlAllowed = True
            ListBoxControl2.Items.Add(navListIndex.ToString)
            ' DoEvents lets the form repaint, so ListBoxControl2 shows progress while this loop
            ' holds the UI thread.
            Application.DoEvents()
            Dim Dir As Integer = 0
            Dim StartPoint As Integer = 1
            ' adjust_lat maps northern latitudes to 90..180 and southern ones to 180..270, so a
            ' smaller value means further north; adjust_lon gives 180 + lon. Example: current 50N
            ' 10W gives 130 and 170, destination 40N 20E gives 140 and 200, so Dir becomes 2.
            Dim dirLat As Object = adjust_lat(currentAirport.lat)
            Dim dirLon As Object = adjust_lon(currentAirport.lon)

            Dim destLat As Object = adjust_lat(AirportTo.lat)
            Dim destLon As Object = adjust_lon(AirportTo.lon)


            If destLon > dirLon And destLat < dirLat Then
                'NE
                Dir = 1
            ElseIf destLon > dirLon And destLat > dirLat Then
                'SE
                Dir = 2
            ElseIf destLon < dirLon And destLat > dirLat Then
                'SW
                Dir = 3
            Else
                ' Every case not matched above, including equal adjusted values in either
                ' coordinate, lands on 4.
                Dir = 4 ' NW   
            End If

            Dim minLat As Double = 0
            Dim maxLat As Double = 0
            Dim minLon As Double = 0
            Dim maxLon As Double = 0
            Dim maxPoints As Integer = 70
            Dim emptyQuadrants As Integer = 0
            Dim tmpAirport As airportData
            tmpAirport.icao = ""

            ' Starting box size from the distance to the destination: under 100 gives 0.7 degrees,
            ' under 1000 gives 1.2 and under 2000 gives 2.5. At 2000 or more the initial 1.2
            ' stays.
            If Distance(currentAirport.lat, currentAirport.lon, AirportTo.lat, AirportTo.lon, "N") < 100 Then
                allowedDistance = 0.7
            ElseIf Distance(currentAirport.lat, currentAirport.lon, AirportTo.lat, AirportTo.lon, "N") < 1000 Then
                allowedDistance = 1.2
            ElseIf Distance(currentAirport.lat, currentAirport.lon, AirportTo.lat, AirportTo.lon, "N") < 2000 Then
                allowedDistance = 2.5
            End If


            ' tmpAirport persists across passes of this inner loop, so hits in the second quadrant
            ' compete with the best hit from the first.
            Do

                ' Each box has the current point as one corner and extends allowedDistance degrees
                ' into its quadrant; Dir 1 reaches north and east, Dir 3 south and west.
                If Dir = 1 Then
                    minLat = currentAirport.lat
                    maxLat = currentAirport.lat + allowedDistance
                    minLon = currentAirport.lon
                    maxLon = currentAirport.lon + allowedDistance
                ElseIf Dir = 2 Then
                    minLat = currentAirport.lat - allowedDistance
                    maxLat = currentAirport.lat
                    minLon = currentAirport.lon
                    maxLon = currentAirport.lon + allowedDistance
                ElseIf Dir = 3 Then
                    minLat = currentAirport.lat - allowedDistance
                    maxLat = currentAirport.lat
                    minLon = currentAirport.lon - allowedDistance
                    maxLon = currentAirport.lon
                ElseIf Dir = 4 Then
                    minLat = currentAirport.lat
                    maxLat = currentAirport.lat + allowedDistance
                    minLon = currentAirport.lon - allowedDistance
                    maxLon = currentAirport.lon
                End If

                Dim sqlNavString As String = ""
                ' Only types 1 and 3 are searched here, and Ref <> @icao keeps the current point
                ' from being picked again.
                sqlNavString = "SELECT * FROM NavData WHERE (Lon > @lonmin AND Lon < @lonmax) AND (Lat > @latmin AND " _
                & "Lat < @latmax) " _
                & " AND (Type = 1 OR Type = 3) AND Ref <> @icao"
                '1 = vor, 2= ndb, 3=way 

                Dim navDB_con As New Devart.Data.SQLite.SQLiteConnection(myNavConnectionString)
                navDB_con.Open()

                Dim cmd As New Devart.Data.SQLite.SQLiteCommand(sqlNavString, navDB_con)
                cmd.Parameters.AddWithValue("@lonmin", minLon)
                cmd.Parameters.AddWithValue("@lonmax", maxLon)
                cmd.Parameters.AddWithValue("@latmin", minLat)
                cmd.Parameters.AddWithValue("@latmax", maxLat)
                cmd.Parameters.AddWithValue("@icao", currentAirport.icao)
                Dim sdr As Devart.Data.SQLite.SQLiteDataReader
                sdr = cmd.ExecuteReader()


                If sdr.HasRows Then

                    ' On the first quadrant with hits, the first row seeds tmpAirport. If a
                    ' candidate already exists from an earlier quadrant, every row is compared
                    ' against it instead.
                    If tmpAirport.icao = "" Then
                        sdr.Read()
                        tmpAirport.icao = sdr("Ref")
                        tmpAirport.lat = sdr("Lat")
                        tmpAirport.lon = sdr("Lon")
                        tmpAirport.type = sdr("Type")
                        tmpAirport.NavID = sdr("Id")
                        tmpAirport.distToDest = distance(tmpAirport.lat, tmpAirport.lon, AirportTo.lat, AirportTo.lon, "N")
                    End If

                    While sdr.Read
                        If distance(sdr("lat"), sdr("lon"), AirportTo.lat, AirportTo.lon, "N") < tmpAirport.distToDest Then
                            tmpAirport.icao = sdr("Ref")
                            tmpAirport.lat = sdr("Lat")
                            tmpAirport.lon = sdr("Lon")
                            tmpAirport.type = sdr("Type")
                            tmpAirport.NavID = sdr("Id")
                            tmpAirport.distToDest = distance(tmpAirport.lat, tmpAirport.lon, AirportTo.lat, AirportTo.lon, "N")
                        End If
                    End While

                Else
                    ' An empty box grows by 0.1 degree per pass until allowedDistance reaches 4.
                    ' Starting from 1.2, that is roughly 28 extra queries before the quadrant is
                    ' given up.
                    If allowedDistance < 4 Then
                        allowedDistance = allowedDistance + 0.1
                        sdr.Close()
                        navDB_con.Close()
                        ListBoxControl2.Items.Add(allowedDistance.ToString & vbTab & Dir.ToString)
                        Application.DoEvents()
                        Continue Do
                    ElseIf sqlAllowed = True Then

                        ' A quadrant still empty at 4 degrees before any hit is abandoned: Dir
                        ' turns clockwise, the box restarts at 0.5, and after four such turns the
                        ' search stops with no candidate. Once sqlAllowed is False, an empty box
                        ' at 4 degrees falls through to the Exit Do below.
                        If Dir = 2 Then
                            Dir = 3
                        ElseIf Dir = 3 Then
                            Dir = 4
                        ElseIf Dir = 4 Then
                            Dir = 1
                        ElseIf Dir = 1 Then
                            Dir = 2
                        End If
                        allowedDistance = 0.5
                        sdr.Close()
                        navDB_con.Close()
                        emptyQuadrants = emptyQuadrants + 1
                        If emptyQuadrants >= 4 Then Exit Do
                        Continue Do
                    End If
                End If
                sdr.Close()
                navDB_con.Close()

                ' The first hit turns Dir one quadrant clockwise and clears sqlAllowed, so one
                ' neighbouring quadrant is also searched. The next pass that reaches here leaves
                ' the loop.
                If sqlAllowed = True Then
                    sqlAllowed = False
                    If Dir = 1 Then
                        Dir = 2
                    ElseIf Dir = 2 Then
                        Dir = 3
                    ElseIf Dir = 3 Then
                        Dir = 4
                    ElseIf Dir = 4 Then
                        Dir = 1
                    End If
                Else
                    Exit Do
                End If
            Loop

            ' No candidate in any quadrant ends the walk; the partial route is still drawn below.
            If tmpAirport.icao = "" Then Exit Do

            If tmpAirport.icao <> "" Then
                ' When the current point is under 20 from the destination and nearer to it than
                ' the candidate, the destination itself becomes the next point, which satisfies
                ' the outer loop condition.
                If Distance(currentAirport.lat, currentAirport.lon, AirportTo.lat, AirportTo.lon, "N") < tmpAirport.distToDest And Distance(currentAirport.lat, currentAirport.lon, AirportTo.lat, AirportTo.lon, "N") < 20 Then
                    tmpAirport = AirportTo
                End If

                ReDim Preserve navList(navListIndex)
                navList(navListIndex) = tmpAirport
                navListIndex = navListIndex + 1
                currentAirport = tmpAirport
                ListBoxControl1.Items.Add(tmpAirport.icao & vbTab & tmpAirport.type)
                ' Redrawing after each step shows the route growing on the map.
                draw_nav_route(navList)
            End If
        Loop
        MsgBox("Done!")
        draw_nav_route(navList)
    End Sub


    ''' <summary>
    ''' Get all relevant airport data for a selected icao-code from DB.
    ''' </summary>
    ''' <param name="icao"></param>
    ''' <returns>airportData structured datatype</returns>
    ''' <remarks></remarks>
    Function getAirportData(icao) As airportData
        ' Only code, lat and lon are filled; type is set to 0, and NavID and distToDest keep their
        ' default 0.
        Dim tmp As airportData
        tmp.icao = CStr(icao)
        tmp.lat = Airport_Get_lat(CStr(icao))
        tmp.lon = Airport_Get_Lon(CStr(icao))
        tmp.type = 0

        Return tmp

    End Function

    ''' <summary>
    ''' draw the nav Route on the map
    ''' </summary>
    ''' <param name="myAirports"></param>
    ''' <remarks>Draws GMapRoutes on GMapOverlay(1)</remarks>
    Function draw_nav_route(myAirports() As airportData)

        ' first, clear navRoute overlay(which is Overlay(1)!
        MyMap.Overlays(1).Routes.Clear()
        ' A route of N points gives N - 1 segments: the bound reaches Count, but Exit For stops
        ' once r0 is the last index, so empty or one-point arrays draw nothing.
        Dim r0 As Integer = 0
        Dim r1 As Integer = myAirports.Count

        For r0 = 0 To r1
            If r0 >= (myAirports.Length - 1) Then Exit For
            With Me.MyMap
                Dim MyCoords As New List(Of PointLatLng)
                Dim StartPoint As New PointLatLng(myAirports(r0).lat, myAirports(r0).lon)
                Dim endPoint As New PointLatLng(myAirports(r0 + 1).lat, myAirports(r0 + 1).lon)
                Dim withCoordinates As Boolean = True
                MyCoords.Add(StartPoint)
                MyCoords.Add(endPoint)

                ' Each segment is its own GMapRoute, named "FROM > TO", tagged with its index and
                ' drawn dashed at width 5 in colFlightPlanRoute.
                Dim myRoute As New GMap.NET.WindowsForms.GMapRoute(MyCoords, r0.ToString)
                myRoute.Stroke.Width = 5
                myRoute.Stroke.Color = colFlightPlanRoute
                myRoute.Stroke.DashStyle = Drawing.Drawing2D.DashStyle.Dash
                myRoute.Name = myAirports(r0).icao & " > " & myAirports(r0 + 1).icao
                myRoute.Tag = r0.ToString
                .Overlays(1).Routes.Add(myRoute)

            End With
        Next
        Return True

    End Function

    ''' <summary>
    ''' Folds latitude onto a scale that grows southward: 50 gives 130, 0 gives 180, -30 gives 210.
    ''' do_find_route uses it only to compare positions.
    ''' </summary>
    Function adjust_lat(ByVal lat As Double) As Double
        If lat <= 0 Then
            'convert oppositve lat to hemisphere
            adjust_lat = Math.Abs(lat) + 180
        Else
            adjust_lat = 180 - lat
        End If
    End Function

    ''' <summary>
    ''' Both branches equal 180 + lon, so -30 gives 150 and 20 gives 200. The result grows eastward
    ''' from 0 at 180W to 360 at 180E.
    ''' </summary>
    Function adjust_lon(ByVal lon As Double) As Double
        If lon <= 0 Then
            'convert oppositve lat to hemisphere
            adjust_lon = 180 - Math.Abs(lon)
        Else
            adjust_lon = 180 + lon
        End If
    End Function

End Class
