''' <summary>
''' Holds one airport's identity, location and deleted flag, either built empty or loaded from the
''' SQLite Airport table by ICAO code. The ICAO constructor fills the fields from the first matching
''' row. The properties then expose those fields, all writable except ID.
''' </summary>
Public Class VABase

    Private _ICAO As String
    Private _Name As String
    Private _City As String
    ''' <summary>
    ''' State starts as an empty string, so it reads "" rather than Nothing when no row matches or
    ''' the column is NULL; the other strings stay Nothing in those cases.
    ''' </summary>
    Private _State As String = ""
    Private _Country As String
    Private _Deleted As Boolean
    Private _Lat As Double
    Private _Lon As Double
    Private _Alt As Double
    Private _AirlineID As Integer
    ''' <summary>
    ''' ID stays 0 unless the ICAO constructor loads it, since the property offers no setter.
    ''' </summary>
    Private _ID As Integer = 0


    ''' <summary>
    ''' Leaves every field at its default, with ID 0, and never touches the database.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Binds myICAO as the named parameter :AirportICAO rather than splicing it into the SQL. If no
    ''' row matches, every field keeps its default, so ID stays 0.
    ''' </summary>
    Public Sub New(ByVal myICAO As String)

        Dim mysql As Devart.Data.SQLite.SQLiteConnection
        mysql = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        ' The connection opens before the Try, so if Open throws there is no reader, command or
        ' connection for Finally to clean up.
        mysql.Open()

        Dim cmd As Devart.Data.SQLite.SQLiteCommand
        cmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = :AirportICAO", mysql)
        cmd.Parameters.AddWithValue("AirportICAO", myICAO)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = Nothing
        Try
        dr = cmd.ExecuteReader
        If dr.HasRows Then
            ' Only the first matching row is read; any further rows are ignored.
            dr.Read()
            If Not IsDBNull(dr("ICAO")) Then _ICAO = dr("ICAO")
            If Not IsDBNull(dr("Name")) Then _Name = dr("Name")
            If Not IsDBNull(dr("City")) Then _City = dr("City")
            ' Any column holding NULL leaves its field at the default value.
            If Not IsDBNull(dr("State")) Then _State = dr("State")
            If Not IsDBNull(dr("Country")) Then _Country = dr("Country")
            ' Each column value arrives as an Object and is converted to the field's type, so a
            ' value that cannot convert throws, and Finally still runs.
            If Not IsDBNull(dr("Deleted")) Then _Deleted = dr("Deleted")
            If Not IsDBNull(dr("Lat")) Then _Lat = dr("Lat")
            If Not IsDBNull(dr("Lon")) Then _Lon = dr("Lon")
            ' The Elev column is what the Alt property returns.
            If Not IsDBNull(dr("Elev")) Then _Alt = dr("Elev")
            If Not IsDBNull(dr("ID")) Then _ID = dr("ID")
        End If
        Finally
            ' The reader closes first, then the command and connection, whether the query succeeds
            ' or throws.
            If dr IsNot Nothing Then dr.Close()
            cmd.Dispose()
            mysql.Close()
        End Try
        mysql = Nothing

    End Sub

    Public Property ICAO() As String
        Get
            Return _ICAO
        End Get
        Set(value As String)
            _ICAO = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return _City
        End Get
        Set(value As String)
            _City = value
        End Set
    End Property

    Public Property State() As String
        Get
            Return _State
        End Get
        Set(value As String)
            _State = value
        End Set
    End Property

    Public Property Country() As String
        Get
            Return _Country
        End Get
        Set(value As String)
            _Country = value
        End Set
    End Property

    Public Property Deleted() As Boolean
        Get
            Return _Deleted
        End Get
        Set(value As Boolean)
            _Deleted = value
        End Set
    End Property

    Public Property Alt() As Double
        Get
            Return _Alt
        End Get
        Set(value As Double)
            _Alt = value
        End Set
    End Property

    Public Property Lon() As Double
        Get
            Return _Lon
        End Get
        Set(value As Double)
            _Lon = value
        End Set
    End Property

    Public Property Lat() As Double
        Get
            Return _Lat
        End Get
        Set(value As Double)
            _Lat = value
        End Set
    End Property

    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    ''' <summary>
    ''' The database constructor never sets this, so it stays 0 until assigned.
    ''' </summary>
    Public Property AirlineID() As Integer
        Get
            Return _AirlineID
        End Get
        Set(value As Integer)
            _AirlineID = value
        End Set
    End Property

    Public Function Save()
        Return True
    End Function
End Class
