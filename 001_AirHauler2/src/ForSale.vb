''' <summary>
''' One used aircraft on the second-hand market (the ForSale table in static.db, shared by every
''' company of the same sim version): a catalogue type at an airport, in a given condition and
''' cabin config, at an asking price, until its expiry.
''' </summary>
Public Class ForSale
    Private _ID As Integer
    Private _AircraftID As Integer
    Private _Name As String = ""
    Private _Type As String = ""
    Private _Location As String = ""
    Private _Price As Double
    Private _Condition As Integer
    Private _Config As Integer

    Public Sub New()
        'blank constructor, for a new offer made by Populate_New
    End Sub

    ''' <summary>
    ''' Loads the offer by FSid. With no such row ID stays 0.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM ForSale WHERE FSid = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", id)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            myReader.Read()

            _ID = CInt(myReader("FSid"))
            If IsDBNull(myReader("FSAircraftId")) = False Then _AircraftID = CInt(myReader("FSAircraftId"))
            _Name = myReader("FSName").ToString
            _Type = myReader("FSType").ToString
            _Location = myReader("FSLocation").ToString
            If IsDBNull(myReader("FSPrice")) = False Then _Price = CDbl(myReader("FSPrice"))
            If IsDBNull(myReader("FSCondition")) = False Then _Condition = CInt(myReader("FSCondition"))
            If IsDBNull(myReader("FSConfig")) = False Then _Config = CInt(myReader("FSConfig"))
        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

    Public ReadOnly Property AircraftID() As Integer
        Get
            Return _AircraftID
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _Name
        End Get
    End Property

    Public ReadOnly Property Type() As String
        Get
            Return _Type
        End Get
    End Property

    Public ReadOnly Property Location() As String
        Get
            Return _Location
        End Get
    End Property

    Public ReadOnly Property Price() As Double
        Get
            Return _Price
        End Get
    End Property

    ''' <summary>
    ''' Percent, as a fleet aircraft's condition.
    ''' </summary>
    Public ReadOnly Property Condition() As Integer
        Get
            Return _Condition
        End Get
    End Property

    ''' <summary>
    ''' 1 for cargo, 2 for passengers.
    ''' </summary>
    Public ReadOnly Property Config() As Integer
        Get
            Return _Config
        End Get
    End Property

    ''' <summary>
    ''' Puts a new offer on the market and saves it. The type is a random one of the current sim
    ''' version with a new price (or myAircraftId when randomAircraft is False), the place myICAO
    ''' or, when empty, a random airport. Condition is 40-94%; the asking price is the new price
    ''' scaled by the condition and by a further 70-99% (a 500,000 type at 80% asks 280,000 to
    ''' 396,000). Half the offers are private sales (a named seller, shown on the market map), the
    ''' rest sold by a dealer named after the town. Types that seat passengers are offered in
    ''' either config. The offer runs 3 to 29 days. Returns False when there is no type to offer.
    ''' </summary>
    Public Function Populate_New(ByVal randomAircraft As Boolean, ByVal myICAO As String, ByVal myAircraftId As Integer) As Boolean
        If randomAircraft Or myAircraftId = 0 Then
            Dim myStatic As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myStatic.Open()
            Dim myPick As New Devart.Data.SQLite.SQLiteCommand("SELECT AircraftId FROM Aircraft WHERE AircraftFSVersion = @ver AND AircraftCostNew > 0 ORDER BY Random() LIMIT 1", myStatic)
            myPick.Parameters.AddWithValue("@ver", myFSVer)
            Dim myResult As Object = myPick.ExecuteScalar()
            myStatic.Close()
            If myResult Is Nothing OrElse IsDBNull(myResult) Then Return False
            myAircraftId = CInt(myResult)
        End If

        Dim ac As New Aircraft(myAircraftId)
        If ac.ID = 0 Then Return False

        If myICAO = "" Then myICAO = airport_choose_random(0)
        If myICAO = "" Then Return False

        _AircraftID = ac.ID
        _Name = ac.Title
        _Type = ac.Type
        _Location = myICAO
        _Condition = fn_getRandom(40, 95)
        _Price = Math.Round(ac.CostNew * (_Condition / 100) * (fn_getRandom(70, 100) / 100), 0)
        _Config = 1
        If ac.MaxPax > 0 Then _Config = fn_getRandom(1, 3)

        Dim isPrivate As Boolean = (fn_getRandom(1, 3) = 1)
        Dim mySeller As String
        If isPrivate Then
            mySeller = generate_name()
        Else
            Dim myAirport As New Airport(myICAO)
            mySeller = myAirport.City & " Aircraft Sales"
        End If

        Dim myConfigDesc As String = "Cargo"
        If _Config = 2 Then myConfigDesc = "Pax"

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO ForSale (FSAircraftId, FSName, FSType, FSUiVar, FSCondition, FSPrice, FSLocation, FSExpiry, FSCargoCapacity, FSMTOW, FSPrivateSale, FSDealerName, FSConfig, FSConfigDesc, FSVersion) VALUES (@aircraftId, @name, @type, @uiVar, @condition, @price, @location, @expiry, @cargo, @mtow, @private, @dealer, @config, @configDesc, @ver)", myConnection)
        With myCommand.Parameters
            .AddWithValue("@aircraftId", _AircraftID)
            .AddWithValue("@name", _Name)
            .AddWithValue("@type", _Type)
            .AddWithValue("@uiVar", ac.UIVar)
            .AddWithValue("@condition", _Condition)
            .AddWithValue("@price", _Price)
            .AddWithValue("@location", _Location)
            .AddWithValue("@expiry", Now.AddDays(fn_getRandom(3, 30)))
            .AddWithValue("@cargo", ac.TotalCargoCapacity)
            .AddWithValue("@mtow", ac.MaxWeight)
            .AddWithValue("@private", If(isPrivate, 1, 0))
            .AddWithValue("@dealer", mySeller)
            .AddWithValue("@config", _Config)
            .AddWithValue("@configDesc", myConfigDesc)
            .AddWithValue("@ver", myFSVer)
        End With
        myCommand.ExecuteNonQuery()
        myCommand.Parameters.Clear()
        myCommand.CommandText = "SELECT last_insert_rowid()"
        _ID = CInt(myCommand.ExecuteScalar())
        myConnection.Close()
        myConnection = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Takes the offer off the market (after it was bought).
    ''' </summary>
    Public Function Delete() As Boolean
        If _ID = 0 Then Return False
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM ForSale WHERE FSid = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.ExecuteNonQuery()
        myConnection.Close()
        Return True
    End Function

End Class
