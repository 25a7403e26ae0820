' Loads, holds and persists one airport row from the static SQLite database, and answers questions
' about that airport using the player database. Each constructor runs a lookup that fills the
' fields, then derives the shown fuel prices from the stored index values and the newest Fuel row,
' and builds a short details string and a gate-based size. Save and Delete write changes back,
' keyed on the ID field, while GetInfo builds a longer text report from the airport fields and its
' Runway rows. The remaining functions query the player database (Fleet, Pilot, CargoJobs) by this
' airport's ICAO, so ICAO must be set before calling them. Each method opens and closes its own
' connection.
Imports Devart.Data.SQLite

Public Class Airport
    Private _ID As Integer 'AirportID
    Private _ICAO As String 'AirportICAO
    Private _Name As String 'AirportName
    Private _City As String 'AirportCity
    Private _Region As String 'AirportRegion
    Private _Country As String 'AirportCountry
    Private _State As String 'AirportState
    Private _Lat As Double 'AirportLat
    Private _Lon As Double 'AirportLon
    Private _Alt As Double 'AirportAlt
    Private _RawLat As String 'AirportRawLat
    Private _RawLon As String 'AirportRawLon
    Private _Runways As Integer 'AirportRunways
    Private _LongestRunway As Double 'AirportLongestRunway
    Private _Gates As Integer 'AirportGates
    Private _GatesGA As Integer 'AirportGatesGA
    Private _HasILS As Boolean 'AirportHasILS
    Private _HasLights As Boolean 'AirportHasLights
    ''' <summary>
    ''' Stored as Integer although the OpeningCost, MonthlyRental and LandingFee properties take
    ''' Double, so a fractional value set through them is rounded on assignment.
    ''' </summary>
    Private _OpeningCost As Integer 'AirportBaseOpeningCost
    Private _MonthlyRental As Integer 'AirportBaseMonthlyRental
    Private _LandingFee As Integer 'AirportLandingFee
    ''' <summary>
    ''' Per-airport index values as stored in the AirportGallon100LL and AirportGallonJetA columns;
    ''' these, not the derived prices below, are what Save writes back.
    ''' </summary>
    Private _USG_100LL_Index As Double 'AirportGallon100LL
    Private _USG_JetA_Index As Double 'AirportGallonJetA
    ''' <summary>
    ''' Derived at load time from the index and the newest FuelValue; Save never writes these two
    ''' fields.
    ''' </summary>
    Private _USG_100LL As Double 'AirportGallon100LL * FuelValue
    Private _USG_JetA As Double 'AirportGallonJetA * FuelValue
    Private _isDefault As Boolean 'AirportFSDefault
    Private _ScenerySource As String 'AirportScenery
    Private _Population As Double 'AirportPopulation
    Private _Size As Integer 'AirportSize
    Private _HasMarket As Boolean 'AirportHasMarket
    Private _isCustom As Boolean 'AirportCustom
    ''' <summary>
    ''' Not a column of the Airport table; it is filled from Base_check_base_owned at load and
    ''' refreshed by HasPilotAtLoc and HasAircraftAtLoc.
    ''' </summary>
    Private _isBase As Boolean 'AirportBase
    ''' <summary>
    ''' Built once in the constructors from the loaded fields; later property changes do not rebuild
    ''' it.
    ''' </summary>
    Private _details As String 'Details from Info
    Private _found As Boolean 'AirportFound

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Looks the airport up by ICAO. If no row matches, every field keeps its default, so ID stays
    ''' 0, ICAO stays Nothing, and a later Save would insert a new row rather than update one.
    ''' </summary>
    Public Sub New(ByVal AirportICAO As String)
        'gets airport record associated with the passed AirportICAO and set it's details here
        Dim cn As New SQLiteConnection(myStaticConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @ICAO", cn)
        ' The parameter is typed explicitly through a SQLiteType enum value instead of being
        ' inferred, unlike the integer lookup in the other constructor.
        cmd.Parameters.Add("@ICAO", CType(3, SQLiteType)).Value = AirportICAO
        Dim rst = cmd.ExecuteReader
        ' Only the first matching row is read; nullable columns are guarded with IsDBNull, while
        ' the other columns are assumed non-null and would fail the conversion if they held NULL.
        If rst.HasRows Then
            rst.Read()
            _ID = rst("AirportID")
            _ICAO = rst("AirportICAO")
            If Not IsDBNull(rst("AirportName")) Then _Name = rst("AirportName")
            If Not IsDBNull(rst("AirportCity")) Then _City = rst("AirportCity")
            If Not IsDBNull(rst("AirportRegion")) Then _Region = rst("AirportRegion")
            If Not IsDBNull(rst("AirportCountry")) Then _Country = rst("AirportCountry")
            If Not IsDBNull(rst("AirportState")) Then _State = rst("AirportState")
            _Lat = rst("AirportLat")
            _Lon = rst("AirportLon")
            _Alt = rst("AirportAlt")
            If Not IsDBNull(rst("AirportRawLat")) Then _RawLat = rst("AirportRawLat")
            If Not IsDBNull(rst("AirportRawLon")) Then _RawLon = rst("AirportRawLon")
            _Runways = rst("AirportRunways")
            _LongestRunway = rst("AirportLongestRunway")
            _Gates = rst("AirportGates")
            If Not IsDBNull(rst("AirportGatesGA")) Then _GatesGA = rst("AirportGatesGA")
            _HasILS = rst("AirportHasILS")
            _HasLights = rst("AirportHasLights")
            _OpeningCost = rst("AirportBaseOpeningCost")
            _MonthlyRental = rst("AirportBaseMonthlyRental")
            _LandingFee = rst("AirportLandingFee")
            _USG_100LL_Index = rst("AirportGallon100LL")
            _USG_JetA_Index = rst("AirportGallonJetA")
            If Not IsDBNull(rst("AirportFSDefault")) Then _isDefault = rst("AirportFSDefault")
            If Not IsDBNull(rst("AirportScenery")) Then _ScenerySource = rst("AirportScenery")
            _HasMarket = rst("AirportHasMarket")
            If Not IsDBNull(rst("AirportCustom")) Then _isCustom = rst("AirportCustom")
            ' Base ownership is evaluated now and cached; it is not re-checked unless
            ' HasPilotAtLoc or HasAircraftAtLoc is called later.
            _isBase = Module_Base_functions.Base_check_base_owned(AirportICAO, False)
            ' The newest Fuel row, chosen by the highest FuelId, sets the current fuel value, and
            ' the same open connection is reused while the reader is still open.
            Dim BaseCmd = New SQLiteCommand("SELECT FuelValue FROM Fuel ORDER BY FuelId DESC LIMIT 1", cn)
            Dim FuelValue = BaseCmd.ExecuteScalar
            ' The displayed price is index times fuel value, so an index of 1.2 with a FuelValue
            ' of 3 gives 3.6.
            _USG_100LL = _USG_100LL_Index * FuelValue '4.78 USG100LL = $1 so we'll use that for determining fuel prices at an airport based on what the Fuel Value is
            _USG_JetA = _USG_JetA_Index * FuelValue '3.82 USG JetA = $1 so we'll use that for determining fuel prices at an airport based on what the Fuel Value is
            If Not IsDBNull(rst("AirportFound")) Then _found = rst("AirportFound")
            Dim str = ""
            ' The altitude is rounded by CInt, so 1234.6 shows as "Elev: 1235ft", and a value of
            ' "ILS" goes on a new line while " Lights" is appended to whatever line ends the
            ' string.
            str = _ICAO & ", " & _Name & ", " & _City & vbCrLf &
                "Elev: " & CInt(_Alt).ToString & "ft Rwys: " & _Runways.ToString
            If _HasILS Then str &= vbCrLf & "ILS"
            If _HasLights Then str &= " Lights"
            _details = str
            ' Size depends on _Gates, so this call must come after the gates column has been read.
            _Size = getSize()
        End If
        rst.Close()
        cn.Close()
        cn = Nothing
    End Sub


    ''' <summary>
    ''' Same load as the ICAO constructor but keyed on AirportId; base ownership is checked with the
    ''' ICAO read from the row, so it only works once that row is found.
    ''' </summary>
    Public Sub New(ByVal AirportID As Integer)
        'gets airport record associated with the passed AirportID and set it's details here
        Dim cn As New SQLiteConnection(myStaticConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM Airport WHERE AirportId = @Id", cn)
        cmd.Parameters.AddWithValue("@Id", AirportID)
        Dim rst = cmd.ExecuteReader
        If rst.HasRows Then
            rst.Read()
            _ID = rst("AirportID")
            _ICAO = rst("AirportICAO")
            If Not IsDBNull(rst("AirportName")) Then _Name = rst("AirportName")
            If Not IsDBNull(rst("AirportCity")) Then _City = rst("AirportCity")
            If Not IsDBNull(rst("AirportRegion")) Then _Region = rst("AirportRegion")
            If Not IsDBNull(rst("AirportCountry")) Then _Country = rst("AirportCountry")
            If Not IsDBNull(rst("AirportState")) Then _State = rst("AirportState")
            _Lat = rst("AirportLat")
            _Lon = rst("AirportLon")
            _Alt = rst("AirportAlt")
            If Not IsDBNull(rst("AirportRawLat")) Then _RawLat = rst("AirportRawLat")
            If Not IsDBNull(rst("AirportRawLon")) Then _RawLon = rst("AirportRawLon")
            _Runways = rst("AirportRunways")
            _LongestRunway = rst("AirportLongestRunway")
            _Gates = rst("AirportGates")
            If Not IsDBNull(rst("AirportGatesGA")) Then _GatesGA = rst("AirportGatesGA")
            _HasILS = rst("AirportHasILS")
            _HasLights = rst("AirportHasLights")
            _OpeningCost = rst("AirportBaseOpeningCost")
            _MonthlyRental = rst("AirportBaseMonthlyRental")
            _LandingFee = rst("AirportLandingFee")
            _USG_100LL_Index = rst("AirportGallon100LL")
            _USG_JetA_Index = rst("AirportGallonJetA")
            If Not IsDBNull(rst("AirportFSDefault")) Then _isDefault = rst("AirportFSDefault")
            If Not IsDBNull(rst("AirportScenery")) Then _ScenerySource = rst("AirportScenery")
            _HasMarket = rst("AirportHasMarket")
            If Not IsDBNull(rst("AirportCustom")) Then _isCustom = rst("AirportCustom")
            _isBase = Module_Base_functions.Base_check_base_owned(_ICAO, False)
            Dim BaseCmd = New SQLiteCommand("SELECT FuelValue FROM Fuel ORDER BY FuelId DESC LIMIT 1", cn)
            Dim FuelValue = BaseCmd.ExecuteScalar
            _USG_100LL = _USG_100LL_Index * FuelValue '4.78 USG100LL = $1 so we'll use that for determining fuel prices at an airport based on what the Fuel Value is
            _USG_JetA = _USG_JetA_Index * FuelValue '3.82 USG JetA = $1 so we'll use that for determining fuel prices at an airport based on what the Fuel Value is
            If Not IsDBNull(rst("AirportFound")) Then _found = rst("AirportFound")
            Dim str = ""
            str = _ICAO & ", " & _Name & ", " & _City & vbCrLf &
                "Elev: " & CInt(_Alt).ToString & "ft Rwys: " & _Runways.ToString
            If _HasILS Then str &= vbCrLf & "ILS"
            If _HasLights Then str &= " Lights"
            _details = str
            _Size = getSize()
        End If
        rst.Close()
        cn.Close()
        cn = Nothing
    End Sub

    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If _ID = value Then Exit Property
            _ID = value
        End Set
    End Property

    Public Property ICAO As String
        Get
            Return _ICAO
        End Get
        Set(ByVal value As String)
            ' VB string equality treats Nothing and "" as equal, so setting "" when the field is
            ' Nothing leaves it Nothing; the same holds for every string setter in this class.
            If _ICAO = value Then Exit Property
            _ICAO = value
        End Set
    End Property

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            If _Name = value Then Exit Property
            _Name = value
        End Set
    End Property

    Public Property City As String
        Get
            Return _City
        End Get
        Set(ByVal value As String)
            If _City = value Then Exit Property
            _City = value
        End Set
    End Property

    Public Property Region As String
        Get
            Return _Region
        End Get
        Set(ByVal value As String)
            If _Region = value Then Exit Property
            _Region = value
        End Set
    End Property

    Public Property Country As String
        Get
            Return _Country
        End Get
        Set(ByVal value As String)
            If _Country = value Then Exit Property
            _Country = value
        End Set
    End Property

    Public Property State As String
        Get
            Return _State
        End Get
        Set(ByVal value As String)
            If _State = value Then Exit Property
            _State = value
        End Set
    End Property

    Public Property Lat As Double
        Get
            Return _Lat
        End Get
        Set(ByVal value As Double)
            If _Lat = value Then Exit Property
            _Lat = value
        End Set
    End Property

    Public Property Lon As Double
        Get
            Return _Lon
        End Get
        Set(ByVal value As Double)
            If _Lon = value Then Exit Property
            _Lon = value
        End Set
    End Property

    Public Property Alt As Double
        Get
            Return _Alt
        End Get
        Set(ByVal value As Double)
            If _Alt = value Then Exit Property
            _Alt = value
        End Set
    End Property

    Public Property RawLat As String
        Get
            Return _RawLat
        End Get
        Set(ByVal value As String)
            If _RawLat = value Then Exit Property
            _RawLat = value
        End Set
    End Property

    Public Property RawLon As String
        Get
            Return _RawLon
        End Get
        Set(ByVal value As String)
            If _RawLon = value Then Exit Property
            _RawLon = value
        End Set
    End Property

    Public Property Runways As Integer
        Get
            Return _Runways
        End Get
        Set(ByVal value As Integer)
            If _Runways = value Then Exit Property
            _Runways = value
        End Set
    End Property

    Public Property LongestRunway As Double
        Get
            Return _LongestRunway
        End Get
        Set(ByVal value As Double)
            If _LongestRunway = value Then Exit Property
            _LongestRunway = value
        End Set
    End Property

    Public Property Gates As Integer
        Get
            Return _Gates
        End Get
        Set(ByVal value As Integer)
            If _Gates = value Then Exit Property
            _Gates = value
        End Set
    End Property

    Public Property GatesGA As Integer
        Get
            Return _GatesGA
        End Get
        Set(ByVal value As Integer)
            If _GatesGA = value Then Exit Property
            _GatesGA = value
        End Set
    End Property

    Public Property HasILS As Boolean
        Get
            Return _HasILS
        End Get
        Set(ByVal value As Boolean)
            If _HasILS = value Then Exit Property
            _HasILS = value
        End Set
    End Property

    Public Property HasLights As Boolean
        Get
            Return _HasLights
        End Get
        Set(ByVal value As Boolean)
            If _HasLights = value Then Exit Property
            _HasLights = value
        End Set
    End Property

    ''' <summary>
    ''' The Double value is rounded to the Integer field using banker's rounding, so setting 1500.5
    ''' stores 1500 and 1501.5 stores 1502.
    ''' </summary>
    Public Property OpeningCost As Double
        Get
            Return _OpeningCost
        End Get
        Set(ByVal value As Double)
            If _OpeningCost = value Then Exit Property
            _OpeningCost = value
        End Set
    End Property

    Public Property MonthlyRental As Double
        Get
            Return _MonthlyRental
        End Get
        Set(ByVal value As Double)
            If _MonthlyRental = value Then Exit Property
            _MonthlyRental = value
        End Set
    End Property

    Public Property LandingFee As Double
        Get
            Return _LandingFee
        End Get
        Set(ByVal value As Double)
            If _LandingFee = value Then Exit Property
            _LandingFee = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this changes only the in-memory price; to persist a price change the index property
    ''' must be set and Save called.
    ''' </summary>
    Public Property USG_100LL As Double
        Get
            Return _USG_100LL
        End Get
        Set(ByVal value As Double)
            If _USG_100LL = value Then Exit Property
            _USG_100LL = value
        End Set
    End Property

    Public Property USG_JetA As Double
        Get
            Return _USG_JetA
        End Get
        Set(ByVal value As Double)
            If _USG_JetA = value Then Exit Property
            _USG_JetA = value
        End Set
    End Property

    Public Property IsDefault As Boolean
        Get
            Return _isDefault
        End Get
        Set(ByVal value As Boolean)
            If _isDefault = value Then Exit Property
            _isDefault = value
        End Set
    End Property

    Public Property ScenerySource As String
        Get
            Return _ScenerySource
        End Get
        Set(ByVal value As String)
            If _ScenerySource = value Then Exit Property
            _ScenerySource = value
        End Set
    End Property

    Public Property Population As Double
        Get
            Return _Population
        End Get
        Set(ByVal value As Double)
            If _Population = value Then Exit Property
            _Population = value
        End Set
    End Property

    ''' <summary>
    ''' Size is computed from gates at load, but this setter can override it, and Save writes
    ''' whatever value is held here.
    ''' </summary>
    Public Property Size As Integer
        Get
            Return _Size
        End Get
        Set(ByVal value As Integer)
            If _Size = value Then Exit Property
            _Size = value
        End Set
    End Property

    Public Property HasMarket As Boolean
        Get
            Return _HasMarket
        End Get
        Set(ByVal value As Boolean)
            If _HasMarket = value Then Exit Property
            _HasMarket = value
        End Set
    End Property

    Public Property IsCustom As Boolean
        Get
            Return _isCustom
        End Get
        Set(ByVal value As Boolean)
            If _isCustom = value Then Exit Property
            _isCustom = value
        End Set
    End Property

    Public Property IsBase As Boolean
        Get
            Return _isBase
        End Get
        Set(ByVal value As Boolean)
            If _isBase = value Then Exit Property
            _isBase = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only and filled only by the constructors, so it is Nothing for an object built with the
    ''' empty constructor.
    ''' </summary>
    Public ReadOnly Property Details As String
        Get
            Return _details
        End Get
    End Property

    ''' <summary>
    ''' Concatenates the fields directly, so missing parts appear as empty text between commas, for
    ''' example "ABCD, , , ".
    ''' </summary>
    Public ReadOnly Property LongName As String
        Get
            Return _ICAO & ", " & _Name & ", " & City & ", " & Country
        End Get
    End Property

    Public Property USG_100LL_Index As Double
        Get
            Return _USG_100LL_Index
        End Get
        Set(ByVal value As Double)
            If _USG_100LL_Index = value Then Exit Property
            _USG_100LL_Index = value
        End Set
    End Property
    Public Property USG_JetA_Index As Double
        Get
            Return _USG_JetA_Index
        End Get
        Set(ByVal value As Double)
            If _USG_JetA_Index = value Then Exit Property
            _USG_JetA_Index = value
        End Set
    End Property


    Public Property Found As Boolean
        Get
            Return _found
        End Get
        Set(value As Boolean)
            If _found = value Then Exit Property
            _found = value
        End Set
    End Property


    ''' <summary>
    ''' Chooses INSERT or UPDATE by whether ID is 0 and binds every field as a parameter; the result
    ''' is always True, returned as an untyped Object.
    ''' </summary>
    Public Function Save()
        'save an existing or new Airport record with new data
        Dim strsql = ""
        ' ID 0 marks an airport not yet stored, which is the state after the empty constructor or
        ' after a lookup that found no row.
        If _ID = 0 Then
            'new insert
            strsql = "INSERT INTO Airport (AirportICAO, AirportName, AirportCity, AirportRegion, AirportCountry, AirportState, AirportLat, AirportLon, AirportRawLat, AirportRawLon,"
            strsql &= " AirportAlt, AirportRunways, AirportLongestRunway, AirportGates, AirportGatesGA, AirportHasILS, AirportHasLights, AirportBaseOpeningCost, AirportBaseMonthlyRental,"
            strsql &= " AirportLandingFee, AirportGallon100LL, AirportGallonJetA, AirportFSDefault, AirportScenery, AirportPopulation,AirportSize, AirportHasMarket, AirportCustom, AirportFound)"
            strsql &= " VALUES (@icao, @name, @city, @region, @country, @state, @lat, @lon, @rawlat, @rawlon, @alt, @runways, @longestrunway, @gates, @gatesGA, @hasILS, @hasLights,"
            strsql &= " @openingcost, @monthlyrental, @landingfee, @gallon100LL, @gallonJetA, @fsDefault, @scenery, @population, @size, @hasMarket, @custom, @found)"
        Else
            'update
            strsql = "UPDATE Airport SET AirportICAO = @icao, AirportName = @name, AirportCity = @city, AirportRegion = @region, AirportCountry = @country, AirportState = @state,"
            strsql &= " AirportLat = @lat, AirportLon = @lon, AirportRawLat = @rawlat, AirportRawLon = @rawlon, AirportAlt = @alt, AirportRunways = @runways,"
            strsql &= " AirportLongestRunway = @longestrunway, AirportGates = @gates, AirportGatesGA = @gatesGA, AirportHasILS = @hasILS, AirportHasLights = @hasLights,"
            strsql &= " AirportBaseOpeningCost = @openingcost, AirportBaseMonthlyRental = @monthlyrental, AirportLandingFee = @landingfee, AirportGallon100LL = @gallon100LL,"
            strsql &= " AirportGallonJetA = @gallonJetA, AirportFSDefault = @fsDefault, AirportScenery = @scenery, AirportPopulation = @population, AirportSize = @size, AirportHasMarket = @hasMarket, AirportCustom = @custom,"
            strsql &= " AirportFound = @found"
            ' The ID is appended as text rather than bound, and it is an Integer, so only digits
            ' and a sign can reach the SQL.
            strsql &= " WHERE AirportId = " & _ID.ToString
        End If
        Dim mycn As New SQLiteConnection(myStaticConnectionString)
        mycn.Open()
        Dim cmd As New SQLiteCommand(strsql, mycn)
        With cmd
            .Parameters.AddWithValue("@icao", _ICAO)
            .Parameters.AddWithValue("@name", _Name)
            .Parameters.AddWithValue("@city", _City)
            .Parameters.AddWithValue("@region", _Region)
            .Parameters.AddWithValue("@country", _Country)
            .Parameters.AddWithValue("@state", _State)
            .Parameters.AddWithValue("@lat", _Lat)
            .Parameters.AddWithValue("@lon", _Lon)
            .Parameters.AddWithValue("@rawlat", _RawLat)
            .Parameters.AddWithValue("@rawlon", _RawLon)
            .Parameters.AddWithValue("@alt", _Alt)
            .Parameters.AddWithValue("@runways", _Runways)
            .Parameters.AddWithValue("@longestrunway", _LongestRunway)
            .Parameters.AddWithValue("@gates", _Gates)
            .Parameters.AddWithValue("@gatesGA", _GatesGA)
            .Parameters.AddWithValue("@hasILS", _HasILS)
            .Parameters.AddWithValue("@hasLights", _HasLights)
            .Parameters.AddWithValue("@openingcost", _OpeningCost)
            .Parameters.AddWithValue("@monthlyrental", _MonthlyRental)
            .Parameters.AddWithValue("@landingfee", _LandingFee)
            .Parameters.AddWithValue("@gallon100LL", _USG_100LL_Index)
            .Parameters.AddWithValue("@gallonJetA", _USG_JetA_Index)
            .Parameters.AddWithValue("@fsDefault", _isDefault)
            .Parameters.AddWithValue("@scenery", _ScenerySource)
            .Parameters.AddWithValue("@population", _Population)
            .Parameters.AddWithValue("@size", _Size)
            .Parameters.AddWithValue("@hasMarket", _HasMarket)
            .Parameters.AddWithValue("@custom", _isCustom)
            .Parameters.AddWithValue("@found", _found)
        End With
        cmd.ExecuteNonQuery()
        ' last_insert_rowid is tracked per connection in SQLite, so it must run on the same open
        ' connection right after the INSERT to return the new row's key.
        If _ID = 0 Then
            'new airports set the ID
            cmd.Parameters.Clear()
            cmd.CommandText = "SELECT last_insert_rowid()"
            _ID = cmd.ExecuteScalar
        End If
        mycn.Close()
        mycn = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Removes the airport row by ID, then its Gate and Runway rows by ICAO; it returns True
    ''' whether or not any rows matched.
    ''' </summary>
    Public Function Delete()
        Dim mycn As New SQLiteConnection(myStaticConnectionString)
        mycn.Open()
        Dim cmd As New SQLiteCommand("DELETE FROM Airport WHERE AirportId = " & _ID.ToString, mycn)
        cmd.ExecuteNonQuery()
        ' The @icao parameter added here stays in the command's collection, so the Runway delete
        ' after it reuses the same bound value without adding it again.
        cmd.CommandText = "DELETE FROM Gate WHERE GateICAO = @icao"
        cmd.Parameters.AddWithValue("@icao", _ICAO)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM Runway WHERE RunwayAirportICAO = @icao"
        cmd.ExecuteNonQuery()
        mycn.Close()
        mycn = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Builds a multi-line report of the airport and each of its runways; NewLineAsHTML switches
    ''' the line break to "&lt;BR&gt;" for web output, and WebEncode is accepted but not read.
    ''' </summary>
    Public Function GetInfo(Optional ByVal NewLineAsHTML As Boolean = False, Optional ByVal WebEncode As Boolean = False) As String
        ' ICAO is Nothing when a constructor found no row, so an empty report is returned before
        ' any query runs.
        If _ICAO Is Nothing Then Return ""
        Dim retVal As String = ""
        Dim cn As New SQLiteConnection(myStaticConnectionString)
        cn.Open()
        Dim NewLine
        If NewLineAsHTML Then NewLine = "<BR>" Else NewLine = vbCrLf

        retVal &= _ICAO & " - " & _Name & ", " & _City & NewLine & NewLine
        retVal &= "Elevation: " & FormatNumber(_Alt, 0) & " ft ASL" & NewLine
        retVal &= "Lat/Lon: " & _RawLat & "   " & _RawLon & NewLine
        ' Three fee tiers are shown as one, two and four times the base fee, so a fee of 25 prints
        ' "25.00 / 50.00 / 100.00".
        retVal &= "Landing Fees: " & FormatNumber(_LandingFee, 2) & " / " & FormatNumber(_LandingFee * 2, 2) & " / " & FormatNumber(_LandingFee * 4, 2) & NewLine
        retVal &= "100LL USG: " & FormatNumber(_USG_100LL, 2) & "  JetA USG: " & FormatNumber(_USG_JetA, 2) & NewLine & NewLine

        'new runways
        retVal &= "Runways:" & NewLine & NewLine
        Dim str = ""
        Dim tvarOption As Integer = _ID
        Dim Surface As String

        ' Runways are read on a second connection, opened alongside the first.
        Dim cnn As New SQLiteConnection(myStaticConnectionString)
        cnn.Open()
        Dim rstt As SQLiteDataReader
        Dim cmdd As New SQLiteCommand("", cnn)
        cmdd.CommandText = "SELECT * FROM Runway WHERE RunwayAirportICAO = @icao"
        cmdd.Parameters.AddWithValue("@icao", _ICAO)
        rstt = cmdd.ExecuteReader
        ' Runways are matched by ICAO first; only when none match does it fall back to the numeric
        ' airport ID.
        If rstt.HasRows Then
            'good to go
        Else
            rstt.Close()
            cmdd.Parameters.Clear()
            ' The "> 0" guard keeps an unsaved airport with ID 0 from matching runway rows whose
            ' airport ID is 0.
            cmdd.CommandText = "SELECT * FROM Runway WHERE RunwayAirportId = @id AND RunwayAirportId > 0"
            cmdd.Parameters.AddWithValue("@id", _ID)
            rstt = cmdd.ExecuteReader
        End If
        If rstt.HasRows Then
            Do While rstt.Read
                str = ""
                ' Each runway prints with its reciprocal, formatted by FormatRunway, and adds the
                ' designator unless it is NULL or the literal "NONE".
                str = "Rwy " & Module_Base_functions.FormatRunway(rstt("RunwayNumber")) & " (" & Module_Base_functions.FormatRunway(rstt("RunwayRecip")) & ")"
                If Not IsDBNull(rstt("RunwayDesignator")) Then
                    If rstt("RunwayDesignator").ToString <> "NONE" Then str &= " " & rstt("RunwayDesignator")
                End If
                If rstt("RunwaySurface") <> "512" Then Surface = rstt("RunwaySurface")
                ' The stored length is in metres and is shown in both units, so 1000 prints as
                ' "1,000 m / 3,280 ft", with digit grouping following the current culture.
                str &= vbTab & FormatNumber(rstt("RunwayLength"), 0) & " m / " & FormatNumber(rstt("RunwayLength") * 3.28, 0) & " ft - " & vbTab & Surface
                If rstt("RunwayLights") Then
                    str &= vbTab & "Lights"
                End If
                str &= vbTab
                If Not IsDBNull(rstt("RunwayILSFreq")) Then
                    ' The ILS frequency is trimmed, and an all-blank value prints nothing, leaving
                    ' only the trailing tab.
                    If Trim(rstt("RunwayILSFreq")) <> "" Then
                        str &= "ILS: " & Trim(rstt("RunwayILSFreq"))
                    End If
                End If
                ' A break is added here and another when the text is appended, so runway entries
                ' are separated by a blank line.
                str &= NewLine
                retVal &= str & NewLine
            Loop
        End If
        rstt.Close()
        cnn.Close()
        cnn = Nothing
        cn.Close()
        cn = Nothing

        Return retVal
    End Function

    ''' <summary>
    ''' Asks the player database for the largest FleetRange among aircraft located here, with no
    ''' filter on whether each aircraft is available.
    ''' </summary>
    Public Function getRange() As Double
        'takes a look at my fleet at this airport and returns the largest Range
        Dim retVal As Double = 0.0
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT MAX(FleetRange) FROM Fleet WHERE FleetLocation = @myicao", cn)
        cmd.Parameters.AddWithValue("@myicao", _ICAO)
        Dim rt = cmd.ExecuteScalar
        ' MAX over no rows yields NULL, which comes back as DBNull, so an airport with no aircraft
        ' returns 0.0.
        If Not IsDBNull(rt) Then
            retVal = rt
        End If
        cn.Close()
        cn = Nothing
        Return retVal
    End Function


    ''' <summary>
    ''' Maps the gate count to a size from 0 to 10 through fixed bands; for example 12 gates fall in
    ''' the 11 to 15 band and give 4.
    ''' </summary>
    Public Function getSize() As Integer
        'returns the calculated size based on Gates
        If _Gates = 0 Then Return 0
        If _Gates <= 3 Then Return 1
        If _Gates <= 5 Then Return 2
        If _Gates <= 10 Then Return 3
        If _Gates <= 15 Then Return 4
        If _Gates <= 20 Then Return 5
        If _Gates <= 30 Then Return 6
        If _Gates <= 40 Then Return 7
        If _Gates <= 60 Then Return 8
        If _Gates <= 80 Then Return 9
        If _Gates <= 100 Then Return 10
        ' Counts above 100, and any negative count, fall through to this line and return 10.
        Return 10
    End Function

    ''' <summary>
    ''' Returns the lowest PilotId located here, otherwise 1 if a base is owned here, otherwise 0,
    ''' so callers can only rely on the result being zero or nonzero.
    ''' </summary>
    Public Function HasPilotAtLoc() As Integer
        'check if a pilot is at this airport (for base determination)
        Dim pilotid As Integer
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT PilotId FROM Pilot WHERE PilotLocation = @icao ORDER BY PilotId ASC", cn)
        cmd.Parameters.AddWithValue("@icao", _ICAO)
        Dim rtn = cmd.ExecuteScalar
        pilotid = 0
        ' ExecuteScalar gives Nothing when no row matches and DBNull for a NULL value; both leave
        ' the result at 0.
        If Not IsDBNull(rtn) Then
            If Not IsNothing(rtn) Then pilotid = rtn
        End If
        ' IsBase is refreshed only on this path, when no pilot is present, and the change stays in
        ' memory unless the caller saves elsewhere.
        If pilotid = 0 Then
            Me.IsBase = Module_Base_functions.Base_check_base_owned(_ICAO, False)
            If Me.IsBase Then pilotid = 1
        End If
        cn.Close()
        cn = Nothing
        Return pilotid
    End Function
    ''' <summary>
    ''' Returns the lowest FleetId of an aircraft that is parked and usable here, or 1 for an owned
    ''' base when IncludeBaseFlag is set, else 0; ExcludeFleetId lets a caller ignore one aircraft,
    ''' for example the one being moved.
    ''' </summary>
    Public Function HasAircraftAtLoc(Optional ByVal IncludeBaseFlag As Boolean = True, Optional ByVal ExcludeFleetId As Integer = 0) As Integer
        'check if an aircraft is at this airport (for base determination)
        Dim fleetid As Integer
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim fltx As String = ""
        ' Only positive IDs add the extra condition, so the default of 0 excludes nothing.
        If ExcludeFleetId > 0 Then
            fltx &= " AND FleetId <> " & ExcludeFleetId.ToString
        End If
        ' An aircraft counts only if it is active, not flying, not "In Transit" and not
        ' unavailable; ordering by FleetId makes the lowest matching ID the one returned.
        Dim cmd As New SQLiteCommand("SELECT FleetId FROM Fleet WHERE FleetLocation = @icao AND FleetInactive = 0 AND FleetIsFlying = 0 AND FleetStatus <> 'In Transit' AND FleetUnavailable = 0 " & fltx & " ORDER BY FleetId ASC", cn)
        cmd.Parameters.AddWithValue("@icao", _ICAO)
        Dim rtn = cmd.ExecuteScalar
        fleetid = 0
        If Not IsDBNull(rtn) Then
            If Not IsNothing(rtn) Then fleetid = rtn
        End If
        If fleetid = 0 Then
            ' With IncludeBaseFlag False, base ownership is neither checked nor written to IsBase,
            ' so a base with no qualifying aircraft returns 0.
            If IncludeBaseFlag Then
                Me.IsBase = Module_Base_functions.Base_check_base_owned(_ICAO, False)
                If Me.IsBase Then fleetid = 1
            End If
        End If
        cn.Close()
        cn = Nothing
        Return fleetid
    End Function
    ''' <summary>
    ''' Counts the uncompleted cargo jobs whose origin is this airport, using the player database.
    ''' </summary>
    Public Function count_jobs() As Integer
        'counts the number of available jobs that start at this airport
        Dim jobid As Integer
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT Count(JobId) FROM CargoJobs WHERE JobFromICAO = @icao AND JobCompleted = 0", cn)
        cmd.Parameters.AddWithValue("@icao", _ICAO)
        Dim rtn = cmd.ExecuteScalar
        ' COUNT always returns a number, so the guards only matter if the query itself returns
        ' nothing; an airport with no jobs gives 0.
        If Not IsDBNull(rtn) Then
            If Not IsNothing(rtn) Then jobid = rtn
        End If
        cn.Close()
        Return jobid
    End Function

    ''' <summary>
    ''' Each 15 degrees of longitude counts as one hour, and the Double-to-Integer conversion rounds
    ''' to the nearest whole number.
    ''' </summary>
    Public Function SimpleUTCOffset() As Integer
        'returns the offset from UTC based on it's longitude
        Dim retVal As Integer = _Lon * (1 / 15)
        Return retVal
    End Function

    ''' <summary>
    ''' Derives new fuel index values from the gate count plus random variation, keeps the raw
    ''' prices in the USG fields, and then saves the row, so it needs ICAO and the other fields
    ''' loaded first or Save will write defaults.
    ''' </summary>
    Public Function Recalc_fuel() As Boolean
        'function to recalc the fuel prices at this location (most likly for when we add a new location that does not as yet have a fuel value
        'this only recalcs the Index values and does not update the game object!
        Dim avgprice As Double = 4.78
        Dim NumGates As Integer = _Gates
        ' Capping at 30 gates keeps BaseModifier between 80 and 110, so larger airports start 20
        ' percent below the base price at most.
        If NumGates > 30 Then NumGates = 30
        ' BaseModifier / 100 uses VB floating division, so 98 becomes 0.98 and not 0.
        Dim BaseModifier As Integer = 110 - NumGates
        Dim AVGPrice100LL As Double = avgprice * (BaseModifier / 100)
        ' With 12 gates and a random value of 10, the price is 4.78 times 0.98 times 1.00, which
        ' is about 4.684.
        AVGPrice100LL *= ((90 + fn_getRandom(1, 20)) / 100)
        _USG_100LL = AVGPrice100LL
        ' JetA starts at 80 percent of the 100LL price with its own random factor, so the example
        ' above gives about 3.748.
        _USG_JetA = AVGPrice100LL * 0.8 * ((90 + fn_getRandom(1, 20)) / 100)
        ' The index is the inverse of the price relative to 4.78, so the example gives about 1.020
        ' for 100LL and 1.276 for JetA; a cheaper price yields a larger index.
        _USG_100LL_Index = 4.78 / _USG_100LL
        _USG_JetA_Index = 4.78 / _USG_JetA

        'last minute additional check on the prices
        If _USG_JetA_Index > 3.0 Then
            _USG_JetA_Index = 1.8
            _USG_100LL_Index = 2.0
        End If
        ' Save writes only the index fields, not the raw prices just stored in _USG_100LL and
        ' _USG_JetA.
        Save()
        Return True
    End Function

    ''' <summary>
    ''' Loads each pilot located here and returns the largest positive PST1 modifier among them, or
    ''' 0.0 when there are no pilots or none has a positive value.
    ''' </summary>
    Public Function HasCommodBuyMod() As Double
        'need to see if the local pilot has the PST1 skill
        Dim retVal As Double = 0.0
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT PilotId FROM Pilot WHERE PilotLocation = @icao ORDER BY PilotId ASC", cn)
        cmd.Parameters.AddWithValue("@icao", _ICAO)
        Dim rst = cmd.ExecuteReader
        If rst.HasRows Then
            Do While rst.Read
                Dim mypilot As New Pilot(CInt(rst("PilotId")))
                Dim cmod = mypilot.GetSkillMod("PST1", False, True)
                ' Zero and negative modifiers are ignored, so the result is never below 0.0.
                If cmod > 0 Then
                    If cmod > retVal Then retVal = cmod
                End If
            Loop
        End If
        rst.Close()
        cn.Close()
        cn = Nothing
        Return retVal
    End Function

    ''' <summary>
    ''' Same scan as HasCommodBuyMod but for the PST2 skill; each pilot row builds a full Pilot
    ''' object while this reader stays open.
    ''' </summary>
    Public Function HasCommodSellMod() As Double
        'need to see if the local pilot has the PST2 skill
        Dim retVal As Double = 0.0
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT PilotId FROM Pilot WHERE PilotLocation = @icao ORDER BY PilotId ASC", cn)
        cmd.Parameters.AddWithValue("@icao", _ICAO)
        Dim rst = cmd.ExecuteReader
        If rst.HasRows Then
            Do While rst.Read
                Dim mypilot As New Pilot(CInt(rst("PilotId")))
                Dim cmod = mypilot.GetSkillMod("PST2", False, True)
                If cmod > 0 Then
                    If cmod > retVal Then retVal = cmod
                End If
            Loop
        End If
        rst.Close()
        cn.Close()
        cn = Nothing
        Return retVal
    End Function
End Class
