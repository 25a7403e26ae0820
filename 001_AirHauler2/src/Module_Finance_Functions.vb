' Records company and personal ledger entries, keeps one snapshot row per day of company and
' personal account figures, and computes monthly overhead, the bank interest rate and the loan
' limit from reputation, cash and existing loans. The Banking_Process routines and
' Banking_PayLoansMonthly each open their own SQLite connection on the player database. Each
' selects rows whose next-due date is before Now and loads the matching object by id. For every
' item the company can pay, it deducts the cash and writes a negative ledger entry through
' finance_add_entry, then moves that item's due date forward by one month and saves it.
Option Explicit On
Imports System.Data
Imports Devart.Data.Sqlite
Module Module_Finance_Functions
    ''' <summary>
    ''' Inserts one CompanyLedger row and returns True only when exactly one row was written,
    ''' calling Refresh_screens first so the UI shows the new balance. Callers pass costs as
    ''' negative amounts, as the banking routines below do.
    ''' </summary>
    Public Function finance_add_entry(ByVal amount As Double, ByVal type As Integer, Optional ByVal Description As String = "", Optional ByVal myDate As Date = Nothing, Optional ByVal PilotId As Integer = 0, Optional ByVal AddFunds As Boolean = False, Optional ByVal myQuantity As Integer = 1) As Boolean
        Dim SQLcmd As String
        Dim rows As Integer
        Dim myPilot As Pilot

        ' An omitted Date parameter holds Nothing, which is DateTime.MinValue, so this equality
        ' check detects that no date was passed and stamps the entry with the current time.
        If myDate = Nothing Then
            myDate = Now
        End If
        ' Rounds the amount to cents before storing, e.g. 10.456 is stored as 10.46.
        amount = Math.Round(amount, 2)
        SQLcmd = "INSERT INTO CompanyLedger (CompanyLedgerType, CompanyLedgerAmount, CompanyLedgerDescription, CompanyLedgerDate, CompanyLedgerPilot, CompanyLedgerPilotName) "
        SQLcmd = SQLcmd & " VALUES (@type, @amount, @desc, @date, @pilot, @pilotname)"

        Using conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim mycmd As SQLiteCommand = New SQLiteCommand(SQLcmd, conn)
        mycmd.Parameters.Add("@type", DbType.Int32)
        mycmd.Parameters.Add("@amount", DbType.Double)
        mycmd.Parameters.Add("@desc", DbType.String)
        mycmd.Parameters.Add("@date", DbType.DateTime)
        mycmd.Parameters.Add("@pilot", DbType.Int32)
        mycmd.Parameters.Add("@pilotname", DbType.String)
        mycmd.Parameters("@type").Value = type
        mycmd.Parameters("@amount").Value = amount
        mycmd.Parameters("@desc").Value = Description
        mycmd.Parameters("@date").Value = myDate
        ' A PilotId of zero or less attributes the entry to pilot 1. The pilot's name is loaded
        ' through a Pilot object and stored alongside the id, so the ledger row carries the name
        ' as it was at posting time.
        If PilotId > 0 Then
            myPilot = New Pilot(PilotId)
            mycmd.Parameters("@pilot").Value = PilotId
            mycmd.Parameters("@pilotname").Value = myPilot.Name
        Else
            myPilot = New Pilot(1)
            mycmd.Parameters("@pilot").Value = 1
            mycmd.Parameters("@pilotname").Value = myPilot.Name
        End If
        rows = mycmd.ExecuteNonQuery
        conn.Close()
        End Using
        If rows = 1 Then

            Refresh_screens()
            Return True


        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Copies the arguments into a new PLedger and saves it. The entry is stamped with Now, and the
    ''' result is True whenever Save returns without throwing.
    ''' </summary>
    Public Function Personal_finance_add_entry(ByVal amount As Double, ByVal type As Integer, Description As String, Optional ByVal myDate As Date = Nothing, Optional ByVal myQuantity As Integer = 1, Optional ByVal unitCost As Double = 0) As Boolean
        Dim mybool As Boolean
        Dim myPLedger As New PLedger

        myPLedger.Amount = amount
        myPLedger.Type = type
        myPLedger.Description = Description
        myPLedger.Date = Now
        myPLedger.Quantity = myQuantity
        myPLedger.UnitCost = unitCost
        myPLedger.Save()
        mybool = True

        Return mybool
    End Function


    ''' <summary>
    ''' Keeps a single AccHistory snapshot for today. If a row timestamped today is found, its
    ''' figures are overwritten with current values. Otherwise a new row is inserted stamped with
    ''' Now, so calling this several times a day leaves the latest figures in today's row.
    ''' </summary>
    Public Function finance_update_acc_history()
        Using conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As SQLiteCommand
        Dim myDataReader As SQLiteDataReader
        Dim myId As Integer


        myId = 0
        cmd = New SQLiteCommand("SELECT * FROM AccHistory WHERE AccHistoryTimestamp > @Time1 AND AccHistoryTimestamp < @Time2", conn)
        ' The day bounds are built as text from the short date plus a time and parsed back with
        ' CDate, so they follow the current culture's date format. The strict comparisons exclude
        ' a row stamped exactly at midnight or at 23:59:59.
        cmd.Parameters.Add("Time1", SQLiteType.DateTime).Value = CDate(Now.ToShortDateString & " 00:00:00")
        cmd.Parameters.Add("Time2", SQLiteType.DateTime).Value = CDate(Now.ToShortDateString & " 23:59:59")
        myDataReader = cmd.ExecuteReader()

        ' Only the first matching row is read. Any further rows for the same day are left
        ' untouched.
        If myDataReader.HasRows Then
            myDataReader.Read()
            myId = myDataReader!AccHistoryID
        Else

        End If

        myDataReader.Close()

        ' An id of 0 means no row was found, which relies on stored ids being greater than zero.
        If myId = 0 Then
            'create record
            cmd = New SQLiteCommand("INSERT INTO AccHistory (AccHistoryTimestamp, AccHistoryOverhead, AccHistoryCash, AccHistoryRep, AccHistoryAircraft, AccHistoryBases, AccHistoryFactories, AccHistoryPilots) VALUES (@Timestamp, @Overhead, @Cash, @Rep, @Aircraft, @Bases, @Factories, @Pilots)", conn)
            cmd.Parameters.Add("@Timestamp", SQLiteType.DateTime).Value = Now
            cmd.Parameters.Add("@Overhead", SQLiteType.Double).Value = finance_calc_overhead()
            cmd.Parameters.Add("@Cash", SQLiteType.Double).Value = Company_get_cash()
            cmd.Parameters.Add("@Rep", SQLiteType.Double).Value = Company_get_rep()
            cmd.Parameters.Add("@Aircraft", SQLiteType.Double).Value = Company_Get_Fleet_Count(False)
            cmd.Parameters.Add("@Bases", SQLiteType.Double).Value = Company_Get_Base_Count()
            cmd.Parameters.Add("@Factories", SQLiteType.Double).Value = Company_Get_Factory_Count()
            cmd.Parameters.Add("@Pilots", SQLiteType.Double).Value = Company_Get_Pilot_Count()
            cmd.ExecuteNonQuery()
        Else
            'update record
            cmd = New SQLiteCommand("UPDATE AccHistory SET AccHistoryOverhead = @Overhead, AccHistoryCash = @Cash, AccHistoryRep = @Rep, AccHistoryAircraft = @Aircraft, AccHistoryBases = @Bases, AccHistoryFactories = @Factories, AccHistoryPilots = @Pilots WHERE AccHistoryId = " & myId.ToString, conn)
            cmd.Parameters.Add("@Overhead", SQLiteType.Double).Value = finance_calc_overhead()
            cmd.Parameters.Add("@Cash", SQLiteType.Double).Value = Company_get_cash()
            cmd.Parameters.Add("@Rep", SQLiteType.Double).Value = Company_get_rep()
            cmd.Parameters.Add("@Aircraft", SQLiteType.Double).Value = Company_Get_Fleet_Count(False)
            cmd.Parameters.Add("@Bases", SQLiteType.Double).Value = Company_Get_Base_Count()
            cmd.Parameters.Add("@Factories", SQLiteType.Double).Value = Company_Get_Factory_Count()
            cmd.Parameters.Add("@Pilots", SQLiteType.Double).Value = Company_Get_Pilot_Count()
            cmd.ExecuteNonQuery()
        End If

        End Using
        Return True
    End Function

    ''' <summary>
    ''' Same daily upsert as finance_update_acc_history, but for PersonalAccHistory. The aircraft
    ''' figure is always written as 0, and an update also moves the timestamp to the current time.
    ''' </summary>
    Public Function Personal_finance_update_acc_history()
        Using conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As SQLiteCommand
        Dim myDataReader As SQLiteDataReader
        Dim myId As Integer


        myId = 0
        cmd = New SQLiteCommand("SELECT * FROM PersonalAccHistory WHERE PersonalAccHistoryTimestamp > @Time1 AND PersonalAccHistoryTimestamp < @Time2", conn)
        cmd.Parameters.Add("Time1", SQLiteType.DateTime).Value = CDate(Now.ToShortDateString & " 00:00:00")
        cmd.Parameters.Add("Time2", SQLiteType.DateTime).Value = CDate(Now.ToShortDateString & " 23:59:59")
        myDataReader = cmd.ExecuteReader()

        If myDataReader.HasRows Then
            myDataReader.Read()
            myId = myDataReader!PersonalAccHistoryId
        Else

        End If

        myDataReader.Close()

        If myId = 0 Then
            'create record
            cmd = New SQLiteCommand("INSERT INTO PersonalAccHistory (PersonalAccHistoryTimestamp, PersonalAccHistoryCash, PersonalAccHistoryAircraft) VALUES (@Timestamp, @Cash, @Aircraft)", conn)
            cmd.Parameters.Add("@Timestamp", SQLiteType.DateTime).Value = Now
            cmd.Parameters.Add("@Cash", SQLiteType.Double).Value = player_getCash()
            cmd.Parameters.Add("@Aircraft", SQLiteType.Double).Value = 0
            cmd.ExecuteNonQuery()
        Else
            'update record
            cmd = New SQLiteCommand("UPDATE PersonalAccHistory SET PersonalAccHistoryTimestamp = @Timestamp, PersonalAccHistoryCash = @Cash,PersonalAccHistoryAircraft = @Aircraft WHERE PersonalAccHistoryId = " & myId.ToString, conn)
            cmd.Parameters.Add("@Timestamp", SQLiteType.DateTime).Value = Now
            cmd.Parameters.Add("@Cash", SQLiteType.Double).Value = player_getCash()
            cmd.Parameters.Add("@Aircraft", SQLiteType.Double).Value = 0
            cmd.ExecuteNonQuery()
        End If

        End Using
        Return True
    End Function

    ''' <summary>
    ''' Sums three monthly costs: rent of active bases, rent of leased aircraft, and salaries of all
    ''' pilots except pilot 1. Pilot 1 is also the default pilot used by finance_add_entry. The
    ''' connection is closed explicitly at the end rather than by a Using block.
    ''' </summary>
    Public Function finance_calc_overhead() As Double
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New SQLiteCommand("", conn)
        Dim value As Object
        Dim myRental As Double


        myRental = 0

        'get base rentals
        cmd.CommandText = "SELECT SUM(BaseMonthlyRental) FROM Base WHERE BaseInactive = 0"
        value = cmd.ExecuteScalar
        ' SUM returns NULL when no rows match, so a category with no rows simply adds nothing.
        If IsDBNull(value) = False Then myRental = myRental + CDbl(value)

        'get leased aircraft rental
        cmd.CommandText = "SELECT SUM(FleetMonthlyRental) FROM Fleet WHERE FleetLeased <> 0"
        value = cmd.ExecuteScalar
        If IsDBNull(value) = False Then myRental = myRental + CDbl(value)

        'get pilot salaries
        cmd.CommandText = "SELECT SUM(PilotMonthlySalary) FROM Pilot WHERE PilotId > 1"
        value = cmd.ExecuteScalar
        If IsDBNull(value) = False Then myRental = myRental + CDbl(value)

        cmd.Dispose()
        conn.Close()
        ' CInt rounds the total to a whole number even though the return type is Double, e.g.
        ' 1234.6 becomes 1235, and an exact .5 rounds to the even neighbour.
        Return CInt(myRental)

    End Function


    ''' <summary>
    ''' The rate falls linearly with reputation, e.g. rep 50 gives (15 - 5) * 2 = 20, and rep 100
    ''' gives 10. Reputation of 150 gives 0, and anything above goes negative because there is no
    ''' clamp.
    ''' </summary>
    Public Function Banking_InterestRate() As Double
        Dim result As Double
        Dim myrep As Double

        myrep = Company_get_rep()
        result = (15 - myrep / 10) * 2
        Return result

    End Function

    ''' <summary>
    ''' The limit is (floor(rep) - 39) * 8000 * floor(rep) minus the capital of all existing loans,
    ''' never below 0. For example, rep 50.7 gives 11 * 8000 * 50 = 4,400,000, and with 1,000,000
    ''' already borrowed the limit is 3,400,000. Reputation of 39 or less yields 0.
    ''' </summary>
    Public Function Banking_CalcLoanlLimit() As Double

        Dim LoanCapital As Single
        Dim myRep As Single
        Dim myCash As Double


        myCash = Company_get_cash()
        LoanCapital = 0
        'get current loan balance
        Dim value As Object
        Dim conn = New SQLiteConnection(myPlayerConnectionString)

        conn.Open()
        Dim cmd As New SQLiteCommand("SELECT SUM(LoanCapitalAmount) as TotalLoan FROM Loan", conn)
        value = cmd.ExecuteScalar()
        conn.Close()
        conn = Nothing
        cmd = Nothing

        ' With no loans SUM returns NULL, leaving the outstanding capital at 0.
        If IsDBNull(value) = False Then LoanCapital = CSng(value)

        ' Company_get_rep is called again in the next formula, so both factors use the floored
        ' reputation.
        myRep = Convert.ToInt32(Math.Floor(Company_get_rep))
        myRep = myRep - 39
        If myRep < 0 Then myRep = 0
        LoanCapital = (myRep * 8000 * Convert.ToSingle(Math.Floor(Company_get_rep))) - LoanCapital
        If LoanCapital < 0 Then LoanCapital = 0

        ' A company more than 150,000 in debt gets no credit, whatever its reputation.
        If myCash < -150000 Then LoanCapital = 0
        ' Any positive limit below 20,000 is raised to 20,000, e.g. a remaining 5,000 becomes
        ' 20,000. A zero limit stays zero.
        If LoanCapital < 20000 And LoanCapital > 0 Then LoanCapital = 20000

        Return LoanCapital

    End Function

    ''' <summary>
    ''' Walks every loan and attempts one repayment for each loan whose next due date has passed.
    ''' The returned total counts only repayments that succeeded. A loan overdue by several months
    ''' is paid once per call.
    ''' </summary>
    Public Function Banking_PayLoansMonthly() As Integer
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM Loan", conn)
        Dim myDataReader As SQLiteDataReader
        Dim total As Integer = 0

        myDataReader = cmd.ExecuteReader()
        If myDataReader.HasRows Then
            While myDataReader.Read
                If myDataReader!LoanDateNextDue < Now Then
                    If Banking_MakeMonthlyRepayment(myDataReader!LoanId) = True Then
                        ' The repayment is added into an Integer total, so fractional repayment
                        ' amounts are rounded in the sum.
                        total = total + myDataReader!LoanMonthlyRepayment
                    Else
                    End If
                End If
            End While
        End If

        myDataReader.Close()
        myDataReader = Nothing
        conn.Close()
        conn = Nothing
        Return total
    End Function

    ''' <summary>
    ''' The cash check comes before any write, so a refused repayment changes nothing. Repayment
    ''' equal to the available cash is allowed. The ledger entry is dated Now rather than at the
    ''' loan's due date.
    ''' </summary>
    Public Function Banking_MakeMonthlyRepayment(ByVal myLoanId) As Boolean
        Dim result As Boolean
        Dim myLoan As Loan

        result = False
        myLoan = New Loan(myLoanId)

        'check company cash
        If myLoan.MonthlyRepayment > Company_get_cash() Then
            Return False
        End If

        'deduct cash and record the repayment
        Company_Deduct_Cash(myLoan.MonthlyRepayment)
        finance_add_entry((myLoan.MonthlyRepayment * -1), TransactionType.b_LoanRepayment, "Loan Repayment", Now)

        'add month to the loan 
        myLoan.AddMonth()
        Return True

    End Function

    ''' <summary>
    ''' Charges rent for active bases whose rent date has passed. The ledger entry is dated at the
    ''' due date, not at processing time. The rent date advances by only one month per call, so a
    ''' base several months behind needs repeated calls to catch up.
    ''' </summary>
    Public Function Banking_ProcessBaseRentals() As Integer

        Dim total As Integer
        Dim [myBase] As clsBase
        Dim myRental As Integer

        total = 0
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As SQLiteCommand
        Dim myDataReader As SQLiteDataReader

        cmd = New SQLiteCommand("SELECT * FROM Base WHERE BaseInactive = 0 AND BaseNextRentDue < @mydate", conn)
        cmd.Parameters.AddWithValue("@mydate", Now)
        myDataReader = cmd.ExecuteReader()

        If myDataReader.HasRows Then
            While myDataReader.Read
                [myBase] = New clsBase(CInt(myDataReader!BaseId))
                myRental = [myBase].MonthyRental

                If Company_Can_Afford(myRental) = True Then
                    Company_Deduct_Cash(myRental)
                    finance_add_entry((myRental * -1), TransactionType.c_Rent, "Monthy Base Rental: " & [myBase].ICAO, [myBase].NextRentDue)
                    ' Advancing from the previous due date rather than from Now keeps the billing
                    ' day fixed, e.g. rent due on the 5th stays due on the 5th of each later
                    ' month.
                    [myBase].NextRentDue = [myBase].NextRentDue.AddMonths(1)
                    [myBase].Save()
                Else
                End If
                ' The total includes rents that could not be afforded and were skipped, so it
                ' reports rent due rather than rent paid.
                total = total + myRental
            End While
        End If

        myDataReader.Close()
        conn.Close()
        Return total
    End Function

    ''' <summary>
    ''' Pays monthly salaries to every pilot except pilot 1 whose pay day has passed, one month per
    ''' pilot per call. The paid due date becomes LastPayDay before NextPayDay moves on a month.
    ''' </summary>
    Public Function Banking_ProcessPayroll() As Integer

        Dim total As Integer
        Dim myPilot As Pilot
        Dim mySalary As Integer

        total = 0
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As SQLiteCommand
        Dim myDataReader As SQLiteDataReader

        cmd = New SQLiteCommand("SELECT * FROM Pilot WHERE PilotNextPayDay < @mydate AND PilotId > 1", conn)
        cmd.Parameters.AddWithValue("@mydate", Now)
        myDataReader = cmd.ExecuteReader()

        If myDataReader.HasRows Then
            While myDataReader.Read
                myPilot = New Pilot(myDataReader!PilotId)
                mySalary = myPilot.MonthlySalary

                If Company_Can_Afford(mySalary) = True Then
                    Company_Deduct_Cash(mySalary)
                    finance_add_entry((mySalary * -1), TransactionType.d_Salaries, "Monthy Salary: " & myPilot.Name, myPilot.NextPayDay)
                    myPilot.LastPayDay = myPilot.NextPayDay
                    myPilot.NextPayDay = myPilot.NextPayDay.AddMonths(1)
                    myPilot.Save()
                Else
                End If
                ' As with base rentals, unaffordable salaries still count in the returned total.
                total = total + mySalary
            End While
        End If

        myDataReader.Close()
        conn.Close()
        Return total
    End Function

    ''' <summary>
    ''' Charges lease rent for leased aircraft whose rental date has passed. Unlike rents and
    ''' payroll, only payments actually made are added to the total.
    ''' </summary>
    Public Function Banking_ProcessFleetRental() As Integer

        Dim total As Integer
        Dim mySalary As Integer
        Dim myFleet As FleetAircraft

        total = 0
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As SQLiteCommand
        Dim myDataReader As SQLiteDataReader

        cmd = New SQLiteCommand("SELECT * FROM Fleet WHERE FleetLeased <> 0 AND FleetMonthlyRentalNextDue < @mydate", conn)
        cmd.Parameters.AddWithValue("@mydate", Now)
        myDataReader = cmd.ExecuteReader()

        If myDataReader.HasRows Then
            While myDataReader.Read
                myFleet = New FleetAircraft(myDataReader!FleetId)
                mySalary = myFleet.MonthlyRental

                If Company_Can_Afford(mySalary) = True Then
                    Company_Deduct_Cash(mySalary)
                    finance_add_entry((mySalary * -1), TransactionType.e_LeasePayment, "Monthy Rental: " & myFleet.Desc, myFleet.MonthlyRentalNextDue)
                    myFleet.MonthlyRentalNextDue = myFleet.MonthlyRentalNextDue.AddMonths(1)
                    ' Each payment adds 80 percent of the rental to LeasePaidToDate, e.g. a 5,000
                    ' payment adds 4,000.
                    myFleet.LeasePaidToDate = myFleet.LeasePaidToDate + (mySalary * 0.8)
                    myFleet.Save()
                    total = total + mySalary
                Else
                End If
            End While
        End If

        myDataReader.Close()
        conn.Close()
        Return total

    End Function

    ''' <summary>
    ''' Charges one monthly premium for each insured aircraft whose premium date has passed, dating
    ''' the ledger entry at the due date and advancing that date by one month.
    ''' </summary>
    Public Function Banking_ProcessFleetInsurance() As Integer

        Dim total As Integer
        Dim myInsurance As Integer
        Dim myFleet As FleetAircraft

        total = 0
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As SQLiteCommand
        Dim myDataReader As SQLiteDataReader

        cmd = New SQLiteCommand("SELECT * FROM Fleet WHERE FleetInsured <> 0 AND FleetInsuranceNextDue < @mydate", conn)
        cmd.Parameters.AddWithValue("@mydate", Now)
        myDataReader = cmd.ExecuteReader()

        If myDataReader.HasRows Then
            While myDataReader.Read
                myFleet = New FleetAircraft(myDataReader!FleetId)
                myInsurance = myFleet.InsurancePremium

                If Company_Can_Afford(myInsurance) = True Then
                    Company_Deduct_Cash(myInsurance)
                    finance_add_entry((myInsurance * -1), TransactionType.o_Insurance_Premium, "Insurance Premium for " & myFleet.Desc, myFleet.InsuranceNextDue)
                    myFleet.InsuranceNextDue = myFleet.InsuranceNextDue.AddMonths(1)
                    myFleet.Save()
                Else
                End If
                ' Premiums skipped for lack of cash are still included in the returned total.
                total = total + myInsurance
            End While
        End If

        myDataReader.Close()
        conn.Close()
        Return total

    End Function

End Module
