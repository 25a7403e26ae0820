' Sets up and tears down the flight-tracking form. On load it resets the log file, starts either
' the SimConnect or the X-Plane connection path, draws the planned route, bases and an empty track
' on the map, and gathers the current mission plus every other mission with cargo on this fleet
' aircraft into the shared myMission array. It then fills the labels and the cargo list. On
' closing it closes the log writer opened at load, disposes the SimConnect object, saves the
' aircraft as not flying and refreshes any other open forms.
Imports System
Imports System.IO
Imports System.Math
Imports System.ComponentModel
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms.ToolTips
Imports System.Net
Imports Microsoft.FlightSimulator.SimConnect
Imports Devart.Data.SQLite

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    'SimConnect Elements

    'Declarations 

    Private Sub frmFlightTrackerSimConnect_FormClosing1(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The writer is created in the load handler, so this relies on load having run first.
        objWriter.Close()

        'disconnect if needed
        Try
            ' Any exception from Dispose is swallowed so that closing continues. This includes the
            ' one raised when fsx_simconnect was never created.
            fsx_simconnect.Dispose()
        Catch ex As Exception

        End Try

        inFlight = False

        ' A fresh FleetAircraft is loaded and saved rather than reusing genFleet or myFleet, so
        ' only the IsFlying flag is written back here.
        Dim myf As New FleetAircraft(myFleetId)
        myf.IsFlying = False
        myf.Save()

        ' Each open form is refreshed so it no longer shows this aircraft as in flight.
        If isMyFleetOpen Then myFleetFrm.populate_all()
        If isMyOpsOpen Then myOps.populate_pilots()
        If isMyOverviewOpen Then myOverview.redraw_map(True)
        If isMyCompanyFinanceOpen Then myCompanyFinance.populate_all()

    End Sub

  

    Private Sub frmFlightTrackerSimConnect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Kill any previous log file
        Try
            ' Errors such as the file not existing are ignored. The StreamWriter created below
            ' starts the log again anyway.
            Kill(myAppPath & "\SimConnectLog.txt")
        Catch 'ignore any error
        End Try

        check_msfs_warning_dialog()

        inFlight = True

        HostIP = IPAddress.Any 'here i want use the Host OS and so use any for the server ip.
        listenPort = 10251
        sendPort = 10252

        ' If neither is_XP nor is_MFS is set, newLineChar keeps whatever value it already had.
        If is_XP Then
            newLineChar = ";"
        ElseIf is_MFS Then
            newLineChar = "  "
        End If

        If ZoomButtons = True Then
            picZoomIn.Visible = True
            picZoomOut.Visible = True
        Else
            picZoomIn.Visible = False
            picZoomOut.Visible = False
        End If

        'LOGGING TO FILE
        objWriter = New System.IO.StreamWriter(myAppPath & "\SimConnectLog.txt")

        'GMap
        Gmap_INIT(myMap)
 
        'Set up menu options
        AH_Menu_INIT()

       
        ismyFlightTrackerOpen = True

        'Default to disconnected icon
        StateIndicatorComponent1.StateIndex = 2

        Is_Connected = False

        'SimConnect Code
        genPlayer = New Player
        genFleet = New FleetAircraft(myFleetId)
        genCompany = New clsCompany

        myAircraft = New Aircraft(genFleet.FlightSimAircraft)                               'Get the currently selected Player Fleet Aircraft

        ' For SimConnect a timer makes the connection. For X-Plane the UDP listener runs in the
        ' background worker. The IsBusy check avoids calling RunWorkerAsync on a worker that is
        ' already running, which would throw.
        If Not is_XP Then
            TimerConnect.Enabled = True 'Init the connection to the Simulator FSX
        Else
            If Not BackgroundWorker1.IsBusy = True Then 'Init the connection to X-Plane via UDP in a background worker
                BackgroundWorker1.RunWorkerAsync()
            End If
            Initial_XP_TimerConnect()
        End If

        local_HasFragile = check_has_fragile_cargo()

        'MAP ROUTE
        Gmap_Draw_Airport(myStartICAO, myMap, "YellowBig", "", "", False)
        Gmap_Draw_Airport(myEndICAO, myMap, "GreenBig", "", "", False)

        GMap_draw_path(myStartICAO, myEndICAO, 0, myMap, False, True, False, "")

        Gmap_Draw_Bases(myMap, False)


        ' Centres the map on the departure airport after all markers are drawn.
        GMap_Position_Airport(myStartICAO, myMap)

        'TRACK DRAW
        Dim og2 As New GMapOverlay("overlayTwo")
        myMap.Overlays.Add(og2)


        Dim og3 As New GMapOverlay("overlayThree")  'OVERLAY FOR TICK RUWAYS DRAWN ON LANDING
        myMap.Overlays.Add(og3)

        ' The track route is built on the points collection, so points added to that collection
        ' extend the dotted line.
        Dim routeTrack As New GMapRoute(points, 0)
        routeTrack.Stroke.Width = 1
        routeTrack.Stroke.Color = colJobLineColour
        routeTrack.Stroke.DashStyle = Drawing2D.DashStyle.Dot

        routeTrack.Name = "Track"
        routeTrack.Tag = 0

        ' The overlay is looked up by position. Overlays added earlier, such as any added by
        ' Gmap_INIT or the drawing calls, decide which overlay index 1 refers to.
        myMap.Overlays.Item(1).Routes.Add(routeTrack)

        'Clear the Flight log
        listFlightLog.Items.Clear()

        'GET FLEET DETAILS
        myFleet = New FleetAircraft(myFleetId)


        'GET MISSION DETAILS
        If myMissionId > 0 Then
            Dim ms As New Mission(myMissionId)
            Dim md As MissionData
            md.id = myMissionId
            md.type = ms.Type
            ' Only Recon loads waypoints. Smuggling and Reposition copy their limits from the
            ' Mission object, and other types keep just id and type.
            If md.type = MissionType.Recon Then
                'GET WAYPOINTS
                Dim conn_waypoints As New SQLiteConnection(myPlayerConnectionString)
                conn_waypoints.Open()

                Dim Command_waypoints As New SQLiteCommand("SELECT * FROM MissionWaypoint WHERE MissionWaypointMissionId = @mission", conn_waypoints)
                Command_waypoints.Parameters.AddWithValue("@mission", myMissionId)
                Dim i As Integer = 0
                Dim myreader_waypoints As SQLiteDataReader = Command_waypoints.ExecuteReader()
                If myreader_waypoints.HasRows = True Then

                    Do While myreader_waypoints.Read() = True

                        ' The array is resized to the current row index, so after three rows it
                        ' holds indexes 0 to 2. With no rows, myWaypoints is left as it was.
                        ReDim Preserve myWaypoints(i)

                        myWaypoints(i).Id = myreader_waypoints("MissionWaypointId")
                        myWaypoints(i).Number = myreader_waypoints("MissionWaypointOrder")
                        myWaypoints(i).M_Lat = myreader_waypoints("MissionWaypointLat")
                        myWaypoints(i).M_Lon = myreader_waypoints("MissionWaypointLon")
                        myWaypoints(i).M_MaxDistance = myreader_waypoints("MissionWaypointWithinNM")
                        myWaypoints(i).M_MaxAlt = myreader_waypoints("MissionWaypointBelowAlt")

                        ' A stored distance of 0 is replaced by 2, so such a waypoint still gets a
                        ' usable radius.
                        If myWaypoints(i).M_MaxDistance = 0 Then myWaypoints(i).M_MaxDistance = 2

                        i = i + 1

                    Loop
                End If
                myreader_waypoints.Close()

                'Main Mission CLOSE
                conn_waypoints.Close()
                conn_waypoints.Dispose()
            ElseIf md.type = MissionType.Smuggling Then 'PERSONAL Taxi

                md.fromICAO = ms.StartICAO
                md.toICAO = ms.EndICAO
                md.MaxAGL = ms.MissionMaxAlt
                md.lightsOff = ms.MissionLightsOff

            ElseIf md.type = MissionType.Reposition Then 'Timed Charter
                md.fromICAO = ms.StartICAO
                md.toICAO = ms.EndICAO
                md.timeAllowed = ms.TimeLimit
                md.timeElapsed = ms.TimeElapsed

            End If

            ' m is a shared counter rather than a local, so this appends after any entries already
            ' in myMission. The same counter is used by the loop below.
            ReDim Preserve myMission(m)
            myMission(m) = md
            m = m + 1
        End If

        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        ' The current mission is excluded because it was already added above. Each mission id is
        ' returned once, however many cargo rows it has.
        Dim sqlCommand2 As New SQLiteCommand("SELECT DISTINCT FleetCargoMissionId From FleetCargo " & _
                                             "WHERE FleetCargoFleetId = @myfleet " & _
                                             "AND FleetCargoMissionId > 0 " & _
                                             "AND FleetCargoMissionId <> @mission", conn)
        sqlCommand2.Parameters.AddWithValue("@myfleet", myFleetId)
        sqlCommand2.Parameters.AddWithValue("@mission", myMissionId)

        Dim Reader2 As SQLiteDataReader = sqlCommand2.ExecuteReader()
        If Reader2.HasRows = True Then

            Do While Reader2.Read
                If Reader2("FleetCargoMissionId") > 0 Then
                    Dim ms As New Mission(Reader2("FleetCargoMissionId"))
                    Dim md As MissionData
                    md.id = ms.ID
                    md.type = ms.Type
                    ' For Recon only the id and type are kept here; waypoints are loaded only for
                    ' the current mission.
                    If md.type = MissionType.Recon Then

                    ElseIf md.type = MissionType.Smuggling Then 'PERSONAL Taxi

                        md.fromICAO = ms.StartICAO
                        md.toICAO = ms.EndICAO
                        md.MaxAGL = ms.MissionMaxAlt
                        md.lightsOff = ms.MissionLightsOff

                    ElseIf md.type = MissionType.Reposition Then 'Timed Charter
                        md.fromICAO = ms.StartICAO
                        md.toICAO = ms.EndICAO
                        md.timeAllowed = ms.TimeLimit
                        md.timeElapsed = ms.TimeElapsed

                    End If

                    ReDim Preserve myMission(m)
                    myMission(m) = md
                    m = m + 1
                End If
            Loop
        End If
        Reader2.Close()

        conn.Close()
        conn = Nothing

        ' A resumed flight keeps the phase it already had. A passenger flight starts at 0 instead
        ' of PREFLIGHT.
        If Not MY_IS_RESUME Then
            If isPax Then
                flight_phase = 0
            Else
                flight_phase = Flight_Phases.PREFLIGHT
            End If
        End If

        'Set Damage modifier based on the set MTOW for the aircraft selected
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

        ' CargoOnboard is taken from genFleet, which was loaded at the start of this handler.
        CargoOnboard = genFleet.CargoOnBoard()

        TimerUpdateRadar.Enabled = True

        lblFrom.Text = myStartICAO
        lblTo.Text = myEndICAO
        lblType.Text = genFleet.FlightSimType
        lblDepTime.Text = StartTime.ToShortDateString & " " & StartTime.ToShortTimeString

        ' This must run after genFleet is created, since the list is read from it.
        pop_cargo_items_list()

        'Populate the Flight Map
        Try
            ' Any navigation error is ignored, so a missing page only leaves the browser empty.
            WebBrowser1.Navigate(myAppPath & "FlightPlan\AH2.htm")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch. Each entry shows destination, quantity and description
    ''' separated by tabs, and entries with an empty description are skipped.
    ''' </summary>
    Public Sub pop_cargo_items_list()
        ListBoxControl1.Items.Clear()

        Dim myitems() As CargoItems = genFleet.CargoOnBoard_As_Array

        Dim j As Integer = 0
        For j = 0 To myitems.Length - 1
            If Not myitems(j).CargoTypeDesc = "" Then
                ListBoxControl1.Items.Add(myitems(j).CargoToICAO & vbTab & _
                                         myitems(j).CargoQuantity.ToString & _
                                          vbTab & myitems(j).CargoTypeDesc)
            End If
        Next
    End Sub

    Private Sub frmFlightTrackerSimConnect_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        'stop everything
        If Not fsx_simconnect Is Nothing Then
            fsx_simconnect.Dispose()
            fsx_simconnect = Nothing
        End If

    End Sub

    ''' <summary>
    ''' The return value is always True and untyped, so it only tells the caller the call ran.
    ''' </summary>
    Public Function populate_AI_in_flight()
        GMap_populate_AI_in_flight(myMap)
        Return True
    End Function

#Region "FLIGHT TRACKER MENU SIMCONNECT"

    ''' <summary>
    ''' The middle index selects the menu and the last index the row. Row 0 of each menu holds its
    ''' heading, and each submenu ends with a "&lt;&lt; Back" row. Top-level rows 6 and 7 have no
    ''' submenu filled here.
    ''' </summary>
    Public Sub AH_Menu_INIT()

        'MenuItems[0,MENU,heading]
        MenuItems(0, 1, 0) = "Choose an Option:"
        MenuItems(0, 1, 1) = "Onboard Status" 'onboard status menuitems(0,2,0-4)
        MenuItems(0, 1, 2) = "Job Status" 'job status menuitems(0,3,0-1)
        MenuItems(0, 1, 3) = "Nearest Accepted Jobs" 'nearest jobs menuitems(0,4,0-1)
        MenuItems(0, 1, 4) = "Ops" 'operations menuitems(0,5,0-3)
        MenuItems(0, 1, 5) = "Company Status" 'company information
        MenuItems(0, 1, 6) = "Jobs at Airport"
        MenuItems(0, 1, 7) = "Close"

        MenuItems(0, 2, 0) = "Onboard Status:"
        MenuItems(0, 2, 1) = "Cargo Condition:"
        MenuItems(0, 2, 2) = "Aircraft Condition:"
        MenuItems(0, 2, 3) = "Aircraft Faults:"
        MenuItems(0, 2, 4) = "<< Back"

        MenuItems(0, 3, 0) = "Job Status Menu:"
        MenuItems(0, 3, 1) = "<< Back"

        MenuItems(0, 4, 0) = "Nearest Jobs:"
        MenuItems(0, 4, 1) = "<< Back"

        MenuItems(0, 5, 0) = "Operations Menu:"
        MenuItems(0, 5, 1) = "Pilot Status"
        MenuItems(0, 5, 2) = "Aircraft Status"
        MenuItems(0, 5, 3) = "<< Back"

        MenuItems(0, 6, 0) = "Company Menu:"
        MenuItems(0, 6, 1) = "Cash: "
        MenuItems(0, 6, 2) = "Reputation: "
        MenuItems(0, 6, 3) = "<< Back"

    End Sub

    ''' <summary>
    ''' Only the exception code is written to the console; the form state is not changed.
    ''' </summary>
    Private Sub simconnect_OnRecvException(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_EXCEPTION)
        Console.WriteLine("EXC:    " & data.dwException.ToString)

    End Sub

#End Region

End Class
