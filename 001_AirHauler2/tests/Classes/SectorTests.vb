Public Class SectorTests
    ' clsSector: a crewed passenger sector that departed on a day since the last run is flown
    ' by the day's processing (process_Pax_Sectors): it sells its seats, books the takings and
    ' the airport fees, records the result and leaves the aircraft idle at the destination.
    <Fact>
    Public Sub APassedCrewedSectorIsFlownByTheDaysProcessing()
        NewCompany("Test Air", "KAWO")
        ' A Beaver in passenger seating, as the purchase screen adds it (paid for there).
        Dim fleetId As Integer = AddAircraft("KAWO", 3, 2)

        ' The sector departs at 10:00 two days ago, on its weekday of the timetable (Monday 1).
        Dim flown As Date = Now.ToUniversalTime.Date.AddDays(-2)
        Dim day As Integer = If(flown.DayOfWeek = DayOfWeek.Sunday, 7, CInt(flown.DayOfWeek))
        Dim sector As New clsSector With {.FromICAO = "KAWO", .ToICAO = "KBLI", .FleetId = fleetId, .FleetDesc = "DHC2",
            .DepartDay = day, .DepartMins = (day - 1) * 1440 + 600, .ArrivalMins = (day - 1) * 1440 + 640, .FlightTime = 40,
            .LastProcessed = Now.ToUniversalTime.AddDays(-3)}
        sector.Save()
        ' Its flight number and fares as the sector details dialog sets them, its crew as the
        ' crewing dialog assigns it.
        Answer(Of frmRouteDetails)(Sub(f) f.btnOk.PerformClick())
        Using details As New frmRouteDetails(sector.ID, False, 0, 0)
            Assert.Equal(DialogResult.OK, details.ShowDialog())
        End Using
        PlayerExecute("UPDATE Sector SET SectorCrewNumReq = 1, SectorCrewId_1 = 1, SectorCrewName_1 = 'Crew' WHERE SectorId = " & sector.ID)
        Dim cash As Double = Company_get_cash()

        Assert.True(process_Pax_Sectors(True))

        Dim done As New clsSector(sector.ID)
        Assert.Equal("Completed", done.Status)
        Assert.Equal(flown.AddMinutes(600), done.LastProcessed)
        Dim income As Double = CDbl(PlayerScalar("SELECT SRTotalIncome FROM SectorResult WHERE SRSectorId = " & sector.ID))
        Assert.True(income > 0)
        Dim fees As Double = -CDbl(PlayerScalar("SELECT SUM(CompanyLedgerAmount) FROM CompanyLedger WHERE CompanyLedgerDescription LIKE 'Depart/Landing Fees: KAWO > KBLI%'"))
        Assert.Equal(cash + income - fees, Company_get_cash(), 0)
        Assert.Equal("KBLI", PlayerScalar("SELECT FleetLocation FROM Fleet WHERE FleetId = " & fleetId))
        Assert.Equal("Idle", PlayerScalar("SELECT FleetStatus FROM Fleet WHERE FleetId = " & fleetId))
    End Sub
End Class
