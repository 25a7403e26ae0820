''' <summary>
''' One aircraft of a virtual airline's fleet. A record of GetFleetList.aspx?co= has 47 fields,
''' the layout the VA fleet windows read (0 id, 2 description, 3 registry, 4 sim type,
''' 5 variation, 6 sim aircraft, 7 MTOW, 8 empty weight, 9 fuel capacity lbs, 10 range,
''' 14 condition, 15 fuel lbs, 17 in use, 18 assigned-to user id, 20 current pilot, 21 purchase
''' cost, 23 config, 24 location, 46 sim), filled out by the fields below in ToRecord.
''' </summary>
Public Class VAAircraft
    Private _ID As Integer = 0
    Private _InUse As Boolean = False
    Private _AssignedToId As Integer = 0

    Public Property AirlineID As Integer = 0
    Public Property Desc As String = ""
    Public Property Registry As String = ""
    Public Property FlightSimType As String = ""
    Public Property FlightSimVariation As String = ""
    Public Property FlightSimAircraft As String = ""
    Public Property MTOW As Double = 0
    Public Property EmptyWeight As Double = 0
    Public Property FuelCapacityLBS As Double = 0
    Public Property FuelCurrentLBS As Double = 0
    Public Property Range As Double = 0
    Public Property Pax As Integer = 0
    Public Property Capacity As Double = 0
    Public Property CurrentCargoCapacity As Double = 0
    Public Property Condition As Double = 0
    Public Property Config As Integer = 0
    Public Property Location As String = ""
    Public Property Lat As Double = 0
    Public Property Lon As Double = 0
    Public Property Elev As Double = 0
    Public Property MaxPax As Integer = 0
    Public Property Class1 As Integer = 0
    Public Property Class2 As Integer = 0
    Public Property Class3 As Integer = 0
    Public Property Class4 As Integer = 0
    Public Property ClassConfig As Integer = 0
    Public Property CruiseSpeed As Double = 0
    Public Property FuelBurn As Double = 0
    Public Property FuelType As Integer = 0
    Public Property FuelCurrentUSG As Double = 0
    Public Property FuelCapacityUSG As Double = 0
    Public Property TimeTo50 As Double = 0
    Public Property TimeTo100 As Double = 0
    Public Property TimeToAnnual As Double = 0
    Public Property PurchaseCost As Double = 0
    Public Property PurchaseDate As Date

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Loads aircraft VAAircraftId from the fleet list of company CompanyId. An aircraft not in
    ''' the list, or no answer, leaves ID at 0.
    ''' </summary>
    Public Sub New(ByVal VAAircraftId As Integer, ByVal CompanyId As Integer)

        AirlineID = CompanyId
        Dim s As String = get_text_from_web(VAURL & "VA/GetFleetList.aspx?co=" & CompanyId.ToString)
        If s = "" Or s = "ERROR" Then Exit Sub

        For Each myLine As String In Split(s, "<BR>")
            If myLine <> "" Then
                Dim f() As String = Split(myLine, ";")
                If f.Length >= 47 AndAlso IsNumeric(f(0)) AndAlso CInt(f(0)) = VAAircraftId Then
                    _ID = VAAircraftId
                    If IsNumeric(f(1)) Then AirlineID = CInt(f(1))
                    Desc = f(2)
                    Registry = f(3)
                    FlightSimType = f(4)
                    FlightSimVariation = f(5)
                    FlightSimAircraft = f(6)
                    MTOW = Num(f(7))
                    EmptyWeight = Num(f(8))
                    FuelCapacityLBS = Num(f(9))
                    Range = Num(f(10))
                    Pax = Num(f(11))
                    Capacity = Num(f(12))
                    CurrentCargoCapacity = Num(f(13))
                    Condition = Num(f(14))
                    FuelCurrentLBS = Num(f(15))
                    FuelType = Num(f(16))
                    _InUse = (f(17) = "1" Or f(17).ToUpper = "TRUE")
                    _AssignedToId = Num(f(18))
                    PurchaseCost = Num(f(21))
                    If IsDate(f(22)) Then PurchaseDate = CDate(f(22))
                    Config = Num(f(23))
                    Location = f(24)
                    Lat = Num(f(25))
                    Lon = Num(f(26))
                    Elev = Num(f(27))
                    MaxPax = Num(f(28))
                    Class1 = Num(f(29))
                    Class2 = Num(f(30))
                    Class3 = Num(f(31))
                    Class4 = Num(f(32))
                    ClassConfig = Num(f(33))
                    CruiseSpeed = Num(f(34))
                    FuelBurn = Num(f(35))
                    FuelCurrentUSG = Num(f(36))
                    FuelCapacityUSG = Num(f(37))
                    TimeTo50 = Num(f(38))
                    TimeTo100 = Num(f(39))
                    TimeToAnnual = Num(f(40))
                    Exit For
                End If
            End If
        Next

    End Sub

    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    ''' <summary>
    ''' The VA user id the aircraft is booked out to (field 18); 0 when it is free.
    ''' </summary>
    Public ReadOnly Property AssignedToId() As Integer
        Get
            Return _AssignedToId
        End Get
    End Property

    Private Shared Function Num(ByVal s As String) As Double
        If IsNumeric(s) Then Return CDbl(s)
        Return 0
    End Function

    ''' <summary>
    ''' Fields 1 to 46 of the list record. Fields 17 to 20 (in use, assigned to, spare, current
    ''' pilot) belong to the service and go as free; 19 and 41 to 45 are spare.
    ''' </summary>
    Private Function ToRecord() As String()
        Dim f(46) As String
        For i As Integer = 0 To 46
            f(i) = ""
        Next
        f(0) = _ID.ToString
        f(1) = AirlineID.ToString
        f(2) = Desc
        f(3) = Registry
        f(4) = FlightSimType
        f(5) = FlightSimVariation
        f(6) = FlightSimAircraft
        f(7) = MTOW.ToString
        f(8) = EmptyWeight.ToString
        f(9) = FuelCapacityLBS.ToString
        f(10) = Range.ToString
        f(11) = Pax.ToString
        f(12) = Capacity.ToString
        f(13) = CurrentCargoCapacity.ToString
        f(14) = Condition.ToString
        f(15) = FuelCurrentLBS.ToString
        f(16) = FuelType.ToString
        f(17) = "False"
        f(18) = "0"
        f(21) = PurchaseCost.ToString
        f(22) = Format(PurchaseDate, "yyyy-MM-dd HH:mm:ss")
        f(23) = Config.ToString
        f(24) = Location
        f(25) = Lat.ToString
        f(26) = Lon.ToString
        f(27) = Elev.ToString
        f(28) = MaxPax.ToString
        f(29) = Class1.ToString
        f(30) = Class2.ToString
        f(31) = Class3.ToString
        f(32) = Class4.ToString
        f(33) = ClassConfig.ToString
        f(34) = CruiseSpeed.ToString
        f(35) = FuelBurn.ToString
        f(36) = FuelCurrentUSG.ToString
        f(37) = FuelCapacityUSG.ToString
        f(38) = TimeTo50.ToString
        f(39) = TimeTo100.ToString
        f(40) = TimeToAnnual.ToString
        ' The sim the aircraft was bought for, as the fleet window names them.
        If is_XP Then
            f(46) = "XP"
        ElseIf is_MFS Then
            f(46) = "MFS"
        Else
            f(46) = "FSX"
        End If
        Return f
    End Function

    ''' <summary>
    ''' Adds the aircraft to the fleet of company AirlineID: the credentials, then fields 1 to 46 of
    ''' the list record. The reply is the new aircraft's id; True when it is one.
    ''' </summary>
    Public Function SaveToVA() As Boolean

        Dim myPlayer As New Player
        Dim f() As String = ToRecord()
        Dim myPost As String = AirlineID.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        For i As Integer = 1 To 46
            myPost = myPost & f(i) & ";"
        Next
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VAAddFleet.aspx", myPost)

        If IsNumeric(s) AndAlso CInt(s) > 0 Then
            _ID = CInt(s)
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Books the aircraft out to this player and makes its local Fleet copy (FleetIsVA set,
    ''' FleetVAAircraftId = ID), which the flights, book-in and VA_Check_Bookout work on. An
    ''' aircraft already booked out to this player is not asked for again; its copy is made only
    ''' if missing. False when the service refuses (in use, no permission) or gives no answer.
    ''' </summary>
    Public Function BookOut() As Boolean

        If _ID = 0 Then Return False

        Dim myPlayer As New Player

        If Not (_InUse And _AssignedToId = myPlayer.VAUserId) Then
            ' Fields go in the order company id, email, password, aircraft id, as for selling.
            Dim myPost As String = AirlineID.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & _ID.ToString & ";"
            If post_text_to_web(VAURL & "VA/POST/VABookOut.aspx", myPost) <> "OK" Then Return False
            _InUse = True
            _AssignedToId = myPlayer.VAUserId
        End If

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCMD As New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(*) FROM Fleet WHERE FleetVAAircraftId = @vaid", myConn)
        myCMD.Parameters.AddWithValue("@vaid", _ID)
        If CInt(myCMD.ExecuteScalar) = 0 Then
            myCMD.CommandText = "INSERT INTO Fleet (FleetDesc, FleetRegistry, FleetFlightSimAircraft, FleetFlightSimType, FleetFlightSimVariation, FleetAircraftId, FleetCruiseSpeed, FleetRange, FleetFuelBurnPerHourUSG, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityLBS, FleetFuelCapacityUSG, FleetFuelCurrentLBS, FleetFuelCurrentUSG, FleetLocation, FleetLat, FleetLon, FleetElev, FleetCondition, FleetStatus, FleetTotalPax, FleetMaxPax, FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetInactive, FleetISFLYING, FleetLeased, FleetPersonal, FleetConfig, FleetClassConfig, FleetClass1, FleetClass2, FleetClass3, FleetClass4, FleetPurchaseCost, FleetPurchaseDate, FleetTimeTo50HourCheck, FleetTimeTo100HourCheck, FleetTimeToAnnualCheck, FleetIsVA, FleetVAAircraftId, FleetVAAirlineID) " _
                & "VALUES (@desc, @registry, @simAircraft, @simType, @simVariation, @aircraftId, @cruise, @range, @burn, @mtow, @empty, @fuelType, @fuelCapLbs, @fuelCapUsg, @fuelLbs, @fuelUsg, @location, @lat, @lon, @elev, @condition, 'Idle', @pax, @maxPax, @capacity, @currentCapacity, @pilots, 0, 0, 0, 0, @config, @classConfig, @class1, @class2, @class3, @class4, @cost, @date, @t50, @t100, @tAnnual, 1, @vaid, @airline)"
            myCMD.Parameters.AddWithValue("@desc", Desc)
            myCMD.Parameters.AddWithValue("@registry", Registry)
            myCMD.Parameters.AddWithValue("@simAircraft", FlightSimAircraft)
            myCMD.Parameters.AddWithValue("@simType", FlightSimType)
            myCMD.Parameters.AddWithValue("@simVariation", FlightSimVariation)
            myCMD.Parameters.AddWithValue("@aircraftId", catalogue_id())
            myCMD.Parameters.AddWithValue("@cruise", CruiseSpeed)
            myCMD.Parameters.AddWithValue("@range", Range)
            myCMD.Parameters.AddWithValue("@burn", FuelBurn)
            myCMD.Parameters.AddWithValue("@mtow", MTOW)
            myCMD.Parameters.AddWithValue("@empty", EmptyWeight)
            myCMD.Parameters.AddWithValue("@fuelType", FuelType)
            myCMD.Parameters.AddWithValue("@fuelCapLbs", FuelCapacityLBS)
            myCMD.Parameters.AddWithValue("@fuelCapUsg", FuelCapacityUSG)
            myCMD.Parameters.AddWithValue("@fuelLbs", FuelCurrentLBS)
            myCMD.Parameters.AddWithValue("@fuelUsg", FuelCurrentUSG)
            myCMD.Parameters.AddWithValue("@location", Location)
            myCMD.Parameters.AddWithValue("@lat", Lat)
            myCMD.Parameters.AddWithValue("@lon", Lon)
            myCMD.Parameters.AddWithValue("@elev", Elev)
            myCMD.Parameters.AddWithValue("@condition", Condition)
            myCMD.Parameters.AddWithValue("@pax", Pax)
            myCMD.Parameters.AddWithValue("@maxPax", MaxPax)
            myCMD.Parameters.AddWithValue("@capacity", Capacity)
            myCMD.Parameters.AddWithValue("@currentCapacity", CurrentCargoCapacity)
            ' Same rule as a company purchase: two pilots above 20000 MTOW.
            If MTOW > 20000 Then
                myCMD.Parameters.AddWithValue("@pilots", 2)
            Else
                myCMD.Parameters.AddWithValue("@pilots", 1)
            End If
            myCMD.Parameters.AddWithValue("@config", Config)
            myCMD.Parameters.AddWithValue("@classConfig", ClassConfig)
            myCMD.Parameters.AddWithValue("@class1", Class1)
            myCMD.Parameters.AddWithValue("@class2", Class2)
            myCMD.Parameters.AddWithValue("@class3", Class3)
            myCMD.Parameters.AddWithValue("@class4", Class4)
            myCMD.Parameters.AddWithValue("@cost", PurchaseCost)
            myCMD.Parameters.AddWithValue("@date", PurchaseDate)
            myCMD.Parameters.AddWithValue("@t50", TimeTo50)
            myCMD.Parameters.AddWithValue("@t100", TimeTo100)
            myCMD.Parameters.AddWithValue("@tAnnual", TimeToAnnual)
            myCMD.Parameters.AddWithValue("@airline", AirlineID.ToString)
            myCMD.ExecuteNonQuery()
        End If
        myConn.Close()

        Return True

    End Function

    ''' <summary>
    ''' The local catalogue's id for this aircraft: the same sim type and variation, else the first
    ''' of the same type, else 0. Catalogues differ between players, so the VA does not keep it.
    ''' </summary>
    Private Function catalogue_id() As Integer
        Dim myERtn As Integer = 0
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim myCMD As New Devart.Data.SQLite.SQLiteCommand("SELECT AircraftId FROM Aircraft WHERE AircraftType = @type AND AircraftUIVar = @var", myConn)
        myCMD.Parameters.AddWithValue("@type", FlightSimType)
        myCMD.Parameters.AddWithValue("@var", FlightSimVariation)
        Dim obj As Object = myCMD.ExecuteScalar
        If obj Is Nothing OrElse IsDBNull(obj) Then
            myCMD.CommandText = "SELECT AircraftId FROM Aircraft WHERE AircraftType = @type ORDER BY AircraftId"
            obj = myCMD.ExecuteScalar
        End If
        If Not (obj Is Nothing OrElse IsDBNull(obj)) Then myERtn = CInt(obj)
        myConn.Close()
        Return myERtn
    End Function

    ''' <summary>
    ''' An administrator books the aircraft back in, cancelling the pilot's booking, after
    ''' confirming. When it was booked out to this player, the local copy goes at once (otherwise
    ''' the pilot's copy goes at his next VA_Check_Bookout). True only when the service answers
    ''' "OK".
    ''' </summary>
    Public Function Book_In_As_Override() As Boolean

        If _ID = 0 Then Return False

        If Not _InUse Then
            MessageBox("This aircraft is not booked out!", "Not booked out", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        Dim reply As DialogResult = MessageBox("Book " & Desc & " back in?  The pilot's booking will be cancelled.", "Override Booking?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If reply <> Windows.Forms.DialogResult.Yes Then Return False

        Dim myPlayer As New Player
        Dim myPost As String = AirlineID.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & _ID.ToString & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VABookInOverride.aspx", myPost)

        If s = "OK" Then
            If _AssignedToId = myPlayer.VAUserId Then VA_remove_local_aircraft(_ID)
            _InUse = False
            _AssignedToId = 0
            MessageBox("Aircraft booked back in!", "Booking overridden", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        ElseIf s = "ERROR - PERMISSION" Then
            MessageBox("You do not have permissions to override this booking - requires Admin permission", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox("Unable to override this booking at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return False

    End Function
End Class
