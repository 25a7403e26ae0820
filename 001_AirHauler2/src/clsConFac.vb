' Loads, edits and saves one construction facility record in the player's SQLite database, and
' answers which aircraft types can be built from the parts stored there. The ID constructor fills
' the fields from a ConFac row; the properties expose those fields; Save writes them back with an
' UPDATE or an INSERT, depending on whether the object already has a key. TypesCanBuild compares
' parts held at the facility's ICAO against engine counts in the static database. Dismantle
' refunds part of the opening cost and deletes the facility and its queue. Each method opens and
' closes its own connection through the module-level connection strings.
Imports Devart.Data.SQLite

Public Class clsConFac

    Private _Id As Integer = 0
    Private _ICAO As String = ""
    Private _Name As String = ""
    Private _OpeningDate As Date
    Private _OpeningCost As Double
    Private _MTOWLimit As Double
    Private _OperatingCost As Double
    Private _CompletedAt As Date
    Private _PercentComplete As Integer
    Private _Completed As Boolean = False
    Private _Status As String = ""

    Public Sub New()
    End Sub

    ''' <summary>
    ''' If no row matches ConFacId, every field keeps its default (Id 0, empty strings), so a later
    ''' Save inserts a new row instead of updating one.
    ''' </summary>
    Public Sub New(ConFacId As Integer)
        Dim conString As String = myPlayerConnectionString
        Dim playerCon As New SQLiteConnection(conString)
        playerCon.Open()
        Dim playerCmd As New SQLiteCommand("SELECT * FROM ConFac WHERE ConFacId = @id", playerCon)
        playerCmd.Parameters.AddWithValue("@id", ConFacId)
        Dim playerReader As SQLiteDataReader = playerCmd.ExecuteReader
        If playerReader.HasRows Then
            playerReader.Read()
            _Id = playerReader("ConFacId")
            _ICAO = playerReader("ConFacICAO")
            _Name = playerReader("ConFacName")
            _OpeningDate = playerReader("ConFacOpeningDate")
            _OperatingCost = playerReader("ConFacOperatingCost")
            _MTOWLimit = playerReader("ConFacMTOWLimit")
            _OpeningCost = playerReader("ConFacOpeningCost")
            _CompletedAt = playerReader("ConFacCompletedAt")
            _PercentComplete = playerReader("ConFacPercentComplete")
            _Completed = playerReader("ConFacCompleted")
            _Status = playerReader("ConFacStatus")
        End If
        playerReader.Close()
        playerCon.Close()
    End Sub

    ''' <summary>
    ''' Every setter only assigns its field, skipping the write when the value is unchanged; nothing
    ''' is persisted until Save is called.
    ''' </summary>
    Public Property Id As Integer
        Get
            Return _Id
        End Get
        Set(value As Integer)
            If _Id = value Then Return
            _Id = value
        End Set
    End Property

    Public Property ICAO As String
        Get
            Return _ICAO
        End Get
        Set(value As String)
            If _ICAO = value Then Return
            _ICAO = value
        End Set
    End Property

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            If _Name = value Then Return
            _Name = value
        End Set
    End Property

    Public Property OpeningDate As Date
        Get
            Return _OpeningDate
        End Get
        Set(value As Date)
            If _OpeningDate = value Then Return
            _OpeningDate = value
        End Set
    End Property

    Public Property OpeningCost As Double
        Get
            Return _OpeningCost
        End Get
        Set(value As Double)
            If _OpeningCost = value Then Return
            _OpeningCost = value
        End Set
    End Property

    Public Property MTOWLimit As Double
        Get
            Return _MTOWLimit
        End Get
        Set(value As Double)
            If _MTOWLimit = value Then Return
            _MTOWLimit = value
        End Set
    End Property

    Public Property OperatingCost As Double
        Get
            Return _OperatingCost
        End Get
        Set(value As Double)
            If _OperatingCost = value Then Return
            _OperatingCost = value
        End Set
    End Property

    Public Property CompletedAt As Date
        Get
            Return _CompletedAt
        End Get
        Set(value As Date)
            If _CompletedAt = value Then Return
            _CompletedAt = value
        End Set
    End Property

    Public Property PercentComplete As Integer
        Get
            Return _PercentComplete
        End Get
        Set(value As Integer)
            If _PercentComplete = value Then Return
            _PercentComplete = value
        End Set
    End Property

    Public Property Completed As Boolean
        Get
            Return _Completed
        End Get
        Set(value As Boolean)
            If _Completed = value Then Return
            _Completed = value
        End Set
    End Property

    Public Property Status As String
        Get
            Return _Status
        End Get
        Set(value As String)
            If _Status = value Then Return
            _Status = value
        End Set
    End Property

    Public Function Save() As Boolean
        Dim sql As String = ""
        Dim playerCon As New SQLiteConnection(myPlayerConnectionString)
        playerCon.Open()
        Dim playerCmd As New SQLiteCommand("", playerCon)
        ' A positive Id means the row already exists and is updated; otherwise a new row is
        ' inserted.
        If _Id > 0 Then
            sql = "UPDATE ConFac SET ConFacICAO = @icao, ConFacName = @name, ConFacOpeningDate = @openingDate, ConFacOpeningCost = @openingCost, ConFacMTOWLimit = @mtowLimit, ConFacOperatingCost = @operatingCost, ConFacCompletedAt = @completedAt, ConFacPercentComplete = @percentComplete, ConFacCompleted = @completed, ConFacStatus = @status WHERE ConFacId = @id"
            ' Named parameters bind by name, so adding @id before the shared parameters below does
            ' not affect the UPDATE.
            playerCmd.Parameters.AddWithValue("@id", _Id)
        Else
            sql = "INSERT INTO ConFac (ConFacICAO, ConFacName, ConFacOpeningDate, ConFacOpeningCost, ConFacMTOWLimit, ConFacOperatingCost, ConFacCompletedAt, ConFacPercentComplete, ConFacCompleted, ConFacStatus) VALUES (@icao, @name, @openingDate, @openingCost, @mtowLimit, @operatingCost, @completedAt, @percentComplete, @completed, @status)"
        End If
        playerCmd.CommandText = sql
        playerCmd.Parameters.AddWithValue("@icao", _ICAO)
        playerCmd.Parameters.AddWithValue("@name", _Name)
        playerCmd.Parameters.AddWithValue("@openingDate", _OpeningDate)
        playerCmd.Parameters.AddWithValue("@openingCost", _OpeningCost)
        playerCmd.Parameters.AddWithValue("@mtowLimit", _MTOWLimit)
        playerCmd.Parameters.AddWithValue("@operatingCost", _OperatingCost)
        playerCmd.Parameters.AddWithValue("@completedAt", _CompletedAt)
        playerCmd.Parameters.AddWithValue("@percentComplete", _PercentComplete)
        playerCmd.Parameters.AddWithValue("@completed", _Completed)
        playerCmd.Parameters.AddWithValue("@status", _Status)
        playerCmd.ExecuteNonQuery()
        ' Clears the bound parameters so the identity query that follows runs without the values
        ' of the insert.
        playerCmd.Parameters.Clear()
        If _Id = 0 Then
            ' last_insert_rowid is tracked per connection, so it must run on this connection
            ' before it is closed. Storing the result lets later Save calls take the UPDATE path.
            playerCmd.CommandText = "SELECT last_insert_rowid()"
            _Id = CInt(playerCmd.ExecuteScalar)
        End If
        playerCon.Close()
        ' The result is always True; database errors surface as exceptions rather than as a False
        ' return.
        Return True
    End Function

    Public Function TypesCanBuild() As List(Of String)
        Dim types As New List(Of String)
        Dim canBuild As New List(Of String)
        Dim playerCon As New SQLiteConnection(myPlayerConnectionString)
        playerCon.Open()
        ' Collects the distinct aircraft types of parts held at this facility's ICAO, ignoring
        ' parts whose transit destination is set.
        Dim playerCmd As New SQLiteCommand("SELECT DISTINCT(OwnedPartAircraftType) As myType FROM OwnedPart WHERE OwnedPartICAO = @icao AND OwnedPartTransitToICAO IS NULL", playerCon)
        playerCmd.Parameters.AddWithValue("@icao", _ICAO)
        Dim playerReader As SQLiteDataReader = playerCmd.ExecuteReader()
        If playerReader.HasRows Then
            While playerReader.Read
                types.Add(playerReader("myType"))
            End While
        Else
            playerReader.Close()
            playerCon.Close()
            Return types
        End If
        playerReader.Close()
        Dim statCon As New SQLiteConnection(myStaticConnectionString)
        statCon.Open()
        Dim statCmd As New SQLiteCommand("", statCon)
        ' Both @atype parameters are created once with a placeholder, and only their values are
        ' changed for each type in the loop.
        statCmd.Parameters.AddWithValue("@atype", "")
        playerCmd.Parameters.AddWithValue("@atype", "")
        For Each t In types
            Dim numEngs As Integer = 0
            statCmd.CommandText = "SELECT AircraftNumEngines FROM Aircraft WHERE AircraftType = @atype"
            statCmd.Parameters("@atype").Value = t
            ' If the type has no Aircraft row, ExecuteScalar returns Nothing, which converts to 0,
            ' so the engine check below always passes for that type.
            numEngs = statCmd.ExecuteScalar
            ' Parts of type 7 are counted against the engine requirement read from the static
            ' database.
            playerCmd.CommandText = "SELECT Count(OwnedPartId) AS NumEngines FROM OwnedPart WHERE OwnedPartAircraftType = @atype AND OwnedPartType = 7 AND OwnedPartICAO = @icao AND OwnedPartTransitToICAO IS NULL"
            playerCmd.Parameters("@atype").Value = t
            Dim partCount As Integer = 0
            Dim scr As Object = playerCmd.ExecuteScalar
            If Not IsDBNull(scr) Then
                partCount = scr
            End If
            ' For example, a type needing 2 engines with only 1 type-7 part on site is skipped
            ' without checking the other part types.
            If partCount < numEngs Then
                Continue For
            Else
                ' The flag turns True as soon as one of part types 1 through 6 has no part on
                ' site. A type is added to the result only when the flag stays False.
                Dim hasAllParts As Boolean = False
                For pt = 1 To 6
                    ' pt is the integer loop counter, so concatenating it into the SQL yields part
                    ' types 1 through 6.
                    playerCmd.CommandText = "SELECT Count(OwnedPartId) FROM OwnedPart WHERE OwnedPartAircraftType = @atype AND OwnedPartType = " & pt & " AND OwnedPartICAO = @icao AND OwnedPartTransitToICAO IS NULL"
                    scr = playerCmd.ExecuteScalar
                    If Not IsDBNull(scr) Then
                        If CInt(scr) >= 1 Then
                            ' This Continue For and the Exit For statements act on the inner
                            ' part-type loop, not on the outer loop over aircraft types.
                            Continue For
                        Else
                            hasAllParts = True
                            Exit For
                        End If
                    Else
                        hasAllParts = True
                        Exit For
                    End If
                Next
                If Not hasAllParts Then
                    ' For example, a 4-engine type with 4 type-7 parts and at least one part of
                    ' each of types 1 to 6 is added here.
                    canBuild.Add(t)
                End If
            End If
        Next
        statCon.Close()
        playerCon.Close()
        Return canBuild
    End Function

    Public Function Dismantle()
        Dim playerCon As New SQLiteConnection(myPlayerConnectionString)
        playerCon.Open()
        Dim playerCmd As New SQLiteCommand("", playerCon)
        ' The refund is a quarter of the opening cost, rounded down. For example, 10,001 gives
        ' 2,500.25, which becomes 2,500.
        Dim refundValue As Double = Math.Floor(Me._OpeningCost * 0.25)
        ' The cash and the finance entry are booked before the Id check, so they are applied even
        ' for an object that was never saved.
        Module_Company_Functions.Company_Add_Cash(refundValue)
        finance_add_entry(refundValue, 16, "Dismantle Construction Facility at " & Me._ICAO, Now(), 0, False, 1)
        If _Id > 0 Then
            playerCmd.CommandText = "DELETE FROM ConFac WHERE ConFacId = @id"
            playerCmd.Parameters.AddWithValue("@id", Me._Id)
            playerCmd.ExecuteNonQuery()
            ' Reuses the @id parameter already bound above to delete queue entries whose factory
            ' id matches this facility.
            playerCmd.CommandText = "DELETE FROM ConFacQueue WHERE ConFacQueueFactoryId = @id"
            playerCmd.ExecuteNonQuery()
        End If
        playerCon.Close()
        ' Declared without a return type, so the function returns Object; the value is always
        ' True.
        Return True
    End Function

End Class
