''' <summary>
''' One aircraft type of the Aircraft table in static.db: its specification, new price and sim
''' identity. A fleet aircraft (FleetAircraft) points at one of these through its AircraftId.
''' </summary>
Public Class Aircraft
    Private _ID As Integer
    Private _Title As String = ""
    Private _Manufacturer As String = ""
    Private _Type As String = ""
    Private _UIVar As String = ""
    Private _CruiseSpeed As Double
    Private _FlapDamageSpeed As Double
    Private _GearDamageSpeed As Double
    Private _MaxWeight As Double
    Private _EmptyWeight As Double
    Private _CargoPositions As Integer
    Private _TotalCargoCapacity As Double
    Private _FuelStations As Integer
    Private _MaxFuelGallons As Double
    Private _Range As Double
    Private _FuelBurnPerHourUSG As Double
    Private _FuelType As Integer
    Private _CostNew As Double
    Private _IsDefault As Boolean
    Private _IsDeluxe As Boolean
    Private _FSVersion As String = ""
    Private _MaxPax As Integer
    Private _NumEngines As Integer
    Private _Swap As Boolean
    Private _ReqNetworkedMode As Boolean
    Private _NoATC As Boolean
    Private _ConfigTitle As String = ""
    Private _Filename As String = ""

    Public Sub New()
        'blank constructor, for a new type that Save inserts
    End Sub

    ''' <summary>
    ''' Loads one type. A number (an AircraftId, also as read from a data reader) loads that row;
    ''' text is a sim type (AircraftType) and loads the first type of the current sim version
    ''' (myFSVer) with it. With no match ID stays 0.
    ''' </summary>
    Public Sub New(ByVal idOrType As Object)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        If TypeOf idOrType Is String Then
            myCommand.CommandText = "SELECT * FROM Aircraft WHERE AircraftType = @type AND AircraftFSVersion = @ver ORDER BY AircraftId LIMIT 1"
            myCommand.Parameters.AddWithValue("@type", idOrType)
            myCommand.Parameters.AddWithValue("@ver", myFSVer)
        Else
            myCommand.CommandText = "SELECT * FROM Aircraft WHERE AircraftId = @id"
            myCommand.Parameters.AddWithValue("@id", CInt(idOrType))
        End If
        ReadRow(myCommand)
        myConnection.Close()
        myConnection = Nothing
    End Sub

    ''' <summary>
    ''' Loads the type of the current sim version with this AircraftType and livery (AircraftUIVar),
    ''' the pair a fleet aircraft keeps as FlightSimType and FlightSimVariation. With no match ID
    ''' stays 0.
    ''' </summary>
    Public Sub New(ByVal simType As String, ByVal uiVar As String)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftType = @type AND AircraftUIVar = @uiVar AND AircraftFSVersion = @ver ORDER BY AircraftId LIMIT 1", myConnection)
        myCommand.Parameters.AddWithValue("@type", simType)
        myCommand.Parameters.AddWithValue("@uiVar", uiVar)
        myCommand.Parameters.AddWithValue("@ver", myFSVer)
        ReadRow(myCommand)
        myConnection.Close()
        myConnection = Nothing
    End Sub

    Private Sub ReadRow(ByVal myCommand As Devart.Data.SQLite.SQLiteCommand)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            myReader.Read()

            _ID = CInt(myReader("AircraftId"))
            _Title = myReader("AircraftTitle").ToString
            _Manufacturer = myReader("AircraftManufacturer").ToString
            _Type = myReader("AircraftType").ToString
            _UIVar = myReader("AircraftUIVar").ToString
            ' Null numbers and flags keep their defaults of 0 and False.
            If IsDBNull(myReader("AircraftCruiseSpeed")) = False Then _CruiseSpeed = CDbl(myReader("AircraftCruiseSpeed"))
            If IsDBNull(myReader("AircraftFlapDamageSpeed")) = False Then _FlapDamageSpeed = CDbl(myReader("AircraftFlapDamageSpeed"))
            If IsDBNull(myReader("AircraftGearDamageSpeed")) = False Then _GearDamageSpeed = CDbl(myReader("AircraftGearDamageSpeed"))
            If IsDBNull(myReader("AircraftMaxWeight")) = False Then _MaxWeight = CDbl(myReader("AircraftMaxWeight"))
            If IsDBNull(myReader("AircraftEmptyWeight")) = False Then _EmptyWeight = CDbl(myReader("AircraftEmptyWeight"))
            If IsDBNull(myReader("AircraftCargoPositions")) = False Then _CargoPositions = CInt(myReader("AircraftCargoPositions"))
            If IsDBNull(myReader("AircraftTotalCargoCapacity")) = False Then _TotalCargoCapacity = CDbl(myReader("AircraftTotalCargoCapacity"))
            If IsDBNull(myReader("AircraftFuelStations")) = False Then _FuelStations = CInt(myReader("AircraftFuelStations"))
            If IsDBNull(myReader("AircraftMaxFuelGallons")) = False Then _MaxFuelGallons = CDbl(myReader("AircraftMaxFuelGallons"))
            If IsDBNull(myReader("AircraftRange")) = False Then _Range = CDbl(myReader("AircraftRange"))
            If IsDBNull(myReader("AircraftFuelBurnPerHour")) = False Then _FuelBurnPerHourUSG = CDbl(myReader("AircraftFuelBurnPerHour"))
            If IsDBNull(myReader("AircraftFuelType")) = False Then _FuelType = CInt(myReader("AircraftFuelType"))
            If IsDBNull(myReader("AircraftCostNew")) = False Then _CostNew = CDbl(myReader("AircraftCostNew"))
            If IsDBNull(myReader("AircraftIsDefault")) = False Then _IsDefault = CBool(myReader("AircraftIsDefault"))
            If IsDBNull(myReader("AircraftIsDeluxe")) = False Then _IsDeluxe = CBool(myReader("AircraftIsDeluxe"))
            _FSVersion = myReader("AircraftFSVersion").ToString
            If IsDBNull(myReader("AircraftMaxPax")) = False Then _MaxPax = CInt(myReader("AircraftMaxPax"))
            If IsDBNull(myReader("AircraftNumEngines")) = False Then _NumEngines = CInt(myReader("AircraftNumEngines"))
            If IsDBNull(myReader("AircraftSwap")) = False Then _Swap = CBool(myReader("AircraftSwap"))
            If IsDBNull(myReader("AircraftNetworked")) = False Then _ReqNetworkedMode = CBool(myReader("AircraftNetworked"))
            If IsDBNull(myReader("AircraftNoATC")) = False Then _NoATC = CBool(myReader("AircraftNoATC"))
            _ConfigTitle = myReader("AircraftConfigTitle").ToString
            _Filename = myReader("AircraftFilename").ToString
        End If

        myReader.Close()
        myReader = Nothing
    End Sub

#Region "Properties"
    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(value As String)
            _Title = value
        End Set
    End Property

    Public Property Manufacturer() As String
        Get
            Return _Manufacturer
        End Get
        Set(value As String)
            _Manufacturer = value
        End Set
    End Property

    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(value As String)
            _Type = value
        End Set
    End Property

    ''' <summary>
    ''' The livery (paint job) name of this variant.
    ''' </summary>
    Public Property UIVar() As String
        Get
            Return _UIVar
        End Get
        Set(value As String)
            _UIVar = value
        End Set
    End Property

    ''' <summary>
    ''' Knots.
    ''' </summary>
    Public Property CruiseSpeed() As Double
        Get
            Return _CruiseSpeed
        End Get
        Set(value As Double)
            _CruiseSpeed = value
        End Set
    End Property

    Public Property FlapDamageSpeed() As Double
        Get
            Return _FlapDamageSpeed
        End Get
        Set(value As Double)
            _FlapDamageSpeed = value
        End Set
    End Property

    Public Property GearDamageSpeed() As Double
        Get
            Return _GearDamageSpeed
        End Get
        Set(value As Double)
            _GearDamageSpeed = value
        End Set
    End Property

    ''' <summary>
    ''' Maximum take-off weight in lbs.
    ''' </summary>
    Public Property MaxWeight() As Double
        Get
            Return _MaxWeight
        End Get
        Set(value As Double)
            _MaxWeight = value
        End Set
    End Property

    Public Property EmptyWeight() As Double
        Get
            Return _EmptyWeight
        End Get
        Set(value As Double)
            _EmptyWeight = value
        End Set
    End Property

    Public Property CargoPositions() As Integer
        Get
            Return _CargoPositions
        End Get
        Set(value As Integer)
            _CargoPositions = value
        End Set
    End Property

    Public Property TotalCargoCapacity() As Double
        Get
            Return _TotalCargoCapacity
        End Get
        Set(value As Double)
            _TotalCargoCapacity = value
        End Set
    End Property

    Public Property FuelStations() As Integer
        Get
            Return _FuelStations
        End Get
        Set(value As Integer)
            _FuelStations = value
        End Set
    End Property

    Public Property MaxFuelGallons() As Double
        Get
            Return _MaxFuelGallons
        End Get
        Set(value As Double)
            _MaxFuelGallons = value
        End Set
    End Property

    ''' <summary>
    ''' Nautical miles.
    ''' </summary>
    Public Property Range() As Double
        Get
            Return _Range
        End Get
        Set(value As Double)
            _Range = value
        End Set
    End Property

    ''' <summary>
    ''' US gallons per hour (AircraftFuelBurnPerHour).
    ''' </summary>
    Public Property FuelBurnPerHourUSG() As Double
        Get
            Return _FuelBurnPerHourUSG
        End Get
        Set(value As Double)
            _FuelBurnPerHourUSG = value
        End Set
    End Property

    ''' <summary>
    ''' 1 is the fuel weighed at 6.02 lbs per gallon, any other value the one at 6.7.
    ''' </summary>
    Public Property FuelType() As Integer
        Get
            Return _FuelType
        End Get
        Set(value As Integer)
            _FuelType = value
        End Set
    End Property

    Public Property CostNew() As Double
        Get
            Return _CostNew
        End Get
        Set(value As Double)
            _CostNew = value
        End Set
    End Property

    Public Property IsDefault() As Boolean
        Get
            Return _IsDefault
        End Get
        Set(value As Boolean)
            _IsDefault = value
        End Set
    End Property

    Public Property IsDeluxe() As Boolean
        Get
            Return _IsDeluxe
        End Get
        Set(value As Boolean)
            _IsDeluxe = value
        End Set
    End Property

    Public Property FSVersion() As String
        Get
            Return _FSVersion
        End Get
        Set(value As String)
            _FSVersion = value
        End Set
    End Property

    Public Property MaxPax() As Integer
        Get
            Return _MaxPax
        End Get
        Set(value As Integer)
            _MaxPax = value
        End Set
    End Property

    Public Property NumEngines() As Integer
        Get
            Return _NumEngines
        End Get
        Set(value As Integer)
            _NumEngines = value
        End Set
    End Property

    ''' <summary>
    ''' The sim reports this aircraft's ATC model and type the other way round.
    ''' </summary>
    Public Property Swap() As Boolean
        Get
            Return _Swap
        End Get
        Set(value As Boolean)
            _Swap = value
        End Set
    End Property

    ''' <summary>
    ''' The aircraft can only be started through a networked (WideFS) set-up (AircraftNetworked).
    ''' </summary>
    Public Property ReqNetworkedMode() As Boolean
        Get
            Return _ReqNetworkedMode
        End Get
        Set(value As Boolean)
            _ReqNetworkedMode = value
        End Set
    End Property

    Public Property NoATC() As Boolean
        Get
            Return _NoATC
        End Get
        Set(value As Boolean)
            _NoATC = value
        End Set
    End Property

    ''' <summary>
    ''' The raw title the simulator reports for this aircraft.
    ''' </summary>
    Public Property ConfigTitle() As String
        Get
            Return _ConfigTitle
        End Get
        Set(value As String)
            _ConfigTitle = value
        End Set
    End Property

    Public ReadOnly Property Filename() As String
        Get
            Return _Filename
        End Get
    End Property

    ''' <summary>
    ''' The catalogue picture, read when asked for; Nothing when the type has none.
    ''' </summary>
    Public ReadOnly Property Image() As Image
        Get
            If _ID = 0 Then Return Nothing
            Return aircraft_Get_image(_ID)
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Cruise altitude in feet used when the type is flown as AI traffic, by maximum weight in the
    ''' bands the trackers use (below 50,000 lbs, below 150,000 lbs, heavier): 8,000 ft (the
    ''' program's default planning altitude), 25,000 ft and 35,000 ft.
    ''' </summary>
    Public Function get_cruise_alt() As Integer
        If _MaxWeight < 50000 Then
            Return 8000
        ElseIf _MaxWeight < 150000 Then
            Return 25000
        Else
            Return 35000
        End If
    End Function

    ''' <summary>
    ''' An ID above 0 updates that row; 0 inserts a new type and adopts the new rowid. The picture
    ''' is not written here.
    ''' </summary>
    Public Function Save() As Boolean
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        If _ID > 0 Then
            myCommand.CommandText = "UPDATE Aircraft SET AircraftTitle = @title, AircraftManufacturer = @manu, AircraftType = @type, AircraftUIVar = @uiVar, AircraftCruiseSpeed = @cruise, AircraftFlapDamageSpeed = @flapSpeed, AircraftGearDamageSpeed = @gearSpeed, AircraftMaxWeight = @maxWeight, AircraftEmptyWeight = @emptyWeight, AircraftCargoPositions = @cargoPositions, AircraftTotalCargoCapacity = @cargoCapacity, AircraftFuelStations = @fuelStations, AircraftMaxFuelGallons = @maxFuel, AircraftRange = @range, AircraftFuelBurnPerHour = @fuelBurn, AircraftFuelType = @fuelType, AircraftCostNew = @costNew, AircraftIsDefault = @isDefault, AircraftIsDeluxe = @isDeluxe, AircraftFSVersion = @fsVersion, AircraftMaxPax = @maxPax, AircraftNumEngines = @numEngines, AircraftSwap = @swap, AircraftNetworked = @networked, AircraftNoATC = @noATC, AircraftConfigTitle = @configTitle WHERE AircraftId = @id"
            myCommand.Parameters.AddWithValue("@id", _ID)
        Else
            myCommand.CommandText = "INSERT INTO Aircraft (AircraftTitle, AircraftManufacturer, AircraftType, AircraftUIVar, AircraftCruiseSpeed, AircraftFlapDamageSpeed, AircraftGearDamageSpeed, AircraftMaxWeight, AircraftEmptyWeight, AircraftCargoPositions, AircraftTotalCargoCapacity, AircraftFuelStations, AircraftMaxFuelGallons, AircraftRange, AircraftFuelBurnPerHour, AircraftFuelType, AircraftCostNew, AircraftIsDefault, AircraftIsDeluxe, AircraftFSVersion, AircraftMaxPax, AircraftNumEngines, AircraftSwap, AircraftNetworked, AircraftNoATC, AircraftConfigTitle) VALUES (@title, @manu, @type, @uiVar, @cruise, @flapSpeed, @gearSpeed, @maxWeight, @emptyWeight, @cargoPositions, @cargoCapacity, @fuelStations, @maxFuel, @range, @fuelBurn, @fuelType, @costNew, @isDefault, @isDeluxe, @fsVersion, @maxPax, @numEngines, @swap, @networked, @noATC, @configTitle)"
        End If

        With myCommand.Parameters
            .AddWithValue("@title", _Title)
            .AddWithValue("@manu", _Manufacturer)
            .AddWithValue("@type", _Type)
            .AddWithValue("@uiVar", _UIVar)
            .AddWithValue("@cruise", _CruiseSpeed)
            .AddWithValue("@flapSpeed", _FlapDamageSpeed)
            .AddWithValue("@gearSpeed", _GearDamageSpeed)
            .AddWithValue("@maxWeight", _MaxWeight)
            .AddWithValue("@emptyWeight", _EmptyWeight)
            .AddWithValue("@cargoPositions", _CargoPositions)
            .AddWithValue("@cargoCapacity", _TotalCargoCapacity)
            .AddWithValue("@fuelStations", _FuelStations)
            .AddWithValue("@maxFuel", _MaxFuelGallons)
            .AddWithValue("@range", _Range)
            .AddWithValue("@fuelBurn", _FuelBurnPerHourUSG)
            .AddWithValue("@fuelType", _FuelType)
            .AddWithValue("@costNew", _CostNew)
            .AddWithValue("@isDefault", If(_IsDefault, 1, 0))
            .AddWithValue("@isDeluxe", If(_IsDeluxe, 1, 0))
            .AddWithValue("@fsVersion", _FSVersion)
            .AddWithValue("@maxPax", _MaxPax)
            .AddWithValue("@numEngines", _NumEngines)
            .AddWithValue("@swap", If(_Swap, 1, 0))
            .AddWithValue("@networked", If(_ReqNetworkedMode, 1, 0))
            .AddWithValue("@noATC", If(_NoATC, 1, 0))
            .AddWithValue("@configTitle", _ConfigTitle)
        End With
        myCommand.ExecuteNonQuery()

        If _ID = 0 Then
            ' last_insert_rowid is per connection, so it is read on this one before it closes.
            myCommand.Parameters.Clear()
            myCommand.CommandText = "SELECT last_insert_rowid()"
            _ID = CInt(myCommand.ExecuteScalar())
        End If

        myConnection.Close()
        myConnection = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Writes only the fuel type, which the X-Plane fuel check reads from the sim's files.
    ''' </summary>
    Public Function SaveFuelType() As Boolean
        If _ID = 0 Then Return False

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftFuelType = @fuelType WHERE AircraftId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@fuelType", _FuelType)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.ExecuteNonQuery()
        myConnection.Close()

        Return True
    End Function

    ''' <summary>
    ''' Removes the type from the catalogue together with its fuel-tank and cargo-station rows.
    ''' The caller has already checked that no company still flies it.
    ''' </summary>
    Public Function Delete() As Boolean
        If _ID = 0 Then Return False

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Aircraft_Fuel WHERE Aircraft_Fuel_Aircraft = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "DELETE FROM Aircraft_Cargo WHERE Aircraft_Cargo_Aircraft = @id"
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "DELETE FROM Aircraft WHERE AircraftId = @id"
        myCommand.ExecuteNonQuery()
        myConnection.Close()

        Return True
    End Function

    ''' <summary>
    ''' Puts a new aircraft of this type into the Fleet table at myICAO and returns its FleetId.
    ''' No cash moves here: every caller has paid already (purchase, build, import) or pays nothing
    ''' (a ferry mission's aircraft). config is 1 for cargo and 2 for passengers, in which case
    ''' every seat is economy (class 4); missionId ties the aircraft to a mission (0 for none);
    ''' isPersonal and isVA mark the owner. The row is filled as a new purchase is: condition
    ''' 100, Idle, fuel 10-70% of capacity, one pilot (two above 20,000 lbs MTOW), maintenance
    ''' counters at 50, 100 and 300 hours, and the catalogue picture.
    ''' </summary>
    Public Function Add_to_Fleet(ByVal myICAO As String, ByVal price As Double, ByVal purchaseDate As Date, ByVal config As Integer, ByVal missionId As Integer, ByVal isPersonal As Boolean, ByVal isVA As Boolean) As Integer
        If _ID = 0 Then Return 0

        ' Pounds per US gallon by fuel type, as in the purchase forms.
        Dim lbsPerGallon As Double = 6.7
        If _FuelType = FuelTypeEnum.AvGas Then lbsPerGallon = 6.02

        Dim fuelUSG As Double = fn_getRandom(_MaxFuelGallons * 0.1, _MaxFuelGallons * 0.7)

        Dim pilotsRequired As Integer = 1
        If _MaxWeight > 20000 Then pilotsRequired = 2

        Dim seatClass4 As Integer = 0
        If config = 2 Then seatClass4 = _MaxPax

        Dim myDesc As String = _Type
        If is_MFS Then myDesc = _Title

        ' The catalogue picture is copied into the fleet row as it is stored (null when none).
        Dim myStaticConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myStaticConnection.Open()
        Dim myImageCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT AircraftImage FROM Aircraft WHERE AircraftId = @id", myStaticConnection)
        myImageCommand.Parameters.AddWithValue("@id", _ID)
        Dim myImage As Object = myImageCommand.ExecuteScalar()
        myStaticConnection.Close()
        If myImage Is Nothing Then myImage = DBNull.Value

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Fleet (FleetDesc, FleetFlightSimAircraft, FleetFlightSimType, FleetFlightSimVariation, FleetAircraftId, FleetEndurance, FleetCruiseSpeed, FleetRange, FleetFuelBurnPerHourUSG, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityLBS, FleetFuelCapacityUSG, FleetFuelCurrentLBS, FleetFuelCurrentUSG, FleetLocation, FleetCondition, FleetStatus, FleetTotalPax, FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetInactive, FleetISFLYING, FleetLeased, FleetPriceNew, FleetPurchaseCost, FleetPurchaseDate, FleetPersonal, FleetIsVA, FleetMission, FleetConfig, FleetClassConfig, FleetClass1, FleetClass2, FleetClass3, FleetClass4, FleetTimeTo50HourCheck, FleetTimeTo100HourCheck, FleetTimeToAnnualCheck, FleetConfigTitle, FleetImage) VALUES (@desc, @simAircraft, @simType, @simVariation, @aircraftId, @endurance, @cruise, @range, @fuelBurn, @mtow, @emptyWeight, @fuelType, @fuelCapLBS, @fuelCapUSG, @fuelLBS, @fuelUSG, @location, 100, 'Idle', @totalPax, @cargoCapacity, @cargoCapacity, @pilots, 0, 0, 0, @priceNew, @purchaseCost, @purchaseDate, @personal, @isVA, @mission, @config, 0, 0, 0, 0, @class4, 50, 100, 300, @configTitle, @image)", myConnection)

        With myCommand.Parameters
            .AddWithValue("@desc", myDesc)
            .AddWithValue("@simAircraft", _Title)
            .AddWithValue("@simType", _Type)
            .AddWithValue("@simVariation", _UIVar)
            .AddWithValue("@aircraftId", _ID)
            .AddWithValue("@endurance", 0)
            .AddWithValue("@cruise", _CruiseSpeed)
            .AddWithValue("@range", _Range)
            .AddWithValue("@fuelBurn", _FuelBurnPerHourUSG)
            .AddWithValue("@mtow", _MaxWeight)
            .AddWithValue("@emptyWeight", _EmptyWeight)
            .AddWithValue("@fuelType", _FuelType)
            .AddWithValue("@fuelCapLBS", _MaxFuelGallons * lbsPerGallon)
            .AddWithValue("@fuelCapUSG", _MaxFuelGallons)
            .AddWithValue("@fuelLBS", fuelUSG * lbsPerGallon)
            .AddWithValue("@fuelUSG", fuelUSG)
            .AddWithValue("@location", myICAO)
            .AddWithValue("@totalPax", _MaxPax)
            .AddWithValue("@cargoCapacity", _TotalCargoCapacity)
            .AddWithValue("@pilots", pilotsRequired)
            .AddWithValue("@priceNew", _CostNew)
            .AddWithValue("@purchaseCost", price)
            .AddWithValue("@purchaseDate", purchaseDate)
            .AddWithValue("@personal", CInt(isPersonal))
            .AddWithValue("@isVA", CInt(isVA))
            .AddWithValue("@mission", missionId)
            .AddWithValue("@config", config)
            .AddWithValue("@class4", seatClass4)
            .AddWithValue("@configTitle", _ConfigTitle)
            .AddWithValue("@image", myImage)
        End With
        myCommand.ExecuteNonQuery()

        myCommand.Parameters.Clear()
        myCommand.CommandText = "SELECT last_insert_rowid()"
        Dim myFleetId As Integer = CInt(myCommand.ExecuteScalar())

        myConnection.Close()
        myConnection = Nothing

        Return myFleetId
    End Function

End Class
