''' <summary>
''' The finance window's Loan table: its TableAdapter fills the typed table from the company save,
''' and a repayment made in the window is read back by the next fill.
''' </summary>
Public Class LoanTableTests
    <Fact>
    Public Sub TheLoanTableFollowsARepayment()
        NewCompany()
        Company_Add_Cash(100000)
        ' A loan as the bank's window writes it.
        Dim loan As New Loan With {.CapitalAmount = 80000, .InterestRate = 6, .MonthlyRepayment = 400}
        loan.Save()

        ' Opened as mnu_do_finance opens it, but as a window of its own: the main form stays hidden
        ' behind the licence check, and a child window of a hidden form never loads.
        myCompanyFinance = New frmCompanyFinance()
        Try
            myCompanyFinance.Show()
            ' The typed table is read as the DataTable it is (its base type lives in an assembly
            ' the tests do not reference); its rows are the typed rows.
            Dim loans As DataTable = myCompanyFinance.PlayerDataSet.Tables("Loan")
            Assert.Equal(1, loans.Rows.Count)
            Dim row = DirectCast(loans.Rows(0), playerDataSet.LoanRow)
            Assert.Equal(80000.0, row.LoanCapitalAmount)
            Assert.Equal(Now.AddMonths(1).Date, row.LoanDateNextDue.Date)

            ' Pay 30,000 of the capital from the Loans page through the pay-loan window, confirming
            ' each message.
            Answer(Of frmPayLoan)(Sub(p)
                                      p.CheckEdit1.Checked = True
                                      p.CalcEdit1.Value = 30000
                                      p.SimpleButton1.PerformClick()
                                  End Sub)
            AnswerMessageBoxes(DialogResult.OK)
            myCompanyFinance.XtraTabControl1.SelectedTabPage = myCompanyFinance.XtraTabPage4
            myCompanyFinance.SimpleButton1.PerformClick()
            AnswerMessageBoxes()

            Assert.Equal(1, loans.Rows.Count)
            row = DirectCast(loans.Rows(0), playerDataSet.LoanRow)
            Assert.Equal(50000.0, row.LoanCapitalAmount)
            Assert.Equal(250.0, row.LoanMonthlyRepayment)
        Finally
            myCompanyFinance.Close()
            myCompanyFinance.Dispose()
        End Try
    End Sub
End Class
