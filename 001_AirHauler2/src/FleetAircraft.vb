''' <summary>
''' One aircraft of the company fleet or of the player's personal fleet: a row of the Fleet table
''' in the player database, with the cargo (FleetCargo) and passengers (FleetPax) it carries. It
''' covers loading and saving, fuel, payload, failures, scheduled checks, fines, selling or ending a
''' lease, and booking a VA aircraft back in.
''' </summary>
Public Class FleetAircraft

#Region "Private Member Variables and Class Variables"
    ' The picture as stored (PNG bytes) and, once read or assigned, as an Image.
    Private _ImageBlob As Byte() = Nothing
    Private _Image As Image = Nothing
#End Region

#Region "Constructors for the class"

    ''' <summary>
    ''' A new aircraft: nothing is written until Save, which inserts it and takes its new id.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Loads one Fleet row by id. When no row matches, every field keeps its default and ID stays 0.
    ''' </summary>
    Public Sub New(ByVal ID As Integer)
        Dim tmpcon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        tmpcon.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Fleet WHERE FleetId = @id", tmpcon)
        myCommand.Parameters.AddWithValue("@id", ID)
        Dim rs As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader

        If rs.Read() Then
            _ID = rs("FleetId")
            _AircraftId = dbv(rs("FleetAircraftId"), 0)
            _Desc = dbv(rs("FleetDesc"), "")
            _Registry = dbv(rs("FleetRegistry"), "")
            _FlightSimAircraft = dbv(rs("FleetFlightSimAircraft"), "")
            _FlightSimType = dbv(rs("FleetFlightSimType"), "")
            _FlightSimVariation = dbv(rs("FleetFlightSimVariation"), "")
            _Status = dbv(rs("FleetStatus"), "")
            _Location = dbv(rs("FleetLocation"), "")
            _Lat = dbv(rs("FleetLat"), 0)
            _Lon = dbv(rs("FleetLon"), 0)
            _Elev = dbv(rs("FleetElev"), 0)
            _Heading = dbv(rs("FleetHeading"), 0)
            _Condition = dbv(rs("FleetCondition"), 0)
            _Endurance = dbv(rs("FleetEndurance"), 0)
            _CruiseSpeed = dbv(rs("FleetCruiseSpeed"), 0)
            _Range = dbv(rs("FleetRange"), 0)
            _MTOW = dbv(rs("FleetMTOW"), 0)
            _EmptyWeight = dbv(rs("FleetEmptyWeight"), 0)
            _FuelType = dbv(rs("FleetFuelType"), 0)
            _FuelCapacityLBS = dbv(rs("FleetFuelCapacityLBS"), 0)
            _FuelCapacityUSG = dbv(rs("FleetFuelCapacityUSG"), 0)
            _FuelCurrentLBS = dbv(rs("FleetFuelCurrentLBS"), 0)
            _FuelCurrentUSG = dbv(rs("FleetFuelCurrentUSG"), 0)
            _FuelBurnPerHourUSG = dbv(rs("FleetFuelBurnPerHourUSG"), 0)
            _TotalPax = dbv(rs("FleetTotalPax"), 0)
            _CargoCapacity = dbv(rs("FleetCargoCapacity"), 0)
            _CurrentCargoCapacity = dbv(rs("FleetCurrentCargoCapacity"), 0)
            _PilotsRequired = dbv(rs("FleetPilotsRequired"), 0)
            _CurrentPilot = dbv(rs("FleetCurrentPilot"), 0)
            _CurrentPilot2 = dbv(rs("FleetCurrentPilot2"), 0)
            _CurrentPilot3 = dbv(rs("FleetCurrentPilot3"), 0)
            _CurrentPilot4 = dbv(rs("FleetCurrentPilot4"), 0)
            _Inactive = CBool(dbv(rs("FleetInactive"), False))
            _Config = dbv(rs("FleetConfig"), 0)
            _IsFlying = CBool(dbv(rs("FleetISFLYING"), False))
            _Leased = CBool(dbv(rs("FleetLeased"), False))
            _MonthlyRental = dbv(rs("FleetMonthlyRental"), 0)
            _MonthlyRentalNextDue = dbv(rs("FleetMonthlyRentalNextDue"), Nothing)
            _LeaseDeposit = dbv(rs("FleetLeaseDeposit"), 0)
            _LeasePaidToDate = dbv(rs("FleetLeasePaidToDate"), 0)
            _Insured = CBool(dbv(rs("FleetInsured"), False))
            _InsurancePremium = dbv(rs("FleetInsurancePremium"), 0)
            _InsuranceNextDue = dbv(rs("FleetInsuranceNextDue"), Nothing)
            _NumClaims = dbv(rs("FleetNumClaims"), 0)
            _PriceNew = dbv(rs("FleetPriceNew"), 0)
            _PurchaseCost = dbv(rs("FleetPurchaseCost"), 0)
            _Unavailable = CBool(dbv(rs("FleetUnavailable"), False))
            _UnavailableUntil = dbv(rs("FleetUnavailableUntil"), Nothing)
            _UnavailableReason = dbv(rs("FleetUnavailableReason"), "")
            _SeatClassConfig = dbv(rs("FleetClassConfig"), 0)
            _SeatClass1 = dbv(rs("FleetClass1"), 0)
            _SeatClass2 = dbv(rs("FleetClass2"), 0)
            _SeatClass3 = dbv(rs("FleetClass3"), 0)
            _SeatClass4 = dbv(rs("FleetClass4"), 0)
            _IsPersonal = CBool(dbv(rs("FleetPersonal"), False))
            _IsVA = CBool(dbv(rs("FleetIsVA"), False))
            _VAAircraftID = dbv(rs("FleetVAAircraftId"), 0)
            _VAAirlineID = dbv(rs("FleetVAAirlineId"), 0)
            _Mission = dbv(rs("FleetMission"), 0)
            ' Counters never set read as fresh, the values a bought aircraft starts with.
            _TimeTo50HourCheck = dbv(rs("FleetTimeTo50HourCheck"), 50)
            _TimeTo100HourCheck = dbv(rs("FleetTimeTo100HourCheck"), 100)
            _TimeToAnnualCheck = dbv(rs("FleetTimeToAnnualCheck"), 300)
            _ImageBlob = dbv(rs("FleetImage"), Nothing)

            ' A missing or short failure list reads as working systems.
            Dim myFail As String = dbv(rs("FleetFail"), "")
            Dim myParts() As String = Split(myFail, ",")
            For i As Integer = 0 To myParts.Length - 1
                If IsNumeric(myParts(i)) Then set_failure(i, CInt(myParts(i)))
            Next
        End If

        rs.Close()
        tmpcon.Close()

    End Sub

#End Region

#Region "public Properties for the class"
    ' Plain values of the Fleet row. Each keeps its value in the hidden field of the same name
    ' with a leading underscore, which the methods below use.

    Public Property ID As Integer = 0
    ''' <summary>
    ''' The aircraft type (static Aircraft table) this fleet aircraft is an example of.
    ''' </summary>
    Public Property AircraftId As Integer = 0
    Public Property Desc As String = ""
    Public Property Registry As String = ""
    ''' <summary>
    ''' The simulator's title of the aircraft, the one the pilot must load.
    ''' </summary>
    Public Property FlightSimAircraft As String = ""
    ''' <summary>
    ''' The type, as type ratings name it.
    ''' </summary>
    Public Property FlightSimType As String = ""
    ''' <summary>
    ''' The livery (the Aircraft table's UIVar).
    ''' </summary>
    Public Property FlightSimVariation As String = ""
    Public Property Status As String = "Idle"
    ''' <summary>
    ''' The ICAO of the airport the aircraft stands at.
    ''' </summary>
    Public Property Location As String = ""
    Public Property Lat As Double = 0
    Public Property Lon As Double = 0
    Public Property Elev As Double = 0
    Public Property Heading As Double = 0
    ''' <summary>
    ''' Airframe condition in percent, 100 is perfect.
    ''' </summary>
    Public Property Condition As Integer = 100
    ''' <summary>
    ''' Hours of flight on full tanks.
    ''' </summary>
    Public Property Endurance As Double = 0
    Public Property CruiseSpeed As Double = 0
    Public Property Range As Double = 0
    ''' <summary>
    ''' Maximum take-off weight in lbs.
    ''' </summary>
    Public Property MTOW As Double = 0
    Public Property EmptyWeight As Double = 0
    ''' <summary>
    ''' 1 is 100LL (AvGas); any other value is Jet A.
    ''' </summary>
    Public Property FuelType As Integer = 0
    Public Property FuelCapacityLBS As Double = 0
    Public Property FuelCapacityUSG As Double = 0
    Public Property FuelCurrentLBS As Double = 0
    Public Property FuelCurrentUSG As Double = 0
    Public Property FuelBurnPerHourUSG As Double = 0
    ''' <summary>
    ''' Passenger seats of the cabin.
    ''' </summary>
    Public Property TotalPax As Integer = 0
    Public Property CargoCapacity As Double = 0
    Public Property CurrentCargoCapacity As Double = 0
    Public Property PilotsRequired As Integer = 1
    Public Property CurrentPilot As Integer = 0
    Public Property CurrentPilot2 As Integer = 0
    Public Property CurrentPilot3 As Integer = 0
    Public Property CurrentPilot4 As Integer = 0
    Public Property Inactive As Boolean = False
    ''' <summary>
    ''' 1 is cargo, 2 is passengers.
    ''' </summary>
    Public Property Config As Integer = 1
    Public Property IsFlying As Boolean = False
    Public Property Leased As Boolean = False
    Public Property MonthlyRental As Double = 0
    Public Property MonthlyRentalNextDue As Date
    Public Property LeaseDeposit As Double = 0
    ''' <summary>
    ''' The part of the rentals paid so far that counts toward buying the aircraft out.
    ''' </summary>
    Public Property LeasePaidToDate As Double = 0
    Public Property Insured As Boolean = False
    Public Property InsurancePremium As Double = 0
    Public Property InsuranceNextDue As Date
    Public Property NumClaims As Integer = 0
    Public Property PriceNew As Double = 0
    ''' <summary>
    ''' What the owner paid; 0 for a leased aircraft.
    ''' </summary>
    Public Property PurchaseCost As Double = 0
    Public Property Unavailable As Boolean = False
    Public Property UnavailableUntil As Date
    Public Property UnavailableReason As String = ""
    ''' <summary>
    ''' The seating layout chosen (the index of the seating dialog's class list).
    ''' </summary>
    Public Property SeatClassConfig As Integer = 0
    ''' <summary>
    ''' Seats by class: 1 first, 2 business, 3 premium economy, 4 economy.
    ''' </summary>
    Public Property SeatClass1 As Integer = 0
    Public Property SeatClass2 As Integer = 0
    Public Property SeatClass3 As Integer = 0
    Public Property SeatClass4 As Integer = 0
    ''' <summary>
    ''' True for the player's own aircraft, paid from and to the personal account.
    ''' </summary>
    Public Property IsPersonal As Boolean = False
    Public Property IsVA As Boolean = False
    ''' <summary>
    ''' The aircraft's id on the VA server, for a VA aircraft booked out to the player.
    ''' </summary>
    Public Property VAAircraftID As Integer = 0
    ''' <summary>
    ''' The VA company that owns a VA aircraft.
    ''' </summary>
    Public Property VAAirlineID As Integer = 0
    ''' <summary>
    ''' The ferry mission this aircraft belongs to, 0 for none.
    ''' </summary>
    Public Property Mission As Integer = 0
    ''' <summary>
    ''' Flight hours left before the A check (50 hours), the B check (100 hours) and the C check
    ''' (annual, 300 hours) are due. The trackers take the hours flown off all three.
    ''' </summary>
    Public Property TimeTo50HourCheck As Double = 50
    Public Property TimeTo100HourCheck As Double = 100
    Public Property TimeToAnnualCheck As Double = 300
    ''' <summary>
    ''' Where an AI pilot is taking the aircraft; kept on this object only, the Fleet table has no
    ''' column for it.
    ''' </summary>
    Public Property Destination As String = ""

    ''' <summary>
    ''' The failure level of each system, in the order ADF, ASI, Altimeter, Attitude, Electrical,
    ''' HSI, Transponder, Nav Radios, Pitot-Static, Vacuum, Nose Gear, Left Gear, Right Gear, Flaps
    ''' Asymmetric, Flaps, Radio. 0 works; 1 has failed (systems 0 to 9); 1 to 100 is how badly gear,
    ''' flaps and engines (10 and up) have failed. Saved by Save (column FleetFail).
    ''' </summary>
    Public failure(15) As Integer

    ''' <summary>
    ''' The manufacturer, from the aircraft type; it is not held in the Fleet row.
    ''' </summary>
    Public ReadOnly Property FlightSimManufacturer As String
        Get
            Dim myType As New Aircraft(_AircraftId)
            Return myType.Manufacturer
        End Get
    End Property

    Public Property Image As Image
        Get
            If _Image Is Nothing AndAlso _ImageBlob IsNot Nothing Then _Image = BlobToImage(_ImageBlob)
            Return _Image
        End Get
        Set(value As Image)
            _Image = value
            _ImageBlob = Nothing
        End Set
    End Property

    ''' <summary>
    ''' The failure levels joined with commas, one per system.
    ''' </summary>
    Public ReadOnly Property FailArray As String
        Get
            Return String.Join(",", failure)
        End Get
    End Property

    ''' <summary>
    ''' The runway length in metres the aircraft needs, from its MTOW.
    ''' </summary>
    Public ReadOnly Property runway_required As Double
        Get
            Return fleet_getRwyRequired(_MTOW)
        End Get
    End Property

    ''' <summary>
    ''' Cargo on board in lbs.
    ''' </summary>
    Public ReadOnly Property CargoWeightOnBoard As Double
        Get
            Return Fleet_Get_Cargo_Onboard(_ID)
        End Get
    End Property

    ''' <summary>
    ''' Passengers and their luggage on board in lbs.
    ''' </summary>
    Public ReadOnly Property PaxWeightOnBoard As Double
        Get
            Dim myWeight As Double = 0
            Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            con.Open()
            Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT SUM(FleetPaxWeight) AS PaxWeight, SUM(FleetPaxTotalLuggage) AS Luggage FROM FleetPax WHERE FleetPaxFleetId = @id", con)
            cmd.Parameters.AddWithValue("@id", _ID)
            Dim rdr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
            If rdr.Read() Then
                myWeight = dbv(rdr("PaxWeight"), 0) + dbv(rdr("Luggage"), 0)
            End If
            rdr.Close()
            con.Close()
            Return myWeight
        End Get
    End Property

    ''' <summary>
    ''' How many aircraft of this type the fleets hold; more examples make repairs at a base cheaper.
    ''' </summary>
    Public ReadOnly Property NumExamples As Integer
        Get
            Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            con.Open()
            Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(FleetId) FROM Fleet WHERE FleetFlightSimType = @type", con)
            cmd.Parameters.AddWithValue("@type", _FlightSimType)
            Dim myCount As Integer = dbv(cmd.ExecuteScalar, 0)
            con.Close()
            Return myCount
        End Get
    End Property

    ''' <summary>
    ''' The SimBrief type code of the aircraft type, "" when it has none.
    ''' </summary>
    Public ReadOnly Property SBType As String
        Get
            Dim con As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            con.Open()
            Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT AircraftSBType FROM Aircraft WHERE AircraftId = @id", con)
            cmd.Parameters.AddWithValue("@id", _AircraftId)
            Dim myType As String = dbv(cmd.ExecuteScalar, "")
            con.Close()
            Return myType
        End Get
    End Property

#End Region

#Region "Public Methods for the Class"

    ''' <summary>
    ''' Writes the aircraft back. ID 0 inserts a new row and takes its id; a new row needs an
    ''' aircraft type, or nothing is written and False comes back.
    ''' </summary>
    Public Function Save() As Boolean

        Dim tmpSQL As String
        If _ID > 0 Then
            tmpSQL = "UPDATE Fleet SET FleetAircraftId = @aircraftId, FleetDesc = @desc, FleetRegistry = @registry, " &
                     "FleetFlightSimAircraft = @simAircraft, FleetFlightSimType = @simType, FleetFlightSimVariation = @simVariation, " &
                     "FleetStatus = @status, FleetLocation = @location, FleetLat = @lat, FleetLon = @lon, FleetElev = @elev, " &
                     "FleetHeading = @heading, FleetCondition = @condition, FleetEndurance = @endurance, FleetCruiseSpeed = @cruiseSpeed, " &
                     "FleetRange = @range, FleetMTOW = @mtow, FleetEmptyWeight = @emptyWeight, FleetFuelType = @fuelType, " &
                     "FleetFuelCapacityLBS = @fuelCapLbs, FleetFuelCapacityUSG = @fuelCapUsg, FleetFuelCurrentLBS = @fuelLbs, " &
                     "FleetFuelCurrentUSG = @fuelUsg, FleetFuelBurnPerHourUSG = @fuelBurn, FleetTotalPax = @totalPax, " &
                     "FleetCargoCapacity = @cargoCap, FleetCurrentCargoCapacity = @currentCargoCap, FleetPilotsRequired = @pilotsRequired, " &
                     "FleetCurrentPilot = @pilot1, FleetCurrentPilot2 = @pilot2, FleetCurrentPilot3 = @pilot3, FleetCurrentPilot4 = @pilot4, " &
                     "FleetInactive = @inactive, FleetConfig = @config, FleetISFLYING = @isFlying, FleetLeased = @leased, " &
                     "FleetMonthlyRental = @rental, FleetMonthlyRentalNextDue = @rentalDue, FleetLeaseDeposit = @deposit, " &
                     "FleetLeasePaidToDate = @leasePaid, FleetInsured = @insured, FleetInsurancePremium = @premium, " &
                     "FleetInsuranceNextDue = @insuranceDue, FleetNumClaims = @claims, FleetPriceNew = @priceNew, " &
                     "FleetPurchaseCost = @purchaseCost, FleetUnavailable = @unavailable, FleetUnavailableUntil = @unavailableUntil, " &
                     "FleetUnavailableReason = @unavailableReason, FleetClassConfig = @classConfig, FleetClass1 = @class1, " &
                     "FleetClass2 = @class2, FleetClass3 = @class3, FleetClass4 = @class4, FleetPersonal = @personal, " &
                     "FleetIsVA = @isVA, FleetVAAircraftId = @vaAircraft, FleetVAAirlineId = @vaAirline, FleetMission = @mission, " &
                     "FleetTimeTo50HourCheck = @time50, FleetTimeTo100HourCheck = @time100, FleetTimeToAnnualCheck = @timeAnnual, " &
                     "FleetFail = @fail, FleetImage = @image WHERE FleetId = @id"
        Else
            If _AircraftId = 0 Then Return False
            ' A new row also starts on no route and titles its configuration after the sim aircraft.
            tmpSQL = "INSERT INTO Fleet (FleetAircraftId, FleetDesc, FleetRegistry, FleetFlightSimAircraft, FleetFlightSimType, " &
                     "FleetFlightSimVariation, FleetStatus, FleetLocation, FleetLat, FleetLon, FleetElev, FleetHeading, FleetCondition, " &
                     "FleetEndurance, FleetCruiseSpeed, FleetRange, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityLBS, " &
                     "FleetFuelCapacityUSG, FleetFuelCurrentLBS, FleetFuelCurrentUSG, FleetFuelBurnPerHourUSG, FleetTotalPax, " &
                     "FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetCurrentPilot, FleetCurrentPilot2, " &
                     "FleetCurrentPilot3, FleetCurrentPilot4, FleetInactive, FleetConfig, FleetISFLYING, FleetLeased, FleetMonthlyRental, " &
                     "FleetMonthlyRentalNextDue, FleetLeaseDeposit, FleetLeasePaidToDate, FleetInsured, FleetInsurancePremium, " &
                     "FleetInsuranceNextDue, FleetNumClaims, FleetPriceNew, FleetPurchaseCost, FleetUnavailable, FleetUnavailableUntil, " &
                     "FleetUnavailableReason, FleetClassConfig, FleetClass1, FleetClass2, FleetClass3, FleetClass4, FleetPersonal, " &
                     "FleetIsVA, FleetVAAircraftId, FleetVAAirlineId, FleetMission, FleetTimeTo50HourCheck, FleetTimeTo100HourCheck, " &
                     "FleetTimeToAnnualCheck, FleetFail, FleetImage, FleetCurrentRoute, FleetConfigTitle) VALUES " &
                     "(@aircraftId, @desc, @registry, @simAircraft, @simType, @simVariation, @status, @location, @lat, @lon, @elev, " &
                     "@heading, @condition, @endurance, @cruiseSpeed, @range, @mtow, @emptyWeight, @fuelType, @fuelCapLbs, @fuelCapUsg, " &
                     "@fuelLbs, @fuelUsg, @fuelBurn, @totalPax, @cargoCap, @currentCargoCap, @pilotsRequired, @pilot1, @pilot2, @pilot3, " &
                     "@pilot4, @inactive, @config, @isFlying, @leased, @rental, @rentalDue, @deposit, @leasePaid, @insured, @premium, " &
                     "@insuranceDue, @claims, @priceNew, @purchaseCost, @unavailable, @unavailableUntil, @unavailableReason, " &
                     "@classConfig, @class1, @class2, @class3, @class4, @personal, @isVA, @vaAircraft, @vaAirline, @mission, @time50, " &
                     "@time100, @timeAnnual, @fail, @image, 0, @simAircraft)"
        End If

        Dim tmpConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        tmpConn.Open()
        Dim tmpCmd As New Devart.Data.SQLite.SQLiteCommand(tmpSQL, tmpConn)
        With tmpCmd.Parameters
            .AddWithValue("@aircraftId", _AircraftId)
            .AddWithValue("@desc", _Desc)
            .AddWithValue("@registry", _Registry)
            .AddWithValue("@simAircraft", _FlightSimAircraft)
            .AddWithValue("@simType", _FlightSimType)
            .AddWithValue("@simVariation", _FlightSimVariation)
            .AddWithValue("@status", _Status)
            .AddWithValue("@location", _Location)
            .AddWithValue("@lat", _Lat)
            .AddWithValue("@lon", _Lon)
            .AddWithValue("@elev", _Elev)
            .AddWithValue("@heading", _Heading)
            .AddWithValue("@condition", _Condition)
            .AddWithValue("@endurance", _Endurance)
            .AddWithValue("@cruiseSpeed", _CruiseSpeed)
            .AddWithValue("@range", _Range)
            .AddWithValue("@mtow", _MTOW)
            .AddWithValue("@emptyWeight", _EmptyWeight)
            .AddWithValue("@fuelType", _FuelType)
            .AddWithValue("@fuelCapLbs", _FuelCapacityLBS)
            .AddWithValue("@fuelCapUsg", _FuelCapacityUSG)
            .AddWithValue("@fuelLbs", _FuelCurrentLBS)
            .AddWithValue("@fuelUsg", _FuelCurrentUSG)
            .AddWithValue("@fuelBurn", _FuelBurnPerHourUSG)
            .AddWithValue("@totalPax", _TotalPax)
            .AddWithValue("@cargoCap", _CargoCapacity)
            .AddWithValue("@currentCargoCap", _CurrentCargoCapacity)
            .AddWithValue("@pilotsRequired", _PilotsRequired)
            .AddWithValue("@pilot1", _CurrentPilot)
            .AddWithValue("@pilot2", _CurrentPilot2)
            .AddWithValue("@pilot3", _CurrentPilot3)
            .AddWithValue("@pilot4", _CurrentPilot4)
            .AddWithValue("@inactive", _Inactive)
            .AddWithValue("@config", _Config)
            .AddWithValue("@isFlying", _IsFlying)
            .AddWithValue("@leased", _Leased)
            .AddWithValue("@rental", _MonthlyRental)
            .AddWithValue("@rentalDue", _MonthlyRentalNextDue)
            .AddWithValue("@deposit", _LeaseDeposit)
            .AddWithValue("@leasePaid", _LeasePaidToDate)
            .AddWithValue("@insured", _Insured)
            .AddWithValue("@premium", _InsurancePremium)
            .AddWithValue("@insuranceDue", _InsuranceNextDue)
            .AddWithValue("@claims", _NumClaims)
            .AddWithValue("@priceNew", _PriceNew)
            .AddWithValue("@purchaseCost", _PurchaseCost)
            .AddWithValue("@unavailable", _Unavailable)
            .AddWithValue("@unavailableUntil", _UnavailableUntil)
            .AddWithValue("@unavailableReason", _UnavailableReason)
            .AddWithValue("@classConfig", _SeatClassConfig)
            .AddWithValue("@class1", _SeatClass1)
            .AddWithValue("@class2", _SeatClass2)
            .AddWithValue("@class3", _SeatClass3)
            .AddWithValue("@class4", _SeatClass4)
            .AddWithValue("@personal", _IsPersonal)
            .AddWithValue("@isVA", _IsVA)
            .AddWithValue("@vaAircraft", _VAAircraftID)
            .AddWithValue("@vaAirline", _VAAirlineID)
            .AddWithValue("@mission", _Mission)
            .AddWithValue("@time50", _TimeTo50HourCheck)
            .AddWithValue("@time100", _TimeTo100HourCheck)
            .AddWithValue("@timeAnnual", _TimeToAnnualCheck)
            .AddWithValue("@fail", FailArray)
            If _Image IsNot Nothing Then
                .Add(ImageToBlob("@image", _Image))
            ElseIf _ImageBlob IsNot Nothing Then
                .AddWithValue("@image", _ImageBlob)
            Else
                .AddWithValue("@image", DBNull.Value)
            End If
            .AddWithValue("@id", _ID)
        End With
        tmpCmd.ExecuteNonQuery()

        If _ID = 0 Then
            ' The row id of the insert is read on the same connection.
            Dim tmpCmd2 As New Devart.Data.SQLite.SQLiteCommand("SELECT last_insert_rowid()", tmpConn)
            _ID = CInt(tmpCmd2.ExecuteScalar)
        End If

        tmpConn.Close()
        Return True

    End Function

    ''' <summary>
    ''' Removes the aircraft from the fleet, with the cargo and passengers it carries. With
    ''' RefreshScreens the open fleet and personal screens are reloaded.
    ''' </summary>
    Public Function Delete(ByVal RefreshScreens As Boolean) As Boolean
        If _ID = 0 Then Return False

        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM FleetCargo WHERE FleetCargoFleetId = @id", con)
        cmd.Parameters.AddWithValue("@id", _ID)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM FleetPax WHERE FleetPaxFleetId = @id"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM Fleet WHERE FleetId = @id"
        cmd.ExecuteNonQuery()
        con.Close()

        If RefreshScreens Then
            If isMyFleetOpen Then myFleetFrm.populate_fleet_Grid()
            If isMyPersonalOpen Then myPersonalFrm.populate_fleet()
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sets one system's failure level (see failure). Saved by Save.
    ''' </summary>
    Public Sub set_failure(ByVal index As Integer, ByVal level As Integer)
        If index < 0 Then Exit Sub
        If index > failure.Length - 1 Then ReDim Preserve failure(index)
        failure(index) = level
    End Sub

    ''' <summary>
    ''' 1 when the system has failed (at any level), 0 when it works.
    ''' </summary>
    Public Function check_failure(ByVal index As Integer) As Integer
        If index >= 0 And index < failure.Length Then
            If failure(index) <> 0 Then Return 1
        End If
        Return 0
    End Function

    Public Function check_Aircraft_has_failures() As Boolean
        For Each myLevel As Integer In failure
            If myLevel <> 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The repair price multiplier of the aircraft's size category (1 to 6 by MTOW).
    ''' </summary>
    Public Function Aircraft_Category_Multiplier() As Integer
        Return get_cat_for_MTOW(_MTOW)
    End Function

    Public Function get_Aircraft_Category_Multiplier() As Integer
        Return Aircraft_Category_Multiplier()
    End Function

    ''' <summary>
    ''' Sets the fuel on board from a weight in lbs, with the gallons to match: 6 lbs per USG for
    ''' 100LL (fuel type 1), 6.7 for Jet A. Saved by Save.
    ''' </summary>
    Public Sub setFuelAmount(ByVal Lbs As Double)
        If Lbs < 0 Then Lbs = 0
        _FuelCurrentLBS = Lbs
        If _FuelType = FuelTypeEnum.AvGas Then
            _FuelCurrentUSG = Lbs / 6
        Else
            _FuelCurrentUSG = Lbs / 6.7
        End If
    End Sub

    ''' <summary>
    ''' Minutes to fly from one airport to the other at cruise speed, times Factor. With no cruise
    ''' speed recorded, the nominal speed for the MTOW is used.
    ''' </summary>
    Public Function getFlightDuration_Mins(ByVal FromICAO As String, ByVal ToICAO As String, ByVal Factor As Double) As Integer
        Dim mySpeed As Double = _CruiseSpeed
        If mySpeed <= 0 Then mySpeed = get_nominalSpeed_for_MTOW(_MTOW)
        Return CInt(AirportDistance(FromICAO, ToICAO) / mySpeed * 60 * Factor)
    End Function

    ''' <summary>
    ''' Counts a visit to an airport in the Visit table.
    ''' </summary>
    Public Function AddVisit(ByVal ICAO As String) As Boolean
        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Visit SET VisitNumber = (VisitNumber + 1), VisitLastDate = @date WHERE VisitICAO = @icao", con)
        cmd.Parameters.AddWithValue("@date", Now)
        cmd.Parameters.AddWithValue("@icao", ICAO)
        If cmd.ExecuteNonQuery() = 0 Then
            cmd.CommandText = "INSERT INTO Visit (VisitICAO, VisitNumber, VisitLastDate) VALUES (@icao, 1, @date)"
            cmd.ExecuteNonQuery()
        End If
        con.Close()
        Return True
    End Function

    ''' <summary>
    ''' Before the player flies: an overdue check must be carried out first. Returns True when no
    ''' check is due or the due check was done.
    ''' </summary>
    Public Function Check_Maintenance() As Boolean
        Dim myDue As Integer = Check_Maintenance_AI()
        If myDue = 0 Then Return True

        XtraMessageBox.Show("The " & check_name(myDue) & " on " & _Desc & " is due!  It must be carried out before this aircraft can fly.", "Maintenance Due!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return do_check(myDue)
    End Function

    ''' <summary>
    ''' The most thorough check that is due: 3 (C check, annual), 2 (B check, 100 hours),
    ''' 1 (A check, 50 hours) or 0 for none.
    ''' </summary>
    Public Function Check_Maintenance_AI() As Integer
        If _TimeToAnnualCheck <= 0 Then Return 3
        If _TimeTo100HourCheck <= 0 Then Return 2
        If _TimeTo50HourCheck <= 0 Then Return 1
        Return 0
    End Function

    ''' <summary>
    ''' A check: 0.2% of the purchase cost, resets the 50-hour counter.
    ''' </summary>
    Public Function A_Check() As Boolean
        Return do_check(1)
    End Function

    ''' <summary>
    ''' B check: 0.5% of the purchase cost, resets the 100 and 50-hour counters.
    ''' </summary>
    Public Function B_Check() As Boolean
        Return do_check(2)
    End Function

    ''' <summary>
    ''' C check: 0.8% of the purchase cost, resets the annual, 100 and 50-hour counters.
    ''' </summary>
    Public Function C_Check() As Boolean
        Return do_check(3)
    End Function

    ''' <summary>
    ''' Makes sure a passenger aircraft has a seating layout: with no seats laid out, all of them
    ''' become economy. Returns True when the cabin has seats.
    ''' </summary>
    Public Function Check_Pax(ByVal isSilent As Boolean) As Boolean
        If _Config <> 2 Then Return False
        If _SeatClass1 + _SeatClass2 + _SeatClass3 + _SeatClass4 > 0 Then Return True
        If _TotalPax <= 0 Then Return False

        _SeatClassConfig = 0
        _SeatClass1 = 0
        _SeatClass2 = 0
        _SeatClass3 = 0
        _SeatClass4 = _TotalPax
        fleet_set_pax(_ID, 0, 0, 0, _TotalPax, 0)
        If Not isSilent Then
            XtraMessageBox.Show(_Desc & " had no seating layout, so all " & _TotalPax.ToString & " seats are set up as Economy.", "Seating Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return True
    End Function

    ''' <summary>
    ''' True (a fault) when the seats laid out in the classes are more than the cabin holds.
    ''' </summary>
    Public Function Check_Pax_Ratio(ByVal isSilent As Boolean) As Boolean
        Dim mySeats As Integer = _SeatClass1 + _SeatClass2 + _SeatClass3 + _SeatClass4
        If mySeats <= _TotalPax Then Return False
        If Not isSilent Then
            XtraMessageBox.Show("The seating layout of " & _Desc & " has " & mySeats.ToString & " seats, but the aircraft only holds " & _TotalPax.ToString & "!  Change the seating first.", "Seating Layout Too Large!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        Return True
    End Function

    ''' <summary>
    ''' True when any passenger sector is scheduled for this aircraft.
    ''' </summary>
    Public Function hasSector() As Boolean
        Return count_rows("SELECT COUNT(*) FROM Sector WHERE SectorFleetId = @id") > 0
    End Function

    Public Function hasCargo() As Boolean
        Return Fleet_Get_Cargo_Onboard(_ID) > 0
    End Function

    Public Function hasPax() As Boolean
        Return count_rows("SELECT COUNT(*) FROM FleetPax WHERE FleetPaxFleetId = @id") > 0
    End Function

    ''' <summary>
    ''' True when a cargo job is assigned to an AI pilot in this aircraft.
    ''' </summary>
    Public Function hasAIJob() As Boolean
        Return count_rows("SELECT COUNT(*) FROM AI_Job WHERE AI_Job_FleetId = @id") > 0
    End Function

    ''' <summary>
    ''' True when an AI task (a leg, a check, a repair) uses this aircraft.
    ''' </summary>
    Public Function hasAITask() As Boolean
        Return count_rows("SELECT COUNT(*) FROM AI_Task WHERE AI_TaskFleet = @id") > 0
    End Function

    ''' <summary>
    ''' The cargo on board as text, "quantity description" items joined by commas.
    ''' </summary>
    Public Function CargoOnBoard() As String
        Dim myItems As New List(Of String)
        For Each myItem As CargoItems In CargoOnBoard_As_Array()
            myItems.Add(myItem.CargoQuantity.ToString & " " & myItem.CargoTypeDesc)
        Next
        Return String.Join(", ", myItems)
    End Function

    ''' <summary>
    ''' One entry per FleetCargo row of this aircraft; an empty array when nothing is on board.
    ''' </summary>
    Friend Function CargoOnBoard_As_Array() As CargoItems()
        Dim myItems As New List(Of CargoItems)
        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @id", con)
        cmd.Parameters.AddWithValue("@id", _ID)
        Dim rdr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        While rdr.Read()
            Dim myItem As New CargoItems
            myItem.CargoId = rdr("FleetCargoId")
            myItem.CargoICAO = _Location
            myItem.CargoFromICAO = dbv(rdr("FleetCargoFromICAO"), "")
            myItem.CargoToICAO = dbv(rdr("FleetCargoToICAO"), "")
            myItem.CargoQuantity = dbv(rdr("FleetCargoQuantity"), 0)
            myItem.CargoType = dbv(rdr("FleetCargoCommodId"), 0)
            myItem.CargoJobId = dbv(rdr("FleetCargoJobId"), 0)
            myItem.CargoMissionId = dbv(rdr("FleetCargoMissionId"), 0)
            myItem.CargoVAJobId = dbv(rdr("FleetCargoVAJobId"), 0)
            myItem.CargoCondition = dbv(rdr("FleetCargoCondition"), 0)
            myItem.TimeElapsed = dbv(rdr("FleetCargoTimeElapsed"), 0)
            myItem.CargoOtherId = dbv(rdr("FleetCargoOtherId"), 0)
            ' Parts (1001) and VA cargo carry their own description; other cargo is named by its
            ' commodity.
            If myItem.CargoType = 1001 Or myItem.CargoVAJobId > 0 Then
                myItem.CargoTypeDesc = dbv(rdr("FleetCargoCommodDesc"), "")
            Else
                Dim myCommod As New Commod(myItem.CargoType, "")
                myItem.CargoTypeDesc = myCommod.Desc
            End If
            myItems.Add(myItem)
        End While
        rdr.Close()
        con.Close()
        Return myItems.ToArray()
    End Function

    ''' <summary>
    ''' Takes every passenger group off the aircraft where it stands. Unless isSilent, each group
    ''' is asked about (PAX_do_disembark in Module_PaxOps); silently, each group costs the same
    ''' 2 points of reputation without a question. Returns True when no passengers are left.
    ''' </summary>
    Public Function PAX_do_disembark(ByVal isSilent As Boolean) As Boolean
        Dim myGroups As New List(Of Integer)
        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT FleetPaxId FROM FleetPax WHERE FleetPaxFleetId = @id", con)
        cmd.Parameters.AddWithValue("@id", _ID)
        Dim rdr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        While rdr.Read()
            myGroups.Add(rdr("FleetPaxId"))
        End While
        rdr.Close()
        con.Close()

        For Each myGroupId As Integer In myGroups
            If isSilent Then
                Dim myPaxGroup As New clsFleetPax(myGroupId)
                Dim myPaxSat As New clsPaxSat
                myPaxSat.Value = 0
                myPaxSat.Timestamp = Now
                myPaxSat.Save()
                Company_add_rep(-2, 2, Now, "", "Disembark " & CType(myPaxGroup.PaxTotal, String) & " Pax at " & _Location & " rather than " & myPaxGroup.ToICAO, False)
                delete_pax_group(myGroupId)
            Else
                Module_PaxOps.PAX_do_disembark(myGroupId)
            End If
        Next

        Return Not hasPax()
    End Function

    ''' <summary>
    ''' Drops every passenger group from the aircraft without any penalty (a flight that was not
    ''' started).
    ''' </summary>
    Public Function Remove_Pax() As Boolean
        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM FleetPax WHERE FleetPaxFleetId = @id", con)
        cmd.Parameters.AddWithValue("@id", _ID)
        cmd.ExecuteNonQuery()
        con.Close()
        Return True
    End Function

    ''' <summary>
    ''' Landing damage of an AI flight. The pilot's damage rating (PDamage) is the percent chance
    ''' of a hard landing, which costs 1 to 9 points of condition, less with the PSA3 skill. Sets
    ''' Condition (saved by Save) and returns the damage.
    ''' </summary>
    Public Function ConditionAndLandingDamage(ByVal PilotId As Integer, ByVal ICAO As String, ByVal myTime As Date) As Integer
        Dim myPilot As New Pilot(PilotId)
        Dim myDamage As Integer = 0
        If fn_getRandom(0, 100) < myPilot.PDamage Then
            myDamage = CInt(fn_getRandom(1, 10) * myPilot.GetSkillMod("PSA3", True, False))
        End If
        If myDamage > 0 Then
            _Condition -= myDamage
            If _Condition < 0 Then _Condition = 0
            ai_add_log(PilotId, ICAO, "Hard landing at " & ICAO & " in " & _Desc & ", " & myDamage.ToString & "% damage", myTime)
        End If
        Return myDamage
    End Function

    ''' <summary>
    ''' Pays the fine of an impounded aircraft (20% of its purchase cost) and releases it.
    ''' </summary>
    Public Function pay_fine() As Boolean
        If Microsoft.VisualBasic.Left(_Status, 9) <> "Impounded" Then
            XtraMessageBox.Show("This aircraft is not impounded!", "No Fine to Pay", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        Dim myFine As Double = CInt(value_basis() * 0.2)
        If XtraMessageBox.Show("Pay the fine of " & FormatCurrency(myFine, 0) & " to release " & _Desc & "?", "Pay Fine?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Return False
        End If
        If Not charge_owner(myFine, 1, "Fine to release " & _Desc & " at " & _Location) Then Return False

        _Unavailable = False
        _UnavailableUntil = Now
        _UnavailableReason = ""
        _Status = "Idle"
        Save()
        XtraMessageBox.Show(_Desc & " has been released!", "Fine Paid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function

    ''' <summary>
    ''' Sells an owned aircraft for half its purchase cost scaled by condition, or hands a leased
    ''' one back, returning the deposit scaled by condition. The money goes to the owner (personal
    ''' or company account) and the aircraft leaves the fleet. Refused in flight, for VA aircraft,
    ''' when impounded, with a load on board, with AI work or with passenger sectors.
    ''' </summary>
    Public Function Sell() As Boolean
        Dim myRefusal As String = ""
        If _IsFlying Then
            myRefusal = "This aircraft is currently in flight!"
        ElseIf _IsVA Then
            myRefusal = "VA aircraft are booked in or sold from the VA Fleet!"
        ElseIf Microsoft.VisualBasic.Left(_Status, 9) = "Impounded" Then
            myRefusal = "This aircraft is impounded!  Pay the fine first."
        ElseIf hasCargo() Or hasPax() Then
            myRefusal = "This aircraft has Cargo, Passengers or both onboard!  Offload first!"
        ElseIf hasAIJob() Or hasAITask() Then
            myRefusal = "This aircraft has tasks or cargo jobs assigned to it!"
        ElseIf hasSector() Then
            myRefusal = "This aircraft is assigned to Passenger Routes!"
        End If
        If myRefusal <> "" Then
            XtraMessageBox.Show(myRefusal, "Cannot Sell Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        Dim myAmount As Double
        Dim myText As String
        If _Leased Then
            myAmount = Math.Round(_LeaseDeposit / 100 * _Condition)
            myText = "End the lease on " & _Desc & " at " & _Location & "?" & vbCrLf & vbCrLf & "You will get back " & FormatCurrency(myAmount, 0) & " of the deposit."
        Else
            myAmount = Math.Round(value_basis() / 2 / 100 * _Condition)
            myText = "Do you really want to sell " & _Desc & " at " & _Location & "?" & vbCrLf & vbCrLf & "You will receive " & FormatCurrency(myAmount, 0) & " for the aircraft."
        End If
        If XtraMessageBox.Show(myText, "Sell Aircraft?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Return False
        End If

        If _Leased Then
            myText = "End Lease: " & _Desc & " at " & _Location
        Else
            myText = "Sold Aircraft: " & _Desc & " at " & _Location
        End If
        If _IsPersonal Then
            player_add_cash(myAmount)
            Personal_finance_add_entry(myAmount, 3, myText, Now, 1, 0)
        Else
            Company_Add_Cash(myAmount)
            finance_add_entry(myAmount, 3, myText, Now, 0, False, 1)
        End If

        Delete(False)
        Fn_play_Sound("cashregister")
        XtraMessageBox.Show(myText, "Aircraft Sold", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function

    ''' <summary>
    ''' Hands a VA aircraft booked out to the player back to the VA: the server is told, and on its
    ''' "OK" the local copy leaves the fleet. Refused in flight or with a load on board.
    ''' </summary>
    Public Function BookIn() As Boolean
        If Not _IsVA Or _VAAircraftID = 0 Then Return False
        If _IsFlying Or hasCargo() Or hasPax() Then
            XtraMessageBox.Show("The aircraft must be on the ground with no Cargo or Passengers onboard to book it in!", "Cannot Book In!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        Dim myPlayer As New Player
        ' Fields go in the order company ID, email, password, VA aircraft ID, condition, location.
        Dim myStr As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" &
                              _VAAircraftID.ToString & ";" & _Condition.ToString & ";" & _Location & ";"
        Dim myResult As String = post_text_to_web(VAURL & "VA/POST/BookIn.aspx", myStr)
        If myResult <> "OK" Then Return False

        Delete(False)
        Return True
    End Function

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' A column's value, or the fallback when it is NULL.
    ''' </summary>
    Private Shared Function dbv(ByVal value As Object, ByVal fallback As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return fallback
        Return value
    End Function

    ''' <summary>
    ''' Runs a COUNT query that takes this aircraft's id as @id.
    ''' </summary>
    Private Function count_rows(ByVal sql As String) As Integer
        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand(sql, con)
        cmd.Parameters.AddWithValue("@id", _ID)
        Dim myCount As Integer = dbv(cmd.ExecuteScalar, 0)
        con.Close()
        Return myCount
    End Function

    Private Sub delete_pax_group(ByVal FleetPaxId As Integer)
        Dim con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM FleetPax WHERE FleetPaxId = @id", con)
        cmd.Parameters.AddWithValue("@id", FleetPaxId)
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    ''' <summary>
    ''' What the aircraft is valued at: its purchase cost, or its new price when it has none (a
    ''' leased aircraft).
    ''' </summary>
    Private Function value_basis() As Double
        If _PurchaseCost > 0 Then Return _PurchaseCost
        Return _PriceNew
    End Function

    Private Function check_name(ByVal checkType As Integer) As String
        Select Case checkType
            Case 1
                Return "A Check (50 hour)"
            Case 2
                Return "B Check (100 hour)"
            Case Else
                Return "C Check (annual)"
        End Select
    End Function

    ''' <summary>
    ''' Carries out check 1 (A), 2 (B) or 3 (C) after the owner agrees to the price, the same
    ''' prices as the AI pays in AI_Maintenance: 0.2%, 0.5% or 0.8% of the purchase cost. A check
    ''' resets its own counter and those of the smaller checks.
    ''' </summary>
    Private Function do_check(ByVal checkType As Integer) As Boolean
        If _IsFlying Then
            XtraMessageBox.Show("This aircraft is currently in flight!", "Aircraft In-Flight!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        Dim myRate As Double
        Select Case checkType
            Case 1
                myRate = 0.002
            Case 2
                myRate = 0.005
            Case Else
                myRate = 0.008
        End Select
        Dim myCost As Double = Math.Round(value_basis() * myRate)

        If XtraMessageBox.Show("Carry out the " & check_name(checkType) & " on " & _Desc & " at " & _Location & " for " & FormatCurrency(myCost, 0) & "?", "Maintenance Check?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Return False
        End If
        If Not charge_owner(myCost, 17, Microsoft.VisualBasic.Left(check_name(checkType), 7) & " - " & _Desc & ", " & _Location) Then Return False

        _TimeTo50HourCheck = 50
        If checkType >= 2 Then _TimeTo100HourCheck = 100
        If checkType >= 3 Then _TimeToAnnualCheck = 300
        Save()
        XtraMessageBox.Show(check_name(checkType) & " completed!", "Maintenance Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function

    ''' <summary>
    ''' Takes an amount from the owner's account (personal or company) with a ledger entry of the
    ''' given type. False, with a message, when the owner cannot afford it.
    ''' </summary>
    Private Function charge_owner(ByVal amount As Double, ByVal ledgerType As Integer, ByVal description As String) As Boolean
        If _IsPersonal Then
            If Not Player_Can_Afford(amount, False) Then
                XtraMessageBox.Show("You do not have sufficient funds in your Personal account!", "Insufficent Funds!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
            player_deduct_cash(amount)
            Personal_finance_add_entry(amount * -1, ledgerType, description, Now, 1, 0)
        Else
            If Not Company_Can_Afford(amount) Then
                XtraMessageBox.Show("You do not have sufficient funds in the Company account!", "Insufficent Funds!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
            Company_Deduct_Cash(amount)
            finance_add_entry(amount * -1, ledgerType, description, Now, 0, False, 1)
        End If
        Return True
    End Function

#End Region

End Class
