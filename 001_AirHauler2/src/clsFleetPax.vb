''' <summary>
''' One FleetPax record with passenger counts, weights and sales per class; the Integer constructor
''' loads it by id.
''' </summary>
Public Class clsFleetPax

#Region "Properties"
	''' <summary>
	''' The property setters here only assign, with no notification, so the equality check before
	''' each assignment changes nothing anyone can see, and setting the same value again is
	''' harmless.
	''' </summary>
	Private _ID As Integer
	Public Property ID() As Integer
		Get
			Return _ID
		End Get
		Set(ByVal value As Integer)
			If _ID = value Then Exit Property
			_ID = value
		End Set
	End Property

	Private _FleetId As Integer
	Public Property FleetId() As Integer
		Get
			Return _FleetId
		End Get
		Set(ByVal value As Integer)
			If _FleetId = value Then Exit Property
			_FleetId = value
		End Set
	End Property

	Private _FromICAO As String
	Public Property FromICAO() As String
		Get
			Return _FromICAO
		End Get
		Set(ByVal value As String)
			' VB string "=" treats Nothing and "" as equal, so assigning "" while the field is
			' Nothing exits early and leaves it Nothing, and the reverse also holds.
			If _FromICAO = value Then Exit Property
			_FromICAO = value
		End Set
	End Property

	Private _ToICAO As String
	Public Property ToICAO() As String
		Get
			Return _ToICAO
		End Get
		Set(ByVal value As String)
			If _ToICAO = value Then Exit Property
			_ToICAO = value
		End Set
	End Property

	Private _DepartTime As Date
	Public Property DepartTime() As Date
		Get
			Return _DepartTime
		End Get
		Set(ByVal value As Date)
			' Dates compare to the tick, so a value that differs only by milliseconds still counts
			' as a change and is stored.
			If _DepartTime = value Then Exit Property
			_DepartTime = value
		End Set
	End Property

	Private _ArriveTime As Date
	Public Property ArriveTime() As Date
		Get
			Return _ArriveTime
		End Get
		Set(ByVal value As Date)
			If _ArriveTime = value Then Exit Property
			_ArriveTime = value
		End Set
	End Property

	Private _Duration As Integer
	Public Property Duration() As Integer
		Get
			Return _Duration
		End Get
		Set(ByVal value As Integer)
			If _Duration = value Then Exit Property
			_Duration = value
		End Set
	End Property

	Private _PaxSatisfaction As Integer
	Public Property PaxSatisfaction() As Integer
		Get
			Return _PaxSatisfaction
		End Get
		Set(ByVal value As Integer)
			If _PaxSatisfaction = value Then Exit Property
			_PaxSatisfaction = value
		End Set
	End Property

	Private _PaxEcon As Integer
	Public Property PaxEcon() As Integer
		Get
			Return _PaxEcon
		End Get
		Set(ByVal value As Integer)
			If _PaxEcon = value Then Exit Property
			_PaxEcon = value
		End Set
	End Property

	Private _PaxPrem As Integer
	Public Property PaxPrem() As Integer
		Get
			Return _PaxPrem
		End Get
		Set(ByVal value As Integer)
			If _PaxPrem = value Then Exit Property
			_PaxPrem = value
		End Set
	End Property

	Private _PaxBus As Integer
	Public Property PaxBus() As Integer
		Get
			Return _PaxBus
		End Get
		Set(ByVal value As Integer)
			If _PaxBus = value Then Exit Property
			_PaxBus = value
		End Set
	End Property

	Private _PaxFirst As Integer
	Public Property PaxFirst() As Integer
		Get
			Return _PaxFirst
		End Get
		Set(ByVal value As Integer)
			If _PaxFirst = value Then Exit Property
			_PaxFirst = value
		End Set
	End Property

	''' <summary>
	''' PaxTotal is stored on its own and never derived here, so setting PaxEcon from 10 to 12
	''' leaves PaxTotal unchanged until the caller updates it.
	''' </summary>
	Private _PaxTotal As Integer
	Public Property PaxTotal() As Integer
		Get
			Return _PaxTotal
		End Get
		Set(ByVal value As Integer)
			If _PaxTotal = value Then Exit Property
			_PaxTotal = value
		End Set
	End Property

	Private _PaxWeight As Double
	Public Property PaxWeight() As Double
		Get
			Return _PaxWeight
		End Get
		Set(ByVal value As Double)
			' Double "=" is False when either side is NaN, so assigning NaN always passes the
			' check and is stored.
			If _PaxWeight = value Then Exit Property
			_PaxWeight = value
		End Set
	End Property

	Private _PaxLuggageWeight As Double
	Public Property PaxLuggageWeight() As Double
		Get
			Return _PaxLuggageWeight
		End Get
		Set(ByVal value As Double)
			If _PaxLuggageWeight = value Then Exit Property
			_PaxLuggageWeight = value
		End Set
	End Property

	Private _PaxSalesEcon As Double
	Public Property PaxSalesEcon() As Double
		Get
			Return _PaxSalesEcon
		End Get
		Set(ByVal value As Double)
			If _PaxSalesEcon = value Then Exit Property
			_PaxSalesEcon = value
		End Set
	End Property

	Private _PaxSalesPrem As Double
	Public Property PaxSalesPrem() As Double
		Get
			Return _PaxSalesPrem
		End Get
		Set(ByVal value As Double)
			If _PaxSalesPrem = value Then Exit Property
			_PaxSalesPrem = value
		End Set
	End Property

	Private _PaxSalesBus As Double
	Public Property PaxSalesBus() As Double
		Get
			Return _PaxSalesBus
		End Get
		Set(ByVal value As Double)
			If _PaxSalesBus = value Then Exit Property
			_PaxSalesBus = value
		End Set
	End Property

	Private _PaxSalesFirst As Double
	Public Property PaxSalesFirst() As Double
		Get
			Return _PaxSalesFirst
		End Get
		Set(ByVal value As Double)
			If _PaxSalesFirst = value Then Exit Property
			_PaxSalesFirst = value
		End Set
	End Property

	''' <summary>
	''' Like PaxTotal, PaxSalesTotal is not recomputed from the four class sales values, and a
	''' caller that changes one of them must keep this total in step.
	''' </summary>
	Private _PaxSalesTotal As Double
	Public Property PaxSalesTotal() As Double
		Get
			Return _PaxSalesTotal
		End Get
		Set(ByVal value As Double)
			If _PaxSalesTotal = value Then Exit Property
			_PaxSalesTotal = value
		End Set
	End Property

	Private _PaxSectorId As Integer
	Public Property PaxSectorId() As Integer
		Get
			Return _PaxSectorId
		End Get
		Set(ByVal value As Integer)
			If _PaxSectorId = value Then Exit Property
			_PaxSectorId = value
		End Set
	End Property

#End Region

#Region "Public Methods"
	''' <summary>
	''' Leaves every field at its default: 0, Nothing for strings, Date.MinValue for times.
	''' </summary>
	Public Sub New()

	End Sub

	''' <summary>
	''' If no row has this FleetPaxId, no error is raised and the object keeps its defaults, so ID
	''' stays 0.
	''' </summary>
	Sub New (ByVal FleetPaxId As Integer)
		' myPlayerConnectionString is not declared in this class, so it must hold a usable
		' connection string before this constructor runs, or Open fails and the constructor
		' throws.
		Dim myPlayerConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
		myPlayerConn.Open()
		' The id goes in through the @myid parameter rather than being joined into the SQL text,
		' so the query text stays the same for every id.
		Dim sqlCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FleetPax WHERE FleetPaxId = @myid", myPlayerConn)
		sqlCmd.Parameters.AddWithValue("@myid", FleetPaxId)
		Dim dr As Devart.Data.SQLite.SQLiteDataReader
		dr = sqlCmd.ExecuteReader
		' Only the first matching row is read, so FleetPaxId is expected to identify a single row.
		If dr.HasRows Then
			dr.Read()
			' Every column read here must hold a value, because none is checked for DBNull and
			' DBNull cannot be converted to these field types.
			_ID = dr("FleetPaxId")
			_FleetId = dr("FleetPaxFleetId")
			_FromICAO = dr("FleetPaxFromICAO")
			_ToICAO = dr("FleetPaxToICAO")
			_DepartTime = dr("FleetPaxDepartTime")
			_ArriveTime = dr("FleetPaxArriveTime")
			' Each dr(...) value is an Object that VB converts to the field's type under its own
			' rules, so a stored 2.5 going into an Integer field becomes 2 through banker's
			' rounding, and text that does not parse raises an InvalidCastException.
			_Duration = dr("FleetPaxDuration")
			_PaxSatisfaction = dr("FleetPaxSatisfaction")
			_PaxEcon = dr("FleetPaxEcon")
			_PaxPrem = dr("FleetPaxPrem")
			_PaxBus = dr("FleetPaxBus")
			_PaxFirst = dr("FleetPaxFirst")
			' PaxTotal is taken from its column exactly as stored and is not checked against the
			' four class counts read just above.
			_PaxTotal = dr("FleetPaxTotal")
			_PaxWeight = dr("FleetPaxWeight")
			' The property PaxLuggageWeight is filled from the column FleetPaxTotalLuggage, whose
			' name differs.
			_PaxLuggageWeight = dr("FleetPaxTotalLuggage")
			_PaxSalesEcon = dr("FleetPaxSalesEcon")
			_PaxSalesPrem = dr("FleetPaxSalesPrem")
			_PaxSalesBus = dr("FleetPaxSalesBus")
			_PaxSalesFirst = dr("FleetPaxSalesFirst")
			' PaxSalesTotal is likewise loaded as stored, so a row whose total differs from the
			' sum of the four class sales keeps that difference in the object.
			_PaxSalesTotal = dr("FleetPaxSalesTotal")
			_PaxSectorId = dr("FleetPaxSectorId")
		End If
		' The reader is closed before the connection that it reads from.
		dr.Close()
		myPlayerConn.Close()
		' Only this local reference is cleared, and the object keeps no connection or reader after
		' the constructor returns.
		myPlayerConn = Nothing
	End Sub

#End Region

End Class
