''' <summary>
''' A mission contact of the NPC table in the company save: a named person based at an airport
''' who offers missions and whose reputation (0 to 100) with the company rises with missions done
''' and falls with missions failed or cancelled. Every change is logged in NPCRepLog.
''' </summary>
Public Class NPC
    Private _ID As Integer
    Private _Name As String = ""
    Private _Gender As String = ""
    Private _ICAO As String = ""
    Private _Rep As Double
    Private _CrewPic As Integer

    ''' <summary>
    ''' The reputation a new contact starts with.
    ''' </summary>
    Private Const StartRep As Integer = 50

    ''' <summary>
    ''' Loads the contact by NPCId. An id of 0 (a mission without a contact) or an unknown id
    ''' leaves ID 0, an empty name and a FeeAdjustment of 1.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        If id = 0 Then Return
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM NPC WHERE NPCId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", id)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            myReader.Read()

            _ID = CInt(myReader("NPCId"))
            _Name = myReader("NPCName").ToString
            _Gender = myReader("NPCGender").ToString
            _ICAO = myReader("NPCDefaultICAO").ToString
            If IsDBNull(myReader("NPCRep")) = False Then _Rep = CDbl(myReader("NPCRep"))
            If IsDBNull(myReader("CrewPic")) = False Then _CrewPic = CInt(myReader("CrewPic"))
        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

    ''' <summary>
    ''' Creates a new contact based at icao with a random name of gender gen (1 or 2, as in the
    ''' static Names table) and the starting reputation, and saves it. Its picture is chosen later
    ''' by NPC_update_pics, which picks up every contact whose CrewPic is 0.
    ''' </summary>
    Public Sub New(ByVal icao As String, ByVal gen As Integer)
        Dim myStatic As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myStatic.Open()
        Dim myNameCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT First FROM Names WHERE Gender = @gender ORDER BY Random() LIMIT 1", myStatic)
        myNameCommand.Parameters.AddWithValue("@gender", gen)
        Dim myFirst As Object = myNameCommand.ExecuteScalar()
        myNameCommand.Parameters.Clear()
        myNameCommand.CommandText = "SELECT Surname FROM Names WHERE Surname IS NOT NULL AND Surname <> '' ORDER BY Random() LIMIT 1"
        Dim mySurname As Object = myNameCommand.ExecuteScalar()
        myStatic.Close()

        If myFirst Is Nothing OrElse IsDBNull(myFirst) Then myFirst = ""
        If mySurname Is Nothing OrElse IsDBNull(mySurname) Then mySurname = ""

        _Name = Trim(myFirst.ToString & " " & mySurname.ToString)
        _Gender = gen.ToString
        _ICAO = icao
        _Rep = StartRep

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        ' The new contact takes the id after the highest one in use.
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT IFNULL(MAX(NPCId), 0) + 1 FROM NPC", myConnection)
        _ID = CInt(myCommand.ExecuteScalar())
        myCommand.CommandText = "INSERT INTO NPC (NPCId, NPCName, NPCGender, NPCDefaultICAO, NPCRep, NPCDeleted, CrewPic, CrewBack) VALUES (@id, @name, @gender, @icao, @rep, 0, 0, 0)"
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.Parameters.AddWithValue("@name", _Name)
        myCommand.Parameters.AddWithValue("@gender", _Gender)
        myCommand.Parameters.AddWithValue("@icao", _ICAO)
        myCommand.Parameters.AddWithValue("@rep", _Rep)
        myCommand.ExecuteNonQuery()
        myConnection.Close()
        myConnection = Nothing
    End Sub

    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _Name
        End Get
    End Property

    ''' <summary>
    ''' The airport the contact is based at (NPCDefaultICAO).
    ''' </summary>
    Public ReadOnly Property ICAO() As String
        Get
            Return _ICAO
        End Get
    End Property

    Public ReadOnly Property Rep() As Double
        Get
            Return _Rep
        End Get
    End Property

    ''' <summary>
    ''' The portrait's ID in NPC.db (0 until one is chosen).
    ''' </summary>
    Public ReadOnly Property CrewPic() As Integer
        Get
            Return _CrewPic
        End Get
    End Property

    ''' <summary>
    ''' Factor on the fee or price of a mission this contact offers: 1 at reputation 50, rising by
    ''' 0.004 a point to 1.2 at 100 and falling to 0.8 at 0. A mission without a contact gets 1.
    ''' </summary>
    Public ReadOnly Property FeeAdjustment() As Double
        Get
            If _ID = 0 Then Return 1
            Return 1 + (_Rep - 50) / 250
        End Get
    End Property

    ''' <summary>
    ''' How many open missions the contact keeps on offer: one for each full 20 points of
    ''' reputation (1 at 20, 5 at 100).
    ''' </summary>
    Public ReadOnly Property NominalMissions() As Integer
        Get
            Return CInt(Math.Floor(_Rep / 20))
        End Get
    End Property

    ''' <summary>
    ''' The contact's missions that are not yet resolved (MissionResult 0), offered or accepted.
    ''' </summary>
    Public ReadOnly Property NumMissions() As Integer
        Get
            Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myConnection.Open()
            Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(MissionId) FROM Mission WHERE MissionNPC = @id AND MissionResult = 0", myConnection)
            myCommand.Parameters.AddWithValue("@id", _ID)
            Dim myCount As Integer = CInt(myCommand.ExecuteScalar())
            myConnection.Close()
            Return myCount
        End Get
    End Property

    ''' <summary>
    ''' The standing label for the current reputation (NPC_RepText).
    ''' </summary>
    Public Function GetStandingText() As String
        Return NPC_RepText(_Rep)
    End Function

    ''' <summary>
    ''' Raises the reputation by amount, damped near the top as the company's own reputation is
    ''' (adjust_rep), capped at 100, and stores and logs the new value.
    ''' </summary>
    Public Function AddRep(ByVal amount As Double) As Boolean
        If _ID = 0 Then Return False
        _Rep = _Rep + adjust_rep(amount, _Rep)
        If _Rep > 100 Then _Rep = 100
        Return SaveRep()
    End Function

    ''' <summary>
    ''' Lowers the reputation by the full amount (a positive penalty), not below 0, and stores and
    ''' logs the new value.
    ''' </summary>
    Public Function DeductRep(ByVal amount As Double) As Boolean
        If _ID = 0 Then Return False
        _Rep = _Rep - amount
        If _Rep < 0 Then _Rep = 0
        Return SaveRep()
    End Function

    Private Function SaveRep() As Boolean
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("UPDATE NPC SET NPCRep = @rep WHERE NPCId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@rep", _Rep)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "INSERT INTO NPCRepLog (NPCId, NPCTimestamp, NPCRep) VALUES (@id, @time, @rep)"
        myCommand.Parameters.AddWithValue("@time", Now)
        myCommand.ExecuteNonQuery()
        myConnection.Close()
        Return True
    End Function

    ''' <summary>
    ''' Picks the type of the next mission this contact offers: a ferry job (type 7) one time in
    ''' ten, otherwise the same draw as any other customer (pick_mission_type).
    ''' </summary>
    Public Function PickMissionType() As Integer
        If fn_getRandom(1, 11) = 1 Then Return MissionType.Ferry
        Return pick_mission_type()
    End Function

    ''' <summary>
    ''' Removes the contact's offers that were never accepted and expired before myDate, with their
    ''' waypoints and passengers. Accepted missions are left for the flight code to settle.
    ''' </summary>
    Public Function DeleteExpiredMissions(ByVal myDate As Date) As Integer
        If _ID = 0 Then Return 0
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.Parameters.AddWithValue("@date", myDate)
        Dim myExpired As String = "SELECT MissionId FROM Mission WHERE MissionNPC = @id AND MissionAccepted = 0 AND MissionExpiry < @date"
        myCommand.CommandText = "DELETE FROM MissionWaypoint WHERE MissionWaypointMissionId IN (" & myExpired & ")"
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "DELETE FROM MissionPax WHERE MissionPaxMission IN (" & myExpired & ")"
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "DELETE FROM Mission WHERE MissionNPC = @id AND MissionAccepted = 0 AND MissionExpiry < @date"
        Dim rows As Integer = myCommand.ExecuteNonQuery()
        myConnection.Close()
        Return rows
    End Function

    ''' <summary>
    ''' Writes name, base and reputation back to the contact's row.
    ''' </summary>
    Public Function Save() As Boolean
        If _ID = 0 Then Return False
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("UPDATE NPC SET NPCName = @name, NPCDefaultICAO = @icao, NPCRep = @rep WHERE NPCId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@name", _Name)
        myCommand.Parameters.AddWithValue("@icao", _ICAO)
        myCommand.Parameters.AddWithValue("@rep", _Rep)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.ExecuteNonQuery()
        myConnection.Close()
        Return True
    End Function

End Class
