' Keeps the per-flight state of the tracker form and writes the aircraft's end-of-flight position,
' condition and visits back to the player database, posting the same data to the VA web service
' when the aircraft belongs to one. The constructor fixes the starting flight phase, the passenger
' or cargo mode and the fuel array, and the timer handlers read the shared simulator snapshot s1
' from then on. The flight-data tick sends s1 to either the passenger or the cargo checker, the
' map tick adds breadcrumbs and the aircraft marker, and the radar tick refreshes other pilots
' through do_tick. Surface damage turns a runway surface name into a numeric id and that id into a
' random damage amount, unless a destination runway has the same surface or the airport is on the
' ignore list.
Imports System.Device.Location

Imports System.Management
Imports Microsoft.FlightSimulator.SimConnect
Imports GMap.NET.MapProviders
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Data.OleDb


Imports Devart.Data.SQLite
Imports Ionic.Zip


Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm


    Public CargoOnboard As String = ""
    Public lastFired As Date = Date.MinValue
    Public MY_IS_RESUME As Boolean = False
    Public IS_DISCO As Boolean = False
    Public lastSpeechText As String = ""
    Public lastMsgText As String = ""
    Public newLineChar As String = vbCrLf
    Public lastMenu As Date = Now
    Public isPax As Boolean = False
    Public isVA As Boolean = False
    Public hasDeparted As Boolean = False
    Public hasArrived As Boolean = False
    Public firstLoc As Boolean = False
    Public firstPAUSE As Boolean = False
    Public firstPAUSEFlag As Boolean = False
    Public SetSLEW As Boolean = False
    Public initialFailure As Boolean = False
    Public StartTime As Date = Now.ToUniversalTime
    Public EndPaxSatisfaction As Double = 0
    Public didAutoPause As Boolean = False
    Public lockGlobal As Boolean = False
    Public prevPacket As Date = Now.AddHours(-1)
    ''' <summary>
    ''' Holds one empty element at start; update_aircraft_Shutdown_location declares a local of the
    ''' same name, so that method never touches this array.
    ''' </summary>
    Public myAC(0) As SC_Aircraft
    Public currentAC As Integer = 0
    Public RCV_Flag As Boolean = False
    Public sc1Global As Struct1 = New Struct1()

    ''' <summary>
    ''' Starts with one element; a slot 0 with both lat and lon at zero counts as empty and is
    ''' overwritten by the first real fix in TimerUpdateMap_Tick.
    ''' </summary>
    Public myBreadcrumbs(0) As FlightBreadcrumb
    Public points As New List(Of PointLatLng)

    Public flight_phase As Integer = 0 '0 - Preflight   '1 - Loading/BOARDING  '2 - Preflight   '3 - Taxi Out      '4 - RTO?   '5 - TakeOFF      '6 - Departure  '7 - En Route   '8 - Landing Decision/Approach '9 - Landing     '10 - Taxi-In   '11 - Shutdown  '12 - End

    Public initialFlag As Boolean = False
    Public Sector As Integer = 0


    Public myMod As Single = 1
    Public myMissionId As Integer = 0
    Public myMission(0) As MissionData

    Public m As Integer = 0

    Public TypeRatingINITIAL_ALT As Integer = 0
    Public TypeRatingFlag As Boolean = False
    Public TypeRatingStage As Integer = 0           '0 = Just taken off, Test Take off     '1 = Just Arrived, Test Approach    '2 = On approach, test landing
    Public TypeRatingValueStoreInt As Integer = 0
    Public TypeRatingValueStoreDBL As Double = 0
    Public TypeRatingDing As Boolean = False
    Public TypeRatingHeading As Integer = 0
    Public TypeRatingAlt As Double = 0
    Public TypeRatingLandingResult As Boolean = False
    Public TypeRatingMenu As Boolean = False
    Public TypeRatingGearUp As Boolean = False
    Public TRDepartureICAO As String = ""
    Public TRArrivalICAO As String = ""


    Public myWaypoints(0) As MissionWaypointStruct


    Public lastMetar As New METAR


    'PAX VARS
    Public PAX_boardingComplete As Boolean = False
    ''' <summary>
    ''' Set to 120 by the constructor for passenger flights and left at zero otherwise.
    ''' </summary>
    Public PAX_boardingTime As Integer = 0
    Public PAX_SatDelta As Double = 1
    Public PAX_SatDeltaNorm As Double = 1
    Public PAX_SatLastUpdated As Double = 0
    Public PAX_SatLastDisplayed As Double = 0
    Public PAX_Fatalities As Integer = 0
    Public PAX_Quantity As Integer = 0
    ''' <summary>
    ''' Negative values, so adding them lowers satisfaction; the major penalty is three times the
    ''' minor one.
    ''' </summary>
    Public PAX_Minor_Penalty As Double = -1.0
    Public PAX_Major_Penalty As Double = -3.0

    Public PAX_finish_flag As Boolean = False
    Public boardingDing As Boolean = False
    Public PAX_DepartDelta As Integer = 0
    Public PAX_ArriveDelta As Integer = 0

    Public PAX_Satisfaction_Reasons(0) As String

    'DATA VARIABLES
    Public missionChecking As Boolean = False
    Public fuelLoaded As Boolean = False
    Public myAltOfPlane As Double = 0
    Public myLatitude As Single = 0
    Public myLongitude As Single = 0
    Public Overspeed As Integer = 0
    Public retract_status As Integer = 0 '0 = Stowed    '1 = In Transit    '2 oin transit  '3 = Down
    Public SimRate As Integer = 256
    Public Stall As Integer = 0
    Public Is_Connected As Boolean = False

    Public TrafficLightState As Integer = 2
    Public Msg_EnRouteFlag As Boolean = False
    Public Msg_LandedFlag As Boolean = False
    Public OverspeedFlag As Boolean = False
    Public StallFlag As Boolean = False
    Public gThresholdExceeded As Boolean = False
    Public deducted_Maint_hours As Boolean = False
    Public secondCounterBase As Date = Now

    Public local_HasFragile As Boolean = False
    Public myFleetId As Integer = 0
    Public myStartICAO As String = ""
    Public myEndICAO As String = ""

    Public hasFailure As Boolean = False
    Public failType As Integer = 0  '0 = Engine, 1 = Gear, 2 = Overstress
    Public failTime As Integer = 0
    Public failOnTakeOff As Boolean = False
    Public FailCheck_ALREADY_DONE As Boolean = False

    Public SupressFuelCheck As Boolean = True

    Public myFlight(0) As FlightSector

    ''' <summary>
    ''' Radar entries that check_is_new scans; the initial default element is included in that scan.
    ''' </summary>
    Friend myItems(0) As RadarItem


    Public CurrentMenu As Integer = 0
    Public CurrentMenuPage As Integer = 1
    Public CurrentMenuSubPage As Integer = 0
    Public PrevMenu As Integer = 0
    Public PrevMenuPage As Integer = 1
    Public PrevMenuSubPage As Integer = 0

    ''' <summary>
    ''' Bounds are inclusive, so this holds 3 × 9 × 9 strings, indexed by menu, page and item.
    ''' </summary>
    Public MenuItems(2, 8, 8) As String
    Public MenuItemBackRegister(8) As Boolean
    Public MenuItemForwardRegister(8) As Boolean

    Public menuItemIDRegister(0) As Double
    Public currentID As Integer = 0

    Public myLocker As New Object

    ''' <summary>
    ''' Only stores its arguments after InitializeComponent; no simulator or database work happens
    ''' here, so the timers and handlers depend on these fields being set before they run.
    ''' </summary>
    Sub New(ByVal FleetId As Integer, ByVal ICAO As String, ByVal fuelArray As Array, ByVal hasPax As Boolean, ByVal FlightStartTime As Date, Optional MissionId As Integer = 0, Optional ByVal TypeRating As Boolean = False, Optional PaxNumber As Integer = 0, Optional ByVal isVAFlight As Boolean = False, Optional EndICAO As String = "", Optional ByVal IS_RESUME As Boolean = False)

        InitializeComponent()
        MY_IS_RESUME = IS_RESUME
        myFleetId = FleetId
        myStartICAO = ICAO
        myEndICAO = EndICAO
        myMissionId = MissionId
        TypeRatingFlag = TypeRating
        StartTime = FlightStartTime


        isPax = hasPax

        ' Passenger flights start at phase 0 with a 120 boarding time, while cargo flights skip
        ' straight to phase 1, so the passenger checker is the only one that ever sees phase 0.
        If hasPax = True Then
            flight_phase = 0
            PAX_Quantity = PaxNumber
            PAX_boardingTime = 120
        Else
            flight_phase = 1
        End If


        isVA = isVAFlight

        myFuelArray = fuelArray

    End Sub

    Sub update_flight_log(ByVal Sector As Integer)
    End Sub

    ''' <summary>
    ''' Returns the ICAO that find_location reports for the current s1 position, or an empty string
    ''' when none is found, whether or not the save succeeds.
    ''' </summary>
    Function update_aircraft_Shutdown_location(Optional ByVal IgnoreVA As Boolean = False) As String
        Dim myAC As New FleetAircraft(myFleetId)
        'Find out what location we've sat on
        Dim loc As String = find_location(s1.latitude, s1.longitude, 1, False).ToString()

        ' The location is assigned before Save, so it is stored with the position. An empty
        ' result leaves the location as loaded.
        If loc = "" Then
            'Not sat on an airport - don't touch record (Was causing ***.***, ***.*** issue)
        Else
            myAC.Location = loc
        End If

        'Update our aircraft position
        Try
            myAC.Lat = s1.latitude
            myAC.Lon = s1.longitude
            myAC.Elev = s1.AltAboveGround
            myAC.Heading = CInt(s1.heading)

            ' A failed save skips the VA post below.
            myAC.Save()
        Catch ex As Exception
            ' Reusing the parameter as a flag means a caller who passed False still gets no VA
            ' post after a failed save.
            IgnoreVA = True
        End Try

        'VA
        If IgnoreVA = False Then
            If myAC.VAAircraftID > 0 Then
                ' Semicolon-separated payload: VA aircraft id, VA airline id, condition, location;
                ' the location is the one just assigned, or the loaded one when loc was empty.
                Dim output = myAC.VAAircraftID.ToString + ";" + myAC.VAAirlineID.ToString + ";" + myAC.Condition.ToString + ";" + myAC.Location
                Dim res = post_text_to_web(VAURL + "VA/POST/AircraftLocation.aspx", output)

            End If
        End If

        Return loc
    End Function

    ''' <summary>
    ''' Applies LandingDamage and the found location to the Fleet row, reports to the VA, optionally
    ''' records a visit, moves pilot 1 and finally refreshes the fuel level; each step after the SQL
    ''' update reads the location found at the start.
    ''' </summary>
    Sub update_aircraft(ByVal LandingDamage As Single, ByVal updateVisit As Boolean)
        Dim FoundLoc As String = ""
        Dim wiu As Integer = 0

        ' Worked case: a stop away from any airport gives an empty FoundLoc, so the SQL keeps the
        ' old location, no visit is added and the pilot's location is left unchanged.
        FoundLoc = find_location(s1.latitude, s1.longitude, 1, False).ToString()

        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myCmd1 As New SQLiteCommand("", myConn)

        ' Damage is subtracted inside SQL with no floor, so condition can drop below zero.
        ' FleetLocation is kept as it was when FoundLoc is empty.
        myCmd1.CommandText = "UPDATE Fleet SET FleetLocation = CASE WHEN @icao = '' THEN FleetLocation ELSE @icao END, FleetCondition = (FleetCondition - @landingDamage) WHERE FleetId = @fleetId"
        myCmd1.Parameters.AddWithValue("@icao", FoundLoc)
        myCmd1.Parameters.AddWithValue("@landingDamage", LandingDamage)
        myCmd1.Parameters.AddWithValue("@fleetId", myFleetId)
        myCmd1.ExecuteNonQuery()
        myCmd1.Parameters.Clear()


        'VA
        Dim myAircraft As New FleetAircraft(myFleetId)
        If myAircraft.VAAircraftID > 0 Then
            Dim output = myAircraft.VAAircraftID.ToString + ";" + myAircraft.VAAirlineID.ToString + ";" + myAircraft.Condition.ToString + ";" + myAircraft.Location
            Dim res = post_text_to_web(VAURL + "VA/POST/AircraftLocation.aspx", output)

            'VA EVENT
            Dim myP As New Player
            ' Event payload: airline id; a readable sentence with aircraft description, location,
            ' VA user name and condition percentage; the user name again; the location; and a
            ' trailing 0.
            output = myAircraft.VAAirlineID.ToString + ";" + myAircraft.Desc + " arrived at " + myAircraft.Location.ToString + " piloted by " + myP.VAUserName + " (" + myAircraft.Condition.ToString + "%)" + ";" + myP.VAUserName + ";" + myAircraft.Location + ";" + "0"
            res = post_text_to_web(VAURL + "VA/POST/EventUp.aspx", output)
        End If

        ' A visit needs both the caller's request and a non-empty location; an empty ICAO is never
        ' passed to AddVisit.
        If updateVisit = True Then

            If FoundLoc <> "" Then
                myAircraft.AddVisit(FoundLoc)
            End If

        End If

        myConn.Close()

        Dim p1 As New Pilot(1)
        If FoundLoc <> "" Then
            p1.Set_current_location(FoundLoc, Now, False)
        End If

        ' Called last, after the connection is closed, with True as its only argument.
        update_fuel_level(True)
    End Sub

    Private Sub frmFlightTracker_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the module-level open flag so the rest of the program sees the tracker as closed.
        ismyFlightTrackerOpen = False
    End Sub

    ''' <summary>
    ''' Returns True as soon as any cargo line with positive quantity has a commodity whose
    ''' CargoType is marked fragile; an aircraft with no cargo returns False.
    ''' </summary>
    Function check_has_fragile_cargo() As Boolean
        ' This local shadows the form field of the same name, so the result is only returned and
        ' the field keeps its value.
        Dim local_HasFragile As Boolean = False
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()

        Dim myCmd As New SQLiteCommand("SELECT FleetCargoCommodId FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND FleetCargoQuantity > 0", myPlayerConn)
        myCmd.Parameters.AddWithValue("@fleetId", myFleetId)

        Dim myData As SQLiteDataReader
        ' A second connection runs the per-commodity lookups while the reader on the first
        ' connection is still open.
        Dim myPlayerConn2 As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn2.Open()
        Dim myCmd2 As New SQLiteCommand("", myPlayerConn2)
        ' The parameter is created once with a placeholder and only its value is changed per row.
        myCmd2.Parameters.AddWithValue("@commodId", 0)


        myData = myCmd.ExecuteReader

        Do While myData.Read

            myCmd2.CommandText = "SELECT CargoTypeFragile FROM CargoType WHERE CargoTypeId = @commodId"
            myCmd2.Parameters("@commodId").Value = myData("FleetCargoCommodId")

            If CBool(myCmd2.ExecuteScalar) Then
                local_HasFragile = True
                ' Leaves on the first fragile commodity, so the remaining rows are not queried.
                Exit Do
            End If

        Loop
        myData.Close()

        myPlayerConn.Close()
        myPlayerConn2.Close()

        Return local_HasFragile

    End Function

    ''' <summary>
    ''' Returns 0 when the ICAO is on the ignore list, when the airport has no runway rows, or when
    ''' any of its runway surfaces maps to the same id as Surface; otherwise it returns the random
    ''' damage for Surface itself, not for the destination's surfaces.
    ''' </summary>
    Function check_surface_damage(ByVal ICAO As String, ByVal Surface As Integer) As Integer
        If check_ICAO_is_surface_exempt(ICAO) = True Then
            Return 0
        End If

        Dim SurfArray(0) As Integer
        Dim iCount As Integer = 0
        Dim mySurfaceString As String = ""

        Dim myRunwayConnection As New SQLiteConnection(myStaticConnectionString)
        myRunwayConnection.Open()

        Dim myRunwayCMD As New SQLiteCommand("SELECT DISTINCT(RunwaySurface) as runSurf FROM Runway WHERE RunwayAirportICAO = @icao", myRunwayConnection)
        myRunwayCMD.Parameters.AddWithValue("@icao", If(ICAO, ""))
        Dim myData As SQLiteDataReader = myRunwayCMD.ExecuteReader

        ' An unknown ICAO or one without runways yields no rows, and this counts as no damage.
        If myData.HasRows = False Then
            myData.Close()
            myRunwayConnection.Close()
            Return 0
        End If

        Do While myData.Read = True
            ' Grows the array one slot per distinct surface, so after the loop SurfArray holds
            ' exactly one id per returned row.
            ReDim Preserve SurfArray(0 To iCount)

            mySurfaceString = CStr(myData.Item("runSurf"))
            SurfArray(iCount) = fn_get_id_from_surface(mySurfaceString)

            iCount = iCount + 1
        Loop
        myData.Close()
        myRunwayConnection.Close()

        'We now have our aircraft's last landing surface
        'and our destination's runway surfaces
        Dim destlandingsurface As Integer = 0
        Dim surfacematch As Boolean = False

        ' Example: runways with asphalt (4) and grass (1) and Surface = 3 find no match, so the
        ' damage for id 3, a random value between 0 and 10, is returned.
        For iCount = 0 To SurfArray.Length - 1
            If SurfArray(iCount) = Surface Then
                surfacematch = True
            End If
        Next

        If surfacematch = True Then
            Return 0
        End If

        'If we get here, the surface did not match
        'Check the severity
        Dim TotalDamage As Integer = 0

        Dim mydamage As Integer = fn_get_damage_from_surface_id(Surface)
        TotalDamage = TotalDamage + mydamage

        Return TotalDamage


    End Function

    ''' <summary>
    ''' True when the straight-line distance from s1 to the airport find_location returns is greater
    ''' than Airport_Check_Unload_Distance.
    ''' </summary>
    Function check_off_airport() As Boolean
        Dim OffAirport As Boolean = False
        Dim myLocation As String = find_location(s1.latitude, s1.longitude, 1, False)
        If distance(s1.latitude, s1.longitude, Airport_Get_lat(myLocation), Airport_Get_Lon(myLocation), "N"c) > Airport_Check_Unload_Distance Then
            OffAirport = True
        End If
        Return OffAirport
    End Function

    ''' <summary>
    ''' True only when SurfaceIgnore has a row for the ICAO with a non-empty value; no row, an empty
    ''' value or any exception, including a failed open, gives False.
    ''' </summary>
    Function check_ICAO_is_surface_exempt(ByVal ICAO As String) As Boolean

        Try
            Dim myConn As SQLiteConnection
            Dim myCmd As SQLiteCommand


            myConn = New SQLiteConnection(myStaticConnectionString)
            myConn.Open()

            myCmd = New SQLiteCommand("SELECT ICAO From SurfaceIgnore WHERE ICAO = @icao", myConn)
            myCmd.Parameters.AddWithValue("@icao", ICAO)
            Dim result As Object = myCmd.ExecuteScalar
            myConn.Close()

            If result Is Nothing Then
                Return False
            ElseIf result = "" Then
                Return False
            ElseIf result <> "" Then
                Return True
            End If

        Catch
            Return False
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Case-insensitive because the input is lowered first; hard_turf and clay share id 7, and both
    ''' unknown and unlisted names give 254.
    ''' </summary>
    Function fn_get_id_from_surface(mysurf As String) As Integer
        Dim myValue As Integer = 0

        Select Case mysurf.ToLower
            Case Is = "concrete"
                myValue = 0
            Case Is = "grass"
                myValue = 1
            Case Is = "water"
                myValue = 2
            Case Is = "grass_bumpy"
                myValue = 3
            Case Is = "asphalt"
                myValue = 4

            Case Is = "short_grass"
                myValue = 5
            Case Is = "long_grass"
                myValue = 6
            Case Is = "hard_turf"
                myValue = 7
            Case Is = "clay"
                myValue = 7

            Case Is = "snow"
                myValue = 8
            Case Is = "ice"
                myValue = 9
            Case Is = "urban"
                myValue = 10
            Case Is = "forest"
                myValue = 11
            Case Is = "dirt"
                myValue = 12
            Case Is = "coral"
                myValue = 13

            Case Is = "gravel"
                myValue = 14
            Case Is = "oil_treated"
                myValue = 15
            Case Is = "steel_mats"
                myValue = 16
            Case Is = "bituminus"
                myValue = 17
            Case Is = "brick"
                myValue = 18
            Case Is = "macadam"
                myValue = 19
            Case Is = "planks"
                myValue = 20
            Case Is = "sand"
                myValue = 21
            Case Is = "shale"
                myValue = 22
            Case Is = "tarmac"
                myValue = 23
            Case Is = "wright_flyer_track"
                myValue = 24
            Case Is = "unknown"
                myValue = 254

            Case Else
                myValue = 254
        End Select

        Return myValue

    End Function

    ''' <summary>
    ''' Cases without a range leave both bounds at zero and return 0 without calling fn_getRandom;
    ''' these are ids 0, 2, 4, 15, 17 to 19, 21, 23, 254 and any id not listed.
    ''' </summary>
    Function fn_get_damage_from_surface_id(myid As Integer) As Integer
        Dim myMinDmg As Integer = 0
        Dim myMaxDmg As Integer = 0

        Select Case myid
            Case Is = 0
            Case Is = 1
                myMinDmg = 0
                myMaxDmg = 5
            Case Is = 2
            Case Is = 3
                myMinDmg = 0
                myMaxDmg = 10
            Case Is = 4
            Case Is = 5
                myMinDmg = 0
                myMaxDmg = 5
            Case Is = 6
                myMinDmg = 0
                myMaxDmg = 8
            Case Is = 7
                myMinDmg = 0
                myMaxDmg = 15
            Case Is = 8
                myMinDmg = 0
                myMaxDmg = 15
            Case Is = 9
                myMinDmg = 0
                myMaxDmg = 15
            Case Is = 10
                ' Urban and forest (10 and 11) have the highest floor, so they always go through
                ' fn_getRandom with a 40 to 70 range.
                myMinDmg = 40
                myMaxDmg = 70
            Case Is = 11
                myMinDmg = 40
                myMaxDmg = 70
            Case Is = 12
                myMinDmg = 0
                myMaxDmg = 5
            Case Is = 13
                myMinDmg = 0
                myMaxDmg = 15
            Case Is = 14
                myMinDmg = 0
                myMaxDmg = 5
            Case Is = 15
            Case Is = 16
                myMinDmg = 0
                myMaxDmg = 10
            Case Is = 17
            Case Is = 18
            Case Is = 19
            Case Is = 20
                myMinDmg = 0
                myMaxDmg = 20
            Case Is = 21

            Case Is = 22
                myMinDmg = 0
                myMaxDmg = 15
            Case Is = 23
            Case Is = 24
                myMinDmg = 20
                myMaxDmg = 60
            Case Is = 254

        End Select

        ' The zero check tests only the maximum, so a range is used whenever its maximum is above
        ' zero, even when the minimum is zero.
        If myMaxDmg = 0 Then
            Return 0
        Else
            Return fn_getRandom(myMinDmg, myMaxDmg)
        End If


    End Function

    ''' <summary>
    ''' Turns off auto-centring once the user drags the map, so TimerUpdateMap_Tick stops pulling
    ''' the view back to the aircraft.
    ''' </summary>
    Private Sub myMap_OnMapDrag()
        chkMapCenter.Checked = False
    End Sub

    ''' <summary>
    ''' Returns False when any radar entry already has both the same pilot and the same company, and
    ''' True otherwise.
    ''' </summary>
    Function check_is_new(ByVal pilot As String, ByVal company As String)
        Dim i As Integer = 0

        For i = 0 To myItems.Length - 1
            If myItems(i).Pilot = pilot And myItems(i).Company = company Then
                Return False
            End If
        Next

        Return True
    End Function

    Private Sub chkShowRadar_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowRadar.CheckedChanged
        ' Calls do_tick at once so the radar fills without waiting for the first timer interval,
        ' then starts the timer.
        If chkShowRadar.Checked = True Then
            lblPilotsFlying.Visible = True
            do_tick()
            TimerUpdateRadar.Enabled = True

        Else
            lblPilotsFlying.Visible = False
            TimerUpdateRadar.Enabled = False
            ' Overlay 2 holds the radar markers; clearing it removes other pilots from the map as
            ' soon as the radar is turned off.
            myMap.Overlays(2).Markers.Clear()
        End If
    End Sub

    Private Sub btnBuyFuel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuyFuel.Click
        ' Shown modally, so the fuel refresh below runs only after the loading dialog has closed.
        Dim mc As CargoLoading = New CargoLoading(myFleetId, False, False, "", 0, False, 0, False, Date.MinValue)
        mc.StartPosition = FormStartPosition.CenterParent
        mc.ShowDialog()

        ' The fuel array is rebuilt and loaded only while the simulator is connected; otherwise
        ' the purchase waits until the next load.
        If Is_Connected Then
            myFuelArray = CargoJobFlyNow.populate_fuel_array(myFleetId)
            Dim myCargoArray As Array = CargoJobFlyNow.populate_Cargo_array(myFleetId)

            do_fuel_loading_from_array()
        End If


    End Sub

    Private Sub TimerFSUIPCProcess_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFSUIPCProcess.Tick
        ' isPax is set once in the constructor, so a flight stays with the same checker for its
        ' whole run.
        If isPax = False Then
            check_flight_data(s1)
        Else
            check_PAX_flight_data(s1)
        End If
    End Sub

    Private Sub TimerUpdateMap_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdateMap.Tick
        If Is_Connected Then
        Else
            Exit Sub
        End If


        With myMap
            ' The aircraft marker is cleared before the position check, so a 0,0 fix leaves the
            ' map with no aircraft marker and adds no breadcrumb.
            .Overlays(1).Markers.Clear()

            If s1.latitude <> 0 And s1.longitude <> 0 Then
            Else
                Exit Sub
            End If


            Dim bdCount As Integer = myBreadcrumbs.Length

            ' Example: with one element holding a real fix, bdCount is 1, ReDim grows the array to
            ' two elements and index 1 receives the new point; with an empty slot 0, bdCount is 0
            ' and that slot is overwritten.
            If myBreadcrumbs(0).lat = 0 And myBreadcrumbs(0).lon = 0 Then
                bdCount = 0
            End If

            ReDim Preserve myBreadcrumbs(bdCount)

            myBreadcrumbs(bdCount).lat = s1.latitude
            myBreadcrumbs(bdCount).lon = s1.longitude
            myBreadcrumbs(bdCount).alt = s1.AltAboveGround
            myBreadcrumbs(bdCount).speed = s1.speed


            ' The icon key is built from the word Aircraft followed by the heading value, so the
            ' marker image depends on the heading.
            Dim marker = New GMapMarker_Custom(New PointLatLng(s1.latitude, s1.longitude), "Aircraft" + s1.heading.ToString, "Current Position", 0)

            marker.ToolTipText = "Alt: " + CInt(s1.altitude).ToString + ", Heading: " + CInt(s1.heading).ToString

            marker.Tag = "F" & 0
            .Overlays(1).Markers.Add(marker)

            'Lastly, add a route for the final stage

            Try
                .Overlays(1).Routes(0).Stroke.Width = 3
                .Overlays(1).Routes(0).Points.Add(New PointLatLng(s1.latitude, s1.longitude))
            Catch
            End Try

            If chkMapCenter.Checked = True Then
                myMap.Position = New PointLatLng(s1.latitude, s1.longitude)
            End If

        End With

    End Sub

    Private Sub TimerUpdateRadar_Tick(sender As Object, e As EventArgs) Handles TimerUpdateRadar.Tick
        ' The timer disables itself once the radar box is unchecked, but still runs do_tick on
        ' that final tick.
        If chkShowRadar.Checked = False Then
            TimerUpdateRadar.Enabled = False
        End If

        do_tick()
    End Sub
End Class
