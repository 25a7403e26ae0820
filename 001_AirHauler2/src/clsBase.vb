' Represents one player base stored as a row of the SQLite Base table. Either constructor fills
' the private fields from a single row, looked up by BaseId or by BaseICAO, and the properties
' expose those fields. Save writes the fields back, updating the row when an ID is held and
' inserting a new row otherwise. Close takes a base out of play: it refuses while the base is
' under construction or a Factory row shares its ICAO, prices the closure from the opening cost
' and unused rent, charges the company and deletes the row. Database work uses local connections
' built from myPlayerConnectionString, so the object holds no connection between calls.
Imports Devart.Data.SQLite

Public Class clsBase
    ''' <summary>
    ''' An ID of 0 marks a base with no row yet. Save inserts in that case and then stores the new
    ''' rowid here, so later Saves update instead.
    ''' </summary>
    Private _ID As Integer
    Private _ICAO As String
    Private _Name As String
    Private _City As String
    Private _State As String
    Private _Country As String
    Private _OpeningDate As Date
    Private _OpeningCost As Double
    Private _MonthyRental As Double
    Private _NextRentDue As Date
    Private _Inactive As Boolean = False
    Private _FuelStorage As Double
    Private _CommodStorage As Double
    Private _FuelRecycler As Boolean = False
    Private _CurrentJetA1 As Double
    Private _Current100LL As Double
    Private _PercentageComplete As Double
    ''' <summary>
    ''' _CompletionDate and _LastActivity keep Date's default value when their columns are null, and
    ''' Save writes that default back rather than a null.
    ''' </summary>
    Private _CompletionDate As Date
    Private _Status As String
    Private _LastActivity As Date

    Public Sub New()
        'blank constructor
    End Sub

    ''' <summary>
    ''' The lookup is by BaseId. When no row matches, HasRows is False and every field keeps its
    ''' default, so ID stays 0 and a later Save would insert a new row rather than update one.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        'load base object by using the ID
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New SQLiteCommand("SELECT * FROM Base WHERE BaseId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", id)
        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            ' Only the first row returned is read.
            myReader.Read()

            _ID = myReader("BaseId")
            _ICAO = myReader("BaseICAO")
            ' Null-guarded columns (name, city, state, country, completion date and last activity)
            ' stay Nothing or Date's default when null. The other columns are assigned straight
            ' from the reader and are expected to hold values.
            If IsDBNull(myReader("BaseName")) = False Then _Name = myReader("BaseName").ToString
            If IsDBNull(myReader("BaseCity")) = False Then _City = myReader("BaseCity").ToString
            If IsDBNull(myReader("BaseState")) = False Then _State = myReader("BaseState").ToString
            If IsDBNull(myReader("BaseCountry")) = False Then _Country = CStr(myReader("BaseCountry"))
            ' Uncast assignments like this one convert the reader's Object values implicitly at
            ' run time.
            _OpeningDate = myReader("BaseOpeningDate")
            ' CDbl keeps any fractional part, so 1234.6 loads as 1234.6.
            _OpeningCost = CDbl(myReader("BaseOpeningCost"))
            _MonthyRental = CDbl(myReader("BaseMonthlyRental"))
            _NextRentDue = myReader("BaseNextRentDue")
            _Inactive = myReader("BaseInactive")
            _FuelStorage = myReader("BaseFuelStorage")
            _CommodStorage = myReader("BaseCommodStorage")
            _FuelRecycler = myReader("BaseHasFuelRecycler")
            _CurrentJetA1 = myReader("BaseFuelCurrent_JetA1")
            _Current100LL = myReader("BaseFuelCurrent_100LL")
            _PercentageComplete = myReader("BasePercentageComplete")
            If IsDBNull(myReader("BaseCompletionDate")) = False Then _CompletionDate = CDate(myReader("BaseCompletionDate"))
            _Status = myReader("BaseStatus").ToString
            If IsDBNull(myReader("BaseLastActivity")) = False Then _LastActivity = CDate(myReader("BaseLastActivity"))

        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

    ''' <summary>
    ''' Performs the same load as the ID constructor but matches on BaseICAO. If several rows share
    ''' an ICAO, only the first one returned is used.
    ''' </summary>
    Public Sub New(ByVal icao As String)
        'load base object using the base's ICAO

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New SQLiteCommand("SELECT * FROM Base WHERE BaseICAO = @icao", myConnection)
        myCommand.Parameters.AddWithValue("@icao", icao)
        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            myReader.Read()

            _ID = myReader("BaseId")
            _ICAO = myReader("BaseICAO").ToString
            ' ToString turns a null column into an empty string, so text fields loaded by this
            ' constructor are "" rather than Nothing when their columns are null.
            _Name = myReader("BaseName").ToString
            _City = myReader("BaseCity").ToString
            _State = myReader("BaseState").ToString
            _Country = myReader("BaseCountry").ToString
            _OpeningDate = CDate(myReader("BaseOpeningDate"))
            _OpeningCost = CDbl(myReader("BaseOpeningCost"))
            _MonthyRental = CDbl(myReader("BaseMonthlyRental"))
            _NextRentDue = myReader("BaseNextRentDue")
            _Inactive = CBool(myReader("BaseInactive"))
            _FuelStorage = CDbl(myReader("BaseFuelStorage"))
            _CommodStorage = CDbl(myReader("BaseCommodStorage"))
            _FuelRecycler = CBool(myReader("BaseHasFuelRecycler"))
            _CurrentJetA1 = CDbl(myReader("BaseFuelCurrent_JetA1"))
            _Current100LL = CDbl(myReader("BaseFuelCurrent_100LL"))
            ' Here the percentage is null-guarded as well and stays 0 when the column is null.
            If Not IsDBNull(myReader("BasePercentageComplete")) Then _PercentageComplete = CDbl(myReader("BasePercentageComplete"))
            If Not IsDBNull(myReader("BaseCompletionDate")) Then _CompletionDate = CDate(myReader("BaseCompletionDate"))
            _Status = myReader("BaseStatus").ToString
            If Not IsDBNull(myReader("BaseLastActivity")) Then _LastActivity = CDate(myReader("BaseLastActivity"))
        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

    ''' <summary>
    ''' Save branches on this value: a positive ID updates that row, and 0 inserts a new one.
    ''' </summary>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If _ID = value Then Return
            _ID = value
        End Set
    End Property

    Public Property ICAO() As String
        Get
            Return _ICAO
        End Get
        Set(value As String)
            If _ICAO = value Then Return
            _ICAO = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            If _Name = value Then Return
            _Name = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return _City
        End Get
        Set(value As String)
            If _City = value Then Return
            _City = value
        End Set
    End Property

    Public Property State() As String
        Get
            Return _State
        End Get
        Set(value As String)
            If _State = value Then Return
            _State = value
        End Set
    End Property

    Public Property Country() As String
        Get
            Return _Country
        End Get
        Set(value As String)
            If _Country = value Then Return
            _Country = value
        End Set
    End Property

    Public Property OpeningDate() As Date
        Get
            Return _OpeningDate
        End Get
        Set(value As Date)
            If _OpeningDate = value Then Return
            _OpeningDate = value
        End Set
    End Property

    Public Property OpeningCost() As Double
        Get
            Return _OpeningCost
        End Get
        Set(value As Double)
            If _OpeningCost = value Then Return
            _OpeningCost = value
        End Set
    End Property

    ''' <summary>
    ''' Backs the BaseMonthlyRental column. Close spreads this amount over 28 days to price the
    ''' unused rent.
    ''' </summary>
    Public Property MonthyRental() As Double
        Get
            Return _MonthyRental
        End Get
        Set(value As Double)
            If _MonthyRental = value Then Return
            _MonthyRental = value
        End Set
    End Property

    ''' <summary>
    ''' Close counts whole days from now until this date to work out the unused rent.
    ''' </summary>
    Public Property NextRentDue() As Date
        Get
            Return _NextRentDue
        End Get
        Set(value As Date)
            If _NextRentDue = value Then Return
            _NextRentDue = value
        End Set
    End Property

    Public Property Inactive() As Boolean
        Get
            Return _Inactive
        End Get
        Set(value As Boolean)
            If _Inactive = value Then Return
            _Inactive = value
        End Set
    End Property

    Public Property FuelStorage() As Double
        Get
            Return _FuelStorage
        End Get
        Set(value As Double)
            If _FuelStorage = value Then Return
            _FuelStorage = value
        End Set
    End Property

    Public Property CommodStorage() As Double
        Get
            Return _CommodStorage
        End Get
        Set(value As Double)
            If _CommodStorage = value Then Return
            _CommodStorage = value
        End Set
    End Property

    Public Property FuelRecycler() As Boolean
        Get
            Return _FuelRecycler
        End Get
        Set(value As Boolean)
            If _FuelRecycler = value Then Return
            _FuelRecycler = value
        End Set
    End Property

    Public Property CurrentJetA1() As Double
        Get
            Return _CurrentJetA1
        End Get
        Set(value As Double)
            If _CurrentJetA1 = value Then Return
            _CurrentJetA1 = value
        End Set
    End Property

    Public Property Current100LL() As Double
        Get
            Return _Current100LL
        End Get
        Set(value As Double)
            If _Current100LL = value Then Return
            _Current100LL = value
        End Set
    End Property

    Public Property PercentageComplete() As Double
        Get
            Return _PercentageComplete
        End Get
        Set(value As Double)
            If _PercentageComplete = value Then Return
            _PercentageComplete = value
        End Set
    End Property

    Public Property CompletionDate() As Date
        Get
            Return _CompletionDate
        End Get
        Set(value As Date)
            If _CompletionDate = value Then Return
            _CompletionDate = value
        End Set
    End Property

    ''' <summary>
    ''' Close compares this with the exact text "Under Construction" to refuse a closure.
    ''' </summary>
    Public Property Status() As String
        Get
            Return _Status
        End Get
        Set(value As String)
            If _Status = value Then Return
            _Status = value
        End Set
    End Property

    Public Property LastActivity() As Date
        Get
            Return _LastActivity
        End Get
        Set(value As Date)
            _LastActivity = value
        End Set
    End Property


    ''' <summary>
    ''' Returns False without touching the database when no ICAO is set. Otherwise it returns True
    ''' after the write; any database exception passes through the Finally block to the caller.
    ''' </summary>
    Public Function Save() As Boolean
        If _ICAO = "" Then
            Return False
        End If

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New SQLiteCommand("", myConnection)
        Try
        Dim myQuery As String = ""

        ' The ID chooses the statement: a positive ID updates the existing row by BaseId, and
        ' anything else inserts a new row.
        If _ID > 0 Then
            myQuery = "UPDATE Base SET BaseICAO = @icao, BaseName = @name, BaseCity = @city, BaseState = @state, BaseCountry = @country, BaseOpeningDate = @openingDate, BaseOpeningCost = @openingCost, BaseMonthlyRental = @monthlyRental, BaseNextRentDue = @nextRentDue, BaseInactive = @inactive, BaseFuelStorage = @fuelStorage, BaseCommodStorage = @commodStorage, BaseHasFuelRecycler = @hasFuelRecycler, BaseFuelCurrent_JetA1 = @fuelCurrentJetA1, BaseFuelCurrent_100LL = @fuelCurrent100LL, BasePercentageComplete = @percentageComplete, BaseCompletionDate = @completionDate, BaseStatus = @status, BaseLastActivity = @activityDate WHERE BaseId = @id"
        Else
            myQuery = "INSERT INTO Base (BaseICAO, BaseName, BaseCity, BaseState, BaseCountry, BaseOpeningDate, BaseOpeningCost, BaseMonthlyRental, BaseNextRentDue, BaseInactive, BaseFuelStorage, BaseCommodStorage, BaseHasFuelRecycler, BaseFuelCurrent_JetA1, BaseFuelCurrent_100LL, BasePercentageComplete, BaseCompletionDate, BaseStatus, BaseLastActivity) VALUES (@icao, @name, @city, @state, @country, @openingDate, @openingCost, @monthlyRental, @nextRentDue, @inactive, @fuelStorage, @commodStorage, @hasFuelRecycler, @fuelCurrentJetA1, @fuelCurrent100LL, @percentageComplete, @completionDate, @status, @activityDate)"
        End If

        myCommand.CommandText = myQuery

        ' Both statements use the same nineteen named parameters, so one set of bindings serves
        ' either path.
        With myCommand.Parameters
            .AddWithValue("@icao", _ICAO)
            .AddWithValue("@name", _Name)
            .AddWithValue("@city", _City)
            .AddWithValue("@state", _State)
            .AddWithValue("@country", _Country)
            .AddWithValue("@openingDate", _OpeningDate)
            .AddWithValue("@openingCost", _OpeningCost)
            .AddWithValue("@monthlyRental", _MonthyRental)
            .AddWithValue("@nextRentDue", _NextRentDue)
            .AddWithValue("@inactive", _Inactive)
            .AddWithValue("@fuelStorage", _FuelStorage)
            .AddWithValue("@commodStorage", _CommodStorage)
            .AddWithValue("@hasFuelRecycler", _FuelRecycler)
            .AddWithValue("@fuelCurrentJetA1", _CurrentJetA1)
            .AddWithValue("@fuelCurrent100LL", _Current100LL)
            .AddWithValue("@percentageComplete", _PercentageComplete)
            .AddWithValue("@completionDate", _CompletionDate)
            .AddWithValue("@status", _Status)
            .AddWithValue("@activityDate", _LastActivity)
        End With

        ' @id appears only in the UPDATE text, so it is bound only on that path.
        If _ID > 0 Then
            myCommand.Parameters.AddWithValue("@id", _ID)
        End If

        myCommand.ExecuteNonQuery()

        ' last_insert_rowid() reports the rowid of the latest insert on this same connection, so
        ' it must run before the connection closes. The parameters are cleared first because this
        ' SELECT takes none, and the Long result narrows implicitly to Integer.
        If _ID = 0 Then
            myCommand.Parameters.Clear()
            myCommand.CommandText = "SELECT last_insert_rowid()"
            _ID = myCommand.ExecuteScalar()
        End If

        Finally
            ' Runs on success or failure, disposing the command and closing the connection. The
            ' Return True below is reached only when no exception was thrown.
            myCommand.Dispose()
            myConnection.Close()
        End Try
        myConnection = Nothing

        Return True

    End Function

    ''' <summary>
    ''' isSilent suppresses every message box, including the confirmation, which is then treated as
    ''' Yes. The construction, factory and affordability checks still apply. Returns True only after
    ''' the row is deleted.
    ''' </summary>
    Public Function Close(ByVal isSilent As Boolean) As Boolean

        ' This check comes before any database work, so a base under construction returns False
        ' without opening a connection.
        If _Status = "Under Construction" Then
            If isSilent = False Then
                MessageBox("You cannot close a Base while it is being constructed!", "Base Under Construction!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End If

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        ' Any Factory row whose FactoryICAO equals this base's ICAO blocks the closure. The reader
        ' and connection are closed on both paths.
        Dim myCommand As New SQLiteCommand("SELECT * From Factory WHERE FactoryICAO = @icao", myConnection)
        myCommand.Parameters.AddWithValue("@icao", _ICAO)

        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader

        If myReader.HasRows = True Then
            If isSilent = False Then
                MessageBox("You cannot close this Base - it has a Factory constructed beside it!", _ICAO & " - Base has Factory!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            myReader.Close()
            myConnection.Close()
            Return False
        End If

        myReader.Close()
        myConnection.Close()

        Dim BaseDeductions As Integer

        ' The refund for unused rent is the monthly rental spread over 28 days, multiplied by the
        ' whole days until the next rent date. For example, a rental of 2800 with rent due in 10
        ' days gives 2800 / 28 * 10 = 1000. Assigning to Integer rounds to the nearest whole
        ' number, with halves going to even.
        BaseDeductions = _MonthyRental / 28 * DateDiff(DateInterval.Day, Now, _NextRentDue)
        ' A due date that has already passed gives a negative day count, which is clamped to 0 so
        ' no refund is credited.
        If BaseDeductions < 0 Then BaseDeductions = 0

        ' The closure cost is half the opening cost less the unused rent. An opening cost of 50000
        ' with the 1000 above gives 25000 - 1000 = 24000. The result can be negative when the
        ' unused rent exceeds half the opening cost.
        Dim BaseDemolitionCost = _OpeningCost / 2
        Dim BaseCloseCost As Integer = BaseDemolitionCost - BaseDeductions
        Dim blnProceed As Boolean = False

        If isSilent = False Then
            Dim question As DialogResult = MessageBox("Close the base at " & _ICAO & "? This will cost: " & FormatCurrency(BaseCloseCost, 0), "Close Base?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If question = Windows.Forms.DialogResult.Yes Then
                blnProceed = True
            End If
        Else
            blnProceed = True
        End If

        If blnProceed = False Then
            Return False
        End If

        ' Affordability is tested only after the player confirms, so a Yes can still end in
        ' refusal.
        If Company_Can_Afford(BaseCloseCost) = False Then
            If isSilent = False Then
                MessageBox("You cannot afford to close this Base!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            Return False
        End If

        Company_Deduct_Cash(BaseCloseCost)

        ' The ledger entry records the closure as a negative amount, so a cost of 24000 is logged
        ' as -24000.
        finance_add_entry(CInt(BaseCloseCost * -1), 11, "Base Closure Fee for " & _ICAO, Now, 0, False, 1)

        'Now delete the base
        Dim myConn2 As New SQLiteConnection(myPlayerConnectionString)
        ' A second connection is needed because the first one was closed after the factory check.
        myConn2.Open()

        Dim myCmd2 As New SQLiteCommand("DELETE FROM Base WHERE BaseId = @id", myConn2)
        myCmd2.Parameters.AddWithValue("@id", _ID)
        myCmd2.ExecuteNonQuery()

        myConn2.Close()
        myConn2 = Nothing

        If isSilent = False Then
            MessageBox("Base Closed!", "Base Closed", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

        ' The in-memory fields, including ID, stay as they were after the row has been deleted.
        Return True

    End Function

End Class
