''' <summary>
''' Holds the outcome of one flown sector (route, timing, aircraft, up to four pilots, and passenger
''' counts and income for each cabin class) and inserts it as a new row in the SectorResult table of
''' the player's SQLite database. Callers set the properties and then call Save. Save reads the
''' backing fields as they stand at that moment and binds each one to a named SQL parameter. The
''' properties only store values, so any relation between fields, such as totals matching their
''' parts, is left to the caller. ID is not part of the insert, and Save does not set it afterwards.
''' </summary>
Public Class clsSectorResult
    ''' <summary>
    ''' Save never writes this field, so it changes only through the ID property.
    ''' </summary>
    Private _ID As Integer
    Private _Status As String
    Private _SectorId As Integer
    Private _FromICAO As String
    Private _ToICAO As String
    Private _Distance As Integer
    Private _Depart As Date
    Private _Arrive As Date
    Private _Duration As Integer
    Private _FleetId As Integer
    Private _FleetDesc As String
    Private _Pilot1 As String
    Private _Pilot2 As String
    Private _Pilot3 As String
    Private _Pilot4 As String
    Private _PilotReq As Integer
    Private _TotalPax As Integer
    Private _TotalIncome As Double
    Private _EconIncome As Double
    Private _PremIncome As Double
    Private _BusIncome As Double
    Private _FirstIncome As Double
    Private _BoardingTime As Integer
    Private _PaxEcon As Double
    Private _PaxPrem As Double
    Private _PaxBus As Double
    Private _PaxFirst As Double
    Private _HandFly As Integer

#Region "public class members"
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Every setter follows this pattern: an equal value returns early and a different one
            ' is simply stored. No event is raised and no validation is done, so any value in the
            ' type's range is accepted.
            If _ID = value Then Return
            _ID = value
        End Set
    End Property

    Public Property Status As String
        Get
            Return _Status
        End Get
        Set(value As String)
            ' For strings, VB's = treats Nothing and "" as equal, so assigning "" while the field
            ' is Nothing (or the reverse) keeps the old value, and Save then binds that one.
            ' Whether a change only in letter case is kept depends on the project's Option Compare
            ' setting.
            If _Status = value Then Return
            _Status = value
        End Set
    End Property

    Public Property SectorId As Integer
        Get
            Return _SectorId
        End Get
        Set(value As Integer)
            If _SectorId = value Then Return
            _SectorId = value
        End Set
    End Property

    ''' <summary>
    ''' Written to the SRFrom column, and ToICAO to SRTo, so these column names differ from the
    ''' property names.
    ''' </summary>
    Public Property FromICAO As String
        Get
            Return _FromICAO
        End Get
        Set(value As String)
            If _FromICAO = value Then Return
            _FromICAO = value
        End Set
    End Property


    Public Property ToICAO As String
        Get
            Return _ToICAO
        End Get
        Set(value As String)
            If _ToICAO = value Then Return
            _ToICAO = value
        End Set
    End Property

    Public Property Distance As Integer
        Get
            Return _Distance
        End Get
        Set(value As Integer)
            If _Distance = value Then Return
            _Distance = value
        End Set
    End Property

    ''' <summary>
    ''' Depart, Arrive and Duration are set independently. Nothing checks that Arrive is after
    ''' Depart or that Duration matches the gap between them.
    ''' </summary>
    Public Property Depart As Date
        Get
            Return _Depart
        End Get
        Set(value As Date)
            If _Depart = value Then Return
            _Depart = value
        End Set
    End Property

    Public Property Arrive As Date
        Get
            Return _Arrive
        End Get
        Set(value As Date)
            If _Arrive = value Then Return
            _Arrive = value
        End Set
    End Property

    Public Property Duration As Integer
        Get
            Return _Duration
        End Get
        Set(value As Integer)
            If _Duration = value Then Return
            _Duration = value
        End Set
    End Property

    Public Property FleetId As Integer
        Get
            Return _FleetId
        End Get
        Set(value As Integer)
            If _FleetId = value Then Return
            _FleetId = value
        End Set
    End Property

    Public Property FleetDesc As String
        Get
            Return _FleetDesc
        End Get
        Set(value As String)
            If _FleetDesc = value Then Return
            _FleetDesc = value
        End Set
    End Property

    ''' <summary>
    ''' The four pilot slots are separate fields, and nothing ties how many of them are filled to
    ''' PilotReq.
    ''' </summary>
    Public Property Pilot1 As String
        Get
            Return _Pilot1
        End Get
        Set(value As String)
            If _Pilot1 = value Then Return
            _Pilot1 = value
        End Set
    End Property

    Public Property Pilot2 As String
        Get
            Return _Pilot2
        End Get
        Set(value As String)
            If _Pilot2 = value Then Return
            _Pilot2 = value
        End Set
    End Property

    Public Property Pilot3 As String
        Get
            Return _Pilot3
        End Get
        Set(value As String)
            If _Pilot3 = value Then Return
            _Pilot3 = value
        End Set
    End Property


    Public Property Pilot4 As String
        Get
            Return _Pilot4
        End Get
        Set(value As String)
            If _Pilot4 = value Then Return
            _Pilot4 = value
        End Set
    End Property

    Public Property PilotReq As Integer
        Get
            Return _PilotReq
        End Get
        Set(value As Integer)
            If _PilotReq = value Then Return
            _PilotReq = value
        End Set
    End Property

    ''' <summary>
    ''' TotalPax is an Integer while the per-class counts PaxEcon to PaxFirst are Doubles. Neither
    ''' this total nor TotalIncome is worked out from its parts, so class counts of 120, 20, 10 and
    ''' 0 are not summed into 150 here.
    ''' </summary>
    Public Property TotalPax As Integer
        Get
            Return _TotalPax
        End Get
        Set(value As Integer)
            If _TotalPax = value Then Return
            _TotalPax = value
        End Set
    End Property


    Public Property TotalIncome As Double
        Get
            Return _TotalIncome
        End Get
        Set(value As Double)
            If _TotalIncome = value Then Return
            _TotalIncome = value
        End Set
    End Property

    Public Property EconIncome As Double
        Get
            Return _EconIncome
        End Get
        Set(value As Double)
            If _EconIncome = value Then Return
            _EconIncome = value
        End Set
    End Property

    Public Property PremIncome As Double
        Get
            Return _PremIncome
        End Get
        Set(value As Double)
            If _PremIncome = value Then Return
            _PremIncome = value
        End Set
    End Property

    Public Property BusIncome As Double
        Get
            Return _BusIncome
        End Get
        Set(value As Double)
            If _BusIncome = value Then Return
            _BusIncome = value
        End Set
    End Property

    Public Property FirstIncome As Double
        Get
            Return _FirstIncome
        End Get
        Set(value As Double)
            If _FirstIncome = value Then Return
            _FirstIncome = value
        End Set
    End Property

    Public Property BoardingTime As Integer
        Get
            Return _BoardingTime
        End Get
        Set(value As Integer)
            If _BoardingTime = value Then Return
            _BoardingTime = value
        End Set
    End Property

    Public Property PaxEcon As Double
        Get
            Return _PaxEcon
        End Get
        Set(value As Double)
            If _PaxEcon = value Then Return
            _PaxEcon = value
        End Set
    End Property

    Public Property PaxPrem As Double
        Get
            Return _PaxPrem
        End Get
        Set(value As Double)
            If _PaxPrem = value Then Return
            _PaxPrem = value
        End Set
    End Property

    Public Property PaxBus As Double
        Get
            Return _PaxBus
        End Get
        Set(value As Double)
            If _PaxBus = value Then Return
            _PaxBus = value
        End Set
    End Property

    Public Property PaxFirst As Double
        Get
            Return _PaxFirst
        End Get
        Set(value As Double)
            If _PaxFirst = value Then Return
            _PaxFirst = value
        End Set
    End Property


    ''' <summary>
    ''' Stored as a plain Integer and written unchanged to SRHandFly, with no range check.
    ''' </summary>
    Public Property HandFly As Integer
        Get
            Return _HandFly
        End Get
        Set(value As Integer)
            If _HandFly = value Then Return
            _HandFly = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without a return type, so it returns Object, and the value is a boxed True whenever
    ''' the insert does not throw. Each call opens its own connection and closes it before
    ''' returning.
    ''' </summary>
    Public Function Save()
        Dim sqlConnection1 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        sqlConnection1.Open()

        Dim sql As String = ""
        ' The 27 columns and the 27 placeholders in VALUES pair up by position. Adding a column
        ' therefore means inserting its placeholder at the same position in both lists and adding
        ' a matching parameter below.
        sql = "INSERT INTO SectorResult (SRStatus, SRSectorId, SRFrom, SRTo, SRDistance, SRDepart, SRArrive, SRDuration, SRFleetId, SRFleetDesc, SRPilot1, SRPilot2, SRPilot3, SRPilot4, SRPilotReq, SRTotalPax, SRTotalIncome, SREconIncome, SRPremIncome, SRBusIncome, SRFirstIncome, SRBoardingTime, SRPaxEcon, SRPaxPrem, SRPaxBus, SRPaxFirst, SRHandFly) "
        sql &= " VALUES (@status, @sectorId, @from, @to, @distance, @depart, @arrive, @duration, @fleetId, @fleetDesc, @pilot1, @pilot2, @pilot3, @pilot4, @pilotReq, @totalPax, @totalIncome, @econIncome, @premIncome, @busIncome, @firstIncome, @boardingTime, @paxEcon, @paxPrem, @paxBus, @paxFirst,@handFly)"

        Dim cmd As New Devart.Data.SQLite.SQLiteCommand(sql, sqlConnection1)
        ' Parameters are matched to placeholders by name, so the order of these calls does not
        ' matter. Each name must still match its placeholder exactly.
        With cmd.Parameters
            .AddWithValue("@status", _Status)
            .AddWithValue("@sectorId", _SectorId)
            .AddWithValue("@from", _FromICAO)
            .AddWithValue("@to", _ToICAO)
            .AddWithValue("@distance", _Distance)
            .AddWithValue("@depart", _Depart)
            .AddWithValue("@arrive", _Arrive)
            .AddWithValue("@duration", _Duration)
            .AddWithValue("@fleetId", _FleetId)
            .AddWithValue("@fleetDesc", _FleetDesc)
            .AddWithValue("@pilot1", _Pilot1)
            .AddWithValue("@pilot2", _Pilot2)
            .AddWithValue("@pilot3", _Pilot3)
            .AddWithValue("@pilot4", _Pilot4)
            .AddWithValue("@pilotReq", _PilotReq)
            .AddWithValue("@totalPax", _TotalPax)
            .AddWithValue("@totalIncome", _TotalIncome)
            .AddWithValue("@econIncome", _EconIncome)
            .AddWithValue("@premIncome", _PremIncome)
            .AddWithValue("@busIncome", _BusIncome)
            .AddWithValue("@firstIncome", _FirstIncome)
            .AddWithValue("@boardingTime", _BoardingTime)
            .AddWithValue("@paxEcon", _PaxEcon)
            .AddWithValue("@paxPrem", _PaxPrem)
            .AddWithValue("@paxBus", _PaxBus)
            .AddWithValue("@paxFirst", _PaxFirst)
            .AddWithValue("@handFly", _HandFly)
        End With

        Try
            ' The affected-row count is discarded, and success is judged only by the absence of an
            ' exception.
            cmd.ExecuteNonQuery()
        Finally
            ' This Finally block disposes the command and closes the connection whether the insert
            ' succeeded or threw. Any exception still propagates to the caller, which then never
            ' receives True.
            cmd.Dispose()
            sqlConnection1.Close()
        End Try

        Return True
    End Function
#End Region


End Class
