' Shows the company's finances: cash, monthly overheads summed from the player's SQLite database,
' a pie chart of those overheads, the loan grid with details of the focused loan, and payroll
' rates. Form Load and populate_all both repoint the table adapters at myPlayerConnectionString,
' refill them, and then run populate_loans, populate_overheads and populate_HR_Payroll.
' populate_overheads writes the ExpValues field and then calls populate_pie_chart, which reads it.
' The button handlers for repayments, ATM transfers and new loans open dialogs or change cash and
' the ledger, then refresh the affected parts of the form.
Imports DevExpress
Imports DevExpress.XtraEditors
Public Class frmCompanyFinance
    ''' <summary>
    ''' Five slots (0 to 4) of monthly cost: 0 bases, 1 leased aircraft, 2 pilot salaries, 3 loan
    ''' repayments, 4 insurance. The slot order follows the pie chart, not the order of the queries.
    ''' </summary>
    Private ExpValues(4) As Double

    Public Sub populate_overheads()
        ' One connection and one command are reused for every query below; only CommandText
        ' changes between steps.
        Me.lblCash.Text = FormatCurrency(Company_get_cash(), 2)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        Dim myDBValue As Object
        ' Sum of the five overhead categories only; the two ledger totals at the end are not
        ' added. Example: bases 1,000, aircraft 5,000, insurance 200, pilots 3,000 and no loans
        ' give 9,200.
        Dim myTotal As Double = 0
        With myCommand
            .CommandText = "SELECT SUM(BaseMonthlyRental) FROM Base WHERE BaseInactive = 0"
            myDBValue = .ExecuteScalar
        End With
        ' SUM over no matching rows returns NULL, so each category is applied only when the scalar
        ' is not DBNull.
        If Not IsDBNull(myDBValue) Then
            Me.lblBaseCost.Text = FormatCurrency(myDBValue, 2)
            ExpValues(0) = myDBValue
            myTotal += myDBValue
        End If
        With myCommand
            .CommandText = "SELECT SUM(FleetMonthlyRental) FROM Fleet WHERE FleetLeased <> 0"
            myDBValue = .ExecuteScalar
        End With
        If Not IsDBNull(myDBValue) Then
            Me.lblAircraftCost.Text = FormatCurrency(myDBValue, 2)
            myTotal += myDBValue
            ExpValues(1) = myDBValue
        End If
        With myCommand
            .CommandText = "SELECT SUM(FleetInsurancePremium) FROM Fleet WHERE FleetInsured <> 0"
            myDBValue = .ExecuteScalar
        End With
        If Not IsDBNull(myDBValue) Then
            Me.lblInsuranceCost.Text = FormatCurrency(myDBValue, 2)
            myTotal += myDBValue
            ExpValues(4) = myDBValue
        End If
        With myCommand
            ' Only pilots with an id above 1 count toward salary costs.
            .CommandText = "SELECT SUM(PilotMonthlySalary) FROM Pilot WHERE PilotId > 1"
            myDBValue = .ExecuteScalar
        End With
        If Not IsDBNull(myDBValue) Then
            Me.lblPilotCost.Text = FormatCurrency(myDBValue, 2)
            myTotal += myDBValue
            ExpValues(2) = myDBValue
        End If
        With myCommand
            .CommandText = "SELECT SUM(LoanMonthlyRepayment) FROM Loan"
            myDBValue = .ExecuteScalar
        End With
        ' Unlike the other categories, a NULL sum here still sets the label and chart slice to
        ' zero.
        If Not IsDBNull(myDBValue) Then
            Me.lblLoanRepayments.Text = FormatCurrency(myDBValue, 2)
            myTotal += myDBValue
            ExpValues(3) = myDBValue
        Else
            Me.lblLoanRepayments.Text = FormatCurrency(0, 2)
            ExpValues(3) = 0
        End If
        With myCommand
            .CommandText = "SELECT SUM(CompanyLedgerAmount) FROM CompanyLedger WHERE CompanyLedgerAmount > 0 AND CompanyLedgerDate > @mydate AND CompanyLedgerType <> 22"
            ' The parameter is added once and stays in the command's collection, so the outgoing
            ' query below reuses the same cutoff. The cutoff is one calendar month back, not 30
            ' days; on 31 March it falls on the last day of February.
            .Parameters.AddWithValue("@mydate", Now.AddMonths(-1))
            myDBValue = .ExecuteScalar
        End With
        If Not IsDBNull(myDBValue) Then
            Me.lblLast30Income.Text = FormatCurrency(myDBValue, 2)
        End If
        With myCommand
            ' Negative amounts are outgoings, for example ad-hoc loan repayments written below as
            ' a negated amount. Entries of type 22 are excluded, as in the income query.
            .CommandText = "SELECT SUM(CompanyLedgerAmount) FROM CompanyLedger WHERE CompanyLedgerAmount < 0 AND CompanyLedgerDate > @mydate AND CompanyLedgerType <> 22"
            myDBValue = .ExecuteScalar
        End With
        If Not IsDBNull(myDBValue) Then
            Me.lblLast30out.Text = FormatCurrency(myDBValue, 2)
        End If
        Me.lblTotalOverhead.Text = FormatCurrency(myTotal, 2)
        myConnection.Close()
        myConnection = Nothing
        myCommand = Nothing
        populate_pie_chart()

    End Sub
    ''' <summary>
    ''' The monthly overheads populate_overheads gathered in ExpValues, as slices of the pie.
    ''' </summary>
    Public Sub populate_pie_chart()
        ' The points are cleared first so repeated refreshes do not add duplicate slices. The
        ' order Bases, Aircraft, Pilots, Loans, Insurance matches ExpValues indices 0 to 4.
        Dim mySeries As DevExpress.XtraCharts.Series = ChartControl3.Series(0)
        mySeries.Points.Clear()
        mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Bases", ExpValues(0)))
        mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Aircraft", ExpValues(1)))
        mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Pilots", ExpValues(2)))
        mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Loans", ExpValues(3)))
        mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Insurance", ExpValues(4)))
        ChartControl3.Refresh()
    End Sub
    ''' <summary>
    ''' Its columns are built in code by setup_table. Adding a column whose name already exists
    ''' throws DuplicateNameException, so setup_table can run only once per instance; form Load
    ''' calls it.
    ''' </summary>
    Private LedgerTable As New DataTable
    Public Sub setup_table()
        With LedgerTable
            'SQL Lite Does not support Dates or Times, so we need to do this in code instead
            .Columns.Add("Type")
            ' Only the date and the two money columns are typed; the others default to String.
            .Columns.Add("Date/Time", GetType(Date))
            .Columns.Add("Pilot")
            .Columns.Add("Income", GetType(Double))
            .Columns.Add("Outgoing", GetType(Double))
            .Columns.Add("Description")
        End With


    End Sub

    Public Sub populate_HR_Payroll()
        ' The uplift is shown as a bare percentage, so 15 displays as "15%".
        lblCrewPayRate.Text = FormatCurrency(CabinStaffPayPerHour, 2) & " per Hour"
        lblCrewExpenses.Text = CabinStaffExpensesUplift.ToString & "%"
    End Sub
    ''' <summary>
    ''' Same refresh as form Load, except that it does not rebuild the ledger table columns or set
    ''' the open flag. Constraint checking is switched off before the Loan fill, after AccHistory
    ''' has already loaded.
    ''' </summary>
    Public Sub populate_all()
        Me.AccHistoryTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        Me.AccHistoryTableAdapter.Fill(Me.PlayerDataSet.AccHistory)
        Me.SqLiteConnection1.ConnectionString = myPlayerConnectionString
        Me.PlayerDataSet.EnforceConstraints = False
        Me.LoanTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        Me.LoanTableAdapter.Fill(Me.PlayerDataSet.Loan)
        populate_loans()
        populate_overheads()
        populate_HR_Payroll()
    End Sub

    Public Sub populate_loans()
        Me.LoanTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        Me.LoanTableAdapter.Fill(Me.PlayerDataSet.Loan)

    End Sub


    ''' <summary>
    ''' The designer creates SqLiteConnection1 inside InitializeComponent, so its connection string
    ''' can only be set after that call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SqLiteConnection1.ConnectionString = myPlayerConnectionString
    End Sub


    Private Sub GridView3_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView3.FocusedRowChanged
        populate_loan_info()
    End Sub

    ''' <summary>
    ''' The labels are reset before the LoanId check, so a row with LoanId 0 leaves zeros showing.
    ''' It always returns True; the event handler ignores the value.
    ''' </summary>
    Public Function populate_loan_info()
        Me.lblLoanAmount.Text = "0.00"
        Me.lblMonthly.Text = "0.00"
        Me.lblInterestRate.Text = "0.00"
        Me.lblLoanType.Text = ""
        If GridView3.GetFocusedRowCellValue("LoanId") = 0 Then Return True
        Dim myLoanId As Integer = CType(GridView3.GetFocusedRowCellValue("LoanId"), Integer)
        Dim myLoan As New Loan(myLoanId)
        Me.lblLoanAmount.Text = FormatCurrency(myLoan.CapitalAmount, 2)
        Me.lblMonthly.Text = FormatCurrency(myLoan.MonthlyRepayment, 2)
        Me.lblInterestRate.Text = FormatNumber(myLoan.InterestRate, 2) & " %"
        ' Only type 1 gets a label; any other type leaves the text blank.
        If myLoan.Type = 1 Then Me.lblLoanType.Text = "Interest Only"
        Return True
    End Function


    ''' <summary>
    ''' Makes one extra monthly repayment on the focused loan.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        If GridView3.GetFocusedRowCellValue("LoanId") = 0 Then Exit Sub
        Dim myLoanId As Integer = CType(GridView3.GetFocusedRowCellValue("LoanId"), Integer)
        Dim myLoan As New Loan(myLoanId)
        ' A loan with no monthly repayment is treated as settled: it is deleted and the grid
        ' reloaded without asking.
        If myLoan.MonthlyRepayment = 0 Then
            MessageBox("There is no monthly repayment due for this loan, and it has now been settled.", "Loan Settled", MessageBoxButtons.OK, MessageBoxIcon.Information)
            myLoan.Delete()
            populate_loans()
            Exit Sub
        End If
        Dim myResult As New System.Windows.Forms.DialogResult
        myResult = XtraMessageBox.Show("Pay another monthly repayment for this loan?  (" & FormatCurrency(myLoan.MonthlyRepayment, 2) & ")", "Make Payment?", MessageBoxButtons.YesNo)
        If myResult = Windows.Forms.DialogResult.No Then Exit Sub
        ' Cash is deducted first, and the ledger entry and due-date advance happen only when the
        ' deduction succeeds. A repayment of 1,250 is logged as -1,250, which counts as an
        ' outgoing in populate_overheads.
        If Company_Deduct_Cash(myLoan.MonthlyRepayment) Then
            finance_add_entry(myLoan.MonthlyRepayment * -1, TransactionType.b_LoanRepayment, "Ad-hoc Loan Repayment", Now, 0, False, 1)
            myLoan.AddMonth()
            XtraMessageBox.Show("Payment Completed!  Next due date is now: " & myLoan.NextDate.ToShortDateString, "Payment Made", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            XtraMessageBox.Show("You do not have enough cash to make a repayment!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        myLoan = Nothing
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        If GridView3.GetFocusedRowCellValue("LoanId") = 0 Then Exit Sub
        ' The focused loan's id is passed to the payment dialog, and the grid reloads only if that
        ' dialog returns OK.
        Dim myFrm As New frmPayLoan(CType(GridView3.GetFocusedRowCellValue("LoanId"), Integer))
        myFrm.StartPosition = FormStartPosition.CenterParent
        Dim myRetval As Windows.Forms.DialogResult
        myRetval = myFrm.ShowDialog
        If myRetval = Windows.Forms.DialogResult.OK Then
            populate_loans()
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' The ATM dialog answers Yes for a transfer to personal cash, No for a transfer to company
        ' cash, and Cancel to stop. It is disposed straight away because only its result is used.
        Dim myATMFrm As New frmATMDialog
        myATMFrm.StartPosition = FormStartPosition.CenterParent
        Dim myResponse As DialogResult = myATMFrm.ShowDialog
        myATMFrm.Dispose()
        If myResponse = Windows.Forms.DialogResult.Yes Then
            'Player wants to transfer to personal cash account
            Dim myTransferFrm As New frmTransferPersonalCash
            myTransferFrm.StartPosition = FormStartPosition.CenterParent
            If myTransferFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' After a completed transfer, the finance form held in myCompanyFinance is
                ' refreshed. The personal form is refreshed too, but only while isMyPersonalOpen
                ' is set.
                myCompanyFinance.populate_all()
                If isMyPersonalOpen Then
                    myPersonalFrm.refresh_cash_and_ledger()
                End If
            End If
            myTransferFrm.Dispose()
        ElseIf myResponse = Windows.Forms.DialogResult.No Then
            'Player wants to transfer to company pilot wages cash account
            If Company_get_cash() < 0 Then
                MessageBox("You cannot withdraw money from your bank account with a negative balance!", "No money to withdraw!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim myTransferFrm As New frmTransferCompanyCash
            myTransferFrm.StartPosition = FormStartPosition.CenterParent
            If myTransferFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                myCompanyFinance.populate_all()
                If isMyPersonalOpen Then
                    myPersonalFrm.refresh_cash_and_ledger()
                End If
            End If
            myTransferFrm.Dispose()
        ElseIf myResponse = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
    End Sub

    Private Sub frmCompanyFinance_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Cleared here and set in Load, so other code can tell whether this form is showing.
        isMyCompanyFinanceOpen = False
    End Sub

    Private Sub frmCompanyFinance_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.AccHistoryTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        Me.AccHistoryTableAdapter.Fill(Me.PlayerDataSet.AccHistory)
        Me.SqLiteConnection1.ConnectionString = myPlayerConnectionString
        Me.PlayerDataSet.EnforceConstraints = False
        Me.LoanTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        Me.LoanTableAdapter.Fill(Me.PlayerDataSet.Loan)
        isMyCompanyFinanceOpen = True
        setup_table()
        populate_loans()
        populate_overheads()
        populate_HR_Payroll()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        populate_all()
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' The check blocks only values under 40, so a reputation of exactly 40 may apply for a
        ' loan.
        If Company_get_rep() < 40 Then
            MessageBox("You need a reputation of over 40% before the bank will consider a loan!", "Reputation too low!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim loanFrm As New frmSvcsBanking
        loanFrm.StartPosition = FormStartPosition.CenterParent
        ' The whole form is refreshed only when the banking dialog returns OK, since a new loan
        ' changes cash, loans and overheads.
        If loanFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            populate_all()
        End If
        loanFrm.Dispose()

    End Sub
End Class
