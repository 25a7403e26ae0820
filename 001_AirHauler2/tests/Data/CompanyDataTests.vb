''' <summary>
''' The program's own data functions writing to a company save and reading it back, through the
''' Devart provider's stand-in over Mono.Data.Sqlite.
''' </summary>
Public Class CompanyDataTests
    ' Ledger entries are written with their dates; the finance window's sums take only those of
    ' the last month, income and outgoings apart.
    <Fact>
    Public Sub TheFinanceWindowSumsTheLedgerOfTheLastMonth()
        NewCompany()
        finance_add_entry(1234.56, 1, "Recent income", Now.AddDays(-3))
        finance_add_entry(500, 1, "Old income", Now.AddMonths(-2))
        finance_add_entry(-200.25, TransactionType.b_LoanRepayment, "Recent repayment", Now.AddDays(-1))

        Using f As New frmCompanyFinance
            f.populate_overheads()
            Assert.Equal(FormatCurrency(1234.56, 2), f.lblLast30Income.Text)
            Assert.Equal(FormatCurrency(-200.25, 2), f.lblLast30out.Text)
        End Using
    End Sub
End Class
