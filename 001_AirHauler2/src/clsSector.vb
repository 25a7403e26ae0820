''' <summary>
''' One scheduled passenger flight of the weekly timetable (the Sector table in the company save).
''' Times are minutes from Monday 00:00 (DepartMins, ArrivalMins); DepartDay is 1 (Monday) to 7.
''' A sector is flown by its assigned crew (Pending, then In Flight) or by the player (Flown, its
''' takings held in FlyNowIncome), and Process settles it once it has arrived.
''' </summary>
Public Class clsSector
    Private _ID As Integer
    Private _Ident As String = ""
    Private _FleetId As Integer
    Private _FleetDesc As String = ""
    Private _FromICAO As String = ""
    Private _ToICAO As String = ""
    Private _DepartDay As Integer
    Private _DepartMins As Integer
    Private _ArrivalMins As Integer
    Private _FlightTime As Integer
    Private _Status As String = "Pending"
    Private _LastProcessed As Date
    Private _SectorCrewNumReq As Integer
    Private _SectorCrewId_1 As Integer
    Private _SectorCrewId_2 As Integer
    Private _SectorCrewId_3 As Integer
    Private _SectorCrewId_4 As Integer
    Private _CrewName() As String = {"", "", "", ""}
    Private _PriceEcon As Double
    Private _PricePrem As Double
    Private _PriceBus As Double
    Private _PriceFirst As Double
    Private _FlyNowIncome As Double

    Public Sub New()
        'blank constructor, for a new sector that Save inserts
    End Sub

    ''' <summary>
    ''' Loads the sector by SectorId. With no such row ID stays 0.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Sector WHERE SectorId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", id)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            myReader.Read()

            _ID = CInt(myReader("SectorId"))
            _Ident = myReader("SectorIdent").ToString
            If IsDBNull(myReader("SectorFleetId")) = False Then _FleetId = CInt(myReader("SectorFleetId"))
            _FleetDesc = myReader("SectorFleetDesc").ToString
            _FromICAO = myReader("SectorFromICAO").ToString
            _ToICAO = myReader("SectorToICAO").ToString
            If IsDBNull(myReader("SectorDepartDay")) = False Then _DepartDay = CInt(myReader("SectorDepartDay"))
            If IsDBNull(myReader("SectorDepartMins")) = False Then _DepartMins = CInt(myReader("SectorDepartMins"))
            If IsDBNull(myReader("SectorArrivalMins")) = False Then _ArrivalMins = CInt(myReader("SectorArrivalMins"))
            If IsDBNull(myReader("SectorFlightTime")) = False Then _FlightTime = CInt(myReader("SectorFlightTime"))
            _Status = myReader("SectorStatus").ToString
            If IsDBNull(myReader("SectorLastProcessed")) = False Then _LastProcessed = CDate(myReader("SectorLastProcessed"))
            If IsDBNull(myReader("SectorCrewNumReq")) = False Then _SectorCrewNumReq = CInt(myReader("SectorCrewNumReq"))
            If IsDBNull(myReader("SectorCrewId_1")) = False Then _SectorCrewId_1 = CInt(myReader("SectorCrewId_1"))
            If IsDBNull(myReader("SectorCrewId_2")) = False Then _SectorCrewId_2 = CInt(myReader("SectorCrewId_2"))
            If IsDBNull(myReader("SectorCrewId_3")) = False Then _SectorCrewId_3 = CInt(myReader("SectorCrewId_3"))
            If IsDBNull(myReader("SectorCrewId_4")) = False Then _SectorCrewId_4 = CInt(myReader("SectorCrewId_4"))
            For i As Integer = 0 To 3
                _CrewName(i) = myReader("SectorCrewName_" & (i + 1).ToString).ToString
            Next
            If IsDBNull(myReader("SectorPriceEcon")) = False Then _PriceEcon = CDbl(myReader("SectorPriceEcon"))
            If IsDBNull(myReader("SectorPricePrem")) = False Then _PricePrem = CDbl(myReader("SectorPricePrem"))
            If IsDBNull(myReader("SectorPriceBus")) = False Then _PriceBus = CDbl(myReader("SectorPriceBus"))
            If IsDBNull(myReader("SectorPriceFirst")) = False Then _PriceFirst = CDbl(myReader("SectorPriceFirst"))
            If IsDBNull(myReader("SectorFlyNowIncome")) = False Then _FlyNowIncome = CDbl(myReader("SectorFlyNowIncome"))
        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

#Region "Properties"
    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    ''' <summary>
    ''' The flight number, the airline id and the padded sector id ("ABC0007").
    ''' </summary>
    Public Property Ident() As String
        Get
            Return _Ident
        End Get
        Set(value As String)
            _Ident = value
        End Set
    End Property

    Public Property FleetId() As Integer
        Get
            Return _FleetId
        End Get
        Set(value As Integer)
            _FleetId = value
        End Set
    End Property

    Public Property FleetDesc() As String
        Get
            Return _FleetDesc
        End Get
        Set(value As String)
            _FleetDesc = value
        End Set
    End Property

    Public Property FromICAO() As String
        Get
            Return _FromICAO
        End Get
        Set(value As String)
            _FromICAO = value
        End Set
    End Property

    Public Property ToICAO() As String
        Get
            Return _ToICAO
        End Get
        Set(value As String)
            _ToICAO = value
        End Set
    End Property

    Public Property DepartDay() As Integer
        Get
            Return _DepartDay
        End Get
        Set(value As Integer)
            _DepartDay = value
        End Set
    End Property

    Public Property DepartMins() As Integer
        Get
            Return _DepartMins
        End Get
        Set(value As Integer)
            _DepartMins = value
        End Set
    End Property

    Public Property ArrivalMins() As Integer
        Get
            Return _ArrivalMins
        End Get
        Set(value As Integer)
            _ArrivalMins = value
        End Set
    End Property

    ''' <summary>
    ''' Minutes, ArrivalMins minus DepartMins.
    ''' </summary>
    Public Property FlightTime() As Integer
        Get
            Return _FlightTime
        End Get
        Set(value As Integer)
            _FlightTime = value
        End Set
    End Property

    ''' <summary>
    ''' Pending, In Flight, Flown (by the player), Completed, No Crew, Sequence or Conflict.
    ''' </summary>
    Public Property Status() As String
        Get
            Return _Status
        End Get
        Set(value As String)
            _Status = value
        End Set
    End Property

    Public Property LastProcessed() As Date
        Get
            Return _LastProcessed
        End Get
        Set(value As Date)
            _LastProcessed = value
        End Set
    End Property

    Public ReadOnly Property SectorCrewNumReq() As Integer
        Get
            Return _SectorCrewNumReq
        End Get
    End Property

    Public ReadOnly Property SectorCrewId_1() As Integer
        Get
            Return _SectorCrewId_1
        End Get
    End Property

    Public ReadOnly Property SectorCrewId_2() As Integer
        Get
            Return _SectorCrewId_2
        End Get
    End Property

    Public ReadOnly Property SectorCrewId_3() As Integer
        Get
            Return _SectorCrewId_3
        End Get
    End Property

    Public ReadOnly Property SectorCrewId_4() As Integer
        Get
            Return _SectorCrewId_4
        End Get
    End Property

    ''' <summary>
    ''' Ticket prices per class, set in the sector's details.
    ''' </summary>
    Public ReadOnly Property PriceEcon() As Double
        Get
            Return _PriceEcon
        End Get
    End Property

    Public ReadOnly Property PricePrem() As Double
        Get
            Return _PricePrem
        End Get
    End Property

    Public ReadOnly Property PriceBus() As Double
        Get
            Return _PriceBus
        End Get
    End Property

    Public ReadOnly Property PriceFirst() As Double
        Get
            Return _PriceFirst
        End Get
    End Property

    ''' <summary>
    ''' Ticket takings of the player's own flight of this sector, booked when it is processed.
    ''' </summary>
    Public Property FlyNowIncome() As Double
        Get
            Return _FlyNowIncome
        End Get
        Set(value As Double)
            _FlyNowIncome = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' An ID above 0 updates that row; 0 inserts a new sector and adopts the new rowid. Crew
    ''' columns are written by the crewing code, not here.
    ''' </summary>
    Public Function Save() As Boolean
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        If _ID > 0 Then
            myCommand.CommandText = "UPDATE Sector SET SectorIdent = @ident, SectorFleetId = @fleetId, SectorFleetDesc = @fleetDesc, SectorFromICAO = @from, SectorToICAO = @to, SectorDepartDay = @day, SectorDepartMins = @depart, SectorArrivalMins = @arrive, SectorFlightTime = @flightTime, SectorStatus = @status, SectorLastProcessed = @lastProcessed, SectorFlyNowIncome = @flyNowIncome WHERE SectorId = @id"
            myCommand.Parameters.AddWithValue("@id", _ID)
        Else
            myCommand.CommandText = "INSERT INTO Sector (SectorIdent, SectorFleetId, SectorFleetDesc, SectorFromICAO, SectorToICAO, SectorDepartDay, SectorDepartMins, SectorArrivalMins, SectorFlightTime, SectorStatus, SectorLastProcessed, SectorFlyNowIncome) VALUES (@ident, @fleetId, @fleetDesc, @from, @to, @day, @depart, @arrive, @flightTime, @status, @lastProcessed, @flyNowIncome)"
        End If

        With myCommand.Parameters
            .AddWithValue("@ident", _Ident)
            .AddWithValue("@fleetId", _FleetId)
            .AddWithValue("@fleetDesc", _FleetDesc)
            .AddWithValue("@from", _FromICAO)
            .AddWithValue("@to", _ToICAO)
            .AddWithValue("@day", _DepartDay)
            .AddWithValue("@depart", _DepartMins)
            .AddWithValue("@arrive", _ArrivalMins)
            .AddWithValue("@flightTime", _FlightTime)
            .AddWithValue("@status", _Status)
            .AddWithValue("@lastProcessed", _LastProcessed)
            .AddWithValue("@flyNowIncome", _FlyNowIncome)
        End With
        myCommand.ExecuteNonQuery()

        If _ID = 0 Then
            myCommand.Parameters.Clear()
            myCommand.CommandText = "SELECT last_insert_rowid()"
            _ID = CInt(myCommand.ExecuteScalar())
        End If

        myConnection.Close()
        myConnection = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Settles the sector's flight on the day of processDate (its departure, or the time the
    ''' arrival was noticed) and marks it Completed with LastProcessed = processDate.
    ''' A sector the player flew (Flown) books the takings the tracker kept in FlyNowIncome; a
    ''' sector flown by its crew (Pending or In Flight) sells its seats at the sector's prices
    ''' (PaxOps_AdHoc_Revenue), books the takings, records a SectorResult and puts the aircraft,
    ''' Idle, at the destination. Both pay 30% of the departure airport's fee and the full landing
    ''' fee. A sector in any other state (No Crew, Sequence, Conflict, Completed) is not flown;
    ''' only LastProcessed moves on and False is returned. Unless silent, a completed sector is
    ''' announced in an aircraft alert. The crew is released by the caller.
    ''' </summary>
    Public Function Process(ByVal processDate As Date, ByVal silent As Boolean) As Boolean
        If _ID = 0 Then Return False

        Dim handFlown As Boolean = (_Status = "Flown")
        If Not handFlown And _Status <> "Pending" And _Status <> "In Flight" Then
            _LastProcessed = processDate
            Save()
            Return False
        End If

        ' The flight's own times on the processed day: departure minute within the day, then the
        ' scheduled flight time.
        Dim myDepart As Date = processDate.Date.AddMinutes(_DepartMins - ((_DepartDay - 1) * 1440))
        Dim myArrive As Date = myDepart.AddMinutes(_ArrivalMins - _DepartMins)

        Dim myIncome As Double = 0
        If handFlown Then
            myIncome = _FlyNowIncome
        Else
            Dim myRevenue As Array = PaxOps_AdHoc_Revenue(_FromICAO, _ToICAO, _FleetId, _DepartDay, myDepart, _PriceEcon, _PricePrem, _PriceBus, _PriceFirst)
            myIncome = myRevenue(5)

            Dim myResult As New clsSectorResult
            With myResult
                .Status = "Completed"
                .SectorId = _ID
                .FromICAO = _FromICAO
                .ToICAO = _ToICAO
                .Distance = AirportDistance(_FromICAO, _ToICAO)
                .Depart = myDepart
                .Arrive = myArrive
                .Duration = _ArrivalMins - _DepartMins
                .FleetId = _FleetId
                .FleetDesc = _FleetDesc
                .Pilot1 = _CrewName(0)
                .Pilot2 = _CrewName(1)
                .Pilot3 = _CrewName(2)
                .Pilot4 = _CrewName(3)
                .PilotReq = _SectorCrewNumReq
                .TotalPax = myRevenue(4)
                .TotalIncome = myRevenue(5)
                .EconIncome = myRevenue(0)
                .PremIncome = myRevenue(1)
                .BusIncome = myRevenue(2)
                .FirstIncome = myRevenue(3)
                .PaxEcon = myRevenue(6)
                .PaxPrem = myRevenue(7)
                .PaxBus = myRevenue(8)
                .PaxFirst = myRevenue(9)
                .BoardingTime = PaxOps_EstBoardingTimeMins(myRevenue(4))
                .HandFly = 0
            End With
            myResult.Save()

            Dim myFleet As New FleetAircraft(_FleetId)
            Dim myDest As New Airport(_ToICAO)
            myFleet.Location = _ToICAO
            myFleet.Lat = myDest.Lat
            myFleet.Lon = myDest.Lon
            myFleet.Status = "Idle"
            myFleet.IsFlying = False
            myFleet.Save()
        End If

        Dim myFees As Double = CInt(fleet_get_landing_fees(_FleetId, _FromICAO) * 0.3 + fleet_get_landing_fees(_FleetId, _ToICAO))
        Company_Deduct_Cash(myFees)
        finance_add_entry(myFees * -1, 12, "Depart/Landing Fees: " & _FromICAO & " > " & _ToICAO & ", " & _FleetDesc, myArrive, 0, False, 1)

        If myIncome > 0 Then
            Company_Add_Cash(myIncome)
            finance_add_entry(myIncome, 9, "Passenger Sector " & _Ident & " (" & _FromICAO & " to " & _ToICAO & ")", myArrive, 0, False, 1)
        End If

        _Status = "Completed"
        _FlyNowIncome = 0
        _LastProcessed = processDate
        Save()

        If Not silent Then
            myMainForm.Show_Aircraft_alert("Sector Completed", _Ident & " " & _FromICAO & " > " & _ToICAO & ": " & FormatCurrency(myIncome, 2))
        End If

        Return True
    End Function

End Class
