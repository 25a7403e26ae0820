' Loads, edits and stores one pilot record in the player SQLite database, and answers questions
' about that pilot's type ratings, skills, rank and assignments. The ID constructor reads the
' Pilot row and looks up its rank description. The properties change fields in memory only, and
' Save writes them back: it inserts a new row when ID is 0 and then takes the new key. Each
' database method opens its own connection from myPlayerConnectionString and closes it on its
' normal paths, so ratings, skills and rank limits are read fresh on every call. Fire and
' Check_Rank also show dialogs, change company cash, reputation or morale, and refresh the
' operations view.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Public Class Pilot

#Region "Private Member Variables and Class Variables"
  ''' <summary>
  ''' ID 0 means the pilot has no stored row yet; Save uses it to choose between INSERT and UPDATE,
  ''' and Fire sets it back to 0 after deleting.
  ''' </summary>
  Private _ID As Integer = 0
  Private _Name As String = ""
  Private _FlightMin As Integer = 0
  Private _RWMin As Integer = 0
  Private _Rank As Integer = 0
  Private _RankText As String = ""
  Private _Location As String = ""
  Private _LocationId As Integer = 0
  Private _JobsCompleted As Integer = 0
  Private _PaxJobsCompleted As Integer = 0 'count of passenger jobs completed
  Private _MissionCompleted As Integer = 0
  Private _JobsFailed As Integer = 0
  ''' <summary>
  ''' MaxJobSize, MaxJobDistance and MaxPayDay are loaded and saved here but not used by any
  ''' calculation in this class.
  ''' </summary>
  Private _MaxJobSize As Integer = 0
  Private _MaxJobDistance As Integer = 0
  Private _MaxPayDay As Double = 0
  Private _Status As String = ""
  Private _Busy As Boolean = False
  Private _FleetId As Integer = 0
  Private _CrewId As Integer = 0
  Private _JoinDate As DateTime
  Private _MonthlySalary As Double = 0
  Private _Pay As Double = 0
  Private _LastPayDay As DateTime
  Private _NextPayDay As DateTime
  Private _PayMissed As Integer = 0
  ''' <summary>
  ''' Single-precision factors stored with the pilot; of these, only _PPay is used in this class, as
  ''' the multiplier in the rank-up salary formula in Check_Rank.
  ''' </summary>
  Private _PTime As Single = 0
  Private _PDamage As Single = 0
  Private _PPay As Single = 0
  Private _PRepair As Single = 0
  Private _Deleted As Boolean = False
  ''' <summary>
  ''' Filled by the ID constructor from Pilot_Get_MTOW_for_Rank; it is exposed only through MaxMTOW
  ''' as a nonzero test, not as a number.
  ''' </summary>
  Private _MaxMTOW As Double = 0
  ''' <summary>
  ''' Save writes the five UD values, but the ID constructor does not read them, so a loaded pilot
  ''' carries these defaults.
  ''' </summary>
  Private _UD1 As String = ""
  Private _UD2 As String = ""
  Private _UD3 As Double = 0
  Private _UD4 As Double = 0
  Private _UD5 As String = ""
  Private _Desc As String = ""
  ''' <summary>
  ''' These three have no initializer, so they start as 0, 0 and Nothing, and they keep those values
  ''' when the matching column is null.
  ''' </summary>
  Private _CrewPic As Integer
  Private _CrewBack As Integer
  Private _HomeAirport As String
#End Region


#Region "Constructors for the class"

  Public Sub New()
    ' blank constructor
  End Sub

  ''' <summary>
  ''' Reads the Pilot row with the given key and copies it into the fields; a missing row leaves
  ''' every field at its default.
  ''' </summary>
  Public Sub New(ByVal ID As Integer)

    'query the player DB and populate the details
    Dim tmpcon As New SQLiteConnection(myPlayerConnectionString)
    tmpcon.Open()
    Dim myResultSet As SQLiteDataReader = Nothing
    ' ID is an Integer, so concatenating its text cannot add anything but digits to the query.
    Dim myCommand As New SQLiteCommand("SELECT * FROM Pilot WHERE PilotId = " & ID.ToString, tmpcon)
    myResultSet = myCommand.ExecuteReader

    'check passed values
    If Not myResultSet.HasRows Then
    Else

      ' Only the first row is read; PilotId is used as a single-row key. With no row, ID stays 0,
      ' and a later Save would try an INSERT.
      myResultSet.Read()

      ' Columns read here without an IsDBNull check must hold a non-null value, or the conversion
      ' into the typed field throws.
      _ID = myResultSet("PilotId")
      _Name = myResultSet("PilotName")
      If Not IsDBNull(myResultSet("PilotFlightMin")) Then _FlightMin = myResultSet("PilotFlightMin")
      If Not IsDBNull(myResultSet("PilotRWMin")) Then _RWMin = myResultSet("PilotRWMin")
      _Rank = myResultSet("PilotRank")
      _Location = myResultSet("PilotLocation")
      If Not IsDBNull(myResultSet("PilotLocationId")) Then _LocationId = myResultSet("PilotLocationId")
      If Not IsDBNull(myResultSet("PilotJobsCompleted")) Then _JobsCompleted = myResultSet("PilotJobsCompleted")
      If Not IsDBNull(myResultSet("PilotPaxFlightsCompleted")) Then _PaxJobsCompleted = myResultSet("PilotPaxFlightsCompleted")
      _MissionCompleted = myResultSet("PilotMissionCompleted")
      _JobsFailed = myResultSet("PilotJobsFailed")
      _MaxJobSize = myResultSet("PilotMaxJobSize")
      _MaxJobDistance = myResultSet("PilotMaxJobDistance")
      _MaxPayDay = myResultSet("PilotMaxPayDay")
      _Status = myResultSet("PilotStatus")
      _Busy = myResultSet("PilotBusy")
      _FleetId = myResultSet("PilotFleetId")
      _CrewId = myResultSet("PilotCrewId")
      If Not IsDBNull(myResultSet("PilotJoinDate")) Then _JoinDate = myResultSet("PilotJoinDate")
      _MonthlySalary = myResultSet("PilotMonthlySalary")
      _Pay = myResultSet("PilotPay")
      If Not IsDBNull(myResultSet("PilotLastPayDay")) Then _LastPayDay = myResultSet("PilotLastPayDay")
      If Not IsDBNull(myResultSet("PilotNextPayDay")) Then _NextPayDay = myResultSet("PilotNextPayDay")
      _PayMissed = myResultSet("PilotPayMissed")
      _PTime = myResultSet("PilotPTime")
      _PDamage = myResultSet("PilotPDamage")
      _PPay = myResultSet("PilotPPay")
      _PRepair = myResultSet("PilotPRepair")
      _Deleted = myResultSet("PilotDeleted")
      ' Takes the rank straight from the reader rather than from _Rank, with the same value either
      ' way.
      _MaxMTOW = Pilot_Get_MTOW_for_Rank(myResultSet("PilotRank"))
      If Not IsDBNull(myResultSet("PilotDesc")) Then _Desc = myResultSet("PilotDesc")

      'get the rank description
      Dim myRankCmd As New SQLiteCommand("SELECT L_RankDesc FROM L_Rank WHERE L_RankId = @myrank", tmpcon)
      ' Runs on the same connection while the Pilot reader is still open; the result is stored
      ' only when it is not DBNull.
      myRankCmd.Parameters.AddWithValue("@myrank", _Rank)
      Dim myret As Object = myRankCmd.ExecuteScalar
      If Not IsDBNull(myret) Then _RankText = myret

      If Not IsDBNull(myResultSet("CrewPic")) Then _CrewPic = myResultSet("CrewPic")
      If Not IsDBNull(myResultSet("CrewBack")) Then _CrewBack = myResultSet("CrewBack")
      If Not IsDBNull(myResultSet("HomeAirport")) Then _HomeAirport = myResultSet("HomeAirport")

    End If

    ' Closing the reader before the connection releases the result set first; CrewPic, CrewBack
    ' and HomeAirport above are read before this point for that reason.
    myResultSet.Close()
    myResultSet = Nothing
    tmpcon.Close()
    tmpcon = Nothing

  End Sub

#End Region

#Region "public Properties for the class"

  ''' <summary>
  ''' Setters only change the field in memory; nothing reaches the database until Save is called.
  ''' Most return early when the value is unchanged, and that has no other effect.
  ''' </summary>
  Public Property ID As Integer
    Get
      Return _ID
    End Get
    Set(value As Integer)
      If _ID = value Then Exit Property
      _ID = value
    End Set
  End Property

  Public Property Name As String
    Get
      Return _Name
    End Get
    Set(value As String)
      If _Name = value Then Exit Property
      _Name = value
    End Set
  End Property

  Public Property FlightMin As Integer
    Get
      Return _FlightMin
    End Get
    Set(value As Integer)
      If _FlightMin = value Then Exit Property
      _FlightMin = value
    End Set
  End Property

  Public Property RWMin As Integer
    Get
      Return _RWMin
    End Get
    Set(value As Integer)
      If _RWMin = value Then Exit Property
      _RWMin = value
    End Set
  End Property

  Public Property Rank As Integer
    Get
      Return _Rank
    End Get
    Set(value As Integer)
      If _Rank = value Then Exit Property
      _Rank = value
    End Set
  End Property

  Public Property RankText As String
    Get
      Return _RankText
    End Get
    Set(value As String)
      If _RankText = value Then Exit Property
      _RankText = value
    End Set
  End Property

  Public Property Location As String
    Get
      Return _Location
    End Get
    Set(value As String)
      If _Location = value Then Exit Property
      _Location = value
    End Set
  End Property

  Public Property LocationId As Integer
    Get
      Return _LocationId
    End Get
    Set(value As Integer)
      If _LocationId = value Then Exit Property
      _LocationId = value
    End Set
  End Property

  Public Property JobsCompleted As Integer
    Get
      Return _JobsCompleted
    End Get
    Set(value As Integer)
      If _JobsCompleted = value Then Exit Property
      _JobsCompleted = value
    End Set
  End Property

  Public Property PaxJobsCompleted As Integer
    Get
      Return _PaxJobsCompleted
    End Get
    Set(value As Integer)
      _PaxJobsCompleted = value
    End Set
  End Property

  Public Property MissionCompleted As Integer
    Get
      Return _MissionCompleted
    End Get
    Set(value As Integer)
      _MissionCompleted = value
    End Set
  End Property

  Public Property JobsFailed As Integer
    Get
      Return _JobsFailed
    End Get
    Set(value As Integer)
      If _JobsFailed = value Then Exit Property
      _JobsFailed = value
    End Set
  End Property

  Public Property MaxJobSize As Integer
    Get
      Return _MaxJobSize
    End Get
    Set(value As Integer)
      If _MaxJobSize = value Then Exit Property
      _MaxJobSize = value
    End Set
  End Property

  Public Property MaxJobDistance As Integer
    Get
      Return _MaxJobDistance
    End Get
    Set(value As Integer)
      If _MaxJobDistance = value Then Exit Property
      _MaxJobDistance = value
    End Set
  End Property

  Public Property MaxPayDay As Double
    Get
      Return _MaxPayDay
    End Get
    Set(value As Double)
      If _MaxPayDay = value Then Exit Property
      _MaxPayDay = value
    End Set
  End Property

  Public Property Status As String
    Get
      Return _Status
    End Get
    Set(value As String)
      If _Status = value Then Exit Property
      _Status = value
    End Set
  End Property

  Public Property Busy As Boolean
    Get
      Return _Busy
    End Get
    Set(value As Boolean)
      If _Busy = value Then Exit Property
      _Busy = value
    End Set
  End Property

  Public Property FleetId As Integer
    Get
      Return _FleetId
    End Get
    Set(value As Integer)
      If _FleetId = value Then Exit Property
      _FleetId = value
    End Set
  End Property

  Public Property CrewId As Integer
    Get
      Return _CrewId
    End Get
    Set(value As Integer)
      If _CrewId = value Then Exit Property
      _CrewId = value
    End Set
  End Property

  Public Property MonthlySalary As Double
    Get
      Return _MonthlySalary
    End Get
    Set(value As Double)
      If _MonthlySalary = value Then Exit Property
      _MonthlySalary = value
    End Set
  End Property

  Public Property Pay As Double
    Get
      Return _Pay
    End Get
    Set(value As Double)
      If _Pay = value Then Exit Property
      _Pay = value
    End Set
  End Property

  Public Property LastPayDay As DateTime
    Get
      Return _LastPayDay
    End Get
    Set(value As DateTime)
      If _LastPayDay = value Then Exit Property
      _LastPayDay = value
    End Set
  End Property

  Public Property NextPayDay As DateTime
    Get
      Return _NextPayDay
    End Get
    Set(value As DateTime)
      If _NextPayDay = value Then Exit Property
      _NextPayDay = value
    End Set
  End Property

  Public Property PayMissed As Integer
    Get
      Return _PayMissed
    End Get
    Set(value As Integer)
      If _PayMissed = value Then Exit Property
      _PayMissed = value
    End Set
  End Property

  Public Property PTime As Single
    Get
      Return _PTime
    End Get
    Set(value As Single)
      If _PTime = value Then Exit Property
      _PTime = value
    End Set
  End Property

  Public Property PDamage As Single
    Get
      Return _PDamage
    End Get
    Set(value As Single)
      If _PDamage = value Then Exit Property
      _PDamage = value
    End Set
  End Property

  Public Property PPay As Single
    Get
      Return _PPay
    End Get
    Set(value As Single)
      If _PPay = value Then Exit Property
      _PPay = value
    End Set
  End Property

  Public Property PRepair As Single
    Get
      Return _PRepair
    End Get
    Set(value As Single)
      If _PRepair = value Then Exit Property
      _PRepair = value
    End Set
  End Property

  Public Property [Deleted] As Boolean
    Get
      Return _Deleted
    End Get
    Set(value As Boolean)
      If _Deleted = value Then Exit Property
      _Deleted = value
    End Set
  End Property

  Public Property CrewPic As Integer
    Get
      Return _CrewPic
    End Get
    Set(value As Integer)
      _CrewPic = value
    End Set
  End Property

  Public Property CrewBack As Integer
    Get
      Return _CrewBack
    End Get
    Set(value As Integer)
      _CrewBack = value
    End Set
  End Property

  Public Property HomeAirport As String
    Get
      Return _HomeAirport
    End Get
    Set(value As String)
      _HomeAirport = value
    End Set
  End Property


  ''' <summary>
  ''' Returns True when the rank's MTOW limit loaded by the constructor is nonzero, not the limit
  ''' itself; use MTOW_Limit_for_Rank for the number.
  ''' </summary>
  ReadOnly Property MaxMTOW As Boolean
    Get
      Return _MaxMTOW <> 0
    End Get
  End Property

  Public Property UD1 As String
    Get
      Return _UD1
    End Get
    Set(value As String)
      If _UD1 = value Then Exit Property
      _UD1 = value
    End Set
  End Property

  Public Property UD2 As String
    Get
      Return _UD2
    End Get
    Set(value As String)
      If _UD2 = value Then Exit Property
      _UD2 = value
    End Set
  End Property

  Public Property UD3 As Double
    Get
      Return _UD3
    End Get
    Set(value As Double)
      If _UD3 = value Then Exit Property
      _UD3 = value
    End Set
  End Property

  Public Property UD4 As Double
    Get
      Return _UD4
    End Get
    Set(value As Double)
      If _UD4 = value Then Exit Property
      _UD4 = value
    End Set
  End Property

  Public Property UD5 As String
    Get
      Return _UD5
    End Get
    Set(value As String)
      If _UD5 = value Then Exit Property
      _UD5 = value
    End Set
  End Property

  Public Property JoinDate() As DateTime
    Get
      Return _JoinDate
    End Get
    Set(ByVal value As DateTime)
      _JoinDate = value
    End Set
  End Property

  Public Property Desc() As String
    Get
      Return _Desc
    End Get
    Set(ByVal value As String)
      _Desc = value
    End Set
  End Property

#End Region

#Region "Public Methods for the Class"

  ''' <summary>
  ''' Writes the fields to the Pilot table and returns True, or returns False without touching the
  ''' database when a new pilot has no name.
  ''' </summary>
  Public Function Save() As Boolean

    Dim tmpSQL As String = ""

    ' A positive ID means the row exists, so the UPDATE is keyed on it; the ID is an Integer and
    ' adds only digits to the SQL text.
    If _ID > 0 Then
      'save the existing record
      tmpSQL = "UPDATE Pilot SET " &
               "PilotName = @name, " &
               "PilotFlightMin = @flightMin, " &
               "PilotRWMin = @RWMin, " &
               "PilotRank = @rank, " &
               "PilotLocation = @location, " &
               "PilotJobsCompleted = @jobsCompleted, " &
               "PilotPaxFlightsCompleted = @paxCompleted, " &
               "PilotMissionCompleted = @missionCompleted, " &
               "PilotJobsFailed = @jobsFailed, " &
               "PilotMaxJobSize = @maxJobSize, " &
               "PilotMaxJobDistance = @maxJobDistance, " &
               "PilotMaxPayDay = @maxPayDay, " &
               "PilotStatus = @status, " &
               "PilotBusy = @busy, " &
               "PilotMonthlySalary = @monthlySalary, " &
               "PilotPay = @pay, " &
               "PilotLastPayDay = @lastPayDay, " &
               "PilotNextPayDay = @nextPayDay, " &
               "PilotPayMissed = @payMissed, " &
               "PilotPTime = @pTime, " &
               "PilotPDamage = @pDamage, " &
               "PilotPPay = @pPay, " &
               "PilotPRepair = @pRepair, " &
               "PilotUD1 = @UD1, " &
               "PilotUD2 = @UD2, " &
               "PilotUD3 = @UD3, " &
               "PilotUD4 = @UD4, " &
               "PilotUD5 = @UD5, " &
               "PilotFleetId = @fleetId, " &
               "PilotCrewId = @crewId, " &
               "PilotDesc = @desc, " &
               "HomeAirport = @airport " &
               "WHERE PilotId = " & _ID.ToString
    Else

      'no ID - is there a Name? (force the Name)
      If _Name = "" Then

        'no name - wait for next time & return
        Return False

      End If

      'all good so write the details (new pilots not deleted)
      tmpSQL = "INSERT INTO Pilot (PilotName, PilotFlightMin, PilotRWMin, " &
               "PilotRank, PilotLocation, PilotJobsCompleted, PilotPaxFlightsCompleted, PilotMissionCompleted, PilotJobsFailed, " &
               "PilotMaxJobSize, PilotMaxJobDistance, PilotMaxPayDay, PilotStatus, PilotBusy, " &
               "PilotMonthlySalary, PilotPay, PilotLastPayDay, PilotNextPayDay, PilotPayMissed, " &
               "PilotPTime, PilotPDamage, PilotPPay, PilotPRepair, PilotUD1, PilotUD2, PilotUD3, " &
               "PilotUD4, PilotUD5, PilotFleetId, PilotCrewId, PilotDeleted, PilotJoinDate, PilotDesc, " &
               "CrewPic, CrewBack, HomeAirport) "
      ' PilotDeleted is written as the literal 0, so every newly inserted pilot starts as not
      ' deleted whatever _Deleted holds.
      tmpSQL &= " VALUES (@name,@flightMin, @RWMin, @rank, @location, @jobsCompleted, @paxCompleted, @missionCompleted, @jobsFailed, @maxJobSize, @maxJobDistance, @maxPayDay, @status, @busy, @monthlySalary, @pay, @lastPayDay, @nextPayDay, @payMissed, @pTime, @pDamage, @pPay, @pRepair, @UD1, @UD2, @UD3, @UD4, @UD5, @fleetId, @crewId ,0, @joinDate, @desc, @pic, @back, @airport)"

    End If

    'save the record to the database
    Dim tmpConn As New SQLiteConnection(myPlayerConnectionString)
    ' One connection serves both the write and the key lookup below; last_insert_rowid only
    ' reports inserts made on the same connection.
    tmpConn.Open()

    Dim tmpCmd As New SQLiteCommand(tmpSQL, tmpConn)

    ' Every parameter is bound for both statements; each statement uses only the names that appear
    ' in its SQL text.
    tmpCmd.Parameters.AddWithValue("@name", _Name)
    tmpCmd.Parameters.AddWithValue("@flightMin", _FlightMin)
    tmpCmd.Parameters.AddWithValue("@RWMin", _RWMin)
    tmpCmd.Parameters.AddWithValue("@rank", _Rank)
    tmpCmd.Parameters.AddWithValue("@location", _Location)
    tmpCmd.Parameters.AddWithValue("@jobsCompleted", _JobsCompleted)
    tmpCmd.Parameters.AddWithValue("@paxCompleted", _PaxJobsCompleted)
    tmpCmd.Parameters.AddWithValue("@missionCompleted", _MissionCompleted)
    tmpCmd.Parameters.AddWithValue("@jobsFailed", _JobsFailed)
    tmpCmd.Parameters.AddWithValue("@maxJobSize", _MaxJobSize)
    tmpCmd.Parameters.AddWithValue("@maxJobDistance", _MaxJobDistance)
    tmpCmd.Parameters.AddWithValue("@maxPayDay", _MaxPayDay)
    tmpCmd.Parameters.AddWithValue("@status", _Status)
    tmpCmd.Parameters.AddWithValue("@busy", _Busy)
    tmpCmd.Parameters.AddWithValue("@monthlySalary", _MonthlySalary)
    tmpCmd.Parameters.AddWithValue("@pay", _Pay)
    tmpCmd.Parameters.AddWithValue("@lastPayDay", _LastPayDay)
    tmpCmd.Parameters.AddWithValue("@nextPayDay", _NextPayDay)
    tmpCmd.Parameters.AddWithValue("@payMissed", _PayMissed)
    tmpCmd.Parameters.AddWithValue("@pTime", _PTime)
    tmpCmd.Parameters.AddWithValue("@pDamage", _PDamage)
    tmpCmd.Parameters.AddWithValue("@pPay", _PPay)
    tmpCmd.Parameters.AddWithValue("@pRepair", _PRepair)
    tmpCmd.Parameters.AddWithValue("@UD1", _UD1)
    tmpCmd.Parameters.AddWithValue("@UD2", _UD2)
    tmpCmd.Parameters.AddWithValue("@UD3", _UD3)
    tmpCmd.Parameters.AddWithValue("@UD4", _UD4)
    tmpCmd.Parameters.AddWithValue("@UD5", _UD5)
    tmpCmd.Parameters.AddWithValue("@fleetId", _FleetId)
    tmpCmd.Parameters.AddWithValue("@crewId", _CrewId)
    tmpCmd.Parameters.AddWithValue("@deleted", _Deleted)
    tmpCmd.Parameters.AddWithValue("@pic", _CrewPic)
    tmpCmd.Parameters.AddWithValue("@back", _CrewBack)
    tmpCmd.Parameters.AddWithValue("@airport", _HomeAirport)
    ' The join date is bound only for a new pilot, because only the INSERT names @joinDate; the
    ' UPDATE leaves PilotJoinDate as stored.
    If _ID = 0 Then tmpCmd.Parameters.AddWithValue("@joinDate", _JoinDate)
    tmpCmd.Parameters.AddWithValue("@desc", _Desc)
    tmpCmd.ExecuteNonQuery()

    If _ID > 0 Then
      'existing record

    Else

      'new record - get new id and set the primary key
      Dim tmpCmd2 As New SQLiteCommand("SELECT last_insert_rowid()", tmpConn)
      ' Gives this object the generated key, so the next Save updates this row instead of
      ' inserting a second pilot. This must run before the connection closes.
      _ID = tmpCmd2.ExecuteScalar

    End If

    tmpConn.Close()

    Return True

  End Function

  ''' <summary>
  ''' Adds a PilotTypeRating row for the type with MyDate as the award date, and returns True; a
  ''' future date makes the pilot count as in training until that time.
  ''' </summary>
  Function Add_Type_Rating(AircraftType As String, MyDate As DateTime)
    ' When CanFly already reports a current rating, no row is added and False is returned.
    If Me.CanFly(AircraftType) = True Then Return False
    Dim tmpCon As New SQLiteConnection(myPlayerConnectionString)
    tmpCon.Open()
    Dim tmpSQL As String = "INSERT INTO PilotTypeRating (PilotTypeRatingPilot, PilotTypeRatingType, PilotTypeRatingAwarded) VALUES (@pilot, @type, @awarded)"
    Dim newCmd As New SQLiteCommand(tmpSQL, tmpCon)
    newCmd.Parameters.AddWithValue("@pilot", _ID)
    newCmd.Parameters.AddWithValue("@type", AircraftType)
    newCmd.Parameters.AddWithValue("@awarded", MyDate)
    newCmd.ExecuteNonQuery()
    tmpCon.Close()
    Return True
  End Function

  ''' <summary>
  ''' Looks up the fleet aircraft's FlightSimType and applies the same rating test as CanFly to it.
  ''' </summary>
  Function CanFlyByFleetId(FleetId As Integer) As Boolean
    Dim bln_returnval As Boolean = False
    Dim acft As New FleetAircraft(FleetId)
    Dim TypeCheck = acft.FlightSimType
    Dim con As New SQLiteConnection(myPlayerConnectionString)
    con.Open()
    Dim cmd As New SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = @id AND PilotTypeRatingType = @aircraftType", con)
    cmd.Parameters.AddWithValue("@id", _ID)
    cmd.Parameters.AddWithValue("@aircraftType", TypeCheck)
    Dim rst As SQLiteDataReader = cmd.ExecuteReader
    If rst.HasRows Then
      rst.Read()
      ' A rating counts only once its award date has passed; a future date means training is still
      ' under way (see inTraining).
      If rst("PilotTypeRatingAwarded") < Now Then
        'this crew is trained and cleared
        bln_returnval = True

      End If
    End If
    rst.Close()
    rst = Nothing
    con.Close()
    con = Nothing
    Return bln_returnval
  End Function

  ''' <summary>
  ''' True only when the first PilotTypeRating row for this pilot and type has an award date earlier
  ''' than now; no row, or a future date, gives False.
  ''' </summary>
  Function CanFly(ByVal AircraftType As String) As Boolean
    Dim returnval As Boolean = False

    Dim con As New SQLiteConnection(myPlayerConnectionString)
    con.Open()
    Dim cmd As New SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = @id AND PilotTypeRatingType = @mytype", con)
    cmd.Parameters.AddWithValue("@id", _ID)
    cmd.Parameters.AddWithValue("@mytype", AircraftType)
    Dim rst As SQLiteDataReader = cmd.ExecuteReader
    If rst.HasRows Then
      rst.Read()
      If rst("PilotTypeRatingAwarded") < Now Then
        'this crew is trained and cleared
        returnval = True
      End If
    End If
    rst.Close()
    rst = Nothing
    con.Close()
    con = Nothing

    Return returnval
  End Function

  ''' <summary>
  ''' Returns the description for any rank ID passed in, not only this pilot's rank; an unknown ID
  ''' gives an empty string.
  ''' </summary>
  Function Get_RankDesc(ByVal rank As Integer) As String
    Dim con As New SQLiteConnection(myPlayerConnectionString)
    con.Open()
    Dim cmd As New SQLiteCommand("SELECT * FROM L_Rank WHERE L_RankId = @myid", con)
    cmd.Parameters.AddWithValue("@myid", rank)
    Dim rst As SQLiteDataReader
    Dim txt As String = ""
    rst = cmd.ExecuteReader
    If rst.HasRows Then
      rst.Read()
      txt = rst("L_RankDesc")
    End If
    rst.Close()
    con.Close()
    Return txt
  End Function

  ''' <summary>
  ''' Reads L_RankMTOWLimit for the pilot's current _Rank, so it reflects a rank change made in
  ''' memory before any Save; an unknown rank gives 0.
  ''' </summary>
  Function Get_MTOW_for_Rank() As Double
    'return the MTOW class for the pilots rank
    Dim con As New SQLiteConnection(myPlayerConnectionString)
    con.Open()
    Dim cmd As New SQLiteCommand("SELECT * FROM L_Rank WHERE L_RankId = @myid", con)
    cmd.Parameters.AddWithValue("@myid", _Rank)
    Dim rst As SQLiteDataReader
    Dim txt As Double = 0
    rst = cmd.ExecuteReader
    If rst.HasRows Then
      rst.Read()
      txt = rst("L_RankMTOWLimit")
    End If
    rst.Close()
    con.Close()
    Return txt
  End Function

  ''' <summary>
  ''' Moves the pilot to the given ICAO and saves at once, so all other pending field changes are
  ''' written too.
  ''' </summary>
  Function Set_current_location(ByVal myicao As String, ByVal mytime As DateTime, Optional AddLogEntry As Boolean = True) As Boolean
    'Sets the pilots current location

    'set the current location of the pilot
    _Location = myicao
    ' Save runs before the log entry so the stored location is updated even when AddLogEntry is
    ' False.
    Me.Save()

    If AddLogEntry = True Then

      'add a log entry for the pilot
      ai_add_log(_ID, myicao, "Arrived at: " & myicao, mytime)

      'check the pilots current location for joining a base
      If Base_check_base_owned(myicao) = True Then
        Dim bse As New clsBase(myicao)
        'is the pilot already part of the base?
        If bse.ID > 0 Then
          ' When the arrival airport holds an owned base with a stored ID, its LastActivity is set
          ' to now and saved; mytime is used only for the log entry.
          bse.LastActivity = Now
          bse.Save()
        End If

      End If

    End If

    Return True

  End Function

  ''' <summary>
  ''' Returns every rated type for the pilot, including ratings whose award date is still in the
  ''' future; CanFly gives the current-only view.
  ''' </summary>
  Function GetTypes() As System.Collections.Specialized.StringCollection
    'Returns a collection of type ratings with with this pilot can fly
    Dim MyColl As New System.Collections.Specialized.StringCollection
    Dim con As New SQLiteConnection(myPlayerConnectionString)
    con.Open()
    ' _ID is an Integer, so the concatenated filter holds only digits.
    Dim cmd As New SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = " & _ID.ToString, con)
    Dim rst As SQLiteDataReader = cmd.ExecuteReader
    If rst.HasRows Then
      Do While rst.Read
        MyColl.Add(rst("PilotTypeRatingType"))
      Loop
    End If
    rst.Close()
    con.Close()
    Return MyColl
  End Function

  ''' <summary>
  ''' Returns the skill value of the pilot
  ''' </summary>
  ''' <param name="value"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Function GetSkill(ByVal value As String) As Integer

    ' Returns 0 when the name fails the check, when no PilotSkill row exists, or when the column
    ' is null; otherwise the stored value is converted to Integer.
    Dim myVal As Integer = 0

    'only plain column names may be used in the query
    If value Is Nothing OrElse Not Text.RegularExpressions.Regex.IsMatch(value, "^[A-Za-z0-9_]+$") Then Return myVal

    Dim tmpCon As New SQLiteConnection(myPlayerConnectionString)
    tmpCon.Open()

    ' A column name cannot be a parameter, so it goes into the SQL text; the pattern check above
    ' limits it to letters, digits and underscores.
    Dim sql As String = "SELECT " & value & " FROM PilotSkill WHERE PilotSkillPilotId = @pilotId"

    Dim cmd As New SQLiteCommand(sql, tmpCon)
    cmd.Parameters.AddWithValue("@value", value)
    cmd.Parameters.AddWithValue("@pilotId", _ID)
    ' ExecuteScalar reads the first column of the first matching row, so only one skill row per
    ' pilot is used.
    Dim tstrt As Object = cmd.ExecuteScalar
    If Not IsDBNull(tstrt) Then
      myVal = tstrt
    End If

    tmpCon.Close()

    Return myVal

  End Function

  ''' <summary>
  ''' Turns a 0–5 star skill into a factor: bonus mode adds 5% per star, inverted mode takes 5% off
  ''' per star, and commod mode returns 2 per star. For example, 3 stars gives 1.15, 0.85 or 6.
  ''' </summary>
  Function GetSkillMod(ByVal value As String, ByVal inverted As Boolean, Optional commod As Boolean = False) As Double

    Dim retval As Integer = GetSkill(value)

    ' A skill value outside 0–5 matches none of the branches below, so bonus and inverted modes
    ' return this neutral 1.
    Dim mul As Double = 1

    If commod = True Then
      'commod mode is on - return an incremental value on a sliding scale on stars
      If retval = 0 Then Return 0
      ' In commod mode, skill values outside 0–5 fall through to the final Return 0.
      If retval = 1 Then Return 2
      If retval = 2 Then Return 4
      If retval = 3 Then Return 6
      If retval = 4 Then Return 8
      If retval = 5 Then Return 10
      Return 0
    End If

    ' Bonus scale: 5 stars multiplies a reward by 1.25, so a payout of 1000 becomes 1250.
    If inverted = False Then
      'use for bonuses

      If retval = 0 Then
        mul = 1
      ElseIf retval = 1 Then
        mul = 1.05
      ElseIf retval = 2 Then
        mul = 1.1
      ElseIf retval = 3 Then
        mul = 1.15
      ElseIf retval = 4 Then
        mul = 1.2
      ElseIf retval = 5 Then
        mul = 1.25
      End If

    Else
      'use for inverted values (longer is worse)

      If retval = 0 Then
        ' Inverted scale for values where smaller is better: 5 stars gives 0.75, so a 60-minute
        ' time becomes 45.
        mul = 1
      ElseIf retval = 1 Then
        mul = 0.95
      ElseIf retval = 2 Then
        mul = 0.9
      ElseIf retval = 3 Then
        mul = 0.85
      ElseIf retval = 4 Then
        mul = 0.8
      ElseIf retval = 5 Then
        mul = 0.75
      End If

    End If

    Return mul

  End Function

  ''' <summary>
  ''' Dismisses the pilot after the user confirms and severance is paid, then removes all of the
  ''' pilot's data; returns False at any refusal or cancel without changing anything.
  ''' </summary>
  Function Fire() As Boolean

    'do an investigation for jobs assigned
    Dim con As New SQLiteConnection(myPlayerConnectionString)
    con.Open()
    ' A pilot with any AI_Job row cannot be fired; the check runs before any money or data
    ' changes.
    Dim cmd As New SQLiteCommand("SELECT * FROM AI_Job WHERE AI_Job_PilotId = @pilotid", con)
    cmd.Parameters.AddWithValue("@pilotid", _ID)
    Dim rst As SQLiteDataReader = cmd.ExecuteReader
    Dim hasry As Boolean = False
    If rst.HasRows Then hasry = True
    rst.Close()
    If hasry = True Then
      XtraMessageBox.Show("You can't fire " & _Name & " as they have in-progress Jobs assigned!", "Pilot has Jobs Assigned", MessageBoxButtons.OK, MessageBoxIcon.Information)
      con.Close()
      Return False
    End If

    'check for crew on Passenger Services
    Dim hassector As Boolean = False
    ' The same command and connection are reused, so the parameter list is cleared and the pilot
    ' ID bound again for the sector query.
    cmd.CommandText = "SELECT * FROM Sector WHERE SectorCrewId_1 = @pilotid OR SectorCrewId_2 = @pilotid OR SectorCrewId_3 = @pilotid OR SectorCrewId_4 = @pilotid"
    cmd.Parameters.Clear()
    cmd.Parameters.AddWithValue("@pilotid", _ID)
    rst = cmd.ExecuteReader
    If rst.HasRows Then hassector = True
    rst.Close()
    If hassector = True Then
      XtraMessageBox.Show("You can't fire " & _Name & " as they are assigned to Passenger Routes!" & vbCrLf & vbCrLf & "Remove them from the crew for those routes and try again!", "Pilot has Passenger Routes Assigned", MessageBoxButtons.OK, MessageBoxIcon.Information)
      con.Close()
      Return False
    End If

    'calculate severance pay
    Dim sevpay As Integer = 0
    Dim dayspaid As Integer
    Dim dayssalary As Integer
    ' The daily rate is based on the length of the month of the last payday, not the current
    ' month.
    dayspaid = Date.DaysInMonth(LastPayDay.Year, LastPayDay.Month)
    dayssalary = MonthlySalary / dayspaid
    ' Days since the last payday are counted inclusively. For example, a salary of 3000 in a
    ' 30-day month gives 100 per day, and 10 days later the severance is (10 + 1) × 100 = 1100.
    sevpay = (Math.Abs(DateDiff(DateInterval.Day, _LastPayDay, Now)) + 1) * dayssalary

    'Display and delete message
    Dim dlg As Windows.Forms.DialogResult = XtraMessageBox.Show("Severance pay for this pilot is: " & FormatCurrency(sevpay, 0), "Fire Pilot " & _Name, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
    ' A cancel here returns before any cash, reputation or data is touched.
    If Not dlg = Windows.Forms.DialogResult.OK Then
      con.Close()
      Return False
    End If

    'pay severance pay
    If Company_Can_Afford(sevpay) Then

      ' Cash is deducted and a negative finance entry is logged only after Company_Can_Afford
      ' approves the amount.
      Company_Deduct_Cash(sevpay)
      finance_add_entry(sevpay * -1, 4, "Severance Pay: " & _Name, Now)

    Else
      MessageBox("You cannot afford to pay this severance pay!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      con.Close()
      Return False
    End If

    'deduct reputation
    If _PaxJobsCompleted > _MissionCompleted And _PaxJobsCompleted > _JobsCompleted Then

      '-1 rep hit
      Company_add_rep(-1, 2, Now, "", "Fired " & _Name & "!")
    ElseIf _JobsCompleted > _MissionCompleted And JobsCompleted > _PaxJobsCompleted Then

      '-1 rep hit
      Company_add_rep(-1, 1, Now, "", "Fired " & _Name & "!")
    ElseIf _MissionCompleted > _PaxJobsCompleted And _MissionCompleted > _JobsCompleted Then

      '-1 rep hit
      Company_add_rep(-1, 3, Now, "", "Fired " & _Name & "!")
    Else

      ' The reputation category follows whichever of pax jobs, jobs or missions is strictly
      ' largest; ties such as 5 pax, 5 jobs and 2 missions fall to this default category 1.
      Company_add_rep(-1, 1, Now, "", "Fired " & _Name & "!")

    End If

    'Take moral hit
    Company_Add_Morale(-2)

    'remove from any fleet they might be assigned to
    cmd.Parameters.Clear()
    ' Clears the pilot from both pilot slots on any fleet aircraft; the @pilotid parameter stays
    ' bound for the rest of the statements.
    cmd.CommandText = "UPDATE Fleet SET FleetCurrentPilot = 0 WHERE FleetCurrentPilot = @pilotid"
    cmd.Parameters.AddWithValue("@pilotid", _ID)
    cmd.ExecuteNonQuery()
    cmd.CommandText = "UPDATE Fleet SET FleetCurrentPilot2 = 0 WHERE FleetCurrentPilot2 = @pilotid"
    cmd.ExecuteNonQuery()

    'delete all type ratings
    cmd.CommandText = "DELETE FROM PilotTypeRating WHERE PilotTypeRatingPilot = @pilotid"
    ' Dependent rows (ratings, skills, awards) are deleted before the pilot row itself.
    cmd.ExecuteNonQuery()

    'Delete all skills
    cmd.CommandText = "DELETE FROM PilotSkill WHERE PilotSkillPilotId = @pilotid"
    cmd.ExecuteNonQuery()

    'delete all awards
    cmd.CommandText = "DELETE FROM PilotAward WHERE PilotAwardPilot = @pilotid"
    cmd.ExecuteNonQuery()

    'delete the pilot
    cmd.CommandText = "DELETE FROM Pilot WHERE PilotId = @pilotid"
    cmd.ExecuteNonQuery()

    con.Close()

    ' Resetting the ID detaches this object from the deleted row; _Name is kept so the message
    ' below can still show it.
    _ID = 0

    MessageBox(_Name & " has been Fired!", "They're Fired!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    Return True

  End Function

  ''' <summary>
  ''' Checks if the pilot is assigned to any jobs or sectors
  ''' </summary>
  ''' <returns>True / False</returns>
  ''' <remarks></remarks>
  Function hasJobs() As Boolean

    ' Returns True if the pilot has any AI_Job row or sits in any of the four crew slots of a
    ' Sector row.
    Dim returnval As Boolean = False
    Dim myCon As New SQLiteConnection(myPlayerConnectionString)
    myCon.Open()

    Dim tmpCmd As New SQLiteCommand("SELECT * FROM AI_Job WHERE AI_Job_PilotId = @mypilot", myCon)
    tmpCmd.Parameters.AddWithValue("@mypilot", _ID)
    Dim tmpRst As SQLiteDataReader = tmpCmd.ExecuteReader
    If tmpRst.HasRows Then returnval = True
    tmpRst.Close()

    ' Only the command text changes; the @mypilot parameter bound above is reused for the sector
    ' query.
    tmpCmd.CommandText = "SELECT * FROM Sector WHERE (SectorCrewId_1 = @mypilot OR SectorCrewId_2 = @mypilot OR SectorCrewId_3 = @mypilot or SectorCrewId_4 = @mypilot)"
    tmpRst = tmpCmd.ExecuteReader
    If tmpRst.HasRows Then returnval = True
    tmpRst.Close()

    myCon.Close()
    myCon = Nothing

    Return returnval

  End Function

  ''' <summary>
  ''' Checks if the pilot is assigned to any sectors
  ''' </summary>
  ''' <returns>True / False</returns>
  ''' <remarks></remarks>
  Function hasSector() As Boolean

    ' Returns True when the pilot is in any of the four crew slots of a sector whose SectorId is
    ' positive; only the first matching row is checked.
    Dim returnval As Boolean = False

    Dim myCon As New SQLiteConnection(myPlayerConnectionString)
    myCon.Open()

    'we have to do a query to see if crew is assigned to any sectors
    Dim SectorCmd As New SQLiteCommand("SELECT * FROM Sector WHERE (SectorCrewId_1 = @myid OR SectorCrewId_2 = @myid OR SectorCrewId_3 = @myid OR SectorCrewId_4 = @myid)", myCon)
    SectorCmd.Parameters.AddWithValue("@myid", _ID)
    Dim SectorRst As SQLiteDataReader = SectorCmd.ExecuteReader
    If SectorRst.HasRows Then
      SectorRst.Read()
      If SectorRst("SectorId") > 0 Then returnval = True
    End If
    SectorRst.Close()

    myCon.Close()

    Return returnval

  End Function

  ''' <summary>
  ''' True when any of the pilot's ratings has an award date still in the future, which is the state
  ''' that CanFly treats as not yet cleared.
  ''' </summary>
  Function inTraining() As Boolean

    Dim returnval As Boolean = False

    'check if pilot is in training
    Dim myCon As New SQLiteConnection(myPlayerConnectionString)
    myCon.Open()

    Dim tmpCmd As New SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = @mypilot", myCon)
    tmpCmd.Parameters.AddWithValue("@mypilot", _ID)
    Dim tmpRst As SQLiteDataReader = tmpCmd.ExecuteReader
    If tmpRst.HasRows Then
      Do While tmpRst.Read
        ' The award date is converted with CDate before the comparison; the loop keeps reading
        ' after a match, but the result stays True.
        If CDate(tmpRst("PilotTypeRatingAwarded")) > Now Then
          returnval = True
        End If
      Loop
    End If

    tmpRst.Close()
    myCon.Close()
    myCon = Nothing

    Return returnval

  End Function

  ''' <summary>
  ''' Promotes the pilot to the highest rank whose job threshold is met, recalculates the salary and
  ''' saves; it never demotes, and it returns True in every case.
  ''' </summary>
  Function Check_Rank(ByVal isSilent As Boolean)

    'check the pilots current rank and upgrade after appropraite jobs
    Console.WriteLine("Pilot Check: " & _ID.ToString)

    'how many jobs completed

    Dim jobsCount As Integer = _JobsCompleted + _PaxJobsCompleted - _JobsFailed

    'what is the next rank and which ID is it?
    Dim nextRank As Integer = 0
    Dim nextRankDesc As String = ""

    'setup the connection
    Dim myCon As New SQLiteConnection(myPlayerConnectionString)
    myCon.Open()

    'check if we can rank up

    'get the rank limits and descriptions
    Dim rankCmd As New SQLiteCommand("SELECT * FROM L_Rank ORDER BY L_RankId ASC", myCon)
    Dim rankRst As SQLiteDataReader = rankCmd.ExecuteReader
    If rankRst.HasRows Then
      Do While rankRst.Read
        ' Ranks are walked in ID order and the walk stops at the first threshold not met. For
        ' thresholds 0, 10 and 25 and a net count of 12 (15 jobs + 0 pax − 3 failed), the result
        ' is the rank at 10.
        If jobsCount >= rankRst("L_RankUpAtJobs") Then
          nextRank = rankRst("L_RankId")
          nextRankDesc = rankRst("L_RankDesc")
        Else
          Exit Do
        End If

      Loop

    End If
    rankRst.Close()
    myCon.Close()

    'rank up if required

    If _Rank < nextRank Then
      'await i rise to the challenge
      Me._Rank = nextRank
      ' The rank text is set in memory here; Save stores only the rank number.
      Me._RankText = nextRankDesc

      'salary change - (Base salary per month × Pilot Rank) × Pilot Reputation
      Dim tempsalary As Double = 0
      ' For example, rank 2 and PPay 1.5 give 30000 a year; a random change of up to ±10% is
      ' applied, and dividing by 12 then gives about 2500 a month.
      tempsalary = (10000 * _Rank) * _PPay
      tempsalary += fn_getRandom(tempsalary * -0.1, tempsalary * 0.1) 'vary salary +/- 10%
      tempsalary = CInt(tempsalary / 12)
      Me._MonthlySalary = Math.Round(tempsalary, 0)
      ' Saving here also writes any other field changes made to this object since it was loaded.
      Me.Save()
      If isSilent = False Then myMainForm.Show_Rank_Alert("Rank Up!", _Name & " has achieved the rank of " & nextRankDesc & "!  New salary: " & FormatCurrency(Me._MonthlySalary, 0))
      ' The rank-up alert appears unless isSilent is set; the operations view is refreshed only
      ' when isMyOpsOpen reports it open.
      If isMyOpsOpen = True Then myOps.populate_pilot_Details_from_elsewhere()
    End If

    Return True

  End Function

  ''' <summary>
  ''' Returns how far, from 0 to 100 percent, the net job count has moved from the last threshold
  ''' passed towards the next threshold above it.
  ''' </summary>
  Function Check_Percent_to_Next_Rank() As Integer

    'how many jobs completed
    Dim jobsCount As Integer = _JobsCompleted + _PaxJobsCompleted - _JobsFailed
    Dim returnval As Integer = 0
    'what is the next rank and which ID is it?
    Dim nextRank As Integer = 0
    Dim lastRank As Integer = 0

    'setup the connection
    Dim myCon As New SQLiteConnection(myPlayerConnectionString)
    myCon.Open()

    'get the rank limits and descriptions
    Dim rankCmd As New SQLiteCommand("SELECT * FROM L_Rank ORDER BY L_RankId ASC", myCon)
    Dim rankRst As SQLiteDataReader = rankCmd.ExecuteReader
    If rankRst.HasRows Then
      'get the vales as singles (hacky!)
      Do While rankRst.Read
        ' nextRank and lastRank hold job thresholds, not rank IDs: the first threshold above the
        ' count, and the last one at or below it.
        If rankRst("L_RankUpAtJobs") > jobsCount Then
          nextRank = rankRst("L_RankUpAtJobs")
          Exit Do
        End If
        lastRank = rankRst("L_RankUpAtJobs")
      Loop

    End If
    rankRst.Close()
    myCon.Close()

    ' No threshold above the count, or an empty L_Rank table, gives 0.
    If nextRank = 0 Then Return 0

    'calculate rank positions
    'get level difference
    Dim tmpDiff As Integer = nextRank - lastRank
    ' For example, thresholds 10 and 25 with a count of 15 give 100 / 15 × 5 = 33.3, which is
    ' rounded to 33.
    Dim tmpdiff2 As Integer = jobsCount - lastRank

    'get percentage for tmpdiff
    returnval = CInt(100 / tmpDiff * tmpdiff2)
    If returnval > 100 Then returnval = 100
    Return returnval

  End Function

  ''' <summary>
  ''' Returns L_RankMTOWLimit for the pilot's current _Rank, or 0 when that rank has no L_Rank row.
  ''' </summary>
  Function MTOW_Limit_for_Rank() As Double

    'get the MTOW class for the pilots rank
    Dim con As New SQLiteConnection(myPlayerConnectionString)
    con.Open()
    Dim cmd As New SQLiteCommand("SELECT * FROM L_Rank WHERE L_RankId = @rank", con)
    cmd.Parameters.AddWithValue("@rank", _Rank)
    Dim rst As SQLiteDataReader = cmd.ExecuteReader
    Dim returnval As Double = 0
    If rst.HasRows Then
      rst.Read()
      returnval = rst("L_RankMTOWLimit")
    End If
    rst.Close()
    con.Close()

    Return returnval

  End Function

  ''' <summary>
  ''' Each rank grants 2 skill points; the result is that total minus the points already spent in
  ''' the pilot's PilotSkill row, never below 0.
  ''' </summary>
  Function SkillPointsAvailable() As Integer

    Dim tmpCon As New SQLiteConnection(myPlayerConnectionString)
    tmpCon.Open()

    Dim sql As String = "SELECT * FROM PilotSkill WHERE PilotSkillPilotId = @pilotId"
    Dim pointsUsed As Integer = 0
    Dim cmd As New SQLiteCommand(sql, tmpCon)
    cmd.Parameters.AddWithValue("@pilotId", _ID)
    Dim rst As SQLiteDataReader = cmd.ExecuteReader
    If Not rst.HasRows Then
    Else

      rst.Read()
      ' Adds the eighteen skill columns of the first PilotSkill row; with no row, nothing counts
      ' as spent.
      pointsUsed = rst("PSM1") + rst("PSM2") + rst("PSM3") + rst("PSC1") + rst("PSC2") + rst("PSC3") + rst("PSC4") + rst("PSP1") + rst("PSP2") + rst("PSP3") + rst("PSP4") + rst("PSA1") + rst("PSA2") + rst("PSA3") + rst("PSA4") + rst("PST1") + rst("PST2") + rst("PST3")

    End If
    rst.Close()

    tmpCon.Close()
    tmpCon = Nothing

    Dim pointsAvailable As Integer = 0
    ' For example, rank 3 gives 6 points, and with 4 spent, 2 remain; spending more than the rank
    ' allows gives 0.
    pointsAvailable = (_Rank * 2) - pointsUsed
    If pointsAvailable < 0 Then pointsAvailable = 0
    If pointsAvailable < 0 Then pointsAvailable = 0

    Return pointsAvailable

  End Function

#End Region


End Class
