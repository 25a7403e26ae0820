' Holds one passenger route between two airports, with departure and arrival times, distance,
' duration and flight number, as plain read/write properties. CalcDistance fills the distance from
' the From and To ICAO codes, and Save opens and closes a connection on myPlayerConnectionString
' and returns True.
Imports Devart.Data.SQLite

Public Class PaxRoute

    Private _ID As Integer = 0
    Private _From As String = ""
    Private _To As String = ""
    Private _Departure_ZULU As DateTime
    Private _Arrival_ZULU As DateTime
    Private _Distance As Double = 0
    Private _Duration_Mins As Double = 0
    Private _FlightNumber As String = ""

    Public Sub New()

    End Sub


    ''' <summary>
    ''' No code here assigns _ID, so it keeps its initial value of 0.
    ''' </summary>
    Public ReadOnly Property ID As Integer
        Get
            Return Me._ID
        End Get
    End Property

    Public Property FromICAO As String
        Get
            Return Me._From
        End Get
        Set(value As String)
            Me._From = value
        End Set
    End Property

    Public Property ToICAO As String
        Get
            Return Me._To
        End Get
        Set(value As String)
            Me._To = value
        End Set
    End Property

    Public Property Departure_ZULU As DateTime
        Get
            Return Me._Departure_ZULU
        End Get
        Set(value As DateTime)
            Me._Departure_ZULU = value
        End Set
    End Property

    Public Property Arrival_ZULU As DateTime
        Get
            Return Me._Arrival_ZULU
        End Get
        Set(value As DateTime)
            Me._Arrival_ZULU = value
        End Set
    End Property

    Public Property Distance As Double
        Get
            Return Me._Distance
        End Get
        Set(value As Double)
            Me._Distance = value
        End Set
    End Property

    Public Property Duration_Mins As Double
        Get
            Return Me._Duration_Mins
        End Get
        Set(value As Double)
            Me._Duration_Mins = value
        End Set
    End Property

    Public Property FlightNumber As String
        Get
            Return Me._FlightNumber
        End Get
        Set(value As String)
            Me._FlightNumber = value
        End Set
    End Property

    ''' <summary>
    ''' FromICAO and ToICAO must be set first; otherwise AirportDistance receives empty strings. The
    ''' method returns True and overwrites any Distance assigned earlier.
    ''' </summary>
    Public Function CalcDistance() As Boolean

        Me._Distance = AirportDistance(Me._From, Me._To)

        Return True

    End Function

    Public Function Save() As Boolean

        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        Dim sqlStmt As String = ""

        ' With _ID at 0, the insert branch only sets sqlStmt. No command is run, so the method
        ' returns True without writing a row.
        If Me._ID = 0 Then
            'DB entry does not exist yet, so execute the insert and get the ID this time
            sqlStmt = "INSERT INTO "
        Else
            'DB entry already exists

        End If

        conn.Close()

        Return True

    End Function

End Class
