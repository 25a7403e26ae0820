' Draws the game's world onto GMap.NET map controls from SQLite data read through Devart's
' provider: airports, pilots, parked and flying aircraft, factories, construction facilities,
' navaids, and cargo, mission and passenger routes. Gmap_INIT must run on a control first, because
' the draw routines reach its five overlays by index: 0 holds airports, factories, navaids and
' cargo or mission routes; 1 holds passenger routes; 2 holds selected routes; 3 holds aircraft
' range circles; 4 holds in-flight routes and markers. Each marker carries a string tag with a
' one-character prefix per kind. The draw routines scan these tags to avoid drawing the same item
' twice, and the in-flight routines use them to hide parked aircraft. Most routines draw through
' Gmap_Draw_Airport and GMap_draw_path; the latter traces a great-circle line and splits it in two
' where it jumps across the ±180° longitude line.
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms.ToolTips
Imports GMap.NET.MapProviders
Imports System.Threading
Imports Devart.Data.SQLite

Module Module_GMap_Drawing

    ''' <summary>
    ''' The map and the four view bounds are handed from GMap_draw_airports_in_view to the worker
    ''' thread through these module fields. The worker copies them once when it starts, so later
    ''' writes do not affect a run that is already going.
    ''' </summary>
    Dim AirportDrawMap As GMapControl
    Dim AirportLat1 As Double
    Dim AirportLat2 As Double
    Dim AirportLon1 As Double
    Dim AirportLon2 As Double
    ''' <summary>
    ''' Holds the most recently started worker thread for do_airport_in_view. Nothing in this module
    ''' joins it or aborts it.
    ''' </summary>
    Dim t As Thread
    ''' <summary>
    ''' The worker sets this flag at its start and clears it when it finishes or fails. While it is
    ''' True, new viewport requests start no thread.
    ''' </summary>
    Dim isrunning As Boolean = False

    ''' <summary>
    ''' Prepares a fresh control for the rest of this module and always returns True. It must be
    ''' called once per control before any draw routine runs, because those routines use fixed
    ''' overlay indexes 0 to 4 that only exist after the five Overlays.Add calls below.
    ''' </summary>
    Public Function Gmap_INIT(ByVal myMap As GMapControl)
        ' THIS IS INITIALISES THE GMAP SYSTEM ON THE GIVEN MAP

        ' Set the provider
        GMapProvider.UserAgent = "YOUR_MAP_USER_AGENT"


        ' Set some basics
        With myMap
            .MapProvider = AHMapProvider ' Default map provider
            ' Zoom is kept between 3 and 17, and the map opens at 8, which lies inside that range.
            .MinZoom = 3
            .MaxZoom = 17
            .Zoom = 8
            ' With ServerAndCache, GMap.NET serves tiles from its local cache when it has them and
            ' otherwise fetches them from the provider.
            .Manager.Mode = AccessMode.ServerAndCache
            ' Zooming with the wheel keeps the point under the mouse fixed instead of re-centring
            ' the map on it.
            .MouseWheelZoomType = MouseWheelZoomType.MousePositionWithoutCenter

            ' Set some overlays
            Dim overlay1 As New GMapOverlay("overlayOne")
            ' The order of these Add calls fixes the overlay indexes: overlayOne is index 0 and
            ' overlayFive is index 4. Reordering or removing one would send every later
            ' Overlays(n) reference to a different layer or out of range.
            .Overlays.Add(overlay1)

            Dim overlay2 As New GMapOverlay("overlayTwo")
            .Overlays.Add(overlay2)

            Dim overlay3 As New GMapOverlay("overlayThree")
            .Overlays.Add(overlay3)

            Dim overlay4 As New GMapOverlay("overlayFour")
            .Overlays.Add(overlay4)

            Dim overlay5 As New GMapOverlay("overlayFive")
            .Overlays.Add(overlay5)

            ' Set some other fundamentals
            .DragButton = Windows.Forms.MouseButtons.Left
        End With

        ' The function has no declared return type, so it returns an Object. It returns True on
        ' every path that does not throw.
        Return True
    End Function

    ''' <summary>
    ''' The parameters are typed as Object and are converted implicitly to Double when stored in the
    ''' module fields. A value that cannot convert throws before the Try. The routine returns at
    ''' once and draws on a new thread, so the caller's UI is not blocked while the airport query
    ''' runs.
    ''' </summary>
    Public Sub GMap_draw_airports_in_view(ByVal myMap As Object, ByVal lat1 As Object, ByVal lon1 As Object, ByVal lat2 As Object, ByVal lon2 As Object)
        ' The request is stored before the isrunning check. A call made while a worker is busy
        ' still overwrites these fields, but its bounds are not drawn, because the running worker
        ' has already copied the earlier values. They are only used if a later call starts a new
        ' worker.
        AirportDrawMap = myMap
        AirportLat1 = lat1
        AirportLat2 = lat2
        AirportLon1 = lon1
        AirportLon2 = lon2

        Try
            ' At most one worker runs at a time from this entry point. Requests that arrive while
            ' a worker is busy are dropped rather than queued.
            If isrunning Then
                Exit Sub
            Else
                t = New Thread(AddressOf do_airport_in_view)
                t.Start()
            End If
        Catch

        End Try


    End Sub

    ''' <summary>
    ''' Worker body started by GMap_draw_airports_in_view. It queries airports with a market inside
    ''' the stored bounds and draws each one on the map's thread.
    ''' </summary>
    Public Function do_airport_in_view()
        ' Raised before anything else, so that a second call that arrives while the query is
        ' running does not start a parallel worker.
        isrunning = True
        Dim myMap As GMapControl = AirportDrawMap
        Dim lat1 As Double = AirportLat1
        Dim lat2 As Double = AirportLat2
        Dim lon1 As Double = AirportLon1
        Dim lon2 As Double = AirportLon2

        ' Check if lat1 and lat2 are correct way around
        If lat2 < lat1 Then
            ' Swaps the bounds so that lat1 is the smaller value. For example, lat1 = 52 and lat2
            ' = 48 become lat1 = 48 and lat2 = 52, which the BETWEEN-style test in the SQL below
            ' needs in order to match anything.
            Dim myTmpLon As Double = lat1
            Dim myTmplon2 As Double = lat2
            lat1 = myTmplon2
            lat2 = myTmpLon
        End If

        ' Check if lon1 and lon2 are correct way around
        If lon2 < lon1 Then
            ' The same ordering for longitude: lon1 = 5 and lon2 = -3 become lon1 = -3 and lon2 =
            ' 5.
            Dim myTmpLon As Double = lon1
            Dim myTmplon2 As Double = lon2
            lon2 = myTmpLon
            lon1 = myTmplon2
        End If

        ' Build sql to find all airports in viewing area
        Dim mySQl As String = "SELECT AirportId,AirportICAO,AirportCity,AirportName,AirportLon,AirportLat,AirportPricesPrice, AirportPricesStockCurrent FROM Airport " & _
             " INNER JOIN AirportPrices ON Airport.AirportICAO = AirportPrices.AirportPricesICAO" & _
             " WHERE AirportHasMarket <> 0 AND AirportDisabled = 0 AND (AirportLon > @lon1 AND AirportLon < @lon2) AND (AirportLat > @lat1 AND AirportLat < @lat2)"
        Dim details As String = ""

        Dim myAirportData As SQLiteDataReader
        Dim oConn As New SQLiteConnection(myStaticConnectionString)
        Try
            oConn.Open()
            ' The bounds are bound as parameters, and the tests are strict, so an airport lying
            ' exactly on a view edge is not returned. The inner join can give several rows for one
            ' ICAO; only the first of them draws a marker, because Gmap_Draw_Airport skips tags it
            ' has already drawn.
            Dim oCmd As New SQLiteCommand(mySQl, oConn)
            oCmd.Parameters.AddWithValue("@lon1", lon1)
            oCmd.Parameters.AddWithValue("@lon2", lon2)
            oCmd.Parameters.AddWithValue("@lat1", lat1)
            oCmd.Parameters.AddWithValue("@lat2", lat2)

            myAirportData = oCmd.ExecuteReader

            Dim showJobs As Boolean = True
            Dim showfleet As Boolean = True
            Dim showPilot As Boolean = True
            Dim myCount As Double = 0
            Dim shownmessage As Boolean = False

            ' Control.Invoke runs the lambda synchronously on the control's thread. The reader
            ' field is therefore read inside the lambda before the loop calls Read again.
            While myAirportData.Read
                details = ""
                Dim MarkerColor As String = "Red"
                Try
                    ' MarkerColor is passed explicitly, so viewport airports are always red and skip
                    ' the base-ownership colouring. details is empty, so the caption falls back to the
                    ' ICAO. A failure on one airport skips only that airport. The marker is added on
                    ' the map's own thread, which also edits its overlays.
                    myMap.Invoke(Sub() Gmap_Draw_Airport(myAirportData("AirportICAO"), myMap, MarkerColor, details))
                Catch

                End Try

            End While

            ' Reached only when the loop completes. The Catch below closes only the connection and
            ' leaves the reader as it is.
            myAirportData.Close()

            oConn.Close()

            oConn = Nothing
            myAirportData = Nothing

            ' The flag is cleared last, after the reader and the connection are closed, so the
            ' next request can start a new worker.
            isrunning = False
        Catch
            ' A failed open or query ends this run: the connection is closed and the flag
            ' cleared, so the next call can start a worker.
            oConn.Close()
            isrunning = False
        End Try

    End Function

    ''' <summary>
    ''' Adds one airport marker to overlay 0, tagged "@" plus the ICAO, and optionally a range
    ''' circle around it. It returns False only when a marker with that tag already exists, and True
    ''' otherwise, including when an exception is swallowed. The first call for an ICAO therefore
    ''' fixes its colour, caption and tooltip; later calls with other arguments change nothing. An
    ''' empty MarkerType selects the colour by base ownership; any other value is passed to
    ''' GMapMarker_Custom as the marker type.
    ''' </summary>
    Public Function Gmap_Draw_Airport(ByVal myICAO As String, ByVal myMap As GMapControl, Optional ByVal MarkerType As String = "", Optional ByVal Caption As String = "", Optional ByVal aTooltip As String = "", Optional ByVal showRangeCircles As Boolean = False)
        Try
            Dim myCaption = ""
            Dim myText As String = ""
            ' The Airport is built before the duplicate check, so its construction cost is paid
            ' even for airports that are already on the map.
            Dim myAirport As New Airport(myICAO)

            With myMap

                ' Check if airport is already drawn
                If .Overlays(0).Markers.Count > 0 Then
                    For Each marker In .Overlays(0).Markers
                        If marker.Tag = "@" & myICAO Then
                            ' already drawn message at first opprtunity
                            Return False
                        End If
                    Next
                End If

                ' An empty Caption makes the label fall back to the ICAO code.
                If Caption = "" Then
                    myCaption = myICAO
                Else
                    myCaption = Caption
                End If

                ' An empty aTooltip makes the tooltip fall back to the airport's Details text.
                If aTooltip = "" Then
                    myText = myAirport.Details
                Else
                    myText = aTooltip
                End If

                ' Set Marker Type On Bases Only
                If MarkerType = "" Then
                    ' Only when no colour is given is base ownership checked. The second argument
                    ' passed is False.
                    If Base_check_base_owned(myICAO, False) Then
                        ' Set Custom Base Marker
                        Dim [myBase] As New clsBase(myICAO)
                        ' An owned base that is inactive is drawn red and an active one blue. This
                        ' is the only path in this routine that produces blue.
                        If [myBase].Inactive Then
                            Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Red", myCaption, 0)
                            marker.ToolTipText = myText
                            marker.Tag = "@" & myICAO
                            .Overlays(0).Markers.Add(marker)
                        Else
                            Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Blue", myCaption, 0)
                            marker.ToolTipText = myText
                            marker.Tag = "@" & myICAO
                            .Overlays(0).Markers.Add(marker)
                        End If

                    Else
                        ' Airports that are not bases are drawn red.
                        Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Red", myCaption, 0)
                        marker.ToolTipText = myText
                        marker.Tag = "@" & myICAO
                        .Overlays(0).Markers.Add(marker)
                    End If
                ElseIf IsNothing(MarkerType) Then
                    ' set red marker with caption as airport ICAO
                    Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Red", myCaption, 0)
                    marker.ToolTipText = myText
                    marker.Tag = "@" & myICAO
                    .Overlays(0).Markers.Add(marker)
                Else
                    ' The caller's MarkerType string, such as "Red" from the viewport worker, goes
                    ' directly to GMapMarker_Custom as its type.
                    Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), MarkerType, myCaption, 0)
                    marker.ToolTipText = myText
                    marker.Tag = "@" & myICAO
                    .Overlays(0).Markers.Add(marker)
                End If

                ' The circle is added only on the first draw of an airport, because an airport
                ' that is already drawn returns before this point. An airport whose range is zero
                ' or negative gets no circle.
                If showRangeCircles Then
                    Dim myrange As Double = myAirport.getRange
                    If myrange > 0 Then
                        Dim myPoint As New PointLatLng(myAirport.Lat, myAirport.Lon)

                        Dim myCircle As GMapMarkerCircle
                        myCircle = New GMapMarkerCircle(myPoint)
                        ' The radius is getRange multiplied by 1582. GMap_Draw_ALL_Aircraft uses
                        ' the same factor for fleet ranges. The circle is added to overlay 0 with
                        ' no tag, so the tag scans never find it.
                        myCircle.Radius = myrange * 1582
                        myCircle.IsVisible = True
                        myCircle.isFilled = False
                        myMap.Overlays(0).Markers.Add(myCircle)
                    End If
                End If

            End With

            myAirport = Nothing

        Catch ex As Exception
        End Try

        ' True means the routine got past the duplicate check, not that the marker was added; a
        ' failure inside the Try still returns True.
        Return True


    End Function

    ''' <summary>
    ''' Draws a marker for each idle pilot at the pilot's location airport, stacking pilots at the
    ''' same airport with growing offsets. With DrawMarker False, only the location airports are
    ''' drawn. It returns False as soon as a pilot tag it is about to draw is found already on
    ''' myOverlay; that return ends the whole pass and skips the closing code at the end.
    ''' </summary>
    Public Function GMap_Draw_ALL_Pilots(ByVal myMap As GMapControl, Optional ByVal myOverlay As Integer = 0, Optional ByVal DrawMarker As Boolean = True)
        Dim oconn0 As New SQLiteConnection(myPlayerConnectionString)
        oconn0.Open()
        ' One pass per distinct location, so that the offset counter below restarts for each
        ' airport.
        Dim ocmd0 As New SQLiteCommand("SELECT DISTINCT(PilotLocation) FROM Pilot", oconn0)
        Dim oreader As SQLiteDataReader
        oreader = ocmd0.ExecuteReader
        Dim cmd1 As SQLiteCommand
        If oreader.HasRows Then
            Dim reader1 As SQLiteDataReader
            While oreader.Read
                ' A new command is built for each location. Several readers are open on oconn0 at
                ' the same time: the location reader, this pilot reader and the task readers
                ' below.
                cmd1 = New SQLiteCommand("SELECT * FROM Pilot WHERE PilotLocation = @location", oconn0)
                cmd1.Parameters.AddWithValue("@location", oreader(0))
                reader1 = cmd1.ExecuteReader()

                ' Offset passed to GMapMarker_Custom. For the pilots drawn at one location it
                ' takes the values 0, 17, 34 and so on.
                Dim myvar As Integer = 0
                While reader1.Read

                    ' Check if pilot is not on sick leave
                    Dim IsSick As Boolean = False
                    ' A pilot is skipped if any AI_Task row of type 5 names them.
                    ' GMap_populate_AI_in_flight draws rows of this same type as flights.
                    Dim oCmd_AI_Tasks As New SQLiteCommand("SELECT * FROM AI_Task WHERE AI_TaskType = 5 and AI_TaskPilot = @myPilot", oconn0)
                    oCmd_AI_Tasks.Parameters.AddWithValue("@myPilot", reader1("PilotId"))
                    Dim oReader_AI_Tasks As SQLiteDataReader
                    oReader_AI_Tasks = oCmd_AI_Tasks.ExecuteReader
                    If oReader_AI_Tasks.HasRows Then
                        IsSick = True
                    End If
                    oReader_AI_Tasks.Close()

                    ' Check if pilot is not flying / in a sector
                    oCmd_AI_Tasks.CommandText = "SELECT * FROM Sector WHERE  (SectorCrewId_1 = @myPilot OR SectorCrewId_2 = @myPilot OR SectorCrewId_3 = @myPilot OR SectorCrewId_4 = @myPilot)"
                    ' The command text is replaced but the @myPilot parameter is kept. This query
                    ' therefore tests the same pilot against all four crew columns of Sector, and
                    ' a pilot found in any sector is skipped too.
                    oReader_AI_Tasks = oCmd_AI_Tasks.ExecuteReader
                    If oReader_AI_Tasks.HasRows Then
                        IsSick = True
                    End If
                    oReader_AI_Tasks.Close()

                    If IsSick = False Then


                        With myMap

                            If DrawMarker Then
                                ' Check if pilot is already drawn
                                For Each marker In .Overlays(myOverlay).Markers
                                    ' The comparison is against " + " plus the id, while pilot
                                    ' markers are tagged "+" plus the id. A match returns False
                                    ' and ends the pass for all remaining pilots and locations.
                                    If marker.Tag = " + " & reader1("PilotId").ToString Then
                                        ' already drawn message at first opprtunity

                                        Return False
                                    End If
                                Next

                                Dim myPlace As Object = reader1("PilotLocation")
                                ' The airport is drawn before the pilot, with default arguments,
                                ' so it gets base-ownership colouring unless it was already drawn.
                                Gmap_Draw_Airport(myPlace, myMap)


                                ' Placed at the airport's coordinates using the name as caption
                                ' and the running offset. The offset grows only for pilots that
                                ' are actually drawn, so skipped pilots leave no gap.
                                Dim pilotMarker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(Airport_Get_lat(myPlace), Airport_Get_Lon(myPlace)), "Pilot", reader1("PilotName"), myvar)
                                pilotMarker.ToolTipText = reader1("PilotName")
                                pilotMarker.Tag = "+" & reader1("PilotId").ToString
                                .Overlays(myOverlay).Markers.Add(pilotMarker)
                                myvar = myvar + 17

                            Else
                                ' Draw the airport
                                Dim myPlace As Object = reader1("PilotLocation")
                                ' Only the airports where idle pilots are located are drawn. No
                                ' pilot markers are added and the offset is unused.
                                Gmap_Draw_Airport(myPlace, myMap)
                            End If

                        End With
                    End If
                End While

                ' The pilot reader is closed at the end of each location, before the next
                ' location's command is built.
                cmd1 = Nothing
                reader1.Close()
                reader1 = Nothing
            End While
        End If
        ' The location reader itself is not closed explicitly; closing the connection ends the
        ' pass.
        oconn0.Close()

        Return True


    End Function

    ''' <summary>
    ''' Draws parked aircraft as "AirSmall" markers at their location airports. The mode argument
    ''' filters by the FleetPersonal column. Range circles can optionally be added to overlay 3,
    ''' whatever value myOverlay has. As in the pilot routine, finding an existing aircraft tag
    ''' returns False and ends the whole pass.
    ''' </summary>
    Public Function GMap_Draw_ALL_Aircraft(ByVal myMap As GMapControl, Optional ByVal mode As Integer = 0, Optional ByVal showRangeCircles As Boolean = False, Optional ByVal myOverlay As Integer = 0, Optional ByVal DrawMarkers As Boolean = True)
        Dim oconn0 As New SQLiteConnection(myPlayerConnectionString)
        oconn0.Open()

        Dim myCommand As String = ""

        ' Mode 0 selects rows with FleetPersonal = 0, mode 1 selects non-zero rows, and any other
        ' value selects every row. The always-true WHERE 1 = 1 lets the AND clause below be
        ' appended in every case.
        If mode = 0 Then
            myCommand = "SELECT * FROM Fleet WHERE FleetPersonal = 0"
        ElseIf mode = 1 Then
            myCommand = "SELECT * FROM Fleet WHERE FleetPersonal <> 0"
        Else
            myCommand = "SELECT * FROM Fleet WHERE 1 = 1"
        End If
        ' Only aircraft with FleetISFLYING = 0 are read. Ordering by location keeps aircraft at
        ' the same airport next to each other, which the offset reset below depends on.
        myCommand = myCommand & " AND FleetISFLYING = 0  ORDER BY FleetLocation ASC"

        Dim ocmd0 As New SQLiteCommand(myCommand, oconn0)
        Dim reader0 As SQLiteDataReader
        Dim aircraftCount As Integer = 0
        reader0 = ocmd0.ExecuteReader
        ' Offset for the first aircraft at each airport. Each further aircraft there moves 17
        ' lower: -10, -27, -44 and so on.
        Dim myOffset As Integer = -10
        If reader0.HasRows Then
            While reader0.Read
                With myMap
                    If DrawMarkers Then
                        ' Check if aircraft is already drawn
                        For Each marker In .Overlays(myOverlay).Markers
                            ' The tag checked here, "F" plus FleetId, is the same tag the
                            ' in-flight routines search for when they hide a parked marker.
                            If marker.Tag = "F" & reader0("FleetId").ToString Then
                                ' already drawn message at first opprtunity
                                Return False
                            End If
                        Next

                        ' Add Aircraft to Map
                        Dim myAircraft As New FleetAircraft(reader0("FleetID"))
                        ' A PointLatLng set to Nothing has latitude and longitude both 0. The
                        ' range-circle test below relies on that zero point to mean that no
                        ' position was found.
                        Dim curLonLat As PointLatLng = Nothing
                        If reader0("FleetISFlying") = 0 Then
                            Dim myPlace As Object = reader0("FleetLocation")
                            Dim LastPlace As String
                            ' A VB block variable lives for the whole procedure and keeps its
                            ' value from the previous row. LastPlace therefore holds the previous
                            ' aircraft's location, and on the first row it is Nothing, so the
                            ' offset restarts at -10 whenever the location changes.
                            If myPlace <> LastPlace Then
                                myOffset = -10
                            End If
                            Gmap_Draw_Airport(myPlace, myMap)
                            ' The position comes from the same Airport_Get_lat and Airport_Get_Lon
                            ' pair used for the marker, so the circle and the marker share one
                            ' centre.
                            curLonLat = New PointLatLng(Airport_Get_lat(myPlace), Airport_Get_Lon(myPlace))
                            Dim tmpDesc As String = "??"
                            ' A null description is shown as "??" in the caption. The tooltip
                            ' below reads FleetDesc again directly.
                            If Not IsDBNull(reader0("FleetDesc")) Then
                                tmpDesc = reader0("FleetDesc")
                            End If
                            Dim aircraftMarker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(Airport_Get_lat(myPlace), Airport_Get_Lon(myPlace)), "AirSmall", tmpDesc, myOffset)
                            aircraftCount = aircraftCount + 1
                            aircraftMarker.ToolTipText = reader0("FleetDesc") & " - " & reader0("FleetRegistry")
                            aircraftMarker.Tag = "F" & reader0("FleetId").ToString
                            .Overlays(myOverlay).Markers.Add(aircraftMarker)
                            ' Moves down only after a marker is placed, so the next aircraft at
                            ' the same airport gets the next slot.
                            myOffset = myOffset - 17
                            LastPlace = myPlace
                        Else

                        End If

                        ' The circle goes to overlay 3 rather than myOverlay, so clearing overlay
                        ' 3 alone removes every fleet range circle. The radius is FleetRange
                        ' multiplied by 1582, as in Gmap_Draw_Airport.
                        If showRangeCircles Then
                            Dim myrange As Object = reader0("FleetRange")
                            If myrange > 0 Then
                                ' Skipped when either coordinate is exactly zero. That is the case
                                ' when no position was set, and also for an airport lying exactly
                                ' on the equator or the prime meridian.
                                If (curLonLat.Lat <> 0) And (curLonLat.Lng <> 0) Then
                                    Dim myPoint As PointLatLng = curLonLat

                                    Dim myCircle As GMapMarkerCircle
                                    myCircle = New GMapMarkerCircle(myPoint)
                                    myCircle.Radius = myrange * 1582
                                    myCircle.IsVisible = True
                                    myCircle.isFilled = False
                                    myMap.Overlays(3).Markers.Add(myCircle)
                                End If
                            End If
                        End If
                    Else
                        ' Without markers, only the aircraft's location airport is drawn. No tags
                        ' are checked, so this branch never returns early.
                        Dim myPlace As Object = reader0("FleetLocation")
                        Gmap_Draw_Airport(myPlace, myMap)
                    End If ' drawMarkers

                End With

            End While
        End If
        ' Reached only when no duplicate tag was found during the pass.
        reader0.Close()
        oconn0.Close()

        reader0 = Nothing
        oconn0 = Nothing
        Return True


    End Function

    ''' <summary>
    ''' Draws one red marker per Factory row, captioned with the factory name and tagged "!" plus
    ''' FactoryId on overlay 0. The tooltip lists what the factory requires and its up to three
    ''' products. An existing tag for any factory returns False and ends the pass, leaving later
    ''' factories undrawn.
    ''' </summary>
    Public Function GMap_Draw_Factories(ByVal myMap As GMapControl)
        Dim oConn As New SQLiteConnection(myPlayerConnectionString)
        oConn.Open()
        Dim myCommand As New SQLiteCommand("SELECT * FROM Factory", oConn)
        Dim reader1 As SQLiteDataReader
        reader1 = myCommand.ExecuteReader

        While reader1.Read
            With myMap
                Dim myICAO As String = reader1("FactoryICAO")
                Dim myName As String = reader1("FactoryName")
                Dim myFactoryList As String = ""
                ' Used only for its coordinates. The factory is placed exactly on its airport, the
                ' same point as an airport marker for that ICAO.
                Dim myAirport As Airport = New Airport(myICAO)

                ' Check if factory is already drawn
                If .Overlays(0).Markers.Count > 0 Then
                    ' Only tags beginning with "!" can match, so airports, routes and construction
                    ' facilities on the same overlay are not taken for factories.
                    For Each marker In .Overlays(0).Markers
                        If marker.Tag = "!" & reader1("FactoryId").ToString Then
                            ' already drawn message at first opprtunity

                            Return False
                        End If
                    Next
                End If

                Dim factoryMarker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Red", myName, 0)
                ' The tooltip is built as lines: the ICAO, "Requires:" with the raw
                ' FactoryRequires value, a "Produces:" header, and then one line per product.
                Dim hover As String = reader1("FactoryICAO")
                hover = hover & vbCrLf & "Requires:  " & reader1("FactoryRequires")
                hover = hover & vbCrLf & "Produces: "
                ' A product slot adds a line only when it is not null and greater than zero. For
                ' example, FactoryProd1 = 4 with FactoryProd2 null gives a single product line,
                ' built from the Commod description and its component list.
                If Not IsDBNull(reader1("FactoryProd1")) Then
                    If reader1("FactoryProd1") > 0 Then
                        Dim myCommod As Commod = New Commod(reader1("FactoryProd1"), "")
                        hover = hover & vbCrLf & myCommod.Desc & " - " & myCommod.get_component_list
                    End If
                End If

                If Not IsDBNull(reader1("FactoryProd2")) Then
                    If reader1("FactoryProd2") > 0 Then
                        Dim myCommod As Commod = New Commod(reader1("FactoryProd2"), "")
                        hover = hover & vbCrLf & myCommod.Desc & " - " & myCommod.get_component_list
                    End If
                End If

                If Not IsDBNull(reader1("FactoryProd3")) Then
                    If reader1("FactoryProd3") > 0 Then
                        Dim myCommod As Commod = New Commod(reader1("FactoryProd3"), "")
                        hover = hover & vbCrLf & myCommod.Desc & " - " & myCommod.get_component_list
                    End If
                End If

                ' Set only after all three product slots have been checked, so every product line
                ' appears in the tooltip.
                factoryMarker.ToolTipText = hover
                factoryMarker.Tag = "!" & reader1("FactoryId").ToString
                .Overlays(0).Markers.Add(factoryMarker)

            End With

        End While
        reader1.Close()
        oConn.Close()

        reader1 = Nothing
        oConn = Nothing

        Return True


    End Function

    ''' <summary>
    ''' Construction facilities go on the same overlay as factories, tagged "#" and the ConFacId so
    ''' that a factory of the same id is not taken for them, with a fixed tooltip.
    ''' </summary>
    Public Function GMap_Draw_ConFac(ByVal myMap As GMapControl)
        Dim oConn As New SQLiteConnection(myPlayerConnectionString)

        oConn.Open()
        Dim myCommand As New SQLiteCommand("SELECT * FROM ConFac", oConn)
        Dim reader1 As SQLiteDataReader
        reader1 = myCommand.ExecuteReader

        While reader1.Read
            With myMap
                Dim myICAO As String = reader1("ConFacICAO")
                Dim myName As String = reader1("ConFacName")
                Dim myFactoryList As String = ""
                Dim myAirport As Airport = New Airport(myICAO)


                ' Check if factory is already drawn
                If .Overlays(0).Markers.Count > 0 Then
                    For Each marker In .Overlays(0).Markers
                        ' The "#" prefix keeps this scan apart from factory tags; like the factory
                        ' routine, a match ends the whole pass with False.
                        If marker.Tag = "#" & reader1("ConFacId").ToString Then
                            ' already drawn message at first opprtunity

                            Return False
                        End If
                    Next
                End If

                ' All facilities use the same red marker and are told apart from factories only by
                ' the tooltip and the tag.
                Dim facilityMarker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Red", myName, 0)
                facilityMarker.ToolTipText = "Construction Facility"
                facilityMarker.Tag = "#" & reader1("ConFacId").ToString
                .Overlays(0).Markers.Add(facilityMarker)

            End With

        End While
        reader1.Close()
        oConn.Close()

        reader1 = Nothing
        oConn = Nothing

        Return True


    End Function

    ''' <summary>
    ''' Draws a stock GMap.NET red_big_stop marker instead of the custom marker, with the tooltip
    ''' taken from Airport.Details and the tag "@" plus the ICAO. Base colouring, captions and range
    ''' circles do not apply here.
    ''' </summary>
    Public Function Gmap_Draw_Inactive_Airport(ByVal myICAO As String, ByVal myMap As GMapControl)
        Dim myAirport As Airport
        ' Check if airport is already drawn
        For Each marker In myMap.Overlays(0).Markers
            If marker.Tag = myICAO Then
                ' already drawn message at first opprtunity

                Return False
            End If
        Next
        myAirport = New Airport(myICAO)
        ' Uses the library's built-in Google-style marker type, so no caption text is shown beside
        ' it.
        Dim airportMarker As GMarkerGoogle = New GMarkerGoogle(New PointLatLng(myAirport.Lat, myAirport.Lon), GMarkerGoogleType.red_big_stop)
        airportMarker.ToolTipText = myAirport.Details
        airportMarker.Tag = "@" & myICAO
        myMap.Overlays(0).Markers.Add(airportMarker)
        Return True

    End Function

    ''' <summary>
    ''' Draws the airport of each base through Gmap_Draw_Airport with default arguments. Active
    ''' bases are therefore blue and inactive ones red, unless the airport was already drawn with
    ''' another colour. It always returns True.
    ''' </summary>
    Public Function Gmap_Draw_Bases(ByVal myMap As GMapControl, Optional ByVal ShowInactive As Boolean = False)

        ' Put bases on the map
        Dim oConn As New SQLiteConnection(myPlayerConnectionString)
        oConn.Open()
        Dim myCommand As New SQLiteCommand
        Dim reader1 As SQLiteDataReader
        Dim count As Integer = 0

        myCommand.Connection = oConn
        ' By default only bases with BaseInActive = 0 are read. With ShowInactive True, every base
        ' is read and inactive ones come out red.
        If ShowInactive = False Then
            myCommand.CommandText = "SELECT BaseICAO, BaseInActive FROM Base" & " WHERE BaseInActive = 0"
        Else
            myCommand.CommandText = "SELECT BaseICAO, BaseInActive FROM Base"
        End If

        reader1 = myCommand.ExecuteReader
        While reader1.Read
            Gmap_Draw_Airport(reader1("BaseICAO"), myMap)
        End While
        reader1.Close()
        oConn.Close()

        Return True

    End Function

    ''' <summary>
    ''' Draws a route for each open cargo job. The routes can be limited to one airport, to accepted
    ''' jobs only, or both. refICAO is passed through to GMap_draw_path, which uses it to choose the
    ''' inbound colours.
    ''' </summary>
    Public Function Gmap_Draw_Jobs(ByVal myMap As GMapControl, Optional ByVal airportICAO As String = "", Optional ByVal isPersonal As Boolean = False, Optional ByVal isAcceptedOnly As Boolean = False, Optional ByVal refICAO As String = "")

        ' Put cargo job routes on the map
        Dim oConn As New SQLiteConnection(myPlayerConnectionString)
        oConn.Open()
        Dim myCommand As New SQLiteCommand
        myCommand.Connection = oConn
        ' Only jobs with JobCompleted = 0 are read.
        If airportICAO = "" Then
            myCommand.CommandText = "SELECT * FROM CargoJobs" & " WHERE JobCompleted = 0"
        Else
            ' LIKE is used, so wildcard characters in airportICAO act as patterns and a plain code
            ' matches as in SQLite's LIKE comparison. The same parameter serves both the to test
            ' and the from test.
            myCommand.CommandText = "SELECT * FROM CargoJobs" & " WHERE JobCompleted = 0" & " AND (JobToICAO LIKE @icao OR JobFromICAO LIKE @icao)"
            myCommand.Parameters.AddWithValue("@icao", airportICAO)
        End If

        ' Appended after the optional airport filter, so both conditions apply together.
        If isAcceptedOnly Then
            myCommand.CommandText = myCommand.CommandText & " AND JobinProgress = 1"
        End If

        Dim reader1 As SQLiteDataReader
        Dim count As Integer = 0
        reader1 = myCommand.ExecuteReader

        If reader1.HasRows Then


            While reader1.Read
                ' GMap_draw_path takes the destination first, so JobToICAO is passed before
                ' JobFromICAO. The job id becomes the route's tag, which GMap_highlight_Path later
                ' matches.
                GMap_draw_path(reader1("JobToICAO"), reader1("JobFromICAO"), reader1("JobId"), myMap, False, False, False, refICAO)

                ' The counter runs up to 100 and then resets while pumping UI messages. Messages
                ' are therefore processed after the 101st row, the 202nd row and so on, keeping
                ' the form responsive during long lists.
                If count < 100 Then
                    count = count + 1
                Else
                    count = 0
                    Application.DoEvents()
                End If
            End While
        Else
        End If


        reader1.Close()
        oConn.Close()

        oConn = Nothing
        myCommand = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Draws the routes of unfinished missions, optionally limited to one airport, to accepted
    ''' missions, or to a single mission id. It can also replace every route's start airport with
    ''' OverrideStart.
    ''' </summary>
    Public Function Gmap_Draw_Missions(ByVal myMap As GMapControl, Optional ByVal airportICAO As String = "", Optional ByVal isPersonal As Boolean = False, Optional ByVal isAcceptedOnly As Boolean = False, Optional ByVal SpecificId As Integer = 0, Optional OverrideStart As String = "")

        ' Put mission routes on the map
        Dim oConn As New SQLiteConnection(myPlayerConnectionString)
        oConn.Open()
        Dim myCommand As New SQLiteCommand
        myCommand.Connection = oConn
        If airportICAO = "" Then
            myCommand.CommandText = "SELECT * FROM Mission" & " WHERE MissionResult = 0"
        Else
            myCommand.CommandText = "SELECT * FROM Mission" & " WHERE MissionResult = 0" & " AND (MissionStartICAO LIKE @icao OR MissionEndICAO LIKE @icao)"
            myCommand.Parameters.AddWithValue("@icao", airportICAO)
        End If

        If isAcceptedOnly Then
            myCommand.CommandText = myCommand.CommandText & " AND MissionAccepted <> 0"
        End If

        ' A positive SpecificId replaces the whole query, discarding the MissionResult, airport
        ' and accepted filters built above. The id is an Integer, so only digits reach the SQL
        ' text.
        If SpecificId > 0 Then
            myCommand.CommandText = "SELECT * FROM Mission" & " WHERE MissionId = " & SpecificId.ToString
        End If

        Dim reader1 As SQLiteDataReader
        Dim count As Integer = 0
        reader1 = myCommand.ExecuteReader

        If reader1.HasRows Then
            While reader1.Read
                ' Rows whose start or end ICAO is null are skipped and do not advance the DoEvents
                ' counter.
                If IsDBNull(reader1("MissionStartICAO")) Then

                Else
                    If Not IsDBNull(reader1("MissionEndICAO")) Then
                        Dim myStart As String = reader1("MissionStartICAO")
                        ' When given, every drawn mission starts at OverrideStart instead of its
                        ' own start airport.
                        If OverrideStart <> "" Then
                            myStart = OverrideStart
                        End If
                        ' Missions are drawn with isMission True and no RefICAO, so they take the
                        ' mission colours and the "m" tag prefix.
                        GMap_draw_path(myStart, reader1("MissionEndICAO"), reader1("MissionId"), myMap, False, False, True)

                        ' The same 101-row pacing as in Gmap_Draw_Jobs, counting only the missions
                        ' actually drawn.
                        If count < 100 Then
                            count = count + 1
                        Else
                            count = 0
                            Application.DoEvents()
                        End If
                    End If
                End If
            End While
        Else
        End If


        reader1.Close()
        oConn.Close()

        oConn = Nothing
        myCommand = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Draws every passenger sector, or only the sectors that touch airportICAO, as pax routes on
    ''' overlay 1. This routine does not pause for DoEvents.
    ''' </summary>
    Public Function Gmap_Draw_Pax_Sectors(ByVal myMap As GMapControl, Optional ByVal airportICAO As String = "", Optional ByVal isPersonal As Boolean = False)

        ' Put passenger sectors on the map
        Dim oConn As New SQLiteConnection(myPlayerConnectionString)
        oConn.Open()
        Dim myCommand As New SQLiteCommand
        myCommand.Connection = oConn
        If airportICAO = "" Then
            myCommand.CommandText = "SELECT * FROM Sector"
        Else
            ' LIKE matching, as in Gmap_Draw_Jobs, with one parameter covering both the from and
            ' to columns.
            myCommand.CommandText = "SELECT * FROM Sector WHERE (SectorFromICAO LIKE @icao OR SectorToICAO LIKE @icao)"
            myCommand.Parameters.AddWithValue("@icao", airportICAO)
        End If
        Dim reader1 As SQLiteDataReader
        reader1 = myCommand.ExecuteReader

        If reader1.HasRows Then


            While reader1.Read

                ' With isPax True and isSelected False, the route uses the pax sector colour, gets
                ' a "p" tag prefix and goes to overlay 1.
                GMap_draw_path(reader1("SectorToICAO"), reader1("SectorFromICAO"), reader1("SectorId"), myMap, True, False)

            End While
        Else
        End If


        reader1.Close()
        oConn.Close()

        oConn = Nothing
        myCommand = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Draws one great-circle route from fromICAO to toICAO and returns the first part of it. It
    ''' returns Nothing when the two airports are the same ICAO or have identical coordinates, and
    ''' an empty route named with the id if anything throws. Both airports are drawn first. The
    ''' route is styled by a priority order: mission colours, then selected highlight, then pax
    ''' sector, then base-to-base or inbound, then accepted job, then ordinary or inbound job line.
    ''' </summary>
    Public Function GMap_draw_path(ByVal toICAO As String, ByVal fromICAO As String, ByVal myJobId As Integer, ByVal myMap As GMapControl, ByVal isPax As Boolean, ByVal isSelected As Boolean, Optional ByVal isMission As Boolean = False, Optional ByVal RefICAO As String = "") As GMapRoute

        ' Adds Pax, Cargo and Mission routes
        Dim myRoute As GMapRoute
        Dim myRoute2 As GMapRoute

        Try


            ' Both end airports are drawn before the same-ICAO test. A job from an airport to
            ' itself therefore still leaves its airport marker even though no line is drawn.
            Gmap_Draw_Airport(fromICAO, myMap)
            Gmap_Draw_Airport(toICAO, myMap)

            ' The global lineStyle is the fallback dash style. Every branch of the colour
            ' selection below replaces it with its own style value.
            Dim myStyle As String = lineStyle
            ' WE DONT WANT TO PLOT A LINE BETWEEN THE SAME AIRPORT
            If fromICAO = toICAO Then
                Return Nothing
            End If


            Dim myFromAirport As New Airport(fromICAO)
            Dim myToAirport As New Airport(toICAO)

            ' DONT TRY PLOTTINGN A LINE BETWEEN THE SAME POINT
            If (myFromAirport.Lat = myToAirport.Lat) And (myFromAirport.Lon = myToAirport.Lon) Then
                ' With both ends at the same point the angular distance a is 0. Sin(a) in the
                ' interpolation would then be 0, so this return prevents dividing by zero.
                Return Nothing
            End If

            With myMap
                Dim CrossingDateLine As Boolean = False
                ' myPath receives points up to the first jump across the ±180° longitude line;
                ' myPath2 receives every point after it.
                Dim myPath As New List(Of PointLatLng)
                Dim myPath2 As New List(Of PointLatLng)

                Dim myStartPoint As PointLatLng = New PointLatLng(myFromAirport.Lat, myFromAirport.Lon)
                Dim myEndPoint As PointLatLng = New PointLatLng(myToAirport.Lat, myToAirport.Lon)
                Dim i As Integer = 0
                Dim RightSide As Boolean = False

                Dim myAngle As Double

                ' equation variables
                Dim f, g, h, d, a, b, x, y, z As Double

                myPath.Add(myStartPoint)

                f = 0#
                g = 0#
                h = 0#
                d = 0#
                ' rad2deg multiplies by π/180, so these four values are the end points in radians,
                ' as the trigonometric functions below require.
                Dim lat1 As Double = rad2deg(myStartPoint.Lat)
                Dim lon1 As Double = rad2deg(myStartPoint.Lng)
                Dim lat2 As Double = rad2deg(myEndPoint.Lat)
                Dim lon2 As Double = rad2deg(myEndPoint.Lng)


                ' angular distance between the two points
                a = 2 * Math.Asin(Math.Sqrt(Math.Pow((Math.Sin((lat1 - lat2) / 2)), 2) +
                                   Math.Cos(lat1) * Math.Cos(lat2) *
                                   Math.Pow((Math.Sin((lon1 - lon2) / 2)), 2)))


                ' d is the fraction of the great circle already covered. a, computed above by the
                ' haversine formula, is the central angle between the two airports.
                d = 0
                Dim newLat, newLon As Double
                Dim lat As Double = lat1
                Dim lon As Double = lon1
                i = 0
                ' The loop runs 37 times. d is advanced before each point, so the intermediate
                ' points lie at 2.5%, 5%, up to 92.5% of the route. With the start and end points,
                ' a route that does not cross the ±180° line has 39 points.
                Do Until i > 36
                    ' intermediate point at fraction d of the great circle
                    d = d + 0.025
                    ' These are the spherical interpolation weights. At d = 0.5 both equal
                    ' sin(a/2)/sin(a), which puts the point midway along the arc.
                    g = Math.Sin((1 - d) * a) / Math.Sin(a)
                    h = Math.Sin(d * a) / Math.Sin(a)

                    ' The weighted sum of the two end points as 3-D unit vectors, with z and x in
                    ' the equatorial plane and y along the polar axis.
                    z = g * Math.Cos(lat1) * Math.Cos(lon1) + h * Math.Cos(lat2) * Math.Cos(lon2)
                    x = g * Math.Cos(lat1) * Math.Sin(lon1) + h * Math.Cos(lat2) * Math.Sin(lon2)
                    y = (g * Math.Sin(lat1) + h * Math.Sin(lat2))

                    ' Converted back to degrees. Latitude comes from the vector's height over its
                    ' equatorial length, and longitude from its direction in the equatorial plane.
                    newLat = Math.Atan2(y, Math.Sqrt(Math.Pow(z, 2) + Math.Pow(x, 2))) * 180 / Math.PI
                    newLon = Math.Atan2(x, z) * 180 / Math.PI

                    ' A step from beyond -170° to beyond 170°, or the reverse, is taken as
                    ' crossing the ±180° line. The flag is set once and never cleared, so at most
                    ' one split is made.
                    If (lon < -170 And newLon > 170) Or (lon > 170 And newLon < -170) Then
                        lat = newLat
                        lon = newLon
                        CrossingDateLine = True
                    End If

                    ' From the crossing onwards every point goes to the second list. This stops
                    ' one route from drawing a line back across the whole map.
                    If CrossingDateLine = True Then
                        Dim myNewPoint As New PointLatLng(newLat, newLon)
                        lat = newLat
                        lon = newLon
                        myPath2.Add(myNewPoint)
                    Else
                        Dim myNewPoint As New PointLatLng(newLat, newLon)
                        lat = newLat
                        lon = newLon
                        myPath.Add(myNewPoint)
                    End If
                    i = i + 1
                Loop


                ' The destination joins whichever list holds the last intermediate point.
                If CrossingDateLine = False Then
                    myPath.Add(myEndPoint)
                Else
                    myPath2.Add(myEndPoint)
                End If

                myAngle = getAngleOfLineBetweenPoints(myPath.Item(8), myPath.Item(9))

                ' Both routes are named with the job id. myRoute2 is only added to the map when a
                ' crossing occurred, but it is built either way.
                myRoute = New GMapRoute(myPath, myJobId.ToString)
                myRoute2 = New GMapRoute(myPath2, myJobId.ToString)

                myRoute.Stroke.Width = 1
                myRoute2.Stroke.Width = 1
                ' Mission status is tested before selection, so a selected mission takes the
                ' highlight style through this branch rather than the general selected branch.
                If isMission Then
                    If Not isSelected Then
                        Dim PenColor As New System.Drawing.SolidBrush(colMissionColor)
                        Dim myPen As New System.Drawing.Pen(PenColor, colMissionWidth)
                        myRoute.Stroke = myPen
                        myStyle = colMissionStyle
                        PenColor.Dispose()
                    Else
                        Dim PenColor As New System.Drawing.SolidBrush(colHighlightColour)
                        Dim myPen As New System.Drawing.Pen(PenColor, colHighlightWidth)
                        myRoute.Stroke = myPen
                        myStyle = colHighlightStyle
                        PenColor.Dispose()
                    End If
                ElseIf isSelected And isPax = False Then

                    Dim PenColor As New System.Drawing.SolidBrush(colHighlightColour)
                    Dim myPen As New System.Drawing.Pen(PenColor, colHighlightWidth)
                    myRoute.Stroke = myPen
                    myStyle = colHighlightStyle
                    PenColor.Dispose()
                ElseIf isSelected And (isPax = True) Then ' THE TRUE IMPORTANT
                    Dim PenColor As New System.Drawing.SolidBrush(colHighlightColour)
                    Dim myPen As New System.Drawing.Pen(PenColor, colHighlightWidth)
                    myRoute.Stroke = myPen
                    myStyle = colHighlightStyle
                    PenColor.Dispose()
                Else
                    If isPax Then

                        Dim PenColor As New System.Drawing.SolidBrush(colPaxSectorLineColour)
                        Dim myPen As New System.Drawing.Pen(PenColor, colPaxSectorWidth)
                        myRoute.Stroke = myPen
                        myStyle = colPaxSectorStyle
                        PenColor.Dispose()
                    Else
                        ' Requires both ends to be owned bases. Within base-to-base routes, a
                        ' route to RefICAO still takes the inbound colours.
                        If Base_check_base_owned(fromICAO, False) And Base_check_base_owned(toICAO, False) Then 'Base To  Base Routes
                            If toICAO = RefICAO Then

                                Dim PenColor As New System.Drawing.SolidBrush(colJobLineInboundColour)
                                Dim myPen As New System.Drawing.Pen(PenColor, colJobLineInboundWidth)
                                myRoute.Stroke = myPen
                                myStyle = colJobLineInboundStyle
                                PenColor.Dispose()
                            Else
                                Dim PenColor As New System.Drawing.SolidBrush(colBaseToBaseColour)
                                Dim myPen As New System.Drawing.Pen(PenColor, colBaseToBaseWidth)
                                myRoute.Stroke = myPen
                                myStyle = colBaseToBaseStyle
                                PenColor.Dispose()
                            End If

                        Else
                            ' A cargo job already in progress gets the accepted colours whatever
                            ' its direction relative to RefICAO.
                            If CargoJob_check_InProgress(myJobId) Then
                                Dim PenColor As New System.Drawing.SolidBrush(colAcceptedColour)
                                Dim myPen As New System.Drawing.Pen(PenColor, colAcceptedWidth)
                                myRoute.Stroke = myPen
                                myStyle = colAcceptedStyle
                                PenColor.Dispose()
                            Else
                                ' Routes ending at RefICAO take the inbound colours and the others
                                ' the normal job colours. For example, with RefICAO "EGLL", a job
                                ' whose toICAO is "EGLL" is drawn as inbound.
                                If toICAO <> RefICAO Then

                                    Dim PenColor As New System.Drawing.SolidBrush(colJobLineColour)
                                    Dim myPen As New System.Drawing.Pen(PenColor, colJobLineWidth)
                                    myRoute.Stroke = myPen
                                    myStyle = colJobLineStyle
                                    PenColor.Dispose()
                                Else
                                    Dim PenColor As New System.Drawing.SolidBrush(colJobLineInboundColour)
                                    Dim myPen As New System.Drawing.Pen(PenColor, colJobLineInboundWidth)
                                    myRoute.Stroke = myPen
                                    myStyle = colJobLineInboundStyle
                                    PenColor.Dispose()
                                End If
                            End If
                        End If

                    End If
                End If


                ' Maps the chosen style name to a dash pattern. Any name not listed, including an
                ' empty one, falls back to Dash.
                Select Case myStyle
                    Case "Dash"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                    Case "Dash Dot"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
                    Case "Dash Dot Dot"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
                    Case "Dot"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
                    Case "Solid"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                    Case Else
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                End Select

                ' Cargo routes keep the bare integer id as their tag. That is what
                ' GMap_highlight_Path compares against. Pax routes get a "p" prefix and mission
                ' routes an "m" prefix, so neither matches there.
                myRoute.Name = myJobId.ToString & " " & fromICAO & " -> " & toICAO ' Tooltip text
                If isPax Then
                    myRoute.Tag = "p" & myJobId
                ElseIf isMission = True Then
                    myRoute.Tag = "m" & myJobId
                Else
                    myRoute.Tag = myJobId
                End If

                myRoute.IsHitTestVisible = True
                ' Selected routes go to overlay 2, unselected pax routes to overlay 1, and
                ' unselected cargo and mission routes to overlay 0.
                If isSelected Then
                    .Overlays(2).Routes.Add(myRoute)
                Else
                    If isPax Then
                        .Overlays(1).Routes.Add(myRoute)

                    Else
                        .Overlays(0).Routes.Add(myRoute)

                    End If
                End If
                ' The second half receives the same Pen object and tag and is placed on the same
                ' overlay as the first, so it looks and hit-tests like one route.
                If CrossingDateLine Then

                    myRoute2.Stroke.DashStyle = myRoute.Stroke.DashStyle
                    myRoute2.Tag = myRoute.Tag
                    myRoute2.Stroke = myRoute.Stroke
                    If isSelected Then
                        .Overlays(2).Routes.Add(myRoute2)
                    Else
                        If isPax Then
                            .Overlays(1).Routes.Add(myRoute2)

                        Else
                            .Overlays(0).Routes.Add(myRoute2)

                        End If
                    End If


                End If

            End With
            ' Only the first half is returned. A caller that holds this route does not hold the
            ' part beyond the ±180° line.
            Return myRoute
        Catch ex As Exception
            ' Any exception, including one from a lookup in the branches above, yields an empty
            ' route named with the job id instead of propagating.
            Dim newroute As New GMapRoute(myJobId.ToString)
            Return newroute
        End Try

    End Function

    ''' <summary>
    ''' Returns n × π / 180. For example, 180 gives π and 90 gives π/2.
    ''' </summary>
    Public Function rad2deg(ByVal n) As Double
        rad2deg = (n * Math.PI) / 180
    End Function

    ''' <summary>
    ''' Restyles the cargo routes on overlay 0. The route whose tag equals myId gets the highlight
    ''' colour with a solid line; every other route on that overlay is reset to the plain job colour
    ''' and the global lineStyle. It can optionally centre the map on the highlighted route's first
    ''' point.
    ''' </summary>
    Public Function GMap_highlight_Path(ByVal myId As Integer, ByVal myMap As GMapControl, Optional ByVal CenterMapOnStart As Boolean = False)
        Dim startP As PointLatLng
        With myMap

            ' Only overlay 0 is scanned, so routes on overlays 1, 2 and 4 keep their colours.
            For Each curRoute As GMapRoute In .Overlays(0).Routes
                ' The tag is compared as a string. Pax and mission routes carry "p" or "m"
                ' prefixes and never match a bare id. When a route is split at the ±180° line,
                ' both halves match, and the half that comes later in the list sets startP.
                If CStr(curRoute.Tag) = myId.ToString Then
                    Dim myIndex As Integer = .Overlays(0).Routes.IndexOf(curRoute)
                    startP = .Overlays(0).Routes.Item(myIndex).Points.Item(0)
                    .Overlays(0).Routes.Item(myIndex).Stroke.Color = colHighlightColour
                    .Overlays(0).Routes.Item(myIndex).Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                Else

                    ' This reset also overwrites mission and base-to-base colours on overlay 0
                    ' with the plain job colour.
                    Dim myIndex As Integer = .Overlays(0).Routes.IndexOf(curRoute)
                    .Overlays(0).Routes.Item(myIndex).Stroke.Color = colJobLineColour
                    Select Case lineStyle
                        Case "Dash"
                            .Overlays(0).Routes.Item(myIndex).Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                        Case "Dash Dot"
                            .Overlays(0).Routes.Item(myIndex).Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
                        Case "Dash Dot Dot"
                            .Overlays(0).Routes.Item(myIndex).Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
                        Case "Dot"
                            .Overlays(0).Routes.Item(myIndex).Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
                        Case "Solid"
                            .Overlays(0).Routes.Item(myIndex).Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                        Case Else
                            .Overlays(0).Routes.Item(myIndex).Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                    End Select


                End If
            Next

        End With
        ' startP keeps its default of 0,0 when no route matched, and that case is taken as
        ' "nothing found", so the map is not moved.
        If CenterMapOnStart = True Then
            If (startP.Lat = 0) And (startP.Lng = 0) Then
                Return True
            Else
                myMap.Position = startP
            End If

        End If
        Return True


    End Function

    ''' <summary>
    ''' Centres the map on an airport's coordinates and repaints it. No marker is added.
    ''' </summary>
    Public Function GMap_Position_Airport(ByVal myIcao As String, ByVal myMap As GMapControl)
        Dim newAirport As New Airport(myIcao)
        Dim newPoint As New PointLatLng(newAirport.Lat, newAirport.Lon)
        myMap.Position = newPoint
        myMap.Refresh()

        Return True

    End Function

    ''' <summary>
    ''' Centres the map on the airport that pilot_Get_location gives for the pilot id.
    ''' </summary>
    Public Function GMap_Position_Pilot(ByVal myId As Integer, ByVal myMap As GMapControl)
        Dim newAirport As New Airport(pilot_Get_location(myId))
        Dim newPoint As New PointLatLng(newAirport.Lat, newAirport.Lon)
        myMap.Position = newPoint
        myMap.Refresh()

        Return True

    End Function

    ''' <summary>
    ''' Draws navaid markers inside the current view on overlay 0, filtered by mode, and then draws
    ''' active bases. Mode 0 instead clears every marker on overlay 0, including airports and
    ''' factories, and returns without drawing bases. Database errors are swallowed and bases are
    ''' still drawn.
    ''' </summary>
    Public Sub GMap_draw_NavData(ByVal mymap As GMapControl, Optional ByVal mode As Integer = 0)
        ' Gathers data and draws it onto the map in view
        ' population modes: 0 = none, 1 = vor, 2 = ndb, 3 = vor/ndb, 4 = waypoints, 5 = vor/wpts, 6 = ndb/wpts, 7 = all

        ' If mode = 0 the Make sure NAv data is not plotted and exit
        Try
            If mode = 0 Then
                mymap.Overlays(0).Markers.Clear()
                Exit Sub
            End If

            ' Get settings to determine top left lat/Lons
            Dim lat1 As Object = mymap.ViewArea.LocationTopLeft.Lat
            ' The view corners are taken as Object and ordered below, so that the query bounds run
            ' from the smaller to the larger value.
            Dim lon1 As Object = mymap.ViewArea.LocationTopLeft.Lng
            Dim lat2 As Object = mymap.ViewArea.LocationRightBottom.Lat
            Dim lon2 As Object = mymap.ViewArea.LocationRightBottom.Lng

            ' Check if lat1 and lat2 are correct way around
            If lat2 < lat1 Then
                ' The same swap as in do_airport_in_view. For example, a top latitude of 51 and a
                ' bottom latitude of 49 become lat1 = 49 and lat2 = 51.
                Dim myTmpLon As Double = lat1
                Dim myTmplon2 As Double = lat2
                lat1 = myTmplon2
                lat2 = myTmpLon
            End If

            ' Check if lon1 and lon2 are correct way around
            If lon2 < lon1 Then
                Dim myTmpLon As Double = lon1
                Dim myTmplon2 As Double = lon2
                lon2 = myTmpLon
                lon1 = myTmplon2
            End If

            ' Determine what SQL to apply
            Dim qry As String = "SELECT * FROM NavData WHERE (Lon > @lon1 AND Lon < @lon2) AND (Lat > @lat1 AND Lat < @lat2)"

            ' The mode values act as a bit mask over types 1, 2 and 3, as listed in the header
            ' comment. A mode outside 1 to 7 matches none of these branches and is left
            ' unfiltered, just like 7.
            If mode = 7 Then
                ' Do nothing - all have been selected
            ElseIf mode = 1 Then
                'VOR only
                qry = qry & " AND Type = 1"
            ElseIf mode = 2 Then
                ' NDB only
                qry = qry & " AND Type = 2"
            ElseIf mode = 4 Then
                ' WPts
                qry = qry & " AND Type = 3"
            ElseIf mode = 3 Then
                qry = qry & " AND (Type = 1 OR Type = 2)" ' VORs and ndbs
            ElseIf mode = 5 Then
                qry = qry & " AND (Type = 1 OR Type = 3)" 'vors and wpts
            ElseIf mode = 6 Then
                qry = qry & " AND (Type = 2 or TYpe = 3)" 'ndbs and wpts
            End If

            Dim myNavdata As SQLiteDataReader
            Dim details As String = ""

            ' Navaids are read from a separate navigation database, not from the player database
            ' used elsewhere in this module.
            Dim oConn As New SQLiteConnection(myNavConnectionString)
            oConn.Open()

            Dim oCmd As New SQLiteCommand(qry, oConn)
            oCmd.Parameters.AddWithValue("@lon1", lon1)
            oCmd.Parameters.AddWithValue("@lon2", lon2)
            oCmd.Parameters.AddWithValue("@lat1", lat1)
            oCmd.Parameters.AddWithValue("@lat2", lat2)

            myNavdata = oCmd.ExecuteReader

            Dim showJobs As Boolean = True
            Dim showVORs As Boolean = True
            Dim showPilot As Boolean = True
            Dim myCount As Double = 0
            Dim shownmessage As Boolean = False
            Dim vorType As String = ""

            ' Now go through the return data and plot
            While myNavdata.Read
                ' The Ref value is used as the caption and also as the tag, with no prefix. A
                ' navaid whose Ref happens to equal an airport's tag format would be
                ' indistinguishable from it in tag scans.
                details = ""
                details = myNavdata("Ref")
                ' Types 1, 2 and 3 become VOR, NDB and WAYPOINT. vorType is declared outside the
                ' loop, so a row of any other type reuses the previous row's label.
                If myNavdata("Type") = 1 Then
                    vorType = "VOR"
                ElseIf myNavdata("Type") = 2 Then
                    vorType = "NDB"
                ElseIf myNavdata("Type") = 3 Then
                    vorType = "WAYPOINT"
                End If

                ' The label doubles as the GMapMarker_Custom type, so the marker's appearance
                ' follows the navaid type.
                Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myNavdata("Lat"), myNavdata("Lon")), vorType, details, 0)
                marker.ToolTipText = vorType & ": " & myNavdata("Ref") & ", " & myNavdata("Comment") & ", " & myNavdata("Freq")
                marker.Tag = details
                mymap.Overlays(0).Markers.Add(marker)

            End While
            myNavdata.Close()
            ' Any failure before this point skips the closes, because the empty Catch only
            ' swallows the exception.
            oConn.Close()
        Catch

        End Try


        ' Now display any bases
        Gmap_Draw_Bases(mymap, False)

    End Sub

    ''' <summary>
    ''' Empties the markers and routes of every overlay but leaves the overlays themselves in place.
    ''' Their indexes 0 to 4 stay valid for later draws without calling Gmap_INIT again. Errors are
    ''' swallowed.
    ''' </summary>
    Public Sub Gmap_clear(ByVal mymap As GMapControl)
        ' This clears all the overlays of the GMapcontrol provide
        Try
            Dim count As Integer = 0

            Dim imax As Integer = mymap.Overlays.Count - 1
            count = 0
            ' imax is read once before the loop. For five overlays the loop clears indexes 0 to 4.
            While count <= imax
                mymap.Overlays(count).Markers.Clear()
                mymap.Overlays(count).Routes.Clear()
                count = count + 1
            End While
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Draws the flown part of a route on overlay 4, from fromICAO to Percentage percent of the
    ''' way, and places a rotated aircraft marker at its tip. Both are tagged with the fleet id. It
    ''' returns the first part of the route, Nothing when the ICAOs are equal, or Nothing on any
    ''' exception.
    ''' </summary>
    Public Function GMap_draw_In_Flight_path(ByVal toICAO As String, ByVal fromICAO As String, ByVal myFleetId As Integer, ByVal myMap As GMapControl, ByVal Percentage As Integer, ByVal isPax As Boolean, ByVal isSelected As Boolean, Optional ByVal isMission As Boolean = False) As GMapRoute

        Try


            ' Both airports are drawn first, with the usual base colouring, even when the route
            ' itself is not drawn.
            Gmap_Draw_Airport(fromICAO, myMap)
            Gmap_Draw_Airport(toICAO, myMap)

            Dim myStyle As String = lineStyle
            ' WE DONT WANT TO PLOT A LINE BETWEEN THE SAME AIRPORT
            If fromICAO = toICAO Then
                Return Nothing
            End If


            Dim myFromAirport As New Airport(fromICAO)
            Dim myToAirport As New Airport(toICAO)
            ' Holds the last computed point, which is where the aircraft marker is placed. It
            ' stays at 0,0 only if the loop computes no points.
            Dim CurrentLonLat = New PointLatLng(0, 0)
            Dim myDistance As Double = AirportDistance(fromICAO, toICAO)
            Dim myRoute As GMapRoute

            With myMap
                Dim CrossingDateLine As Boolean = False
                Dim myPath As New List(Of PointLatLng)
                Dim myPath2 As New List(Of PointLatLng)

                Dim myStartPoint As PointLatLng = New PointLatLng(myFromAirport.Lat, myFromAirport.Lon)
                Dim myEndpoint As PointLatLng = New PointLatLng(myToAirport.Lat, myToAirport.Lon)
                Dim i As Integer = 0
                Dim RightSide As Boolean = False

                ' equation variables
                Dim f, g, h, d, a, b, x, y, z As Double

                myPath.Add(myStartPoint)

                f = 0.0
                g = 0.0
                h = 0.0
                d = 0.0
                Dim lat1 As Double = rad2deg(myStartPoint.Lat)
                Dim lon1 As Double = rad2deg(myStartPoint.Lng)
                Dim lat2 As Double = rad2deg(myEndpoint.Lat)
                Dim lon2 As Double = rad2deg(myEndpoint.Lng)


                ' angular distance between the two points
                a = 2 * Math.Asin(Math.Sqrt(Math.Pow((Math.Sin((lat1 - lat2) / 2)), 2) +
                                   Math.Cos(lat1) * Math.Cos(lat2) *
                                   Math.Pow((Math.Sin((lon1 - lon2) / 2)), 2)))


                d = 0
                Dim newLat, newLon As Double
                Dim lat As Double = lat1
                Dim lon As Double = lon1
                ' The loop runs Percentage + 1 times with d advancing 0.01 each time, so the tip
                ' lies at (Percentage + 1) percent. For example, Percentage 40 adds 41 points,
                ' from 1% to 41%. The end airport is never appended.
                For i = 0 To Percentage
                    ' intermediate point at fraction d of the great circle
                    d = d + 0.01
                    g = Math.Sin((1 - d) * a) / Math.Sin(a)
                    h = Math.Sin(d * a) / Math.Sin(a)

                    z = g * Math.Cos(lat1) * Math.Cos(lon1) + h * Math.Cos(lat2) * Math.Cos(lon2)
                    x = g * Math.Cos(lat1) * Math.Sin(lon1) + h * Math.Cos(lat2) * Math.Sin(lon2)
                    y = (g * Math.Sin(lat1) + h * Math.Sin(lat2))

                    newLat = Math.Atan2(y, Math.Sqrt(Math.Pow(z, 2) + Math.Pow(x, 2))) * 180 / Math.PI
                    newLon = Math.Atan2(x, z) * 180 / Math.PI

                    ' The same ±180° crossing test as in GMap_draw_path. Points after the jump go
                    ' to myPath2.
                    If (lon < -170 And newLon > 170) Or (lon > 170 And newLon < -170) Then
                        lat = newLat
                        lon = newLon
                        CrossingDateLine = True
                    End If

                    If CrossingDateLine = True Then


                        Dim myNewPoint As New PointLatLng(newLat, newLon)
                        lat = newLat
                        lon = newLon
                        myPath2.Add(myNewPoint)
                    Else
                        Dim myNewPoint As New PointLatLng(newLat, newLon)
                        lat = newLat
                        lon = newLon
                        myPath.Add(myNewPoint)
                    End If
                    CurrentLonLat = New PointLatLng(newLat, newLon)


                Next

                ' Named with the fleet id rather than a job id.
                myRoute = New GMapRoute(myPath, myFleetId.ToString)
                Dim myRoute2 As New GMapRoute(myPath2, myFleetId.ToString)

                myRoute.Stroke.Width = 1
                myRoute2.Stroke.Width = 1
                ' The same priority order as in GMap_draw_path, but without the RefICAO inbound
                ' and accepted-job branches.
                If isMission Then
                    If Not isSelected Then
                        Dim PenColor As New System.Drawing.SolidBrush(colMissionColor)
                        Dim myPen As New System.Drawing.Pen(PenColor, colMissionWidth)
                        myRoute.Stroke = myPen
                        myStyle = colMissionStyle
                        PenColor.Dispose()
                    Else
                        Dim PenColor As New System.Drawing.SolidBrush(colHighlightColour)
                        Dim myPen As New System.Drawing.Pen(PenColor, colHighlightWidth)
                        myRoute.Stroke = myPen
                        myStyle = colHighlightStyle
                        PenColor.Dispose()
                    End If
                ElseIf isSelected And isPax = False Then
                    Dim PenColor As New System.Drawing.SolidBrush(colHighlightColour)
                    Dim myPen As New System.Drawing.Pen(PenColor, colHighlightWidth)
                    myRoute.Stroke = myPen
                    myStyle = colHighlightStyle
                    PenColor.Dispose()
                ElseIf isSelected And (isPax = True) Then ' THE TRUE IMPORTANT
                    Dim PenColor As New System.Drawing.SolidBrush(colHighlightColour)
                    Dim myPen As New System.Drawing.Pen(PenColor, colHighlightWidth)
                    myRoute.Stroke = myPen
                    myStyle = colHighlightStyle
                    PenColor.Dispose()
                Else
                    If isPax Then
                        Dim PenColor As New System.Drawing.SolidBrush(colPaxSectorLineColour)
                        Dim myPen As New System.Drawing.Pen(PenColor, colPaxSectorWidth)
                        myRoute.Stroke = myPen
                        myStyle = colPaxSectorStyle
                        PenColor.Dispose()
                    Else
                        If Base_check_base_owned(fromICAO, False) And Base_check_base_owned(toICAO, False) Then 'Base To  Base Routes

                            Dim PenColor As New System.Drawing.SolidBrush(colBaseToBaseColour)
                            Dim myPen As New System.Drawing.Pen(PenColor, colBaseToBaseWidth)
                            myRoute.Stroke = myPen
                            myStyle = colBaseToBaseStyle
                            PenColor.Dispose()
                        Else
                            Dim PenColor As New System.Drawing.SolidBrush(colJobLineColour)
                            Dim myPen As New System.Drawing.Pen(PenColor, colJobLineWidth)
                            myRoute.Stroke = myPen
                            myStyle = colJobLineStyle
                            PenColor.Dispose()
                        End If

                    End If
                End If

                Select Case myStyle
                    Case "Dash"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                    Case "Dash Dot"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
                    Case "Dash Dot Dot"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
                    Case "Dot"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
                    Case "Solid"
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                    Case Else
                        myRoute.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                End Select

                myRoute.Name = myFleetId.ToString & " " & fromICAO & " -> " & toICAO ' Tooltip text

                ' The "f" prefix keeps in-flight routes apart from cargo routes in tag
                ' comparisons, and GMap_highlight_Path only scans overlay 0 in any case.
                myRoute.Tag = "f" & myFleetId
                myRoute.IsHitTestVisible = True

                ' Everything drawn here goes to overlay 4, which GMap_populate_AI_in_flight clears
                ' before each refresh.
                .Overlays(4).Routes.Add(myRoute)

                If CrossingDateLine Then

                    myRoute2.Stroke.DashStyle = myRoute.Stroke.DashStyle
                    myRoute2.Tag = myRoute.Tag
                    myRoute2.Stroke = myRoute.Stroke
                    .Overlays(4).Routes.Add(myRoute2)

                End If

                ' Add Aircraft to Map
                Dim myAircraft As New FleetAircraft(myFleetId)
                Dim myPilotname As String = ""
                ' The first pilot comes from a Pilot object. Pilots 2 to 4 are appended with " / "
                ' only when their id is above zero, for example "A / B" for a two-pilot crew.
                Dim myPilot As New Pilot(myAircraft.CurrentPilot)

                myPilotname = myPilot.Name

                If myAircraft.CurrentPilot2 > 0 Then
                    myPilotname = myPilotname & " / " & pilot_Get_name(myAircraft.CurrentPilot2)
                End If

                If myAircraft.CurrentPilot3 > 0 Then
                    myPilotname = myPilotname & " / " & pilot_Get_name(myAircraft.CurrentPilot3)
                End If

                If myAircraft.CurrentPilot4 > 0 Then
                    myPilotname = myPilotname & " / " & pilot_Get_name(myAircraft.CurrentPilot4)
                End If

                ' The heading is taken from the aircraft's current point towards the destination,
                ' not from the route's start.
                Dim myAngle As Double = getAngleOfLineBetweenPoints(CurrentLonLat, myEndpoint)

                ' Negative angles are shifted into 0 to 360. For example, -45 becomes 315.
                If myAngle < 0 Then
                    myAngle = 360 + myAngle
                End If

                Dim myDesc As String = myAircraft.Desc

                ' The angle is appended to "Aircraft" to form the marker type string passed to
                ' GMapMarker_Custom, giving for example "Aircraft315".
                Dim marker As GMapMarker_Custom = New GMapMarker_Custom(CurrentLonLat, "Aircraft" & myAngle.ToString, myDesc, 0)
                i = i + 1
                Dim myText As String = ""
                If isPax Then
                    myText = "PAX: "
                End If
                ' The tooltip shows the description, the pilot names and the route, with a "PAX: "
                ' prefix for passenger flights.
                marker.ToolTipText = myText & myAircraft.Desc & ", " & myPilotname & ", " & fromICAO & " -> " & toICAO
                ' Uses the same "F" plus id tag as parked aircraft markers. The callers hide
                ' matches on every overlay except 4, so this marker stays visible while the parked
                ' one is hidden.
                marker.Tag = "F" & myFleetId
                .Overlays(4).Markers.Add(marker)


            End With
            Return myRoute
        Catch ex As Exception
            ' Any failure, such as an unknown ICAO or fleet id, returns Nothing. The airport
            ' markers drawn before the failure stay on the map.
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Draws each passenger sector whose status is 'In Flight' and whose scheduled departure and
    ''' arrival, mapped onto today's UTC date, bracket the current UTC time. Each one is drawn as a
    ''' partial in-flight route with the pax style. The parked marker for that fleet id is then
    ''' hidden on every overlay except 4. The function returns nothing explicit.
    ''' </summary>
    Public Function GMap_PAX_draw_In_Flight_path(ByVal MyMap As GMapControl)


        ' Change the timezone to the UTC zero + the offset for the game
        Dim myoFFSet() = {0}
        Dim myoffset1 As Integer = 0

        ' First calculate % distance travelled
        Dim myOConn As New SQLiteConnection(myPlayerConnectionString)
        myOConn.Open()
        ' The current UTC weekday is mapped to 1 for Monday through 7 for Sunday. The number is
        ' only written to the console.
        Dim todayZT As Date = Now.ToUniversalTime
        Dim myCurDayNumber As Integer = 0
        Select Case todayZT.DayOfWeek
            Case DayOfWeek.Monday
                myCurDayNumber = 1
            Case DayOfWeek.Tuesday
                myCurDayNumber = 2
            Case DayOfWeek.Wednesday
                myCurDayNumber = 3
            Case DayOfWeek.Thursday
                myCurDayNumber = 4
            Case DayOfWeek.Friday
                myCurDayNumber = 5
            Case DayOfWeek.Saturday
                myCurDayNumber = 6
            Case DayOfWeek.Sunday
                myCurDayNumber = 7
        End Select


        Console.WriteLine("DAY NUMBER: " & todayZT.ToString & ", " & myCurDayNumber)

        ' Ordering by departure minutes draws earlier departures first. When two routes overlap,
        ' the later one is drawn over the earlier.
        Dim myOCmd As New SQLiteCommand("SELECT * FROM Sector WHERE  SectorStatus = 'In Flight' ORDER BY SectorDepartMins", myOConn)
        Dim oReader As SQLiteDataReader = myOCmd.ExecuteReader

        If oReader.HasRows Then

            While oReader.Read

                ' we need to apply the value for DayNumber that is persisted in table Sector.
                Dim DepartMinsSinceGameStart As Integer = oReader("SectorDepartMins") - ((oReader("SectorDepartDay") - 1) * 1440)
                ' Subtracting whole days of 1440 minutes leaves the times relative to midnight of
                ' the departure day. For example, SectorDepartDay 3 with SectorDepartMins 3000
                ' gives 3000 - 2 × 1440 = 120, which is 02:00.
                Dim ArrivalMinsSinceGameStart As Integer = oReader("SectorArrivalMins") - ((oReader("SectorDepartDay") - 1) * 1440)

                'get the DepartureDateTime for today from the DepartTime
                Dim DepartureDateTime As DateTime = Now.ToUniversalTime.ToShortDateString & " 00:00:00"
                ' Today's UTC date is formatted as text with a midnight time and converted back to
                ' a DateTime, then the minutes are added. The same minutes therefore fall on
                ' today's date whatever the sector's day number is.
                DepartureDateTime = DepartureDateTime.AddMinutes(DepartMinsSinceGameStart)

                'get the ArrivalDateTime for today from the ArrivalTime
                Dim ArrivalDateTime As DateTime = Now.ToUniversalTime.ToShortDateString & " 00:00:00"
                ArrivalDateTime = ArrivalDateTime.AddMinutes(ArrivalMinsSinceGameStart)

                ' if now lies between departure and arrival, insert route on map
                Dim LastProcessed As Date = oReader("SectorLastProcessed")
                ' The test is strict at both ends. A sector exactly at its departure or arrival
                ' minute is not drawn, and one whose arrival falls past midnight is compared
                ' against today's date only.
                If DepartureDateTime < Now.ToUniversalTime And ArrivalDateTime > Now.ToUniversalTime Then
                    ' Elapsed minutes as a share of SectorFlightTime. For example, a flight time
                    ' of 120 with 30 minutes since departure gives 100 / 120 × 30 = 25. The value
                    ' is converted to Integer when passed as Percentage.
                    Dim PercentageFlown = 100 / oReader("SectorFlightTime") * (DateDiff(DateInterval.Minute, DepartureDateTime, Now.ToUniversalTime))
                    ' isPax True gives the pax colour and the "PAX: " tooltip prefix. The fleet id
                    ' decides which parked marker is hidden next.
                    GMap_draw_In_Flight_path(oReader("SectorToICAO"), oReader("SectorFromICAO"), oReader("SectorFleetId"), MyMap, PercentageFlown, True, False)

                    ' Now check if any AI tasks have the same fleetid and turn off marker
                    Dim myCounter As Integer
                    ' Overlay 4 is skipped so that the in-flight marker just added, which carries
                    ' the same "F" tag, stays visible. Parked aircraft markers on every other
                    ' overlay are hidden, not removed.
                    For myCounter = 0 To MyMap.Overlays.Count - 1
                        ' Do not swicth off the PAX flightpaths
                        If myCounter <> 4 Then
                            Dim mycounter2 As Integer = 0
                            For mycounter2 = 0 To MyMap.Overlays(myCounter).Markers.Count - 1
                                If MyMap.Overlays(myCounter).Markers(mycounter2).Tag = "F" & oReader("SectorFleetId") Then
                                    MyMap.Overlays(myCounter).Markers(mycounter2).IsVisible = False
                                End If
                            Next

                        End If
                    Next

                End If
            End While
        Else

        End If
        oReader.Close()
        myOConn.Close()
        myOConn = Nothing

    End Function

    ''' <summary>
    ''' Rebuilds overlay 4 from scratch: it clears the overlay, draws every type 5 AI_Task whose ETD
    ''' and ETA bracket the current time, and then calls GMap_PAX_draw_In_Flight_path to add the
    ''' passenger flights. Any exception is written to the console and stops the refresh at that
    ''' point.
    ''' </summary>
    Public Function GMap_populate_AI_in_flight(ByVal myMap As GMapControl)
        Try
            ' Clearing first means repeated refreshes never stack old in-flight routes or markers.
            ' Parked markers hidden on other overlays by an earlier refresh are not made visible
            ' again here.
            myMap.Overlays(4).Markers.Clear()
            myMap.Overlays(4).Routes.Clear()
            Dim myOConn As New SQLiteConnection(myPlayerConnectionString)
            myOConn.Open()
            Dim myOCmd As New SQLiteCommand("SELECT * FROM AI_Task WHERE AI_TaskType = 5", myOConn)
            Dim myReader As SQLiteDataReader = myOCmd.ExecuteReader

            If myReader.HasRows Then

                While myReader.Read

                    'insert route on map 
                    If myReader("AI_TaskETD") < Now And myReader("AI_TaskETA") > Now Then
                        ' Progress is measured in whole minutes of schedule. For example, an ETD
                        ' of 10:00, an ETA of 12:00 and a current time of 10:30 give 120 total
                        ' minutes, 30 elapsed, and 100 / 120 × 30 = 25 percent.
                        Dim myTotalDistance As Double = DateDiff(DateInterval.Minute, myReader("AI_TaskETD"), myReader("AI_TaskETA"))
                        Dim myCurDistance As Double = DateDiff(DateInterval.Minute, myReader("AI_TaskETD"), Now)
                        Dim PercentageFlown As Double = 100 / myTotalDistance * myCurDistance
                        Dim myFromICAO As String = myReader("AI_TaskFrom")
                        Dim myToICAO As String = myReader("AI_TaskTo")
                        ' Non-pax and unselected, so the route takes the base-to-base or plain job
                        ' colour.
                        GMap_draw_In_Flight_path(myToICAO, myFromICAO, myReader("AI_TaskFleet"), myMap, PercentageFlown, False, False)
                        ' Now check if any AI tasks have the same fleetid and turn off marker

                        Dim myCounter As Integer
                        ' The same hiding pass as for passenger sectors: parked markers tagged "F"
                        ' plus the fleet id are hidden on every overlay except 4.
                        For myCounter = 0 To myMap.Overlays.Count - 1
                            If myCounter <> 4 Then
                                Dim mycounter2 As Integer = 0
                                For mycounter2 = 0 To myMap.Overlays(myCounter).Markers.Count - 1
                                    If myMap.Overlays(myCounter).Markers(mycounter2).Tag = "F" & myReader("AI_TaskFleet") Then
                                        myMap.Overlays(myCounter).Markers(mycounter2).IsVisible = False
                                    End If
                                Next
                            End If
                        Next
                    End If

                End While
            Else

            End If
            myOConn.Close()
            ' Passenger flights are added only after the AI tasks. If anything above throws, the
            ' pax flights are skipped for this refresh.
            GMap_PAX_draw_In_Flight_path(myMap)
        Catch ex As Exception
            Console.WriteLine("EX - Flight Monitoring - AI on Map: " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' A variant of Gmap_Draw_Airport in which MarkerType is a Boolean: True draws a red marker and
    ''' False a green one, with no base-ownership check and no range circle. It shares the "@" tag
    ''' and the overlay 0 duplicate check, so whichever routine draws an ICAO first decides its
    ''' look.
    ''' </summary>
    Public Function Gmap_Draw_PanAirport(ByVal myICAO As String, ByVal myMap As GMapControl, Optional ByVal MarkerType As Boolean = False, Optional ByVal Caption As String = "", Optional ByVal aTooltip As String = "", Optional ByVal showRangeCircles As Boolean = False)
        Try
            Dim myCaption = ""
            Dim myText As String = ""
            Dim myAirport As New Airport(myICAO)

            With myMap

                ' Check if airport is already drawn
                If .Overlays(0).Markers.Count > 0 Then
                    For Each marker In .Overlays(0).Markers
                        If marker.Tag = "@" & myICAO Then
                            ' already drawn message at first opprtunity
                            Return False
                        End If
                    Next
                End If

                If Caption = "" Then
                    myCaption = myICAO
                Else
                    myCaption = Caption
                End If

                ' The tooltip is always the ICAO and airport name, then a new line and aTooltip.
                ' An empty aTooltip leaves a blank second line.
                myText = myAirport.ICAO & ", " & myAirport.Name & vbNewLine & aTooltip

                ' Green is the default, because MarkerType defaults to False.
                If MarkerType = True Then
                    Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Red", myCaption, 0)
                    marker.ToolTipText = myText
                    marker.Tag = "@" & myICAO
                    .Overlays(0).Markers.Add(marker)
                Else
                    Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myAirport.Lat, myAirport.Lon), "Green", myCaption, 0)
                    marker.ToolTipText = myText
                    marker.Tag = "@" & myICAO
                    .Overlays(0).Markers.Add(marker)
                End If


            End With

            myAirport = Nothing

        Catch ex As Exception
        End Try

        ' As in Gmap_Draw_Airport, True is returned even when an exception was swallowed; False
        ' only means the airport was already drawn.
        Return True


    End Function

End Module
