''' <summary>
''' Checks the ledger screen against the company save. Two entries are added five minutes apart, the
''' newer payment must head the grid, and the grid must show as many rows as CompanyLedger holds,
''' counted from the table rather than assumed to be two.
''' </summary>
Public Class LedgerTests
    Inherits WindowTest

    <Fact>
    Public Sub TheLedgerListsTheCompanysEntriesNewestFirst()
        NewCompany()
        finance_add_entry(1500, 7, "Capital in", Now.AddMinutes(-5))
        finance_add_entry(-400, 7, "Capital out", Now)
        ShowMain().mnu_do_ledger()
        Dim view = myLedger.GridView2
        Assert.Equal(CInt(PlayerScalar("SELECT COUNT(*) FROM CompanyLedger")), view.RowCount)
        ' A payment shows under Outgoing with its sign, and nothing under Income.
        Assert.Equal("Capital out", view.GetRowCellValue(0, "Description"))
        Assert.Equal(-400.0, view.GetRowCellValue(0, "Outgoing"))
        Assert.True(IsDBNull(view.GetRowCellValue(0, "Income")))
    End Sub
End Class
