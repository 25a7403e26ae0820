' Maps one row of the PilotLog table in the player database to an object and back. The ID
' constructor selects the row and copies its columns into the private fields by column position,
' so the table's column order must match the reader indexes used there. The properties only read
' and write those fields, and nothing reaches the database until Save runs. Save chooses INSERT or
' UPDATE from _ID, binds every field as a parameter, and after an insert stores the new row's key
' in _ID so that later saves update that row. Each database method opens and closes its own
' connection, and the object's fields are the only state it keeps between calls.
Imports Devart.Data.SQLite

''' <summary>
''' One row of the PilotLog table in the player database. It covers route, times, fuel, flight
''' limits, landing details, weather, passengers, cargo and aircraft. The class can be loaded by ID
''' or filled in through its properties and inserted or updated with Save.
''' </summary>
Public Class clsPilotLog

    'Constructors
    Public Sub New()

    End Sub

    ''' <summary>
    ''' If no row has this ID, HasRows is false and every field keeps its type default, including
    ''' _ID = 0, so a later Save on this object inserts a new row instead of updating one.
    ''' </summary>
    Sub New(ByVal ID As Integer)

        'declare variables
        Dim reader As SQLiteDataReader = Nothing
        ' The connection and command are created before the Try so that the Finally block can
        ' dispose and close them.
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        ' The ID is bound through the @id parameter rather than joined into the SQL text, so the
        ' query text stays the same for every ID.
        Dim mysql As String = "SELECT * FROM PilotLog WHERE ID = @id"
        Dim myCommand As New SQLiteCommand(mysql, myConnection)
        Try

        'Add parameters
        myCommand.Parameters.AddWithValue("@id", ID)

        ' Retrieve records
        reader = myCommand.ExecuteReader()

        ' Is there data?
        If reader.HasRows Then
            ' Only one Read is done, so if more than one row matched, only the first is copied
            ' into the fields.
            reader.Read()

            'set properties
            _ID = reader(0)
            ' A NULL text column leaves its field Nothing. The other columns are converted
            ' implicitly to the field's type, so a stored value must be convertible to that type,
            ' or the assignment throws before the object is fully filled.
            _FromICAO = If(IsDBNull(reader(1)), Nothing, CStr(reader(1)))
            _ToICAO = If(IsDBNull(reader(2)), Nothing, CStr(reader(2)))
            ' The two times are used again in Save, where their difference in minutes becomes the
            ' stored Duration.
            _TOTime = reader(3)
            _TDTime = reader(4)
            _TOFuel = reader(5)
            _TDFuel = reader(6)
            _MaxAlt = reader(7)
            _MaxPitch = reader(8)
            _MaxRoll = reader(9)
            _MaxSpeed = reader(10)
            _MinG = reader(11)
            _MinGExceeded = reader(12)
            _MaxG = reader(13)
            _MaxGExceeded = reader(14)
            _Stall = reader(15)
            _Overspeed = reader(16)
            _LandingDesc = If(IsDBNull(reader(17)), Nothing, CStr(reader(17)))
            _GearDown = reader(18)
            _Surface = If(IsDBNull(reader(19)), Nothing, CStr(reader(19)))
            _SurfaceDamage = reader(20)
            _LandingDamage = reader(21)
            _VSI = reader(22)
            _Speed = reader(23)
            _Pitch = reader(24)
            _Roll = reader(25)
            _Heading = reader(26)
            _Windspeed = reader(27)
            _WindDirection = reader(28)
            _PaxSat = reader(29)
            _DepartureDelta = reader(30)
            _ArrivalDelta = reader(31)
            _NumPax = reader(32)
            ' This value is only ever loaded from the column. Save writes a Duration computed from
            ' TOTime and TDTime, not this field.
            _Duration = reader(33)
            _IsPax = reader(34)
            _CargoOnboard = reader(35)
            _AircraftDesc = If(IsDBNull(reader(36)), Nothing, CStr(reader(36)))
            _AircraftType = If(IsDBNull(reader(37)), Nothing, CStr(reader(37)))
            _AircraftFSType = If(IsDBNull(reader(38)), Nothing, CStr(reader(38)))
            _AircraftManufacturer = If(IsDBNull(reader(39)), Nothing, CStr(reader(39)))

        End If

        Finally
        ' The reader stays Nothing if ExecuteReader threw, so it is checked before Close. It is
        ' closed before the command and connection it reads through.
        If reader IsNot Nothing Then reader.Close()
        myCommand.Dispose()
        myConnection.Close()
        ' This only drops the local reference. The connection was already closed on the line
        ' above.
        myConnection = Nothing
        End Try

    End Sub

    Private _ID As Integer
    ''' <summary>
    ''' Save treats an ID of 0 as "not yet stored", so setting ID to 0 makes the next Save insert,
    ''' and setting another value makes it update that row.
    ''' </summary>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Like the other setters, this returns early on an equal value. No event or change
            ' flag follows the assignment, so the guard only skips an assignment that would change
            ' nothing.
            If _ID = value Then Return
            _ID = value
        End Set
    End Property

    Private _FromICAO As String
    Public Property FromICAO() As String
        Get
            Return _FromICAO
        End Get
        Set(value As String)
            ' VB's string = treats Nothing and "" as equal, so assigning "" to a field that holds
            ' Nothing (or the reverse) returns early and keeps the old value. The same holds for
            ' every String property here.
            If _FromICAO = value Then Return
            _FromICAO = value
        End Set
    End Property

    Private _ToICAO As String
    Public Property ToICAO() As String
        Get
            Return _ToICAO
        End Get
        Set(value As String)
            If _ToICAO = value Then Return
            _ToICAO = value
        End Set
    End Property

    ''' <summary>
    ''' Default is Date.MinValue until it is loaded or set. That matters for the Duration that Save
    ''' computes from this and TDTime.
    ''' </summary>
    Private _TOTime As Date
    Public Property TOTime() As Date
        Get
            Return _TOTime
        End Get
        Set(value As Date)
            If _TOTime = value Then Return
            _TOTime = value
        End Set
    End Property

    Private _TDTime As Date
    Public Property TDTime() As Date
        Get
            Return _TDTime
        End Get
        Set(value As Date)
            If _TDTime = value Then Return
            _TDTime = value
        End Set
    End Property

    Private _TOFuel As Double
    Public Property TOFuel() As Double
        Get
            Return _TOFuel
        End Get
        Set(value As Double)
            ' For Double fields, NaN never equals itself, so assigning NaN always passes the guard
            ' and is stored.
            If _TOFuel = value Then Return
            _TOFuel = value
        End Set
    End Property

    Private _TDFuel As Double
    Public Property TDFuel() As Double
        Get
            Return _TDFuel
        End Get
        Set(value As Double)
            If _TDFuel = value Then Return
            _TDFuel = value
        End Set
    End Property

    Private _MaxAlt As Double
    Public Property MaxAlt() As Double
        Get
            Return _MaxAlt
        End Get
        Set(value As Double)
            If _MaxAlt = value Then Return
            _MaxAlt = value
        End Set
    End Property

    Private _MaxPitch As Double
    Public Property MaxPitch() As Double
        Get
            Return _MaxPitch
        End Get
        Set(value As Double)
            If _MaxPitch = value Then Return
            _MaxPitch = value
        End Set
    End Property

    Private _MaxRoll As Double
    Public Property MaxRoll() As Double
        Get
            Return _MaxRoll
        End Get
        Set(value As Double)
            If _MaxRoll = value Then Return
            _MaxRoll = value
        End Set
    End Property

    ''' <summary>
    ''' Integer, while MaxAlt and the other limits are Double. Loading a fractional value from the
    ''' column rounds it during the implicit conversion.
    ''' </summary>
    Private _MaxSpeed As Integer
    Public Property MaxSpeed() As Integer
        Get
            Return _MaxSpeed
        End Get
        Set(value As Integer)
            If _MaxSpeed = value Then Return
            _MaxSpeed = value
        End Set
    End Property

    Private _MinG As Double
    Public Property MinG() As Double
        Get
            Return _MinG
        End Get
        Set(value As Double)
            If _MinG = value Then Return
            _MinG = value
        End Set
    End Property

    Private _MinGExceeded As Boolean
    Public Property MinGExceeded() As Boolean
        Get
            Return _MinGExceeded
        End Get
        Set(value As Boolean)
            If _MinGExceeded = value Then Return
            _MinGExceeded = value
        End Set
    End Property

    Private _MaxG As Double
    Public Property MaxG() As Double
        Get
            Return _MaxG
        End Get
        Set(value As Double)
            If _MaxG = value Then Return
            _MaxG = value
        End Set
    End Property

    Private _MaxGExceeded As Boolean
    Public Property MaxGExceeded() As Boolean
        Get
            Return _MaxGExceeded
        End Get
        Set(value As Boolean)
            If _MaxGExceeded = value Then Return
            _MaxGExceeded = value
        End Set
    End Property

    Private _Stall As Boolean
    Public Property Stall() As Boolean
        Get
            Return _Stall
        End Get
        Set(value As Boolean)
            If _Stall = value Then Return
            _Stall = value
        End Set
    End Property

    Private _Overspeed As Boolean
    Public Property Overspeed() As Boolean
        Get
            Return _Overspeed
        End Get
        Set(value As Boolean)
            If _Overspeed = value Then Return
            _Overspeed = value
        End Set
    End Property

    Private _LandingDesc As String
    Public Property LandingDesc() As String
        Get
            Return _LandingDesc
        End Get
        Set(value As String)
            If _LandingDesc = value Then Return
            _LandingDesc = value
        End Set
    End Property

    Private _GearDown As Boolean
    Public Property GearDown() As Boolean
        Get
            Return _GearDown
        End Get
        Set(value As Boolean)
            If _GearDown = value Then Return
            _GearDown = value
        End Set
    End Property

    Private _Surface As String
    Public Property Surface() As String
        Get
            Return _Surface
        End Get
        Set(value As String)
            If _Surface = value Then Return
            _Surface = value
        End Set
    End Property

    Private _SurfaceDamage As Double
    Public Property SurfaceDamage() As Double
        Get
            Return _SurfaceDamage
        End Get
        Set(value As Double)
            If _SurfaceDamage = value Then Return
            _SurfaceDamage = value
        End Set
    End Property

    Private _LandingDamage As Double
    Public Property LandingDamage() As Double
        Get
            Return _LandingDamage
        End Get
        Set(value As Double)
            If _LandingDamage = value Then Return
            _LandingDamage = value
        End Set
    End Property

    Private _VSI As Double
    Public Property VSI() As Double
        Get
            Return _VSI
        End Get
        Set(value As Double)
            If _VSI = value Then Return
            _VSI = value
        End Set
    End Property

    Private _Speed As Integer
    Public Property Speed() As Integer
        Get
            Return _Speed
        End Get
        Set(value As Integer)
            If _Speed = value Then Return
            _Speed = value
        End Set
    End Property

    Private _Pitch As Double
    Public Property Pitch() As Double
        Get
            Return _Pitch
        End Get
        Set(value As Double)
            If _Pitch = value Then Return
            _Pitch = value
        End Set
    End Property

    Private _Roll As Double
    Public Property Roll() As Double
        Get
            Return _Roll
        End Get
        Set(value As Double)
            If _Roll = value Then Return
            _Roll = value
        End Set
    End Property

    Private _Heading As Integer
    Public Property Heading() As Integer
        Get
            Return _Heading
        End Get
        Set(value As Integer)
            If _Heading = value Then Return
            _Heading = value
        End Set
    End Property

    Private _Windspeed As Integer
    Public Property Windspeed() As Integer
        Get
            Return _Windspeed
        End Get
        Set(value As Integer)
            If _Windspeed = value Then Return
            _Windspeed = value
        End Set
    End Property

    Private _WindDirection As Integer
    Public Property WindDirection() As Integer
        Get
            Return _WindDirection
        End Get
        Set(value As Integer)
            If _WindDirection = value Then Return
            _WindDirection = value
        End Set
    End Property

    Private _PaxSat As Double
    Public Property PaxSat() As Double
        Get
            Return _PaxSat
        End Get
        Set(value As Double)
            If _PaxSat = value Then Return
            _PaxSat = value
        End Set
    End Property

    Private _DepartureDelta As Double
    Public Property DepartureDelta() As Double
        Get
            Return _DepartureDelta
        End Get
        Set(value As Double)
            If _DepartureDelta = value Then Return
            _DepartureDelta = value
        End Set
    End Property

    Private _ArrivalDelta As Double
    Public Property ArrivalDelta() As Double
        Get
            Return _ArrivalDelta
        End Get
        Set(value As Double)
            If _ArrivalDelta = value Then Return
            _ArrivalDelta = value
        End Set
    End Property

    Private _NumPax As Double
    Public Property NumPax() As Double
        Get
            Return _NumPax
        End Get
        Set(value As Double)
            If _NumPax = value Then Return
            _NumPax = value
        End Set
    End Property

    ''' <summary>
    ''' The setter changes only this field. Save ignores it and writes the minute difference of
    ''' TOTime and TDTime, so after Save the field and the stored column can differ.
    ''' </summary>
    Private _Duration As Integer
    Public Property Duration() As Integer
        Get
            Return _Duration
        End Get
        Set(value As Integer)
            If _Duration = value Then Return
            _Duration = value
        End Set
    End Property

    Private _IsPax As Boolean
    Public Property IsPax() As Boolean
        Get
            Return _IsPax
        End Get
        Set(value As Boolean)
            If _IsPax = value Then Return
            _IsPax = value
        End Set
    End Property

    Private _CargoOnboard As Double
    Public Property CargoOnboard() As Double
        Get
            Return _CargoOnboard
        End Get
        Set(value As Double)
            ' This setter has no equality guard, unlike the others. Assigning an equal Double
            ' leaves the same value, so the effect is the same.
            _CargoOnboard = value
        End Set
    End Property

    Private _AircraftDesc As String
    Public Property AircraftDesc() As String
        Get
            Return _AircraftDesc
        End Get
        Set(value As String)
            If _AircraftDesc = value Then Return
            _AircraftDesc = value
        End Set
    End Property

    Private _AircraftType As String
    Public Property AircraftType() As String
        Get
            Return _AircraftType
        End Get
        Set(value As String)
            If _AircraftType = value Then Return
            _AircraftType = value
        End Set
    End Property

    Private _AircraftFSType As String
    Public Property AircraftFSType() As String
        Get
            Return _AircraftFSType
        End Get
        Set(value As String)
            If _AircraftFSType = value Then Return
            _AircraftFSType = value
        End Set
    End Property

    Private _AircraftManufacturer As String
    Public Property AircraftManufacturer() As String
        Get
            Return _AircraftManufacturer
        End Get
        Set(value As String)
            If _AircraftManufacturer = value Then Return
            _AircraftManufacturer = value
        End Set
    End Property

    ''' <summary>
    ''' A record whose ID is 0 is inserted; any other ID updates that row. For an Integer, Nothing
    ''' equals 0, so both tests in the condition match the same case. After a successful insert, ID
    ''' holds the new row's key, and a second Save on the same object updates that row.
    ''' </summary>
    Public Function Save()

        'declare variable
        Dim mySQL As String = ""

        'INSERT SQL
        If _ID = Nothing Or _ID = 0 Then
            ' ID is not in the column list, so SQLite assigns the key. The four aircraft columns
            ' use the short parameter names @desc, @type, @fsType and @manufacturer, which must
            ' match the AddWithValue names further down.
            mySQL = "INSERT INTO PilotLog (FromICAO, ToICAO, TOTime, TDTime, TOFuel, TDFuel, MaxAlt, MaxPitch, MaxRoll, MaxSpeed, MinG, MinGExceeded, MaxG, MaxGExceeded, Stall, Overspeed, LandingDesc, GearDown, Surface, SurfaceDamage, LandingDamage, VSI, Speed, Pitch, Roll, Heading, Windspeed, WindDirection, PaxSat, DepartureDelta, ArrivalDelta, NumPax, Duration, IsPax, CargoOnboard, AircraftDesc, AircraftType, AircraftFSType, AircraftManufacturer) " & _
                    "VALUES (@FromICAO, @ToICAO, @TOTime, @TDTime, @TOFuel, @TDFuel, @MaxAlt, @MaxPitch, @MaxRoll, @MaxSpeed, @MinG, @MinGExceeded, @MaxG, @MaxGExceeded, @Stall, @Overspeed, @LandingDesc, @GearDown, @Surface, @SurfaceDamage, @LandingDamage, @VSI, @Speed, @Pitch, @Roll, @Heading, @Windspeed, @WindDirection, @PaxSat, @DepartureDelta, @ArrivalDelta, @NumPax, @Duration, @IsPax, @CargoOnboard, @desc, @type, @fsType, @manufacturer)"
        Else
            ' If no row has the current ID, the UPDATE changes nothing and raises no error, and
            ' Save still returns True.
            mySQL = "UPDATE PilotLog SET FromICAO = @FromICAO, ToICAO = @ToICAO, TOTime = @TOTime, TDTime = @TDTime, TOFuel = @TOFuel, TDFuel = @TDFuel, MaxAlt = @MaxAlt, MaxPitch = @MaxPitch, MaxRoll = @MaxRoll, MaxSpeed = @MaxSpeed, MinG = @MinG, MinGExceeded = @MinGExceeded, MaxG = @MaxG, MaxGExceeded = @MaxGExceeded, Stall = @Stall, Overspeed = @Overspeed, LandingDesc = @LandingDesc, GearDown = @GearDown, Surface = @Surface, SurfaceDamage = @SurfaceDamage, LandingDamage = @LandingDamage, VSI = @VSI, Speed = @Speed, Pitch = @Pitch, Roll = @Roll, Heading = @Heading, Windspeed = @Windspeed, WindDirection = @WindDirection, PaxSat = @PaxSat, DepartureDelta = @DepartureDelta, ArrivalDelta = @ArrivalDelta, NumPax = @NumPax, Duration = @Duration, IsPax = @IsPax, CargoOnboard = @CargoOnboard, AircraftDesc = @desc, AircraftType = @type, AircraftFSType = @fsType, AircraftManufacturer = @manufacturer WHERE ID = @ID"
        End If

        ' A new connection is opened on each Save. The rowid lookup after an insert must run on
        ' this same connection, before it is closed in the Finally block.
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New SQLiteCommand(mySQL, myConnection)
        Try

        'Add parameters
        myCommand.Parameters.AddWithValue("@ID", _ID)
        ' The @ID binding just above is added for both branches, but only the UPDATE text refers
        ' to it. Every other name bound here appears in both statements.
        myCommand.Parameters.AddWithValue("@FromICAO", _FromICAO)
        myCommand.Parameters.AddWithValue("@ToICAO", _ToICAO)
        myCommand.Parameters.AddWithValue("@TOTime", _TOTime)
        myCommand.Parameters.AddWithValue("@TDTime", _TDTime)
        myCommand.Parameters.AddWithValue("@TOFuel", _TOFuel)
        myCommand.Parameters.AddWithValue("@TDFuel", _TDFuel)
        myCommand.Parameters.AddWithValue("@MaxAlt", _MaxAlt)
        myCommand.Parameters.AddWithValue("@MaxPitch", _MaxPitch)
        myCommand.Parameters.AddWithValue("@MaxRoll", _MaxRoll)
        myCommand.Parameters.AddWithValue("@MaxSpeed", _MaxSpeed)
        myCommand.Parameters.AddWithValue("@MinG", _MinG)
        myCommand.Parameters.AddWithValue("@MinGExceeded", _MinGExceeded)
        myCommand.Parameters.AddWithValue("@MaxG", _MaxG)
        myCommand.Parameters.AddWithValue("@MaxGExceeded", _MaxGExceeded)
        myCommand.Parameters.AddWithValue("@Stall", _Stall)
        myCommand.Parameters.AddWithValue("@Overspeed", _Overspeed)
        myCommand.Parameters.AddWithValue("@LandingDesc", _LandingDesc)
        myCommand.Parameters.AddWithValue("@GearDown", _GearDown)
        myCommand.Parameters.AddWithValue("@Surface", _Surface)
        myCommand.Parameters.AddWithValue("@SurfaceDamage", _SurfaceDamage)
        myCommand.Parameters.AddWithValue("@LandingDamage", _LandingDamage)
        myCommand.Parameters.AddWithValue("@VSI", _VSI)
        myCommand.Parameters.AddWithValue("@Speed", _Speed)
        myCommand.Parameters.AddWithValue("@Pitch", _Pitch)
        myCommand.Parameters.AddWithValue("@Roll", _Roll)
        myCommand.Parameters.AddWithValue("@Heading", _Heading)
        myCommand.Parameters.AddWithValue("@Windspeed", _Windspeed)
        myCommand.Parameters.AddWithValue("@WindDirection", _WindDirection)
        myCommand.Parameters.AddWithValue("@PaxSat", _PaxSat)
        myCommand.Parameters.AddWithValue("@DepartureDelta", _DepartureDelta)
        myCommand.Parameters.AddWithValue("@ArrivalDelta", _ArrivalDelta)
        myCommand.Parameters.AddWithValue("@NumPax", _NumPax)
        ' Duration is computed from the two times, not taken from the Duration property. For
        ' example, TOTime 10:15 and TDTime 11:45 give 90. If both times are still at their default
        ' the result is 0, and a touchdown earlier than takeoff gives a negative number.
        myCommand.Parameters.AddWithValue("@Duration", DateDiff(DateInterval.Minute, _TOTime, _TDTime))
        myCommand.Parameters.AddWithValue("@IsPax", _IsPax)
        myCommand.Parameters.AddWithValue("@CargoOnboard", _CargoOnboard)
        myCommand.Parameters.AddWithValue("@desc", _AircraftDesc)
        myCommand.Parameters.AddWithValue("@type", _AircraftType)
        myCommand.Parameters.AddWithValue("@fsType", _AircraftFSType)
        myCommand.Parameters.AddWithValue("@manufacturer", _AircraftManufacturer)

        ' With no Catch in this Try, a failing statement (for example, a missing column)
        ' propagates to the caller after the Finally block closes the connection.
        myCommand.ExecuteNonQuery()

        'get insert ID Back
        If _ID = Nothing Or _ID = 0 Then
            ' The same command and connection are reused, because last_insert_rowid() reports the
            ' last insert made on the current connection. The parameters still attached are not
            ' referenced by this text.
            myCommand.CommandText = "SELECT last_insert_rowid()"
            ' ExecuteScalar returns an Object that is converted implicitly to Integer. A rowid
            ' above Integer.MaxValue would throw an OverflowException here, after the row was
            ' already inserted.
            _ID = myCommand.ExecuteScalar
        End If

        Finally
        'tidy up
        myCommand.Dispose()
        ' Runs on success and on failure alike. The command is disposed first, then the connection
        ' is closed.
        myConnection.Close()
        End Try

        ' Save has no declared return type, so it returns Object. The only value it returns is
        ' True; any failure arrives as an exception instead of a False result.
        Return True

    End Function

End Class
