' Represents one crew member as a row of the Crew table in the player database, read through
' Devart's SQLite provider. The CrewId constructor fills every field in one query. After that, the
' properties act as plain in-memory getters and setters that never write back. GetTypes and Delete
' key their queries on the stored ID, so they need an object built from a CrewId or one whose ID
' was set first. Get_RankDesc looks up whatever rank number it is handed.
Imports Devart.Data.SQLite
Public Class CrewCandidate

    Private _ID As Int32
    ' Attributes
    'these are the base attributes for any pilot
    Private _Name As String
    Private _Rank As Int32
    Private _Hours As Double
    Private _MonthlySalary As Double
    Private _Description As String
    Private _Expires As DateTime  'expiration date in game
    'modifiers
    Private _PTime As Single
    Private _PDamage As Single
    Private _PPay As Single
    Private _PRepair As Single
    ''' <summary>
    ''' CrewPic, CrewBack and HomeAirport are the only fields whose columns are null-checked; when
    ''' null, the CrewId constructor leaves them at 0, 0 and Nothing.
    ''' </summary>
    Private _CrewPic As Int32
    Private _CrewBack As Int32
    Private _HomeAirport As String

    ' Constructor()
    'instantiates a crewmember
    Public Sub New()
        'this does absolutely nothing
    End Sub 'New

    ''' <summary>
    ''' Runs one SELECT for the given CrewId and copies the first matching row into the fields. When
    ''' no row matches, the object keeps its defaults (ID 0, Nothing strings, DateTime.MinValue for
    ''' Expires), so callers can compare ID with the requested CrewId to see whether a row was
    ''' found.
    ''' </summary>
    Public Sub New(ByVal CrewId As Int32)
        'instantiate a crew object for a given CrewId
        Dim conn As SQLiteConnection
        Dim cmd As SQLiteCommand
        ' Starts as Nothing so the Finally block can tell whether ExecuteReader was reached before
        ' a failure.
        Dim dr As SQLiteDataReader = Nothing
        conn = New SQLiteConnection(myPlayerConnectionString)
        Try
        conn.Open()
        cmd = New SQLiteCommand("SELECT * FROM Crew WHERE CrewId = " & CrewId.ToString, conn)
        dr = cmd.ExecuteReader
        If dr.HasRows = True Then
            ' Only the first row is read; CrewId is expected to match at most one row.
            dr.Read()
            ' Columns are converted implicitly to each field's type, e.g. CrewHours into Double
            ' and CrewPTime into Single.
            _ID = dr("CrewId") 'CrewId
            _Name = dr("CrewName") 'CrewName
            _Rank = dr("CrewRank") 'CrewRank
            _Hours = dr("CrewHours") 'CrewHours
            _MonthlySalary = dr("CrewMonthlySalary") 'CrewMonthlySalary
            _Description = dr("CrewDescription") 'CrewDescription
            _Expires = dr("CrewExpires") 'CrewExpires
            _PTime = dr("CrewPTime") 'CrewPTime
            _PDamage = dr("CrewPDamage") 'CrewPDamage
            _PPay = dr("CrewPPay") 'CrewPPay
            _PRepair = dr("CrewPRepair") 'CrewPRepair
            If IsDBNull(dr("CrewPic")) = False Then
                _CrewPic = dr("CrewPic")
            End If
            If IsDBNull(dr("CrewBack")) = False Then
                _CrewBack = dr("CrewBack")
            End If
            If IsDBNull(dr("HomeAirport")) = False Then
                _HomeAirport = dr("HomeAirport")
            End If
        End If
        Finally
            ' The reader is closed before the connection, and any exception from Open, the query
            ' or a conversion still reaches the caller after both are closed.
            If dr IsNot Nothing Then dr.Close()
            conn.Close()
        End Try
    End Sub


    '#######################################################################################################################################################
    ' This section contains the properties (Property Get and Property Let procedures) used on this class.
    '#######################################################################################################################################################

    Public Property ID() As Int32
        Get
            ID = Me._ID
        End Get
        Set(ByVal pValue As Int32)
            ' Every setter in this class except HomeAirport's exits early when the value is
            ' unchanged, so assignment happens only on a difference; none of them writes to the
            ' database.
            If Me._ID = pValue Then
                Exit Property
            End If
            Me._ID = pValue
        End Set
    End Property

    Public Property Name() As String
        Get
            Name = Me._Name
        End Get
        Set(ByVal pValue As String)
            If Me._Name = pValue Then
                Exit Property
            End If
            Me._Name = pValue
        End Set
    End Property
    Public Property Rank() As Int32
        Get
            Rank = Me._Rank
        End Get
        Set(ByVal pValue As Int32)
            If Me._Rank = pValue Then
                Exit Property
            End If
            Me._Rank = pValue
        End Set
    End Property
    Public Property Hours() As Double
        Get
            Hours = Me._Hours
        End Get
        Set(ByVal pValue As Double)
            If Me._Hours = pValue Then
                Exit Property
            End If
            Me._Hours = pValue
        End Set
    End Property
    Public Property MonthlySalary() As Double
        Get
            MonthlySalary = Me._MonthlySalary
        End Get
        Set(ByVal pValue As Double)
            If Me._MonthlySalary = pValue Then
                Exit Property
            End If
            Me._MonthlySalary = pValue
        End Set
    End Property
    Public Property Description() As String
        Get
            Description = Me._Description
        End Get
        Set(ByVal pValue As String)
            If Me._Description = pValue Then
                Exit Property
            End If
            Me._Description = pValue
        End Set
    End Property
    Public Property Expires() As DateTime
        Get
            Expires = Me._Expires
        End Get
        Set(ByVal pValue As DateTime)
            If Me._Expires = pValue Then
                Exit Property
            End If
            Me._Expires = pValue
        End Set
    End Property

    ''' <summary>
    ''' The four Single modifiers PTime, PDamage, PPay and PRepair are only stored here; they come
    ''' from the CrewP* columns and nothing in this class applies them.
    ''' </summary>
    Public Property PTime() As Single
        Get
            PTime = Me._PTime
        End Get
        Set(ByVal pValue As Single)
            If Me._PTime = pValue Then
                Exit Property
            End If
            Me._PTime = pValue
        End Set
    End Property

    Public Property PDamage() As Single
        Get
            PDamage = Me._PDamage
        End Get
        Set(ByVal pValue As Single)
            If Me._PDamage = pValue Then
                Exit Property
            End If
            Me._PDamage = pValue
        End Set
    End Property

    Public Property PPay() As Single
        Get
            PPay = Me._PPay
        End Get
        Set(ByVal pValue As Single)
            If Me._PPay = pValue Then
                Exit Property
            End If
            Me._PPay = pValue
        End Set
    End Property

    Public Property PRepair() As Single
        Get
            PRepair = Me._PRepair
        End Get
        Set(ByVal pValue As Single)
            If Me._PRepair = pValue Then
                Exit Property
            End If
            Me._PRepair = pValue
        End Set
    End Property

    Public Property CrewPic() As Int32
        Get
            CrewPic = Me._CrewPic
        End Get
        Set(ByVal pValue As Int32)
            If Me._CrewPic = pValue Then
                Exit Property
            End If
            Me._CrewPic = pValue
        End Set
    End Property

    Public Property CrewBack() As Int32
        Get
            CrewBack = Me._CrewBack
        End Get
        Set(ByVal pValue As Int32)
            If Me._CrewBack = pValue Then
                Exit Property
            End If
            Me._CrewBack = pValue
        End Set
    End Property

    Public Property HomeAirport() As String
        Get
            HomeAirport = Me._HomeAirport
        End Get
        Set(ByVal pValue As String)
            Me._HomeAirport = pValue
        End Set
    End Property

    ''' <summary>
    ''' Looks up the rank number passed in rather than the object's own _Rank, on its own
    ''' connection. Returns an empty string when L_Rank has no matching row, and the first row's
    ''' L_RankDesc otherwise.
    ''' </summary>
    Public Function Get_RankDesc(ByVal rank As Int32) As String
        'returns a detailed description for the given L_RankId
        Dim temp As String = ""
        Dim conn As SQLiteConnection
        Dim command As SQLiteCommand
        Dim dr As SQLiteDataReader
        conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        command = New SQLiteCommand("SELECT * FROM L_Rank WHERE L_RankId = @myid", conn)
        ' The id travels as a parameter, so the SQL text stays the same for every rank.
        command.Parameters.AddWithValue("@myid", rank)
        dr = command.ExecuteReader
        If dr.HasRows = True Then
            dr.Read()
            temp = dr("L_RankDesc")
        End If
        dr.Close()
        conn.Close()
        Return temp
    End Function

    ''' <summary>
    ''' Gathers the aircraft types listed in CrewTR for this crew member's _ID, each once because of
    ''' DISTINCT. The result is an empty collection, not Nothing, when no rows match, for example
    ''' for an object whose ID is still 0.
    ''' </summary>
    Public Function GetTypes() As System.Collections.Specialized.StringCollection
        'returns all unique plane types this crew can fly
        Dim myresponse As New System.Collections.Specialized.StringCollection
        Dim conn As SQLiteConnection
        Dim command As SQLiteCommand
        Dim dr As SQLiteDataReader
        conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        command = New SQLiteCommand("SELECT DISTINCT(CrewTRAircraftType) FROM CrewTR WHERE CrewTRCrewId = " & _ID.ToString, conn)
        dr = command.ExecuteReader
        If dr.HasRows = True Then
            While dr.Read
                myresponse.Add(dr("CrewTRAircraftType"))
            End While
        End If
        dr.Close()
        conn.Close()
        Return myresponse
    End Function

    ''' <summary>
    ''' Removes the crew member's CrewTR rows, then the Crew row, then the CrewSkill rows whose
    ''' pilot id equals _ID, reusing one command by swapping CommandText between ExecuteNonQuery
    ''' calls. Returns True once all three statements run and leaves the object's own fields as they
    ''' were.
    ''' </summary>
    Public Function Delete()
        'routine for disbanding a crewmember
        Dim conn As SQLiteConnection
        Dim command As SQLiteCommand
        conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        command = New SQLiteCommand("DELETE FROM CrewTR WHERE CrewTRCrewId = " & _ID.ToString, conn)
        command.ExecuteNonQuery()
        command.CommandText = "DELETE FROM Crew WHERE CrewId = " & _ID.ToString
        command.ExecuteNonQuery()
        command.CommandText = "DELETE FROM CrewSkill WHERE CrewSkillPilotId = " & _ID.ToString
        command.ExecuteNonQuery()
        conn.Close()
        conn = Nothing
        Return True
    End Function

End Class
