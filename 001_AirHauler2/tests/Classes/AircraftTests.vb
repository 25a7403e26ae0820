Public Class AircraftTests
    Inherits WindowTest

    ' Aircraft: a finished build at a construction facility joins the company fleet
    ' (ConFac_check_Queue) as a new aircraft of its catalogue type: at the facility, idle, in
    ' cargo seating, partly fuelled, crewed by two pilots above 20,000 lbs, at its build cost.
    <Fact>
    Public Sub AFinishedBuildJoinsTheFleet()
        NewCompany("Test Air", "KAWO")
        ' A DC-3 queued at the facility as the construction screen queues it, finished a minute ago.
        PlayerExecute("INSERT INTO ConFacQueue (ConFacQueueType, ConFacQueueUIVar, ConFacQueueFactoryId, ConFacQueueICAO, ConFacQueueCompleteAt, ConFacQueueScheduledAt, ConFacQueueBuildCost, ConFacQueuePercentComplete, ConFacQueueAircraftId) VALUES ('DC3', 'Silver', 1, 'KAWO', @p0, @p1, 1800000, 0, 7)",
                      Now.AddMinutes(-1), Now.AddHours(-5))

        ConFac_check_Queue()

        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM ConFacQueue"))
        Dim fleetId As Integer = CInt(PlayerScalar("SELECT FleetId FROM Fleet WHERE FleetAircraftId = 7"))
        Dim built As New FleetAircraft(fleetId)
        Assert.Equal("KAWO", built.Location)
        Assert.Equal("Idle", built.Status)
        Assert.Equal(100, built.Condition)
        Assert.Equal(2, CInt(PlayerScalar("SELECT FleetPilotsRequired FROM Fleet WHERE FleetId = " & fleetId)))
        Assert.Equal(1800000.0, CDbl(PlayerScalar("SELECT FleetPurchaseCost FROM Fleet WHERE FleetId = " & fleetId)))
        Assert.Equal(1L, PlayerScalar("SELECT FleetConfig FROM Fleet WHERE FleetId = " & fleetId))
        Assert.Equal(0L, PlayerScalar("SELECT FleetClass4 FROM Fleet WHERE FleetId = " & fleetId))
        Assert.False(CBool(PlayerScalar("SELECT FleetPersonal FROM Fleet WHERE FleetId = " & fleetId)))
        ' Avgas at 6.02 lbs a gallon; 10-70% of the 822 gallons aboard.
        Assert.InRange(CDbl(PlayerScalar("SELECT FleetFuelCapacityLBS FROM Fleet WHERE FleetId = " & fleetId)), 822 * 6.02 - 1, 822 * 6.02)
        Dim fuel As Double = CDbl(PlayerScalar("SELECT FleetFuelCurrentUSG FROM Fleet WHERE FleetId = " & fleetId))
        Assert.InRange(fuel, 82, 576)
        Assert.InRange(CDbl(PlayerScalar("SELECT FleetFuelCurrentLBS FROM Fleet WHERE FleetId = " & fleetId)), fuel * 6.02 - 1, fuel * 6.02)
    End Sub

    ' Importing a split-file aircraft (frmAircraftImportChooserFS: aircraft.cfg, with
    ' flight_model.cfg and engines.cfg beside it) adds it to the catalogue with the fuel type and
    ' tanks its flight_model.cfg gives: Avgas (1) at 6.0 lbs a gallon, 100 gallons, so 6,000 -
    ' 4,000 - 600 = 1,400 lbs of cargo.
    <Fact>
    Public Sub AnImportedAircraftTakesItsFuelFromItsFlightModel()
        NewSave()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ah2-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.WriteAllLines(Path.Combine(dir, "aircraft.cfg"), {"[GENERAL]", "icao_type_designator = TST1", "icao_manufacturer = Test", "",
                           "[FLTSIM.0]", "title = ""Test Plane""", "ui_variation = Blue", "texture = """"", "isUserSelectable = 1", "ui_max_range = 900", "ui_fuel_burn_rate = 67.1"})
        File.WriteAllLines(Path.Combine(dir, "flight_model.cfg"), {"[WEIGHT_AND_BALANCE]", "max_gross_weight = 6000", "empty_weight = 4000", "",
                           "[FUEL]", "fuel_type = 1", "LeftMain = 0, -5, 0, 50, 0", "RightMain = 0, 5, 0, 50, 0"})
        File.WriteAllLines(Path.Combine(dir, "engines.cfg"), {"[ENGINE.0]"})

        Answer(Of frmChooseVariants)(Sub(f) f.SimpleButton2.PerformClick())
        AnswerMessageBoxes(DialogResult.OK)
        Dim id As Integer = parse_aircraft_FS(Path.Combine(dir, "aircraft.cfg"))
        AnswerMessageBoxes()

        Dim imported As New Aircraft(id)
        Assert.Equal(1, imported.FuelType)
        Assert.Equal(100.0, imported.MaxFuelGallons)
        Assert.Equal(1400.0, imported.TotalCargoCapacity)
    End Sub

    ' The catalogue's details dialog: passengers given to one aircraft reach its fleet aircraft
    ' that had none, and in title mode (after an import) a renamed aircraft is saved.
    <Fact>
    Public Sub TheDetailsDialogSavesPassengersToTheFleetAndARename()
        NewCompany()
        Dim fleetId = AddAircraft("KAWO")
        PlayerExecute("UPDATE Fleet SET FleetTotalPax = 0 WHERE FleetId = @p0", fleetId)
        SaveDetails(0, Sub(f) f.txtPax.Text = "2")
        Assert.Equal(2L, PlayerScalar("SELECT FleetTotalPax FROM Fleet WHERE FleetId = @p0", fleetId))

        myAirImport = {1}
        SaveDetails(1, Sub(f) f.txtDesc.Text = "Skyhawk Blue")
        Assert.Equal("Skyhawk Blue", New Aircraft(1).Title)
    End Sub

    ' Opens aircraft 1's details in the mode given, without the server lookup, changes and saves them.
    Private Sub SaveDetails(mode As Integer, change As Action(Of frmStaticAircraftDetails))
        Answer(Of frmStaticAircraftDetails)(Sub(f)
                                                change(f)
                                                f.SimpleButton1.PerformClick()
                                            End Sub)
        Using d As New frmStaticAircraftDetails(1, mode, True)
            Assert.Equal(DialogResult.OK, d.ShowDialog())
        End Using
    End Sub
End Class
