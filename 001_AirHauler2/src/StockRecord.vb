''' <summary>
''' The player's holding of one share (the Stock table in the company save): how many shares
''' (Position), what was paid for them in all (Captial, fees included), and the last known price
''' and value.
''' </summary>
Public Class StockRecord
    Private _ID As Integer
    Private _Symbol As String = ""
    Private _Company As String = ""
    Private _Exchange As String = ""
    Private _Country As String = ""
    Private _Captial As Double
    Private _Position As Double
    Private _Price As Double
    Private _Value As Double
    Private _Timestamp As Date

    ''' <summary>
    ''' Loads the holding of this symbol. With none held, Position is 0 and Save inserts a new
    ''' holding.
    ''' </summary>
    Public Sub New(ByVal symbol As String)
        _Symbol = symbol

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Stock WHERE StockSymbol = @symbol", myConnection)
        myCommand.Parameters.AddWithValue("@symbol", symbol)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            myReader.Read()

            _ID = CInt(myReader("StockId"))
            _Symbol = myReader("StockSymbol").ToString
            _Company = myReader("StockCompany").ToString
            _Exchange = myReader("StockExchange").ToString
            _Country = myReader("StockCountry").ToString
            If IsDBNull(myReader("StockCapital")) = False Then _Captial = CDbl(myReader("StockCapital"))
            If IsDBNull(myReader("StockPosition")) = False Then _Position = CDbl(myReader("StockPosition"))
            If IsDBNull(myReader("StockPrice")) = False Then _Price = CDbl(myReader("StockPrice"))
            If IsDBNull(myReader("StockValue")) = False Then _Value = CDbl(myReader("StockValue"))
            If IsDBNull(myReader("StockTimestamp")) = False Then _Timestamp = CDate(myReader("StockTimestamp"))
        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

    Public Property Symbol() As String
        Get
            Return _Symbol
        End Get
        Set(value As String)
            _Symbol = value
        End Set
    End Property

    Public Property Company() As String
        Get
            Return _Company
        End Get
        Set(value As String)
            _Company = value
        End Set
    End Property

    Public Property Exchange() As String
        Get
            Return _Exchange
        End Get
        Set(value As String)
            _Exchange = value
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

    ''' <summary>
    ''' Everything paid for the shares held, fees included (StockCapital).
    ''' </summary>
    Public Property Captial() As Double
        Get
            Return _Captial
        End Get
        Set(value As Double)
            _Captial = value
        End Set
    End Property

    ''' <summary>
    ''' Number of shares held.
    ''' </summary>
    Public Property Position() As Double
        Get
            Return _Position
        End Get
        Set(value As Double)
            _Position = value
        End Set
    End Property

    Public Property Price() As Double
        Get
            Return _Price
        End Get
        Set(value As Double)
            _Price = value
        End Set
    End Property

    Public Property Value() As Double
        Get
            Return _Value
        End Get
        Set(value As Double)
            _Value = value
        End Set
    End Property

    Public Property Timestamp() As Date
        Get
            Return _Timestamp
        End Get
        Set(value As Date)
            _Timestamp = value
        End Set
    End Property

    ''' <summary>
    ''' Fetches the symbol's current price (stock_get_price_for_symbol) and revalues the holding
    ''' with it: Value = Position × Price, stamped now. When no price comes back (0) the last known
    ''' price and value are kept. Saving is the caller's job.
    ''' </summary>
    Public Function get_current_price() As Double
        Dim myPrice As stockEntryTemplate = stock_get_price_for_symbol(_Symbol, _Exchange)
        If myPrice.Price > 0 Then
            _Price = myPrice.Price
            _Value = _Position * _Price
            _Timestamp = Now
        End If
        Return _Price
    End Function

    ''' <summary>
    ''' Writes the holding back: updates its row, or inserts one for a symbol not held before.
    ''' </summary>
    Public Function Save() As Boolean
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        If _ID > 0 Then
            myCommand.CommandText = "UPDATE Stock SET StockSymbol = @symbol, StockCompany = @company, StockExchange = @exchange, StockCountry = @country, StockCapital = @capital, StockPosition = @position, StockPrice = @price, StockValue = @value, StockTimestamp = @timestamp WHERE StockId = @id"
            myCommand.Parameters.AddWithValue("@id", _ID)
        Else
            myCommand.CommandText = "INSERT INTO Stock (StockSymbol, StockCompany, StockExchange, StockCountry, StockCapital, StockPosition, StockPrice, StockValue, StockTimestamp) VALUES (@symbol, @company, @exchange, @country, @capital, @position, @price, @value, @timestamp)"
        End If

        With myCommand.Parameters
            .AddWithValue("@symbol", _Symbol)
            .AddWithValue("@company", _Company)
            .AddWithValue("@exchange", _Exchange)
            .AddWithValue("@country", _Country)
            .AddWithValue("@capital", _Captial)
            .AddWithValue("@position", _Position)
            .AddWithValue("@price", _Price)
            .AddWithValue("@value", _Value)
            .AddWithValue("@timestamp", _Timestamp)
        End With
        myCommand.ExecuteNonQuery()

        If _ID = 0 Then
            myCommand.Parameters.Clear()
            myCommand.CommandText = "SELECT last_insert_rowid()"
            _ID = CInt(myCommand.ExecuteScalar())
        End If

        myConnection.Close()
        myConnection = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Removes the holding of this symbol (the trade form does so once no shares are left).
    ''' </summary>
    Public Function Delete() As Boolean
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Stock WHERE StockSymbol = @symbol", myConnection)
        myCommand.Parameters.AddWithValue("@symbol", _Symbol)
        myCommand.ExecuteNonQuery()
        myConnection.Close()
        _ID = 0
        Return True
    End Function

End Class
