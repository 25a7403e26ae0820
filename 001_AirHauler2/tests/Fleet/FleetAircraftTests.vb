''' <summary>
''' FleetAircraft, the company's or the player's aircraft: its row kept through save and load, the
''' fuel set by weight with its gallons, and the load it carries.
''' </summary>
Public Class FleetAircraftTests

    <Fact>
    Public Sub ARowKeepsItsValuesThroughSaveAndLoad()
        NewFleetCompany()
        Dim id As Integer = BuyAircraft(4)
        Dim pilot As Integer = HirePilot("Pat Flyer", "KAWO", "BE58")
        Dim due As New Date(2031, 5, 6, 7, 8, 9)
        Dim ac As New FleetAircraft(id)
        With ac
            .Registry = "N58TA"
            .Location = "KSEA"
            .Lat = 47.449
            .Lon = -122.309
            .Status = "Impounded"
            .Condition = 73
            .CurrentPilot = pilot
            .Config = 2
            .SeatClass1 = 1
            .SeatClass4 = 4
            .Leased = True
            .MonthlyRental = 72222
            .MonthlyRentalNextDue = due
            .LeaseDeposit = 162500
            .Insured = True
            .InsuranceNextDue = due.AddDays(1)
            .NumClaims = 2
            .Unavailable = True
            .UnavailableUntil = due.AddDays(2)
            .UnavailableReason = "Repairs"
            .TimeTo50HourCheck = 12.5
            .TimeTo100HourCheck = 40.25
            .TimeToAnnualCheck = 299
            .set_failure(3, 2)
            .Image = New Drawing.Bitmap(8, 6)
            .setFuelAmount(600)
        End With
        Assert.True(ac.Save())

        Dim back As New FleetAircraft(id)
        With back
            Assert.Equal({"N58TA", "KSEA", "Impounded", "Repairs", "BE58"}, { .Registry, .Location, .Status, .UnavailableReason, .FlightSimType})
            Assert.Equal({47.449, -122.309, 72222, 162500, 12.5, 40.25, 299, 600, 100}, { .Lat, .Lon, .MonthlyRental, .LeaseDeposit, .TimeTo50HourCheck, .TimeTo100HourCheck, .TimeToAnnualCheck, .FuelCurrentLBS, Math.Round(.FuelCurrentUSG)})
            Assert.Equal({73, pilot, 2, 1, 4, 2}, { .Condition, .CurrentPilot, .Config, .SeatClass1, .SeatClass4, .NumClaims})
            Assert.Equal({True, True, True, False}, { .Leased, .Insured, .Unavailable, .IsPersonal})
            Assert.Equal({due, due.AddDays(1), due.AddDays(2)}, { .MonthlyRentalNextDue, .InsuranceNextDue, .UnavailableUntil})
            Assert.Equal({0, 0, 0, 1}, {.check_failure(0), .check_failure(1), .check_failure(2), .check_failure(3)})
            Assert.Equal(New Drawing.Size(8, 6), .Image.Size)
        End With
        ' Saved back, it is still one of the company's aircraft.
        Assert.Equal(1L, CLng(PlayerScalar("SELECT COUNT(*) FROM Fleet WHERE FleetPersonal = 0 AND FleetId = " & id)))

        ' A new aircraft is inserted and takes its row's id.
        Dim spare As New FleetAircraft With {.AircraftId = 2, .Desc = "Spare M7", .Location = "KAWO", .IsPersonal = True}
        Assert.True(spare.Save())
        Assert.True(spare.ID > id)
        Dim spareBack As New FleetAircraft(spare.ID)
        Assert.Equal({"Spare M7", "KAWO"}, {spareBack.Desc, spareBack.Location})
        Assert.True(spareBack.IsPersonal)
    End Sub

    <Fact>
    Public Sub OffloadingFuelSetsTheWeightAndTheGallonsOfItsFuelType()
        NewFleetCompany(20000000)
        Dim avgas As Integer = BuyAircraft(2)
        Dim jetA As Integer = BuyAircraft(6)
        For Each pair In {({avgas, 6.0}), ({jetA, 6.7})}
            Dim id As Integer = CInt(pair(0))
            Dim onBoard As Double = Math.Floor(New FleetAircraft(id).FuelCurrentLBS)
            ' As the loading screen opens it: offload 30 lbs and dispose of it.
            Answer(Of frmFleetOffloadFuel)(Sub(x)
                                               x.trackFuel.Value = 30
                                               x.SimpleButton1.PerformClick()
                                           End Sub)
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            Using d As New frmFleetOffloadFuel(id, "KAWO")
                Assert.Equal(DialogResult.OK, d.ShowDialog())
            End Using
            AnswerMessageBoxes()
            Dim ac As New FleetAircraft(id)
            Assert.Equal(onBoard - 30, ac.FuelCurrentLBS)
            ' The gallons as stored (the column is declared whole, so a read would round them down).
            Assert.Equal((onBoard - 30) / pair(1), CDbl(PlayerScalar("SELECT FleetFuelCurrentUSG * 1.0 FROM Fleet WHERE FleetId = " & id)), 6)
        Next
    End Sub

    <Fact>
    Public Sub CargoAndPassengersOnBoardWeighOnTheAircraft()
        NewFleetCompany()
        Dim id As Integer = BuyAircraft(3)
        Dim free As Double = fleet_Get_Cargo_Capacity(id)

        ' Cargo bought at the market and delivered to the aircraft.
        Assert.True(buy_commod(100, "KAWO", 3, False, id))
        Assert.True(buy_commod(20, "KAWO", 14, False, id))
        Assert.Equal(120.0, New FleetAircraft(id).CargoWeightOnBoard)
        Assert.Equal(free - 120, fleet_Get_Cargo_Capacity(id))

        ' Two passenger groups boarded, as a flight boards them: people and their luggage.
        For Each group In {({3, 510.0, 90.0}), ({2, 340.0, 60.0})}
            Using con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
                con.Open()
                Using cmd As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO FleetPax (FleetPaxFleetId, FleetPaxFromICAO, FleetPaxToICAO, FleetPaxTotal, FleetPaxWeight, FleetPaxTotalLuggage) VALUES (@fleet, 'KAWO', 'KSEA', @total, @weight, @luggage)", con)
                    cmd.Parameters.AddWithValue("@fleet", id)
                    cmd.Parameters.AddWithValue("@total", CInt(group(0)))
                    cmd.Parameters.AddWithValue("@weight", group(1))
                    cmd.Parameters.AddWithValue("@luggage", group(2))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Next
        Dim ac As New FleetAircraft(id)
        Assert.Equal(1000.0, ac.PaxWeightOnBoard)
        Assert.True(ac.hasPax())
        Assert.True(ac.hasCargo())
    End Sub

    ' A commodity sold from an aircraft without a lot chosen (as the airport's sell dialog sells
    ' it) comes off its lots once, however many airports it was bought at.
    <Fact>
    Public Sub ACommoditySoldFromTheAircraftComesOffItsLotsOnce()
        NewFleetCompany()
        Dim id As Integer = AddAircraft("KAWO", 3)
        Assert.True(buy_commod(100, "KAWO", 3, False, id))
        Assert.True(buy_commod(50, "KSEA", 3, False, id))
        sell_commod(30, 300, 3, "KSEA", id, False, 0)
        Assert.Equal(120.0, New FleetAircraft(id).CargoWeightOnBoard)
    End Sub
End Class
