' Keeps the per-flight state of the flight tracker form and writes the aircraft's fuel, position
' and condition from the simulator values in s1 back to the player SQLite database. The
' constructor stores the launch arguments and picks the starting flight phase. After a landing or
' shutdown, update_aircraft and update_aircraft_Shutdown_location resolve the nearest location
' with find_location and save it. For aircraft with a VA aircraft id they also post
' semicolon-joined records to web pages under VAURL. check_surface_damage builds a random damage
' figure from the airport's runway surfaces, and the process timer hands each tick to either the
' passenger or the non-passenger flight check.
Imports Devart.Data.SQLite
Imports GMap.NET

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Global Declarations"

    Dim CargoOnboard As String = ""
    Dim lastFired As DateTime = DateTime.MinValue


    Dim MY_IS_RESUME As Boolean = False


    Dim IS_DISCO As Boolean = False
    Dim lastSpeechText As String = ""
    Dim lastMsgText As String = ""
    Dim newLineChar As String = vbNewLine

    Dim NextMissionAllowedTimestamp As DateTime = Now
    Dim missionTimestampLength As Integer = 2

    Public isPax As Boolean = False
    Public isVA As Boolean = False

    Public hasDeparted As Boolean = False
    Public hasArrived As Boolean = False
    Public firstLoc As Boolean = False
    Public firstPAUSE As Boolean = False
    Public firstPAUSEFlag As Boolean = False
    Public SetSLEW As Boolean = False
    Public initialFailure As Boolean = False
    Public StartTime As DateTime = Now.ToUniversalTime
    Public EndPaxSatisfaction As Double = 0.0
    Public didAutoPause As Boolean = False
    Dim lockGlobal As Boolean = False


    ''' <summary>
    ''' Like the other (0) arrays here, this starts with one element, so index 0 exists before
    ''' anything is added.
    ''' </summary>
    Public myAC(0) As SC_Aircraft
    Public currentAC As Integer = 0
    Private RCV_Flag As Boolean = False


    Private myBreadcrumbs(0) As FlightBreadcrumb
    Private points As New List(Of PointLatLng)

    Private flight_phase As Integer = 1
    Private initialFlag As Boolean = False

    Private Sector As Integer = 0
    Private myMod As Single = 1.0

    Private myMissionId As Integer = 0
    Private myMission(0) As MissionData

    Private m As Integer = 0

    Private TypeRatingINITIAL_ALT As Integer = 0
    Private TypeRatingFlag As Boolean = False
    Private TypeRatingStage As Integer = 0
    Private TypeRatingValueStoreInt As Integer = 0
    Private TypeRatingValueStoreDBL As Double = 0
    Private TypeRatingDing As Boolean = False
    Private TypeRatingHeading As Integer = 0
    Private TypeRatingAlt As Double = 0.0
    Private TypeRatingLandingResult As Boolean = False
    Private TypeRatingMenu As Boolean = False
    Private TypeRatingGearUp As Boolean = False
    Private TRDepartureICAO As String = ""
    Private TRArrivalICAO As String = ""
    Private myWaypoints(0) As MissionWaypointStruct


    Private lastMetar As New METAR

    'paxStuff
    Private PAX_boardingComplete As Boolean = False
    ''' <summary>
    ''' Set to 120 by the constructor for passenger flights; it stays 0 otherwise.
    ''' </summary>
    Private PAX_boardingTime As Integer = 0
    Private PAX_SatDelta As Double = 1
    Private PAX_SatDeltaNorm As Double = 1
    Private PAX_SatLastUpdated As Double = 0
    Private PAX_SatLastDisplayed As Double = 0
    Private PAX_Fatalities As Integer = 0
    Private PAX_Quantity As Integer = 0
    Private PAX_Minor_Penalty As Double = -1.0
    Private PAX_Major_Penalty As Double = -3.0
    Private PAX_finish_flag As Boolean = False
    Private boardingDing As Boolean = False
    Private PAX_DepartDelta As Integer = 0
    Private PAX_ArriveDelta As Integer = 0
    Private PAX_Satisfaction_Reasons(0) As String


    Private missionChecking As Boolean = False


    Dim fuelLoaded As Boolean = False

    Dim myAltOfPlane As Double = 0
    Dim myLatitude As Single = 0
    Dim myLongitude As Single = 0

    Dim Overspeed As Integer = 0
    Dim retract_status As Integer = 0


    Dim SimRate As Integer = 256
    Dim Stall As Integer = 0
    Public Is_Connected As Boolean = False
    Private TrafficLightState As Integer = 2
    Public Msg_EnRouteFlag As Boolean = False
    Public Msg_LandedFlag As Boolean = False
    Public OverspeedFlag As Boolean = False
    Public StallFlag As Boolean = False
    Public gThresholdExceeded As Boolean = False
    Dim deducted_Maint_hours As Boolean = False
    Private secondCounterBase As DateTime = Now

    Dim local_HasFragile As Boolean = False

    Dim myFleetId As Integer = 0
    Dim myStartICAO As String = ""
    Dim myEndICAO As String = ""
    Dim hasFailure As Boolean = False
    Dim failType As Integer = 0
    Dim failTime As Integer = 0
    Dim failOnTakeOff As Boolean = False
    Dim FailCheck_ALREADY_DONE As Boolean = False


    Dim SupressFuelCheck As Boolean = True

    Public myFlight(0) As FlightSector


    Dim myItems(0) As RadarItem

#End Region

#Region "Menu Stuff"
    Dim CurrentMenu As Integer = 0
    Dim CurrentMenuPage As Integer = 1
    Dim CurrentMenuSubPage As Integer = 0

    Dim PrevMenu As Integer = 0
    Dim PrevMenuPage As Integer = 1
    Dim PrevMenuSubPage As Integer = 0

    ''' <summary>
    ''' VB array bounds are inclusive upper bounds, so this holds 3 × 9 × 9 = 243 strings; each
    ''' register below holds 9 entries.
    ''' </summary>
    Dim MenuItems(2, 8, 8) As String
    Dim MenuItemBackRegister(8) As Boolean
    Dim MenuItemForwardRegister(8) As Boolean
    Dim menuItemIDRegister(0) As Double

    Private currentID As Integer = 0


#End Region

    ''' <summary>
    ''' Only FleetId, ICAO, fuelArray, hasPax and FlightStartTime are required, so a plain cargo
    ''' flight needs just those five. StartTime is overwritten here with the caller's time, which
    ''' replaces the UTC value set in its declaration.
    ''' </summary>
    Public Sub New(ByVal FleetId As Integer, ByVal ICAO As String, ByVal fuelArray As System.Array, ByVal hasPax As Boolean, ByVal FlightStartTime As DateTime, Optional ByVal MissionId As Integer = 0, Optional ByVal TypeRating As Boolean = False, Optional ByVal PaxNumber As Integer = 0, Optional ByVal isVAFlight As Boolean = False, Optional ByVal EndICAO As String = "", Optional IS_RESUME As Boolean = False)

        InitializeComponent()
        MY_IS_RESUME = IS_RESUME
        myFleetId = FleetId
        myStartICAO = ICAO
        myEndICAO = EndICAO
        myMissionId = MissionId
        TypeRatingFlag = TypeRating
        StartTime = FlightStartTime
        isPax = hasPax
        ' Passenger flights start at phase 0 with the passenger count and boarding time loaded.
        ' All other flights start at Flight_Phases.PREFLIGHT.
        If hasPax = True Then
            flight_phase = 0
            PAX_Quantity = PaxNumber
            PAX_boardingTime = 120
        Else
            flight_phase = Flight_Phases.PREFLIGHT
        End If
        isVA = isVAFlight
        myFuelArray = fuelArray

    End Sub


#Region "Flight Recorder / Logger"

    ''' <summary>
    ''' Loads a fresh FleetAircraft for myFleetId, copies the simulator's total fuel in pounds and
    ''' gallons into it, and saves it. The stored values are capped at the aircraft's capacity, but
    ''' the return value is the uncapped simulator figure. For example, 1050 lbs reported against a
    ''' 1000 lbs capacity stores 1000 and returns 1050.
    ''' </summary>
    Public Function update_fuel_level(Optional storeOnly As Boolean = False) As Single
        Dim myAircraft As New FleetAircraft(myFleetId)
        myAircraft.FuelCurrentLBS = s1.Fuel_Total_Quantity_Lbs
        myAircraft.FuelCurrentUSG = s1.Fuel_Total_Quantity_Gallons
        If myAircraft.FuelCurrentLBS > myAircraft.FuelCapacityLBS Then
            myAircraft.FuelCurrentLBS = myAircraft.FuelCapacityLBS
        End If
        If myAircraft.FuelCurrentUSG > myAircraft.FuelCapacityUSG Then
            myAircraft.FuelCurrentUSG = myAircraft.FuelCapacityUSG
        End If
        myAircraft.Save()
        Return s1.Fuel_Total_Quantity_Lbs
    End Function


#Region "Aircraft Conditions"


    Public Sub update_flight_log(ByVal Sector As Integer)

    End Sub


    ''' <summary>
    ''' Returns the location found by find_location, which may be an empty string.
    ''' </summary>
    Public Function update_aircraft_Shutdown_location() As String
        Dim myAircraft As New FleetAircraft(myFleetId)
        ' A failure while saving the position is shown in a message box, and the method then
        ' carries on to the location lookup and the VA post.
        Try
            myAircraft.Lat = s1.latitude
            myAircraft.Lon = s1.longitude
            myAircraft.Elev = s1.AltAboveGround
            myAircraft.Heading = s1.heading
            myAircraft.Save()

            Console.WriteLine(s1.latitude.ToString & vbTab & s1.longitude.ToString & vbTab & s1.AltAboveGround & vbTab & s1.heading)
            Console.WriteLine(myAircraft.Lat & vbTab & myAircraft.Lon & vbTab & myAircraft.Elev & vbTab & myAircraft.Heading)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim myLocation As String = find_location(s1.latitude, s1.longitude, 1, False)
        ' An empty result leaves the aircraft's stored location unchanged, so the second Save runs
        ' only when a location was found.
        If myLocation = "" Then
            'do nothing
        Else
            myAircraft.Location = myLocation
            myAircraft.Save()
        End If

        If myAircraft.VAAircraftID > 0 Then
            'update detachment
            Dim str As String = "" & myAircraft.VAAircraftID.ToString & ";" & myAircraft.VAAirlineID.ToString & ";" & myAircraft.Condition.ToString & ";" & myAircraft.Location
            ' The record sent is VA aircraft id;airline id;condition;location. The response is
            ' assigned but not examined.
            Dim result = post_text_to_web(VAURL & "VA/POST/AircraftLocation.aspx", str)
        End If


        Return myLocation
    End Function

    ''' <summary>
    ''' LandingDamage is subtracted from the stored condition in SQL first. The aircraft is then
    ''' reloaded, so the VA post carries the post-landing condition and location. The steps after
    ''' that are the visit, the pilot location and finally the fuel save.
    ''' </summary>
    Public Sub update_aircraft(ByVal LandingDamage As Single, ByVal updateVisit As Boolean)
        'Update Fleet SET
        Dim myLocation As String = ""
        Dim myStarredAirport As Integer = 0
        myLocation = find_location(s1.latitude, s1.longitude, 1, False)
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New SQLiteCommand("", myConnection)

        ' Condition is reduced from the stored value rather than set, so each call subtracts
        ' again. The location is kept as it was when find_location returns an empty string; the
        ' visit and pilot location below are skipped in that case.
        Dim sql As String = "UPDATE Fleet SET FleetLocation = CASE WHEN @icao = '' THEN FleetLocation ELSE @icao END, FleetCondition = (FleetCondition - @landingDamage) WHERE FleetId = @fleetId"
        myCommand.CommandText = sql
        myCommand.Parameters.AddWithValue("@icao", myLocation)
        myCommand.Parameters.AddWithValue("@landingDamage", LandingDamage)
        myCommand.Parameters.AddWithValue("@fleetId", myFleetId)
        myCommand.ExecuteNonQuery()
        myCommand.Parameters.Clear()

        ' Created after the UPDATE has run, so it reads the condition and location the statement
        ' just wrote.
        Dim myAircraft As New FleetAircraft(myFleetId)

        If myAircraft.VAAircraftID > 0 Then
            'update detachment
            Dim str As String = "" & myAircraft.VAAircraftID.ToString & ";" & myAircraft.VAAirlineID.ToString & ";" & myAircraft.Condition.ToString & ";" & myAircraft.Location
            Dim result = post_text_to_web(VAURL & "VA/POST/AircraftLocation.aspx", str)

            'add up event
            Dim myPlayer As New Player
            ' The event text is airline id;"<desc> arrived at <location> piloted by <user>
            ' (<condition>%)";user;location;0.
            str = (myAircraft.VAAirlineID.ToString & ";" & myAircraft.Desc & " arrived at " & myAircraft.Location.ToString & " piloted by " & myPlayer.VAUserName & " (" & myAircraft.Condition.ToString & "%);" & myPlayer.VAUserName & ";" & myAircraft.Location & ";0")
            result = post_text_to_web(VAURL & "VA/POST/EventUp.aspx", str)

        End If

        ' A visit is recorded only when the caller asks for it and a location was found.
        If updateVisit = True Then
            If myLocation <> "" Then
                myAircraft.AddVisit(myLocation)
            End If
        End If

        myConnection.Close()
        ' The pilot is always loaded as id 1; its current location changes only when a location
        ' was found.
        Dim myPilot2 As New Pilot(1)

        If myLocation <> "" Then
            myPilot2.Set_current_location(myLocation, System.DateTime.Now, False)
        End If

        ' Runs last, so the fuel save comes after the fleet row update and uses its own
        ' FleetAircraft instance.
        update_fuel_level(True)
    End Sub

    Private Sub frmFlightTracker_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the shared flag that marks the tracker window as open.
        ismyFlightTrackerOpen = False
    End Sub


    ''' <summary>
    ''' Returns True as soon as any cargo line with a quantity above zero has a commodity whose
    ''' CargoType row is flagged fragile. An empty hold returns False.
    ''' </summary>
    Public Function check_has_fragile_cargo() As Boolean
        Dim mybool As Boolean = False
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCargoCommand As New SQLiteCommand("SELECT FleetCargoCommodId FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND FleetCargoQuantity > 0", myConnection)
        myCargoCommand.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim myCargoDrive As SQLiteDataReader
        ' A second connection runs the per-commodity lookups while the reader on the first
        ' connection is still open.
        Dim myCargoConnection As New SQLiteConnection(myPlayerConnectionString)
        myCargoConnection.Open()
        Dim myIsFragileCommand As New SQLiteCommand("", myCargoConnection)
        myIsFragileCommand.Parameters.AddWithValue("@commodId", 0)
        myCargoDrive = myCargoCommand.ExecuteReader
        While myCargoDrive.Read
            myIsFragileCommand.CommandText = "SELECT CargoTypeFragile FROM CargoType WHERE CargoTypeId = @commodId"
            myIsFragileCommand.Parameters("@commodId").Value = myCargoDrive("FleetCargoCommodId")
            ' When no CargoType row matches, ExecuteScalar gives Nothing, which CBool turns into
            ' False.
            If CBool(myIsFragileCommand.ExecuteScalar) Then
                mybool = True
                Exit While
            End If
        End While
        myCargoDrive.Close()
        myConnection.Close()
        myCargoConnection.Close()
        Return mybool
    End Function

    ''' <summary>
    ''' Returns 0 in four cases: Is_MFS is set, the ICAO is on the exempt list, the airport has no
    ''' runways, or the landing surface id matches one of the airport's runway surfaces. Otherwise
    ''' it returns a random amount for Surface. Example: runways of asphalt and grass give ids {4,
    ''' 1}. Landing on id 1 gives 0, while landing on id 3 gives fn_getRandom(0, 10).
    ''' </summary>
    Public Function check_surface_damage(ByVal ICAO As String, Surface As Integer) As Integer
        If Is_MFS = True Then Return 0
        If check_ICAO_is_surface_exempt(ICAO) = True Then Return 0
        Dim mySurfaceArray(0) As Integer
        Dim myMax As Integer = 0

        Dim mySurface As String = ""
        Dim myCon As New SQLiteConnection(myStaticConnectionString)
        myCon.Open()
        Dim myCmd As New SQLiteCommand("SELECT DISTINCT(RunwaySurface) as runSurf FROM Runway WHERE RunwayAirportICAO = @icao", myCon)
        myCmd.Parameters.AddWithValue("@icao", ICAO)
        Dim myDrive As SQLiteDataReader = myCmd.ExecuteReader
        If myDrive.HasRows = False Then
            myDrive.Close()
            myCon.Close()
            Return 0
        End If

        While myDrive.Read
            ' Grows the array one slot per distinct surface, so it ends up exactly the size of the
            ' result set.
            ReDim Preserve mySurfaceArray(myMax)
            mySurface = myDrive("runSurf")
            mySurfaceArray(myMax) = fn_get_id_from_surface(mySurface)
            myMax += 1
        End While
        myDrive.Close()
        myCon.Close()

        Dim count As Integer = 0
        Dim isSurfaceCommon As Boolean = False
        For i As Integer = 0 To mySurfaceArray.Length - 1 Step 1
            If mySurfaceArray(i) = Surface Then
                isSurfaceCommon = True
            End If
        Next
        If isSurfaceCommon = True Then Return 0
        Return fn_get_damage_from_surface_id(Surface)

    End Function

    ''' <summary>
    ''' Measures the distance from the current position to the field that find_location reports
    ''' nearest, with unit code "N". Anything beyond Airport_Check_Unload_Distance counts as off
    ''' airport.
    ''' </summary>
    Public Function check_off_airport() As Boolean
        Dim off_airport As Boolean = False
        Dim myLocation As String = find_location(s1.latitude, s1.longitude, 1, False)
        Dim distanceToField As Double = distance(s1.latitude, s1.longitude, Airport_Get_lat(myLocation), Airport_Get_Lon(myLocation), "N"c)
        If distanceToField > Airport_Check_Unload_Distance Then off_airport = True
        Return off_airport
    End Function


    ''' <summary>
    ''' Any exception, including a failed open or query, is reported as not exempt. Only a non-empty
    ''' ICAO found in SurfaceIgnore gives True.
    ''' </summary>
    Public Function check_ICAO_is_surface_exempt(ByVal ICAO As String) As Boolean
        Try
            Dim myConnection As New SQLiteConnection(myStaticConnectionString)
            myConnection.Open()
            Dim mycommand As New SQLiteCommand("SELECT ICAO From SurfaceIgnore WHERE ICAO = @icao", myConnection)
            mycommand.Parameters.AddWithValue("@icao", ICAO)
            Dim myAnswer As Object = mycommand.ExecuteScalar
            myConnection.Close()
            If myAnswer Is Nothing Then Return False
            If myAnswer = "" Then Return False
            If myAnswer <> "" Then Return True
            Return False
        Catch
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The match ignores case because of ToLower. hard_turf and clay share id 7, and "unknown" and
    ''' any unlisted name both map to 254.
    ''' </summary>
    Public Function fn_get_id_from_surface(ByVal mysurf As String) As Integer
        Dim retVal As Integer = 0
        Select Case mysurf.ToLower
            Case "concrete"
                Return 0
            Case "grass"
                Return 1
            Case "water"
                Return 2
            Case "grass_bumpy"
                Return 3
            Case "asphalt"
                Return 4
            Case "short_grass"
                Return 5
            Case "long_grass"
                Return 6
            Case "hard_turf"
                Return 7
            Case "clay"
                Return 7
            Case "snow"
                Return 8
            Case "ice"
                Return 9
            Case "urban"
                Return 10
            Case "forest"
                Return 11
            Case "dirt"
                Return 12
            Case "coral"
                Return 13
            Case "gravel"
                Return 14
            Case "oil_treated"
                Return 15
            Case "steel_mats"
                Return 16
            Case "bituminus"
                Return 17
            Case "brick"
                Return 18
            Case "macadam"
                Return 19
            Case "planks"
                Return 20
            Case "sand"
                Return 21
            Case "shale"
                Return 22
            Case "tarmac"
                Return 23
            Case "wright_flyer_track"
                Return 24
            Case "unknown"
                Return 254
            Case Else
                Return 254
        End Select
    End Function

    ''' <summary>
    ''' Each id with a range draws a random amount between its min and max. Ids with no range, such
    ''' as concrete, water, asphalt and 254, keep max_amt at 0 and return 0, and so does any id not
    ''' listed.
    ''' </summary>
    Public Function fn_get_damage_from_surface_id(ByVal myid As Integer) As Integer
        Dim min_amt As Integer = 0
        Dim max_amt As Integer = 0
        Select Case myid
            Case Is = 0 'concrete
            Case Is = 1 'grass
                min_amt = 0
                max_amt = 5
            Case Is = 2 'water
            Case Is = 3 'grass_bumpy
                min_amt = 0
                max_amt = 10
            Case Is = 4 'asphalt
            Case Is = 5 'short_grass
                min_amt = 0
                max_amt = 5
            Case Is = 6 ' long_grass
                min_amt = 0
                max_amt = 8
            Case Is = 7 ' hard_turf
                min_amt = 0
                max_amt = 15
            Case Is = 8 'SNOW'
                min_amt = 0
                max_amt = 15
            Case Is = 9 'ICE'
                min_amt = 0
                max_amt = 15
            Case Is = 10 'URBAN'
                min_amt = 40
                max_amt = 70
            Case Is = 11 'FOREST'
                min_amt = 40
                max_amt = 70
            Case Is = 12 'DIRT'
                min_amt = 0
                max_amt = 5
            Case Is = 13 'CORAL'
                min_amt = 0
                max_amt = 15
            Case Is = 14 'GRAVEL'
                min_amt = 0
                max_amt = 5
            Case Is = 15 'OIL_TREATED'
            Case Is = 16 'steel_mats
                min_amt = 0
                max_amt = 10
            Case Is = 17 ' bituminous
            Case Is = 18 'BRICK'
            Case Is = 19 'macadam'
            Case Is = 20 'PLANKS'
                min_amt = 0
                max_amt = 20
            Case Is = 21 'sand'
            Case Is = 22 ' shale
                min_amt = 0
                max_amt = 15
            Case Is = 23 'tarmac'
            Case Is = 24 'wright_flyer_track'
                min_amt = 20
                max_amt = 60
            Case Is = 254 'UNKNOWN'
        End Select
        ' A zero max marks a surface that does no damage, so fn_getRandom is called only for
        ' surfaces with a range.
        If max_amt = 0 Then Return 0
        Return fn_getRandom(min_amt, max_amt)
    End Function


#End Region


#End Region

    Private Sub myMap_OnMapDrag()
        ' Dragging the map unchecks map centering.
        chkMapCenter.Checked = False
    End Sub

#Region "Radar"
    ''' <summary>
    ''' Reports a radar entry as new unless some existing item has both the same pilot and the same
    ''' company. The same pilot under another company counts as new.
    ''' </summary>
    Public Function check_is_new(ByVal pilot As String, ByVal company As String)
        Dim i As Integer = 0
        For i = 0 To myItems.Length - 1 Step 1
            If myItems(i).Pilot = pilot And myItems(i).Company = company Then
                Return False
            End If
        Next
        Return True

    End Function
#End Region

    Private Sub chkShowRadar_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowRadar.CheckedChanged
        If chkShowRadar.Checked = True Then
            lblPilotsFlying.Visible = True
            ' Calls do_tick straight away so the radar is filled before the timer's first tick.
            ' Turning the radar off clears the markers on overlay 2.
            do_tick()
            TimerUpdateRadar.Enabled = True
        Else
            lblPilotsFlying.Visible = False
            TimerUpdateRadar.Enabled = False
            myMap.Overlays.Item(2).Markers.Clear()
        End If
    End Sub

    Private Sub btnBuyFuel_Click(sender As Object, e As EventArgs) Handles btnBuyFuel.Click
        ' Opens the cargo loading dialog modally for this aircraft, so the code below runs only
        ' after it closes.
        Dim myCargoLoadingForm As New CargoLoading(myFleetId, False, False, "", 0, False, 0, False, Nothing)
        myCargoLoadingForm.StartPosition = FormStartPosition.CenterParent
        myCargoLoadingForm.ShowDialog()
        ' Only while connected is the fuel array reloaded from the database and pushed to the
        ' simulator. Errors from that push are swallowed, and the cargo list is refreshed either
        ' way.
        If Is_Connected = True Then
            myFuelArray = CargoJobFlyNow.populate_fuel_array(myFleetId)
            Dim myNewCargo As System.Array = CargoJobFlyNow.populate_Cargo_array(myFleetId)
            Try
                do_fuel_loading_from_array()
            Catch
            End Try
        End If
        pop_cargo_items_list()
    End Sub

    Private Sub TimerFSUIPCProcess_Tick(sender As Object, e As EventArgs) Handles TimerFSUIPCProcess.Tick
        ' Passenger flights go through check_PAX_flight_data and all others through
        ' check_flight_data, each passed s1.
        If isPax = False Then
            check_flight_data(s1)
        Else
            check_PAX_flight_data(s1)
        End If

    End Sub
End Class
