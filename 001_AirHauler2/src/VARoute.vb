''' <summary>
''' Holds one route record for a virtual airline: its endpoints, type, four Double values named for
''' cabin classes, schedule figures and last-flight details. The ID constructor fills the fields by
''' posting the current Player's company ID, email, password and the route ID to the getPax.aspx
''' page under VAURL. It then parses the first semicolon-separated record of the reply. The
''' parameterless constructor leaves everything at defaults so callers can fill the object through
''' the properties, which are plain wrappers over the private fields.
''' </summary>
Public Class VARoute
    Private _ID As Integer
    Private _VAId As Integer
    Private _CreatedBy As Integer
    Private _CreatedByName As String
    Private _FromICAO As String
    Private _ToICAO As String
    Private _Type As String
    Private _Economy As Double
    Private _Premium As Double
    Private _Business As Double
    Private _First As Double
    Private _Day As Integer
    ''' <summary>
    ''' Clock-time text derived from the departure minutes rather than read as its own cell of the
    ''' reply.
    ''' </summary>
    Private _Time As String
    Private _InFlight As Boolean
    ''' <summary>
    ''' Kept as text, while the LastFlown property exposes it as a Date and converts on each access.
    ''' </summary>
    Private _LastFlown As String
    Private _LastFlownBy As String
    Private _Service As Integer
    Private _Distance As Integer
    Private _DurationMins As Integer
    Private _DepartMins As Integer
    Private _FlightNo As String

    ''' <summary>
    ''' Leaves every field at its default (zero, Nothing or False) for routes built in memory.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' An ID of zero or below skips the server call, giving the same empty object as the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal ID As Integer)
        If ID > 0 Then
            Dim p1 = New Player()
            ' The request body is semicolon-separated with a trailing semicolon, in the order
            ' company ID, email, password, route ID; for company 3 and route 7 it reads
            ' "3;<email>;<password>;7;".
            Dim vx As String = p1.VACompanyID.ToString & ";" & p1.VAEmailAddress & ";" & p1.VAUserPassword & ";" & ID.ToString & ";"

            Dim responseGood As String = post_text_to_web(VAURL & "VA/getPax.aspx", vx.ToString)
            Console.WriteLine(responseGood)
            ' The reply may hold several records separated by <BR>, but only the first is parsed;
            ' an empty first record leaves every field at its default.
            Dim res() As String = Split(responseGood, "<BR>")
            Dim resc As Integer = 0
            resc = 0
            If res(resc) <> "" Then
                ' The record needs at least 21 cells, or the indexing throws
                ' IndexOutOfRangeException, and cell 12 is never read. Each string is converted
                ' implicitly to its field's type, so non-numeric text in a numeric cell throws
                ' InvalidCastException.
                Dim cells As String() = Split(res(resc), ";")
                _ID = cells(0)
                _VAId = cells(1)
                _CreatedBy = cells(2)
                _CreatedByName = Trim(cells(3))
                _FromICAO = Trim(cells(4))
                _ToICAO = Trim(cells(5))
                _Type = Trim(cells(6))
                _Economy = Trim(cells(7))
                _Premium = Trim(cells(8))
                _Business = Trim(cells(9))
                _First = Trim(cells(10))
                _Day = Trim(cells(11))
                ' Implicit Boolean conversion accepts "True" or "False", or a number where any
                ' nonzero value gives True.
                _InFlight = Trim(cells(13))
                _LastFlown = Trim(cells(14))
                _LastFlownBy = Trim(cells(15))
                _Service = Trim(cells(16))
                _Distance = Trim(cells(17))
                _DurationMins = Trim(cells(18))
                _DepartMins = Trim(cells(19))
                _FlightNo = Trim(cells(20))
                ' Reuses cell 19 as minutes added to midnight of a fixed date and keeps only the
                ' clock part: 90 gives 1:30 in the current culture's short time format. Setting
                ' DepartMins later does not update Time.
                _Time = New Date(2104, 12, 1).AddMinutes(CInt(Trim(cells(19)))).ToShortTimeString
            End If
        End If
    End Sub

    Public Property ID() As Integer
        Get
            ID = _ID
        End Get
        Set(ByVal Value As Integer)
            ' Every setter in this class returns early when the new value equals the stored one,
            ' so assigning the same value leaves the field untouched.
            If _ID = Value Then Exit Property
            _ID = Value
        End Set
    End Property
    Public Property VAId() As Integer
        Get
            VAId = _VAId
        End Get
        Set(ByVal Value As Integer)
            If _VAId = Value Then Exit Property
            _VAId = Value
        End Set
    End Property
    Public Property CreatedBy() As Integer
        Get
            CreatedBy = _CreatedBy
        End Get
        Set(ByVal Value As Integer)
            If _CreatedBy = Value Then Exit Property
            _CreatedBy = Value
        End Set
    End Property
    Public Property CreatedByName() As String
        Get
            CreatedByName = _CreatedByName
        End Get
        Set(ByVal Value As String)
            If _CreatedByName = Value Then Exit Property
            _CreatedByName = Value
        End Set
    End Property
    Public Property FromICAO() As String
        Get
            FromICAO = _FromICAO
        End Get
        Set(ByVal Value As String)
            If _FromICAO = Value Then Exit Property
            _FromICAO = Value
        End Set
    End Property
    Public Property ToICAO() As String
        Get
            ToICAO = _ToICAO
        End Get
        Set(ByVal Value As String)
            If _ToICAO = Value Then Exit Property
            _ToICAO = Value
        End Set
    End Property
    Public Property Type() As String
        Get
            Type = _Type
        End Get
        Set(ByVal Value As String)
            If _Type = Value Then Exit Property
            _Type = Value
        End Set
    End Property
    Public Property Economy() As Double
        Get
            Economy = _Economy
        End Get
        Set(ByVal Value As Double)
            If _Economy = Value Then Exit Property
            _Economy = Value
        End Set
    End Property
    Public Property Premium() As Double
        Get
            Premium = _Premium
        End Get
        Set(ByVal Value As Double)
            If _Premium = Value Then Exit Property
            _Premium = Value
        End Set
    End Property
    Public Property Business() As Double
        Get
            Business = _Business
        End Get
        Set(ByVal Value As Double)
            If _Business = Value Then Exit Property
            _Business = Value
        End Set
    End Property
    Public Property First() As Double
        Get
            First = _First
        End Get
        Set(ByVal Value As Double)
            If _First = Value Then Exit Property
            _First = Value
        End Set
    End Property
    Public Property Day() As Integer
        Get
            Day = _Day
        End Get
        Set(ByVal Value As Integer)
            If _Day = Value Then Exit Property
            _Day = Value
        End Set
    End Property
    Public Property Time() As String
        Get
            Time = _Time
        End Get
        Set(ByVal Value As String)
            If _Time = Value Then Exit Property
            _Time = Value
        End Set
    End Property

    Public Property InFlight() As Boolean
        Get
            InFlight = _InFlight
        End Get
        Set(ByVal Value As Boolean)
            If _InFlight = Value Then Exit Property
            _InFlight = Value
        End Set
    End Property
    Public Property LastFlown() As Date
        Get
            ' The stored string is converted to Date on each read, so an empty or unparsable value
            ' throws InvalidCastException.
            LastFlown = _LastFlown
        End Get
        Set(ByVal Value As Date)
            If _LastFlown = Value Then Exit Property
            ' The incoming Date is stored as text, so the next read parses that text again.
            _LastFlown = Value
        End Set
    End Property
    Public Property LastFlownBy() As String
        Get
            LastFlownBy = _LastFlownBy
        End Get
        Set(ByVal Value As String)
            If _LastFlownBy = Value Then Exit Property
            _LastFlownBy = Value
        End Set
    End Property
    Public Property Service() As Integer
        Get
            Service = _Service
        End Get
        Set(ByVal Value As Integer)
            If _Service = Value Then Exit Property
            _Service = Value
        End Set
    End Property
    Public Property Distance() As Integer
        Get
            Distance = _Distance
        End Get
        Set(ByVal Value As Integer)
            If _Distance = Value Then Exit Property
            _Distance = Value
        End Set
    End Property

    Public Property DurationMins() As Integer
        Get
            DurationMins = _DurationMins
        End Get
        Set(ByVal Value As Integer)
            If _DurationMins = Value Then Exit Property
            _DurationMins = Value
        End Set
    End Property

    Public Property DepartMins() As Integer
        Get
            DepartMins = _DepartMins
        End Get
        Set(ByVal Value As Integer)
            If _DepartMins = Value Then Exit Property
            _DepartMins = Value
        End Set
    End Property

    Public Property FlightNo() As String
        Get
            FlightNo = _FlightNo
        End Get
        Set(ByVal Value As String)
            If _FlightNo = Value Then Exit Property
            _FlightNo = Value
        End Set
    End Property
    ''' <summary>
    ''' With no As clause the return type is Object, so callers receive a boxed True, and no field
    ''' is read or written.
    ''' </summary>
    Public Function Save()

        Return True


    End Function

End Class
