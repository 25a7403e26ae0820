''' <summary>
''' One factory of the Factory table in the company save: it stands at an airport, makes up to
''' three products (Prod1..3, cargo type ids; 0 is an empty slot) from the components in their
''' recipes, and is under construction until CompletedAt.
''' </summary>
Public Class clsFactory
    ''' <summary>
    ''' Stays 0 until a row is loaded or Save inserts one. Save picks UPDATE or INSERT on it, and
    ''' HasStock, HasQueue, updateRequires and Mothball all match rows by it.
    ''' </summary>
    Private _ID As Integer
    Private _ICAO As String = ""
    Private _Name As String = ""
    ''' <summary>
    ''' A factory made with the blank constructor is saved with this status unless the caller sets
    ''' another. Loading a row replaces it with the stored text.
    ''' </summary>
    Private _Status As String = "Under Construction"
    ''' <summary>
    ''' updateRequires skips any product slot of 0 or less, so a negative id counts as empty just as
    ''' 0 does.
    ''' </summary>
    Private _Prod1 As Integer
    Private _Prod2 As Integer
    Private _Prod3 As Integer
    Private _Prod1Desc As String = ""
    Private _Prod2Desc As String = ""
    Private _Prod3Desc As String = ""
    Private _Prod1Priority As Integer
    Private _Prod2Priority As Integer
    Private _Prod3Priority As Integer
    ''' <summary>
    ''' There is no setter, so this changes only when a row is loaded or updateRequires runs. Save
    ''' writes back whatever value it holds at that moment.
    ''' </summary>
    Private _Requires As String = ""
    Private _OpeningCost As Double
    ''' <summary>
    ''' A null date column leaves this and _CompletedAt at Date's default value. Save then writes
    ''' that default back rather than a null.
    ''' </summary>
    Private _OpeningDate As Date
    Private _CompletedAt As Date
    Private _Completed As Boolean
    Private _PercentComplete As Integer

    Public Sub New()
        'blank constructor, for a new factory that Save inserts
    End Sub

    ''' <summary>
    ''' Loads the factory by FactoryId. With no such row ID stays 0.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        ' The id goes in as a parameter, so the SQL text is the same for every factory.
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Factory WHERE FactoryId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", id)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

        ' Only the first matching row is read. With no row, every field keeps its initial value,
        ' including the "Under Construction" status.
        If myReader.HasRows = True Then
            myReader.Read()

            ' FactoryId is converted without a null check, since the row was found by that column.
            _ID = CInt(myReader("FactoryId"))
            ' DBNull.ToString gives an empty string, so null text columns load as "" and need no
            ' IsDBNull test.
            _ICAO = myReader("FactoryICAO").ToString
            _Name = myReader("FactoryName").ToString
            _Status = myReader("FactoryStatus").ToString
            ' Numeric columns are tested for DBNull first, because CInt and CDbl cannot convert
            ' it. A null leaves the field at 0.
            If IsDBNull(myReader("FactoryProd1")) = False Then _Prod1 = CInt(myReader("FactoryProd1"))
            If IsDBNull(myReader("FactoryProd2")) = False Then _Prod2 = CInt(myReader("FactoryProd2"))
            If IsDBNull(myReader("FactoryProd3")) = False Then _Prod3 = CInt(myReader("FactoryProd3"))
            _Prod1Desc = myReader("FactoryProd1Desc").ToString
            _Prod2Desc = myReader("FactoryProd2Desc").ToString
            _Prod3Desc = myReader("FactoryProd3Desc").ToString
            If IsDBNull(myReader("FactoryProd1Priority")) = False Then _Prod1Priority = CInt(myReader("FactoryProd1Priority"))
            If IsDBNull(myReader("FactoryProd2Priority")) = False Then _Prod2Priority = CInt(myReader("FactoryProd2Priority"))
            If IsDBNull(myReader("FactoryProd3Priority")) = False Then _Prod3Priority = CInt(myReader("FactoryProd3Priority"))
            _Requires = myReader("FactoryRequires").ToString
            If IsDBNull(myReader("FactoryOpeningCost")) = False Then _OpeningCost = CDbl(myReader("FactoryOpeningCost"))
            If IsDBNull(myReader("FactoryOpeningDate")) = False Then _OpeningDate = CDate(myReader("FactoryOpeningDate"))
            If IsDBNull(myReader("FactoryCompletedAt")) = False Then _CompletedAt = CDate(myReader("FactoryCompletedAt"))
            ' Save stores this flag as 1 or 0, which CBool reads back as True or False.
            If IsDBNull(myReader("FactoryCompleted")) = False Then _Completed = CBool(myReader("FactoryCompleted"))
            If IsDBNull(myReader("FactoryPercentComplete")) = False Then _PercentComplete = CInt(myReader("FactoryPercentComplete"))
        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

#Region "Properties"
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

    Public Property Status() As String
        Get
            Return _Status
        End Get
        Set(value As String)
            _Status = value
        End Set
    End Property

    Public Property Prod1() As Integer
        Get
            Return _Prod1
        End Get
        Set(value As Integer)
            _Prod1 = value
        End Set
    End Property

    Public Property Prod2() As Integer
        Get
            Return _Prod2
        End Get
        Set(value As Integer)
            _Prod2 = value
        End Set
    End Property

    Public Property Prod3() As Integer
        Get
            Return _Prod3
        End Get
        Set(value As Integer)
            _Prod3 = value
        End Set
    End Property

    Public Property Prod1Desc() As String
        Get
            Return _Prod1Desc
        End Get
        Set(value As String)
            _Prod1Desc = value
        End Set
    End Property

    Public Property Prod2Desc() As String
        Get
            Return _Prod2Desc
        End Get
        Set(value As String)
            _Prod2Desc = value
        End Set
    End Property

    Public Property Prod3Desc() As String
        Get
            Return _Prod3Desc
        End Get
        Set(value As String)
            _Prod3Desc = value
        End Set
    End Property

    Public Property Prod1Priority() As Integer
        Get
            Return _Prod1Priority
        End Get
        Set(value As Integer)
            _Prod1Priority = value
        End Set
    End Property

    Public Property Prod2Priority() As Integer
        Get
            Return _Prod2Priority
        End Get
        Set(value As Integer)
            _Prod2Priority = value
        End Set
    End Property

    Public Property Prod3Priority() As Integer
        Get
            Return _Prod3Priority
        End Get
        Set(value As Integer)
            _Prod3Priority = value
        End Set
    End Property

    ''' <summary>
    ''' The components the factory's products need, as updateRequires last wrote them.
    ''' </summary>
    Public ReadOnly Property Requires() As String
        Get
            Return _Requires
        End Get
    End Property

    Public Property OpeningCost() As Double
        Get
            Return _OpeningCost
        End Get
        Set(value As Double)
            _OpeningCost = value
        End Set
    End Property

    Public Property OpeningDate() As Date
        Get
            Return _OpeningDate
        End Get
        Set(value As Date)
            _OpeningDate = value
        End Set
    End Property

    Public Property CompletedAt() As Date
        Get
            Return _CompletedAt
        End Get
        Set(value As Date)
            _CompletedAt = value
        End Set
    End Property

    Public Property Completed() As Boolean
        Get
            Return _Completed
        End Get
        Set(value As Boolean)
            _Completed = value
        End Set
    End Property

    Public Property PercentComplete() As Integer
        Get
            Return _PercentComplete
        End Get
        Set(value As Integer)
            _PercentComplete = value
        End Set
    End Property

    ''' <summary>
    ''' True while the factory holds any stock.
    ''' </summary>
    Public ReadOnly Property HasStock() As Boolean
        Get
            ' Only rows with a positive quantity count, so a stock line run down to 0 does not
            ' keep HasStock True. Each read runs a fresh query, so the answer is never cached.
            Return CountRows("SELECT COUNT(FactoryStockId) FROM FactoryStock WHERE FactoryStockFactoryId = @id AND FactoryStockQuantity > 0") > 0
        End Get
    End Property

    ''' <summary>
    ''' True while anything is queued for manufacture at the factory.
    ''' </summary>
    Public ReadOnly Property HasQueue() As Boolean
        Get
            ' Every queue row counts, whatever it holds.
            Return CountRows("SELECT COUNT(FactoryQueueId) FROM FactoryQueue WHERE FactoryQueueFactoryId = @id") > 0
        End Get
    End Property
#End Region

    Private Function CountRows(ByVal query As String) As Integer
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand(query, myConnection)
        myCommand.Parameters.AddWithValue("@id", _ID)
        ' A COUNT query always returns exactly one numeric row, so ExecuteScalar has a value to
        ' convert even when nothing matches.
        Dim myCount As Integer = CInt(myCommand.ExecuteScalar())
        myConnection.Close()
        Return myCount
    End Function

    ''' <summary>
    ''' Rebuilds Requires from the recipes of the three products: every component they need, each
    ''' once, in product and recipe order, comma separated ("Capacitors, Steel, Plastics"), and
    ''' writes it to the factory's row straight away (a new factory needs Save first).
    ''' </summary>
    Public Function updateRequires() As String
        ' Contains keeps each component id once, at its first position. For example, Prod1 recipe
        ' "3,5" and Prod2 recipe "5,7" give ids 3, 5, 7.
        Dim ids As New List(Of Integer)
        ' The three slots are visited in a fixed order, 1 to 3, which sets the order of names in
        ' Requires.
        For Each prodId As Integer In New Integer() {_Prod1, _Prod2, _Prod3}
            If prodId <= 0 Then Continue For
            Dim myProduct As New Commod(prodId, "")
            For Each item As String In Split(myProduct.Recipe, ",")
                ' Split on an empty recipe, or one ending in a comma, yields empty entries. Those
                ' are skipped here.
                If Trim(item) = "" Then Continue For
                If ids.Contains(CInt(item)) = False Then ids.Add(CInt(item))
            Next
        Next

        Dim myRequires As String = ""
        For Each itemId As Integer In ids
            ' ", " goes before every name except the first, so the string has no leading or
            ' trailing separator.
            If myRequires <> "" Then myRequires &= ", "
            myRequires &= commod_get_name(itemId)
        Next
        _Requires = myRequires

        ' With no row yet (ID 0), only the field changes. Save later writes it, because @requires
        ' is bound in both the INSERT and the UPDATE.
        If _ID > 0 Then
            Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myConnection.Open()
            Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("UPDATE Factory SET FactoryRequires = @requires WHERE FactoryId = @id", myConnection)
            myCommand.Parameters.AddWithValue("@requires", _Requires)
            myCommand.Parameters.AddWithValue("@id", _ID)
            myCommand.ExecuteNonQuery()
            myConnection.Close()
        End If

        Return _Requires
    End Function

    ''' <summary>
    ''' Closes the factory: its row is removed, so it leaves the factory list and map and no longer
    ''' blocks closing the base beside it. The caller has checked that stock and queue are empty.
    ''' </summary>
    Public Function Mothball() As Boolean
        ' An unsaved factory has no row to delete, so this returns False without touching the
        ' database.
        If _ID = 0 Then Return False
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Factory WHERE FactoryId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", _ID)
        ' ExecuteNonQuery returns the number of rows deleted. A row that is already gone gives 0,
        ' so the result is False.
        Dim rows As Integer = myCommand.ExecuteNonQuery()
        myConnection.Close()
        Return rows > 0
    End Function

    ''' <summary>
    ''' An ID above 0 updates that row; 0 inserts a new factory and adopts the new rowid. The last
    ''' processing time is kept by the factory processing code, not here.
    ''' </summary>
    Public Function Save() As Boolean
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        ' This branch only chooses the SQL text. The shared field parameters are bound below for
        ' both statements.
        If _ID > 0 Then
            myCommand.CommandText = "UPDATE Factory SET FactoryICAO = @icao, FactoryName = @name, FactoryStatus = @status, FactoryProd1 = @prod1, FactoryProd2 = @prod2, FactoryProd3 = @prod3, FactoryProd1Desc = @prod1Desc, FactoryProd2Desc = @prod2Desc, FactoryProd3Desc = @prod3Desc, FactoryProd1Priority = @prod1Priority, FactoryProd2Priority = @prod2Priority, FactoryProd3Priority = @prod3Priority, FactoryRequires = @requires, FactoryOpeningCost = @openingCost, FactoryOpeningDate = @openingDate, FactoryCompletedAt = @completedAt, FactoryCompleted = @completed, FactoryPercentComplete = @percentComplete WHERE FactoryId = @id"
            myCommand.Parameters.AddWithValue("@id", _ID)
        Else
            ' The INSERT fixes FactoryDefault and FactoryInactive at 0. The UPDATE leaves those
            ' two columns as they are.
            myCommand.CommandText = "INSERT INTO Factory (FactoryICAO, FactoryName, FactoryStatus, FactoryProd1, FactoryProd2, FactoryProd3, FactoryProd1Desc, FactoryProd2Desc, FactoryProd3Desc, FactoryProd1Priority, FactoryProd2Priority, FactoryProd3Priority, FactoryRequires, FactoryOpeningCost, FactoryOpeningDate, FactoryCompletedAt, FactoryCompleted, FactoryPercentComplete, FactoryDefault, FactoryInactive) VALUES (@icao, @name, @status, @prod1, @prod2, @prod3, @prod1Desc, @prod2Desc, @prod3Desc, @prod1Priority, @prod2Priority, @prod3Priority, @requires, @openingCost, @openingDate, @completedAt, @completed, @percentComplete, 0, 0)"
        End If

        With myCommand.Parameters
            .AddWithValue("@icao", _ICAO)
            .AddWithValue("@name", _Name)
            .AddWithValue("@status", _Status)
            .AddWithValue("@prod1", _Prod1)
            .AddWithValue("@prod2", _Prod2)
            .AddWithValue("@prod3", _Prod3)
            .AddWithValue("@prod1Desc", _Prod1Desc)
            .AddWithValue("@prod2Desc", _Prod2Desc)
            .AddWithValue("@prod3Desc", _Prod3Desc)
            .AddWithValue("@prod1Priority", _Prod1Priority)
            .AddWithValue("@prod2Priority", _Prod2Priority)
            .AddWithValue("@prod3Priority", _Prod3Priority)
            .AddWithValue("@requires", _Requires)
            .AddWithValue("@openingCost", _OpeningCost)
            .AddWithValue("@openingDate", _OpeningDate)
            .AddWithValue("@completedAt", _CompletedAt)
            ' The Boolean is stored as 1 or 0, matching the CBool the constructor uses to read it
            ' back.
            .AddWithValue("@completed", If(_Completed, 1, 0))
            .AddWithValue("@percentComplete", _PercentComplete)
        End With
        myCommand.ExecuteNonQuery()

        ' The new rowid must be read on this same connection before it closes, because
        ' last_insert_rowid is per connection.
        If _ID = 0 Then
            ' The previous parameters are cleared, since the SELECT takes none.
            myCommand.Parameters.Clear()
            myCommand.CommandText = "SELECT last_insert_rowid()"
            ' Adopting the rowid makes the next Save an UPDATE of this row. It also lets
            ' updateRequires, HasStock, HasQueue and Mothball find the row.
            _ID = CInt(myCommand.ExecuteScalar())
        End If

        myConnection.Close()
        myConnection = Nothing

        ' True is returned once the statements have run. A database error raises an exception
        ' instead of giving False.
        Return True
    End Function

End Class
