' Runs the in-flight tracking form. On load it opens a log file, draws the route and airports on
' the map, and collects mission details from SQLite. It also picks a weight-based modifier and
' starts a UDP listener thread; on close it releases these and saves the fleet aircraft as not
' flying. do_tick polls a web endpoint for other pilots and keeps one marker per pilot and company
' in Overlays(2). The menu methods turn the MenuItems table into semicolon-separated text and pass
' it to XP_send_via_udp with a "///" prefix, so AH_Menu_INIT must fill MenuItems first, as Load
' does.
Imports GMap.NET.WindowsForms
Imports GMap.NET
Imports System.Windows.Forms
Imports System.Drawing

Imports DevExpress.XtraSplashScreen
Imports System.Threading
Imports System.Text
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the radar response as records split on "&lt;BR&gt;", each split into fields on ";".
    ''' Fields 5 and 6 give latitude and longitude, 9 the altitude, 10 the onboard text, 8 the icon
    ''' suffix, and 1 and 3 the marker label. Any failure, such as a timeout or a record too short
    ''' for an index used, is swallowed by the outer Try and ends the pass early. The function
    ''' returns True either way.
    ''' </summary>
    Function do_tick() As Object
        Try
            Dim url As String = VAURL & "VA/getRadar.aspx"
            Dim response_string As String = ""

            ' The 5000 ms timeout makes a slow server throw instead of holding the caller; the
            ' Catch at the end absorbs the exception.
            Dim r As System.Net.HttpWebRequest = System.Net.WebRequest.Create(url)
            r.Timeout = 5000
            Using My_Response As System.Net.HttpWebResponse = CType(r.GetResponse(), System.Net.HttpWebResponse)
                Using sr As New System.IO.StreamReader(My_Response.GetResponseStream())
                    response_string = sr.ReadToEnd
                End Using
            End Using

            Dim k As Integer = 0
            Dim m As Integer = 0
            Dim n As Integer = 0

            ' Markers are rebuilt on each pass. The search below therefore only finds markers
            ' added earlier in this same response, so a repeated pilot and company pair moves one
            ' marker instead of adding a second.
            myMap.Overlays(2).Markers.Clear()

            Dim stringArray As Array = Split(response_string, "<BR>")

            Dim pilotFound As Boolean = False

            For k = 0 To stringArray.Length - 1

                ' Empty pieces, such as the one after a trailing "<BR>", are skipped.
                If stringArray(k) <> "" Then
                    Dim detailsArray As Array = Split(stringArray(k), ";")
                    Dim myLat As Double = 0
                    Dim myLng As Double = 0
                    Dim myAlt As Integer = 0

                    ' Invariant culture makes "51.5" parse as 51.5 even where the system locale
                    ' uses a comma as the decimal mark.
                    myLat = Convert.ToDouble(detailsArray(5), Globalization.CultureInfo.InvariantCulture)
                    myLng = Convert.ToDouble(detailsArray(6), Globalization.CultureInfo.InvariantCulture)
                    ' A missing or non-numeric altitude leaves myAlt at 0 instead of ending the
                    ' whole pass.
                    Try
                        myAlt = detailsArray(9)
                    Catch

                    End Try

                    ' The current pilot's own aircraft, matched by exact name and company strings,
                    ' is left off the radar.
                    If detailsArray(1) = pilot_Get_name(1) And detailsArray(2) = Company_get_name() Then Continue For

                    Dim MarkerFound As Boolean = False

                    For Each marker In myMap.Overlays(2).Markers


                        ' The key is the name and company joined with no separator, the same form
                        ' assigned to Tag when a marker is created.
                        If marker.Tag = detailsArray(1) & detailsArray(2) Then
                            marker.Position = New PointLatLng(myLat, myLng)
                            marker.ToolTipText = "Alt: " & myAlt.ToString & "ft  Onboard:" & detailsArray(10)
                            MarkerFound = True
                            Exit For
                        End If
                    Next

                    If MarkerFound = False Then
                        ' The icon name is "Aircraft" plus field 8, and the label is "name, field
                        ' 3".
                        Dim Gmi As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(myLat, myLng),
                                                                             "Aircraft" & detailsArray(8),
                                                                             detailsArray(1) & ", " & detailsArray(3),
                                                                             0)
                        Gmi.ToolTipText = "Alt: " & myAlt.ToString & "ft  Onboard:" & detailsArray(10)
                        Gmi.Tag = detailsArray(1) & detailsArray(2)
                        myMap.Overlays(2).Markers.Add(Gmi)
                    End If

                End If

            Next

            ' Counts markers after the pass, so the own aircraft skipped above is not included.
            lblPilotsFlying.Text = myMap.Overlays(2).Markers.Count.ToString & " Pilots Flying"

        Catch

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Ends the flight session by closing the log, clearing inFlight and saving IsFlying = False on
    ''' a fresh FleetAircraft for myFleetId. It then refreshes the other forms whose open flags are
    ''' set, so they show the aircraft as no longer flying. Closing the UDP client and deleting
    ''' AH2.pln are each wrapped so a failure there does not stop the form from closing.
    ''' </summary>
    Private Sub frmFlightTrackerSimConnect_FormClosing1(sender As Object, e As FormClosingEventArgs) _
        Handles Me.FormClosing


        ' objWriter is the log writer created in Load.
        objWriter.Close()

        inFlight = False
        Dim myFleet As FleetAircraft = New FleetAircraft(myFleetId)
        myFleet.IsFlying = False
        myFleet.Save()

        If isMyFleetOpen = True Then
            myFleetFrm.populate_all()
        End If
        If isMyOpsOpen = True Then
            myOps.populate_pilots()
        End If
        If isMyOverviewOpen = True Then
            myOverview.redraw_map(True)
        End If
        If isMyCompanyFinanceOpen = True Then
            myCompanyFinance.populate_all()
        End If


        Try
            receivingUdpClient.Close()
        Catch

        End Try


        Try
            ' Removes the flight plan file from the simulator folder; a missing file is ignored.
            Kill(myFSPath & "AH2.pln")
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Prepares a tracking session. It sets the network target and ports and opens the log. It
    ''' draws the start and end airports, path and bases, adds two more overlays and the dotted
    ''' "Track" route, and gathers missions into myMission. It sets flight_phase, picks myMod and
    ''' lists the cargo, then starts the radar timer and the UDP receive thread.
    ''' </summary>
    Private Sub frmFlightTrackerSimConnect_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load


        inFlight = True

        Try
            ' Deletes the previous session's log before the StreamWriter below creates a new one;
            ' a missing file is ignored.
            Kill(Application.StartupPath & "\SimConnectLog.txt")
        Catch
        End Try


        ' HostIP is loopback unless both isWideFS and isCustomIP are set, in which case customIP
        ' is parsed; a malformed address makes Parse throw here.
        If isWideFS = False Then
            HostIP = System.Net.IPAddress.Loopback
        Else
            If isCustomIP = True Then
                HostIP = System.Net.IPAddress.Parse(customIP)
            Else
                HostIP = System.Net.IPAddress.Loopback
            End If
        End If


        ' listenPort is the local port bound by the UdpClient near the end of Load.
        listenPort = 10251
        sendPort = 10252

        If is_XP Then
            ' Semicolon matches the field separator used by the menu strings sent to the
            ' simulator.
            newLineChar = ";"
        End If

        If ZoomButtons = True Then
            Me.picZoomIn.Visible = True
            Me.picZoomOut.Visible = True
        Else
            Me.picZoomIn.Visible = False
            Me.picZoomOut.Visible = False
        End If


        latestPacket = Now.AddHours(-2)

        objWriter = New System.IO.StreamWriter(Application.StartupPath & "\SimConnectLog.txt")

        Gmap_INIT(myMap)

        AH_Menu_INIT()

        ismyFlightTrackerOpen = True

        StateIndicatorComponent1.StateIndex = 2
        Is_Connected = False

        ' genStaticFleet is built from genFleet.AircraftId, so genFleet must be created first.
        genPlayer = New Player()
        genFleet = New FleetAircraft(myFleetId)
        genCompany = New clsCompany()
        genStaticFleet = New Aircraft(genFleet.AircraftId)

        ' Both branches enable TimerConnect; in X-Plane mode Initial_XP_TimerConnect runs before
        ' the timer starts.
        If is_XP = False Then

            TimerConnect.Enabled = True

        Else

            Initial_XP_TimerConnect()

            TimerConnect.Enabled = True

        End If

        local_HasFragile = check_has_fragile_cargo()

        Gmap_Draw_Airport(myStartICAO, myMap, "YellowBig", "", "", False)
        Gmap_Draw_Airport(myEndICAO, myMap, "GreenBig", "", "", False)

        GMap_draw_path(myStartICAO, myEndICAO, 0, myMap, False, True, False, "")

        Gmap_Draw_Bases(myMap, False)

        GMap_Position_Airport(myStartICAO, myMap)


        ' These overlays are added after the drawing calls above, and do_tick writes its markers
        ' to index 2 of this collection.
        Dim myOver2 As New GMap.NET.WindowsForms.GMapOverlay("overlayTwo")
        myMap.Overlays.Add(myOver2)

        Dim myOverThree As New GMap.NET.WindowsForms.GMapOverlay("overlayThree")
        myMap.Overlays.Add(myOverThree)


        ' Builds the flown-track line from the points collection as a thin dotted route on
        ' Overlays(1).
        Dim r As New GMapRoute(points, "0")
        r.Stroke.Width = 1
        r.Stroke.Color = colJobLineColour
        r.Stroke.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        r.Name = "Track"
        r.Tag = 0
        myMap.Overlays(1).Routes.Add(r)

        listFlightLog.Items.Clear()

        'An added function to enable the user to actually change fleets mid flight
        myFleet = New FleetAircraft(myFleetId)


        'Need to fill collection of missions from current mission and fleetcargo - if any

        'First from current mission
        If myMissionId > 0 Then

            Dim myMis As New Mission(myMissionId)
            Dim TheMission As MissionData
            ' The current mission goes in first, so when myMissionId > 0 it sits at myMission(0).
            TheMission.id = myMissionId
            TheMission.type = myMis.Type

            ' For Recon missions the waypoints are loaded into myWaypoints one per row, in the
            ' order the reader returns them.
            If TheMission.type = MissionType.Recon Then
                'Getting waypoints
                Dim myPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
                myPlayerConnection.Open()
                Dim myPlayerCommand As New SQLiteCommand("SELECT * FROM MissionWaypoint WHERE MissionWaypointMissionId = @mission", myPlayerConnection)
                myPlayerCommand.Parameters.AddWithValue("@mission", myMissionId)
                Dim i As Integer = 0
                Dim myPlayerReader As SQLiteDataReader = myPlayerCommand.ExecuteReader
                If myPlayerReader.HasRows = True Then
                    Do While myPlayerReader.Read
                        ' The array grows by one per row; with no rows myWaypoints is left as it
                        ' was.
                        ReDim Preserve myWaypoints(i)

                        myWaypoints(i).Id = myPlayerReader("MissionWaypointId")
                        myWaypoints(i).Number = myPlayerReader("MissionWaypointOrder")
                        myWaypoints(i).M_Lat = myPlayerReader("MissionWaypointLat")
                        myWaypoints(i).M_Lon = myPlayerReader("MissionWaypointLon")
                        myWaypoints(i).M_MaxDistance = myPlayerReader("MissionWaypointWithinNM")
                        myWaypoints(i).M_MaxAlt = myPlayerReader("MissionWaypointBelowAlt")
                        ' A stored radius of 0 is replaced by 2.
                        If myWaypoints(i).M_MaxDistance = 0 Then myWaypoints(i).M_MaxDistance = 2

                        i += 1

                    Loop
                End If
                myPlayerReader.Close()
                myPlayerConnection.Close()
                myPlayerConnection.Dispose()

            ElseIf TheMission.type = MissionType.Smuggling Then
                TheMission.fromICAO = myMis.StartICAO
                TheMission.toICAO = myMis.EndICAO
                TheMission.MaxAGL = myMis.MissionMaxAlt
                TheMission.lightsOff = myMis.MissionLightsOff
            ElseIf TheMission.type = MissionType.Reposition Then
                TheMission.fromICAO = myMis.StartICAO
                TheMission.toICAO = myMis.EndICAO
                TheMission.timeAllowed = myMis.TimeLimit
                TheMission.timeElapsed = myMis.TimeElapsed
            End If

            ' m is the shared index for myMission across both sources, so the FleetCargo missions
            ' follow the current one.
            ReDim Preserve myMission(m)
            myMission(m) = TheMission
            m += 1

        End If

        'Then from Fleetcargo
        Dim myPilotConnection As New SQLiteConnection(myPlayerConnectionString)
        myPilotConnection.Open()
        ' Excluding the current mission keeps it from being listed twice. A mission with several
        ' FleetCargo rows is added once.
        Dim myPilotCommand As New SQLiteCommand(
                "SELECT DISTINCT FleetCargoMissionId From FleetCargo WHERE FleetCargoFleetId = @myfleet AND FleetCargoMissionId > 0 AND FleetCargoMissionId <> @mission",
                myPilotConnection)
        myPilotCommand.Parameters.AddWithValue("@myfleet", myFleetId)
        myPilotCommand.Parameters.AddWithValue("@mission", myMissionId)

        Dim myPilotReader As SQLiteDataReader = myPilotCommand.ExecuteReader
        If myPilotReader.HasRows = True Then
            Do While myPilotReader.Read
                ' Repeats the SQL filter; only positive mission ids become entries.
                If myPilotReader("FleetCargoMissionId") > 0 Then
                    Dim myMis As New Mission(myPilotReader("FleetCargoMissionId"))

                    Dim TheMission As MissionData
                    TheMission.id = myMis.ID
                    TheMission.type = myMis.Type
                    ' A Recon mission from cargo gets only its id and type; waypoints are loaded
                    ' only for the current mission.
                    If TheMission.type = MissionType.Recon Then

                    ElseIf TheMission.type = MissionType.Smuggling Then
                        TheMission.fromICAO = myMis.StartICAO
                        TheMission.toICAO = myMis.EndICAO
                        TheMission.MaxAGL = myMis.MissionMaxAlt
                        TheMission.lightsOff = myMis.MissionLightsOff
                    ElseIf TheMission.type = MissionType.Reposition Then
                        TheMission.fromICAO = myMis.StartICAO
                        TheMission.toICAO = myMis.EndICAO
                        TheMission.timeAllowed = myMis.TimeLimit
                        TheMission.timeElapsed = myMis.TimeElapsed
                    End If

                    ReDim Preserve myMission(m)
                    myMission(m) = TheMission
                    m += 1
                End If

            Loop
        End If
        myPilotReader.Close()
        myPilotConnection.Close()
        myPilotConnection = Nothing


        ' A resumed flight keeps its saved phase; a new one starts at phase 0 for passengers and
        ' phase 1 otherwise.
        If MY_IS_RESUME <> True Then
            If isPax Then
                flight_phase = 0
            Else
                flight_phase = 1
            End If
        End If

        ' Bands by MTOW with lower bounds inclusive. For example, 120000 fails the 50000 and
        ' 100000 tests and passes the 150000 test, giving 1.0; exactly 200000 falls through to
        ' 1.5.
        If genFleet.MTOW < 50000 Then
            myMod = 0.8
        ElseIf genFleet.MTOW < 100000 Then
            myMod = 0.9
        ElseIf genFleet.MTOW < 150000 Then
            myMod = 1.0
        ElseIf genFleet.MTOW < 200000 Then
            myMod = 1.2
        Else
            myMod = 1.5
        End If

        CargoOnboard = genFleet.CargoOnBoard()

        lblFrom.Text = myStartICAO
        lblTo.Text = myEndICAO
        lblType.Text = genFleet.FlightSimType

        lblDepTime.Text = StartTime.ToShortDateString & " " & StartTime.ToShortTimeString

        pop_cargo_items_list()


        Try
            WebBrowser1.Navigate(myAppPath & "FlightPlan\AH2.htm")
        Catch
        End Try

        TimerUpdateRadar.Enabled = True
        ' Port 0 in the endpoint accepts datagrams from any sending port on HostIP.
        RemoteIpEndPoint = New Net.IPEndPoint(HostIP, 0)
        SocketNO = listenPort
        ' The client is bound to listenPort (10251) before ReceiveMessages starts on its own
        ' thread.
        receivingUdpClient = New System.Net.Sockets.UdpClient(SocketNO)

        ThreadReceive = New Thread(AddressOf ReceiveMessages)
        ThreadReceive.Start()


    End Sub

    ''' <summary>
    ''' Fills the cargo list with one row per item, each laid out as destination, quantity and
    ''' description separated by tabs.
    ''' </summary>
    Sub pop_cargo_items_list()
        ListBoxControl1.Items.Clear()

        Dim MyCargo() As CargoItems = genFleet.CargoOnBoard_As_Array()
        Dim i As Integer = 0
        For i = 0 To MyCargo.Length - 1
            ListBoxControl1.Items.Add(MyCargo(i).CargoToICAO & ControlChars.Tab & MyCargo(i).CargoQuantity.ToString & ControlChars.Tab &
                                      MyCargo(i).CargoTypeDesc)
        Next


    End Sub

    ''' <summary>
    ''' Thin wrapper that draws AI traffic on myMap and always returns True.
    ''' </summary>
    Function populate_AI_in_flight()

        GMap_populate_AI_in_flight(myMap)

        Return True

    End Function

    Sub AH_Menu_INIT()

        'Page 1 of the AirHauler menu

        'Heading
        MenuItems(0, 1, 0) = "Choose an Option:"
        '1 - Cargo_on_board
        MenuItems(0, 1, 2) = "1 - Onboard Status"

        MenuItems(0, 1, 3) = "2 - Job Status"

        MenuItems(0, 1, 4) = "3 - Nearest Accepted Jobs"
        MenuItems(0, 1, 5) = "4 - Ops"
        MenuItems(0, 1, 6) = "5 - Company Status"
        MenuItems(0, 1, 7) = "6 - Jobs at Airport"

        '------------

        MenuItems(0, 2, 0) = "Onboard Status:"
        MenuItems(0, 2, 1) = "1 - Cargo Condition:"
        MenuItems(0, 2, 2) = "2 - Aircraft Condition:"
        MenuItems(0, 2, 3) = "3 -Aircraft Faults:"
        MenuItems(0, 2, 4) = "<< Back"


        MenuItems(0, 3, 0) = "Job Status Menu:"
        MenuItems(0, 3, 1) = "<< Back"

        MenuItems(0, 4, 0) = "Nearest Jobs:"

        MenuItems(0, 4, 1) = "<< Back"


        MenuItems(0, 5, 0) = "Operations Menu:"
        MenuItems(0, 5, 1) = "1 - Pilot Status"
        MenuItems(0, 5, 2) = "2 - Aircraft Status"
        MenuItems(0, 5, 3) = "<< Back"

        MenuItems(0, 6, 0) = "Company Menu:"
        MenuItems(0, 6, 1) = "Cash: "
        MenuItems(0, 6, 2) = "Reputation: "
        MenuItems(0, 6, 3) = "3 - << Back"

    End Sub

    Sub show_TR_Menu(menuString As String, Optional duration As Integer = 15)

    End Sub

    Sub show_AH_Menu(menu, page)

        Dim i As Integer = 0

        For i = 0 To 8
            MenuItemBackRegister(i) = False
            MenuItemForwardRegister(i) = False
        Next

        ReDim menuItemIDRegister(0)

        If menu = 0 And page = 1 Then
            show_AH_Menu_Page_1()

        ElseIf menu = 0 And page = 2 Then
            show_AH_Menu_Page_2()
        ElseIf menu = 0 And page = 3 Then
            show_AH_Menu_page_3(0)

        ElseIf menu = 0 And page = 4 Then
            show_AH_Menu_page_4(0)


        ElseIf menu = 0 And page = 5 Then
            show_AH_Menu_Page_5(0)

        ElseIf menu = 0 And page = 6 Then
            show_AH_Menu_page_6(0)

        ElseIf menu = 0 And page = 7 Then
            show_AH_Menu_page_7(0)

        ElseIf menu = 0 And page = 20 Then
            show_AH_Menu_Page_20(0)

        ElseIf menu = 0 And page = 21 Then
            show_AH_Menu_page_21(CurrentMenuSubPage)
        ElseIf menu = 0 And page = 22 Then
            show_AH_Menu_page_22(CurrentMenuSubPage)

        Else

            Dim menuString As New System.Text.StringBuilder("AirHauler Menu")
            menuString.Append(";")

            menuString.Append(MenuItems(menu, page, 0))
            For i = 1 To 8
                If MenuItems(menu, page, i) = "" Then
                Else
                    menuString.Append(";")
                    menuString.Append(MenuItems(menu, page, i))
                End If

            Next

            XP_send_via_udp("///" + menuString.ToString())

        End If

    End Sub

    ''' <summary>
    ''' Reloads the menu table and resets menu, page and sub-page so the top page is sent.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        AH_Menu_INIT()
        CurrentMenu = 0
        CurrentMenuPage = 1
        CurrentMenuSubPage = 0

        show_AH_Menu(CurrentMenu, CurrentMenuPage)

    End Sub

    Sub show_AH_Menu_Page_1()
        Dim i As Integer
        Dim menu As Integer = 0
        Dim menuPage As Integer = 1

        Dim menuString As New System.Text.StringBuilder("AirHauler Menu")
        menuString.Append(";")

        ' menuPage is fixed at 1, so this test reduces to isPax.
        If menuPage = 1 And isPax Then
            menuString.Append(MenuItems(menu, menuPage, 0) & "   [Pax: " & Get_Pax_Satisfaction() & "%]")
        Else
            menuString.Append(MenuItems(menu, menuPage, 0))
        End If


        For i = 1 To 8
            If MenuItems(menu, menuPage, i) = "" Then
            Else
                menuString.Append(";")
                If i = 7 Then
                    menuString.Append("6 - Available Jobs at " & _
                                      find_location(s1.latitude, s1.longitude, 1, False))
                Else
                    menuString.Append(MenuItems(menu, menuPage, i))
                End If

            End If

        Next


        MenuItemBackRegister(6) = True

        XP_send_via_udp("///" + menuString.ToString())

    End Sub



    ''' <summary>
    ''' Builds page 2 directly instead of from MenuItems so that live values can be shown. These are
    ''' cargo condition and aircraft condition for myFleetId, plus passenger satisfaction when
    ''' isPax. Only the cargo line carries a number for selection, and the back entry is labelled 4.
    ''' </summary>
    Sub show_AH_Menu_Page_2()

        Dim menuString As New System.Text.StringBuilder("AirHauler Menu")

        menuString.Append(";")
        menuString.Append("Onboard Status:")
        menuString.Append(";")

        If isPax Then
            menuString.Append("Passenger Satisfaction: " & Get_Pax_Satisfaction().ToString & "%")
            menuString.Append(";")
        End If

        menuString.Append("1 - Cargo Condition: " & fleet_get_Cargo_Condition(myFleetId).ToString & "%  (Select for Details)")
        menuString.Append(";")

        menuString.Append("Aircraft Condition: " & fleet_getCondition(myFleetId).ToString & "%")
        menuString.Append(";")
        menuString.Append("Aircraft Faults:")
        menuString.Append(";")

        menuString.Append("4 - << Back")
        MenuItemBackRegister(4) = True

        XP_send_via_udp("///" + menuString.ToString())


    End Sub

End Class
