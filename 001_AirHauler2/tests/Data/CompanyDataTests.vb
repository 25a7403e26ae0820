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

    ' The overheads pie shows a leased aircraft's rental and an insured aircraft's premium each
    ' in a slice of its own.
    <Fact>
    Public Sub TheOverheadsPieKeepsAircraftRentalBesideInsurance()
        NewCompany()
        Dim leased As Integer = AddAircraft("KAWO")
        Dim insured As Integer = AddAircraft("KAWO")
        PlayerExecute("UPDATE Fleet SET FleetLeased = 1, FleetMonthlyRental = 1000, FleetInsured = 0 WHERE FleetId = @p0", leased)
        PlayerExecute("UPDATE Fleet SET FleetLeased = 0, FleetInsured = 1, FleetInsurancePremium = 250 WHERE FleetId = @p0", insured)

        Using f As New frmCompanyFinance
            f.populate_overheads()
            Dim slices = f.ChartControl3.Series(0).Points.Cast(Of DevExpress.XtraCharts.SeriesPoint)().ToDictionary(Function(p) CStr(p.Argument), Function(p) p.Values(0))
            Assert.Equal(1000.0, slices("Aircraft"))
            Assert.Equal(250.0, slices("Insurance"))
        End Using
    End Sub
End Class
