' Keeps one row of the Loan table in the player's SQLite database in step with an in-memory
' object. The ID constructor loads a row into private fields, and the properties expose those
' fields. Save, AddNew, AddMonth and Delete each open their own connection on the player
' connection string, run one statement and close it. The ID field decides the path: Save updates
' the row when ID is above zero and otherwise calls AddNew, which inserts and then copies the new
' row id back into ID, so a later Save updates that same row. AddMonth relies on NextDate holding
' the stored due date, which the ID constructor provides.
Imports Devart.Data.SQLite
Public Class Loan
    ''' <summary>
    ''' Zero marks a loan that has not been stored yet; Save treats any ID of zero or less as new.
    ''' </summary>
    Private _ID As Integer = 0
    Private _CapitalAmount As Double = 0.0
    Private _InterestRate As Double = 0.0
    Private _MonthlyRepayment As Double = 0.0
    ''' <summary>
    ''' StartDate and NextDate hold the Date type's minimum value until they are loaded from a row
    ''' or assigned.
    ''' </summary>
    Private _StartDate As Date
    Private _NextDate As Date
    Private _SettlementFee As Double = 0.0
    Private _MonthlyCapital As Double = 0.0
    ''' <summary>
    ''' Type and Bank are read from the row, but Save never writes them back, and AddNew stores 1
    ''' for both whatever these fields hold.
    ''' </summary>
    Private _Type As Integer = 0
    Private _Bank As Integer = 0

    ''' <summary>
    ''' Leaves every field at its default, so ID is zero and the first Save inserts a row.
    ''' </summary>
    Sub New()
        ' Assign default values
    End Sub
    ''' <summary>
    ''' Loads the row whose LoanId matches. When no row matches, the fields keep their defaults and
    ''' ID stays zero, so a later Save inserts a new row instead of updating one.
    ''' </summary>
    Sub New(ByVal ID As Integer)
        ' constructor from database
        Dim connection As New SQLiteConnection(myPlayerConnectionString)
        connection.Open()
        Dim command As New SQLiteCommand("SELECT * FROM Loan WHERE LoanId = " & ID.ToString, connection)
        Dim fleetReader As SQLiteDataReader = command.ExecuteReader
        If fleetReader.HasRows Then
            fleetReader.Read()
            Me._ID = fleetReader.Item("LoanId")
            Me._CapitalAmount = fleetReader.Item("LoanCapitalAmount")
            Me._InterestRate = fleetReader.Item("LoanInterestRate")
            Me._MonthlyRepayment = fleetReader.Item("LoanMonthlyRepayment")
            Me._StartDate = fleetReader.Item("LoanStartDate")
            Me._NextDate = fleetReader.Item("LoanDateNextDue")
            Me._SettlementFee = fleetReader.Item("LoanSettlementFee")
            Me._MonthlyCapital = fleetReader.Item("LoanMonthlyCapital")
            Me._Type = fleetReader.Item("LoanType")
            Me._Bank = fleetReader.Item("LoanBank")
        End If
        fleetReader.Close()
        fleetReader = Nothing
        connection.Close()
        connection = Nothing
    End Sub

    'ID
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Each setter skips the assignment when the value is unchanged. None of them validates
            ' or writes to the database, so a change is stored only through Save, AddNew or
            ' AddMonth.
            If _ID = value Then Exit Property
            _ID = value
        End Set
    End Property
    'CapitalAmount
    Public Property CapitalAmount() As Double
        Get
            Return _CapitalAmount
        End Get
        Set(value As Double)
            If _CapitalAmount = value Then Exit Property
            _CapitalAmount = value
        End Set
    End Property
    'InterestRate
    Public Property InterestRate() As Double
        Get
            Return _InterestRate
        End Get
        Set(value As Double)
            If _InterestRate = value Then Exit Property
            _InterestRate = value
        End Set
    End Property
    'MonthlyRepayment
    Public Property MonthlyRepayment() As Double
        Get
            Return _MonthlyRepayment
        End Get
        Set(value As Double)
            If _MonthlyRepayment = value Then Exit Property
            _MonthlyRepayment = value
        End Set
    End Property
    'StartDate
    Public Property StartDate() As Date
        Get
            Return _StartDate
        End Get
        Set(value As Date)
            If _StartDate = value Then Exit Property
            _StartDate = value
        End Set
    End Property
    'NextDate
    Public Property NextDate() As Date
        Get
            Return _NextDate
        End Get
        Set(value As Date)
            If _NextDate = value Then Exit Property
            _NextDate = value
        End Set
    End Property
    'SettlementFee
    Public Property SettlementFee() As Double
        Get
            Return _SettlementFee
        End Get
        Set(value As Double)
            If _SettlementFee = value Then Exit Property
            _SettlementFee = value
        End Set
    End Property
    'MonthlyCapital
    Public Property MonthlyCapital() As Double
        Get
            Return _MonthlyCapital
        End Get
        Set(value As Double)
            If _MonthlyCapital = value Then Exit Property
            _MonthlyCapital = value
        End Set
    End Property
    'Type
    Public Property [Type]() As Integer
        Get
            Return _Type
        End Get
        Set(value As Integer)
            If _Type = value Then Exit Property
            _Type = value
        End Set
    End Property
    'Bank
    Public Property Bank() As Integer
        Get
            Return _Bank
        End Get
        Set(value As Integer)
            If _Bank = value Then Exit Property
            _Bank = value
        End Set
    End Property


    Public Function Save()
        If Me._ID > 0 Then
            ' Do an update
            Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
            myPlayerConn.Open()

            Dim sql As String = ""

            ' The update leaves LoanType and LoanBank as they are stored. The id is appended to
            ' the text, while the other values are bound as parameters.
            sql = "UPDATE Loan " &
             "SET LoanCapitalAmount = @capitalAmount, LoanInterestRate = @interestRate, " &
              "LoanMonthlyRepayment = @monthlyRepayment, LoanStartDate = @startDate, " &
               "LoanDateNextDue = @nextDue, LoanSettlementFee = @settlementFee, " &
                "LoanMonthlyCapital = @monthlyCapital " &
             "WHERE LoanId = " & Me._ID.ToString
            Dim myCommand As New SQLiteCommand(sql, myPlayerConn)
            myCommand.Parameters.Add("@capitalAmount", SQLiteType.Real).Value = Me._CapitalAmount
            myCommand.Parameters.Add("@interestRate", SQLiteType.Real).Value = Me._InterestRate
            ' The repayment written here is recomputed from CapitalAmount and InterestRate, not
            ' taken from MonthlyRepayment. For example, capital 10000 at rate 6 gives 10000 / 100
            ' * 6 / 12 = 50.00 after rounding to two places. The MonthlyRepayment field itself is
            ' not changed.
            myCommand.Parameters.Add("@monthlyRepayment", SQLiteType.Real).Value = Math.Round((Me._CapitalAmount / 100) * Me._InterestRate / 12, 2)
            myCommand.Parameters.Add("@startDate", SQLiteType.DateTime).Value = Me._StartDate
            myCommand.Parameters.Add("@nextDue", SQLiteType.DateTime).Value = Me._NextDate
            ' The settlement fee uses the same formula, so after an update it equals the repayment
            ' written above.
            myCommand.Parameters.Add("@settlementFee", SQLiteType.Real).Value = Math.Round((Me._CapitalAmount / 100) * Me._InterestRate / 12, 2)
            myCommand.Parameters.Add("@monthlyCapital", SQLiteType.Real).Value = Me._MonthlyCapital

            myCommand.ExecuteNonQuery()

            myPlayerConn.Close()
            myPlayerConn = Nothing
            myCommand = Nothing
        Else
            ' Add new record
            AddNew()
        End If

        ' Returns True on both paths; a failing statement surfaces as an exception instead of a
        ' False result.
        Return True
    End Function

    ''' <summary>
    ''' Inserts the loan as a new row and sets ID to the row id that SQLite assigns.
    ''' </summary>
    Public Function AddNew()
        Dim result As Boolean = False

        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        Dim newCargoCommand As SQLiteCommand
        Dim sql As String = ""

        myPlayerConn.Open()


        sql = "INSERT INTO Loan (LoanCapitalAmount, LoanInterestRate, LoanMonthlyRepayment, LoanStartDate, LoanDateNextDue, LoanSettlementFee, LoanMonthlyCapital, LoanType, LoanBank) "
        ' MonthlyCapital, Type and Bank are stored as the literals 0, 1 and 1, whatever the fields
        ' hold.
        sql &= "VALUES (@capitalAmount, @interestRate, @monthlyRepayment, @startDate, @nextDue, @settlementFee, 0, 1, 1)"
        newCargoCommand = New SQLiteCommand(sql, myPlayerConn)

        newCargoCommand.Parameters.Add("@capitalAmount", SQLiteType.Real).Value = Me._CapitalAmount
        newCargoCommand.Parameters.Add("@interestRate", SQLiteType.Real).Value = Me._InterestRate
        newCargoCommand.Parameters.Add("@monthlyRepayment", SQLiteType.Real).Value = Me._MonthlyRepayment
        ' Start and first due dates come from the clock, not from StartDate and NextDate. Those
        ' fields are not set afterwards.
        newCargoCommand.Parameters.Add("@startDate", SQLiteType.DateTime).Value = Now()
        newCargoCommand.Parameters.Add("@nextDue", SQLiteType.DateTime).Value = Now.AddMonths(1)
        ' The settlement fee starts out equal to the monthly repayment.
        newCargoCommand.Parameters.Add("@settlementFee", SQLiteType.Real).Value = Me._MonthlyRepayment

        newCargoCommand.ExecuteNonQuery()
        ' last_insert_rowid is tracked per connection, so it must run on the same open connection
        ' as the insert, before that connection closes.
        Dim idCommand As New SQLiteCommand("SELECT last_insert_rowid()", myPlayerConn)
        Me._ID = Convert.ToInt32(idCommand.ExecuteScalar())

        myPlayerConn.Close()
        myPlayerConn = Nothing
        newCargoCommand = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Moves the due date on by one calendar month, first in the row and then in NextDate, so the
    ''' two agree afterwards.
    ''' </summary>
    Public Function AddMonth()
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()

        Dim myCommand As New SQLiteCommand("", myPlayerConn)
        myCommand.CommandText = "UPDATE Loan SET LoanDateNextDue = @nextDue WHERE LoanId = " & Me.ID.ToString
        ' AddMonths clamps to the last day of the month. From 31 January the next date is 28 or 29
        ' February, and the following call gives the 28th or 29th of March, not the 31st.
        myCommand.Parameters.Add("@nextDue", SQLiteType.DateTime).Value = Me._NextDate.AddMonths(1)

        myCommand.ExecuteNonQuery()

        myPlayerConn.Close()
        myPlayerConn = Nothing
        myCommand = Nothing

        Me._NextDate = Me._NextDate.AddMonths(1)

        Return True
    End Function
    ''' <summary>
    ''' Removes the row with this ID; the object's fields, including ID, are left as they were. When
    ''' no row matches, the delete affects nothing and the method still returns True.
    ''' </summary>
    Public Function Delete()
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()

        Dim myCommand As New SQLiteCommand("", myPlayerConn)
        myCommand.CommandText = "DELETE FROM Loan WHERE LoanId = " & Me.ID.ToString

        myCommand.ExecuteNonQuery()

        myPlayerConn.Close()
        myPlayerConn = Nothing
        myCommand = Nothing

        Return True
    End Function
End Class
