' Holds one passenger route between two ICAO codes with its distance, duration and fleet, and
' fills those fields from the PaxRoute table once its ID has been set.
Imports Devart.Data.SQLite
Public Class DragRouteItem
    Private _ID As Int32
    Private _FromICAO As String
    Private _ToICAO As String
    Private _Distance As Double
    Private _Duration As Double
    Private _FleetId As Int32
    Public Sub New()

    End Sub
    ''' <summary>
    ''' These setters assign without comparing, and nothing here writes the values back to the
    ''' database.
    ''' </summary>
    Public Property ID() As Int32
        Get
            ID = Me._ID
        End Get
        Set(ByVal pvalue As Int32)
            Me._ID = pvalue
        End Set
    End Property

    Public Property FromICAO() As String
        Get
            FromICAO = Me._FromICAO
        End Get
        Set(ByVal pvalue As String)
            Me._FromICAO = pvalue
        End Set
    End Property

    Public Property ToICAO() As String
        Get
            ToICao = Me._ToICAO
        End Get
        Set(ByVal pvalue As String)
            Me._ToICAO = pvalue
        End Set
    End Property

    Public Property Duration() As Double
        Get
            Duration = Me._Duration
        End Get
        Set(ByVal pvalue As Double)
            Me._Duration = pvalue
        End Set
    End Property

    Public Property Distance() As Double
        Get
            Distance = Me._Distance
        End Get
        Set(ByVal pvalue As Double)
            Me._Distance = pvalue
        End Set
    End Property

    Public Property FleetId() As Int32
        Get
            FleetId = Me._FleetId
        End Get
        Set(ByVal pvalue As Int32)
            Me._FleetId = pvalue
        End Set
    End Property

    ''' <summary>
    ''' Reads the PaxRoute row whose RouteID equals _ID, so ID must be set before calling. With no
    ''' matching row, every other field keeps its previous value. The untyped function returns True
    ''' whenever the query completes, whether or not a row was found.
    ''' </summary>
    Public Function Populate()
        'retrieves a single PaxRoute and populates the object with the data
        Dim conn As SQLiteConnection
        Dim command As SQLiteCommand
        Dim dr As SQLiteDataReader
        conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        command = New SQLiteCommand("SELECT * FROM PaxRoute WHERE RouteID = " & _ID.ToString, conn)
        dr = command.ExecuteReader
        If dr.HasRows = True Then
            ' Only the first row is used; RouteID is expected to identify a single route.
            dr.Read()
            _Distance = dr("RouteDistance")
            _Duration = dr("RouteDuration")
            _ToICAO = dr("RouteToICAO")
            _FromICAO = dr("RouteFromICAO")
            _FleetId = dr("RouteFleetId")
        End If
        dr.Close()
        conn.Close()
        conn = Nothing

        Return True
    End Function
End Class
