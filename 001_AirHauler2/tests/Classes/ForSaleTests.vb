Public Class ForSaleTests
    ' ForSale: the housekeeping run fills an empty second-hand market with offers of the sim
    ' version's types, each priced from the type's new price by its condition and a 70-99% cut.
    <Fact>
    Public Sub AnEmptyMarketIsFilledWithOffersPricedByCondition()
        NewCompany("Test Air", "KAWO")
        ' A draw that would overfill the market adds nothing that run: a few runs.
        For i As Integer = 1 To 10
            Housekeeping_GenerateTidy_forSale_Aircraft()
            If StaticRows("SELECT FSid FROM ForSale").Count > 0 Then Exit For
        Next

        Dim offers = StaticRows("SELECT ForSale.*, AircraftCostNew, AircraftType FROM ForSale JOIN Aircraft ON AircraftId = FSAircraftId")
        Assert.NotEmpty(offers)
        Assert.Equal(offers.Count, StaticRows("SELECT FSid FROM ForSale").Count)
        For Each offer As DataRow In offers
            Assert.Equal("X:SE", offer("FSVersion"))
            Assert.Equal(offer("AircraftType"), offer("FSType"))
            Dim condition As Integer = CInt(offer("FSCondition"))
            Assert.InRange(condition, 40, 94)
            Dim atCondition As Double = CDbl(offer("AircraftCostNew")) * condition / 100
            Assert.InRange(CDbl(offer("FSPrice")), Math.Round(atCondition * 0.7, 0), Math.Round(atCondition * 0.99, 0))
            Assert.NotEmpty(StaticRows("SELECT AirportICAO FROM Airport WHERE AirportICAO = '" & offer("FSLocation").ToString & "'"))
            Assert.InRange(CDate(offer("FSExpiry")), Now.AddDays(3).AddMinutes(-5), Now.AddDays(30))
        Next
    End Sub

    ' ForSale: a company of reputation exactly 85 gets the largest market, as above 85.
    <Fact>
    Public Sub AMarketIsFilledAtReputation85()
        NewCompany("Test Air", "KAWO")
        PlayerExecute("UPDATE Company SET CompanyRep = 85")
        For i As Integer = 1 To 10
            Housekeeping_GenerateTidy_forSale_Aircraft()
            If StaticRows("SELECT FSid FROM ForSale").Count > 0 Then Exit For
        Next
        Assert.NotEmpty(StaticRows("SELECT FSid FROM ForSale"))
    End Sub
End Class
