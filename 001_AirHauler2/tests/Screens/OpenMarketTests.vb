''' <summary>
''' With an aircraft added at KOLM, the open market lists rows only for KAWO and KOLM, five of them
''' for KOLM. Focusing a KOLM row and clicking Buy opens the buy/sell dialog for KOLM with five
''' rows, which the handler cancels.
''' </summary>
Public Class OpenMarketTests
    Inherits WindowTest

    <Fact>
    Public Sub TheMarketAtTheCompanysAirportsIsOfferedAndBuyOpensTheDialogForTheChosenAirport()
        NewCompany()
        AddAircraft("KOLM")
        Dim f = OpenFromRibbon(Of frmOpenMarket)(myMainForm.BarButtonItem45)
        Dim airports = Enumerable.Range(0, f.GridView1.RowCount).Select(Function(r) CStr(f.GridView1.GetRowCellValue(r, "ICAO"))).ToList()
        Assert.Equal({"KAWO", "KOLM"}, airports.Distinct().OrderBy(Function(x) x).ToArray())
        Assert.Equal(5, airports.Where(Function(x) x = "KOLM").Count())

        ' IndexOf returns KOLM's first row, so the focus lands on a KOLM entry.
        f.GridView1.FocusedRowHandle = airports.IndexOf("KOLM")
        Dim shownICAO As String = ""
        Dim shownRows As Integer = 0
        Answer(Of frmCommodBuySell)(Sub(d)
                                        shownICAO = d.lblICAO.Text
                                        shownRows = d.GridView1.RowCount
                                        d.DialogResult = DialogResult.Cancel
                                    End Sub)
        f.btnBuy.PerformClick()

        Assert.Equal("KOLM", shownICAO)
        Assert.Equal(5, shownRows)
    End Sub
End Class
