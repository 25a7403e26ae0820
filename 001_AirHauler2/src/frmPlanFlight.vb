Imports Devart.Data.SQLite
''' <summary>
''' Flight planning dialog shown before the simulator files are written. The player picks IFR or
''' VFR, the cruise altitude, the route (departure, any navaids or airports added by ident, then
''' the destination), the start gate or last position, and the start date and time. After an OK
''' result the caller reads route, alt, gate, type and myToICAO (or the get_ functions) and the
''' check and date/time controls.
''' </summary>
Public Class frmPlanFlight

    ''' <summary>
    ''' The waypoints, departure airport first and destination airport last.
    ''' </summary>
    Public route As Array
    Public alt As Double = 8000
    ''' <summary>
    ''' GateId of the start gate, or 0 when none was chosen.
    ''' </summary>
    Public gate As Integer = 0
    ''' <summary>
    ''' "IFR" or "VFR".
    ''' </summary>
    Public type As String = "IFR"
    Public myToICAO As String = ""

    Private myFromICAO As String = ""
    Private myWaypoints As New List(Of Module_FS_File_Functions.waypoint)
    Private myGateIds As New List(Of Integer)

    ''' <summary>
    ''' AircraftLocation is where the flight starts (its gates are offered); when it is "" the
    ''' departure ICAO is used. isTR and MissionId have no effect here. Pax and Payload (lbs) are
    ''' shown with the distance and estimated time.
    ''' </summary>
    Public Sub New(ByVal AircraftLocation As String, ByVal DepICAO As String, ByVal ArrICAO As String, ByVal isTR As Boolean, ByVal MissionId As Integer, ByVal FleetId As Integer, ByVal Pax As Integer, ByVal Payload As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Everything is set up here rather than in Load, because callers change the controls
        ' between New and ShowDialog.
        myFromICAO = AircraftLocation
        If myFromICAO = "" Then myFromICAO = DepICAO
        myToICAO = ArrICAO

        Dim myFrom As New Airport(myFromICAO)
        Dim myTo As New Airport(myToICAO)
        myWaypoints.Add(airport_waypoint(myFrom))
        myWaypoints.Add(airport_waypoint(myTo))
        show_route()

        lblFlight.Text = myFromICAO & " " & myFrom.Name & "  to  " & myToICAO & " " & myTo.Name
        Dim myDist As Integer = AirportDistance(myFromICAO, myToICAO)
        Dim myInfo As String = "Distance: " & myDist.ToString & " NM"
        If FleetId > 0 Then
            Dim myFleetAircraft As New FleetAircraft(FleetId)
            If myFleetAircraft.CruiseSpeed > 0 Then
                myInfo &= "   Est. Time: " & CInt(myDist / myFleetAircraft.CruiseSpeed * 60).ToString & " mins"
            End If
        End If
        myInfo &= "   Payload: " & FormatNumber(Payload, 0) & " Lbs"
        If Pax > 0 Then myInfo &= "   Pax: " & Pax.ToString
        lblInfo.Text = myInfo

        cboType.SelectedIndex = 0
        spinAlt.EditValue = alt

        ' Gates and parking at the departure airport, fuel stands excluded.
        Dim conn As New SQLiteConnection(myStaticConnectionString)
        conn.Open()
        Dim cmd As New SQLiteCommand("SELECT GateId, GateNumber, GateType FROM Gate WHERE GateType <> 'Fuel' AND GateAirport = @id ORDER BY GateNumber", conn)
        cmd.Parameters.AddWithValue("@id", myFrom.ID)
        Dim rdr As SQLiteDataReader = cmd.ExecuteReader
        While rdr.Read
            myGateIds.Add(rdr("GateId"))
            cboGate.Properties.Items.Add(rdr("GateNumber").ToString & " (" & rdr("GateType").ToString & ")")
        End While
        rdr.Close()
        conn.Close()

        If myGateIds.Count > 0 Then
            cboGate.SelectedIndex = 0
            chkGate.Checked = True
        Else
            chkGate.Enabled = False
        End If
        cboGate.Enabled = chkGate.Checked

        Dim myStart As DateTime = Now.ToUniversalTime
        date1.EditValue = myStart
        time1.EditValue = myStart
    End Sub

    Private Function airport_waypoint(ByVal myAirport As Airport) As Module_FS_File_Functions.waypoint
        Dim wp As New Module_FS_File_Functions.waypoint
        wp.Ident = myAirport.ICAO
        wp.Lat = myAirport.Lat
        wp.Lon = myAirport.Lon
        wp.Type = 0
        wp.Elev = myAirport.Alt
        Return wp
    End Function

    Private Sub show_route()
        lstRoute.Items.Clear()
        For Each wp As Module_FS_File_Functions.waypoint In myWaypoints
            lstRoute.Items.Add(wp.Ident)
        Next
    End Sub

    ''' <summary>
    ''' Adds the navaid (or else airport) with the typed ident before the destination. Of several
    ''' navaids with that ident, the one nearest the previous waypoint is taken.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim myIdent As String = Trim(txtWaypoint.Text).ToUpper
        If myIdent = "" Then Exit Sub
        Dim myPrev As Module_FS_File_Functions.waypoint = myWaypoints(myWaypoints.Count - 2)
        Dim found As Boolean = False
        Dim wp As New Module_FS_File_Functions.waypoint
        Dim bestDist As Double = 0

        Dim conn As New SQLiteConnection(myNavConnectionString)
        conn.Open()
        Dim cmd As New SQLiteCommand("SELECT Ref, Lat, Lon, Type FROM NavData WHERE Ref = @ref", conn)
        cmd.Parameters.AddWithValue("@ref", myIdent)
        Dim rdr As SQLiteDataReader = cmd.ExecuteReader
        While rdr.Read
            Dim myDist As Double = distance(myPrev.Lat, myPrev.Lon, rdr("Lat"), rdr("Lon"), "N"c)
            If found = False Or myDist < bestDist Then
                wp.Ident = rdr("Ref")
                wp.Lat = rdr("Lat")
                wp.Lon = rdr("Lon")
                wp.Type = rdr("Type")
                bestDist = myDist
                found = True
            End If
        End While
        rdr.Close()
        conn.Close()

        If found = False Then
            Dim myAirport As New Airport(myIdent)
            If myAirport.ID > 0 Then
                wp = airport_waypoint(myAirport)
                found = True
            End If
        End If

        If found = False Then
            XtraMessageBox.Show("No navaid, waypoint or airport " & myIdent & " was found!", "Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        myWaypoints.Insert(myWaypoints.Count - 1, wp)
        show_route()
        txtWaypoint.Text = ""
    End Sub

    ''' <summary>
    ''' Removes the selected waypoint; the departure and destination stay.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Dim i As Integer = lstRoute.SelectedIndex
        If i > 0 And i < myWaypoints.Count - 1 Then
            myWaypoints.RemoveAt(i)
            show_route()
        End If
    End Sub

    Private Sub chkGate_CheckedChanged(sender As Object, e As EventArgs) Handles chkGate.CheckedChanged
        cboGate.Enabled = chkGate.Checked
        If chkGate.Checked Then chkLastPos.Checked = False
    End Sub

    Private Sub chkLastPos_CheckedChanged(sender As Object, e As EventArgs) Handles chkLastPos.CheckedChanged
        If chkLastPos.Checked Then chkGate.Checked = False
    End Sub

    Private Sub chkRandomTime_CheckedChanged(sender As Object, e As EventArgs) Handles chkRandomTime.CheckedChanged
        date1.Enabled = Not chkRandomTime.Checked
        time1.Enabled = Not chkRandomTime.Checked
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        alt = spinAlt.Value
        type = cboType.Text
        gate = 0
        If chkGate.Checked And cboGate.SelectedIndex >= 0 Then
            gate = myGateIds(cboGate.SelectedIndex)
        End If

        Dim myRoute(myWaypoints.Count - 1) As Module_FS_File_Functions.waypoint
        For i As Integer = 0 To myWaypoints.Count - 1
            myRoute(i) = myWaypoints(i)
            ' En-route points are flown at the cruise altitude; airports keep their elevation.
            If myRoute(i).Type <> 0 Then myRoute(i).Elev = alt
        Next
        route = myRoute

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Public Function get_route() As Array
        Return route
    End Function

    Public Function get_alt() As Double
        Return alt
    End Function

    Public Function get_gate() As Integer
        Return gate
    End Function

    Public Function get_type() As String
        Return type
    End Function

End Class
