Public Class CargoFuelTests
    Inherits WindowTest

    ' Fuel chosen on the slider before cargo is loaded is still bought at Ok: the refresh that
    ' loading brings keeps the fuel the player chose.
    <Fact>
    Public Sub FuelChosenBeforeLoadingIsBoughtAtOk()
        Dim fleetId As Integer = CargoCompany()
        AcceptJob(LightestJobFrom("KAWO"))
        Dim fuelBefore As Double = New FleetAircraft(fleetId).FuelCurrentLBS
        Dim cashBefore As Double = Company_get_cash()
        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedJobsList)

        AnswerMessageBoxes(DialogResult.OK)
        LoadCargo(accepted, Sub(f)
                                f.trackFuel.Value = CInt(Math.Round(fuelBefore)) + 150
                                f.ListBoxControl1.SelectedIndex = 0
                                f.SimpleButton1.PerformClick()
                                f.SimpleButton4.PerformClick()
                            End Sub)
        AnswerMessageBoxes()

        Assert.Equal(fuelBefore + 150, New FleetAircraft(fleetId).FuelCurrentLBS, 3)
        Assert.Equal(cashBefore - 150 * Airport_Get_100LL_Price_LBS("KAWO"), Company_get_cash(), 2)
    End Sub

    ' Fuel carried as cargo and unloaded into another aircraft at the airport goes into the
    ' aircraft chosen, and into no other aircraft standing there.
    <Fact>
    Public Sub CargoFuelUnloadedIntoAnAircraftGoesIntoTheChosenOneOnly()
        Dim fleetId As Integer = CargoCompany()
        Dim chosenId As Integer = AddAircraft("KAWO", 7)
        Dim otherId As Integer = AddAircraft("KAWO", 7)
        PlayerExecute("INSERT INTO FleetCargo (FleetCargoFleetId, FleetCargoFromICAO, FleetCargoToICAO, FleetCargoCommodId, FleetCargoQuantity) VALUES (@p0, 'KAWO', 'KAWO', 100, 300)", fleetId)
        Dim chosen As New FleetAircraft(chosenId)
        Dim fuelBefore As Double = chosen.FuelCurrentLBS
        Dim otherBefore As Double = New FleetAircraft(otherId).FuelCurrentLBS
        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedJobsList)

        Answer(Of frmFuelOffload)(Sub(d)
                                      d.ComboBoxEdit1.SelectedIndex = d.ComboBoxEdit1.Properties.Items.IndexOf(chosen.Desc & " - " & chosen.Registry)
                                      d.btnAircraft.PerformClick()
                                  End Sub)
        ChooseFleetAircraft(fleetId, New List(Of Integer))
        Answer(Of CargoLoading)(Sub(f)
                                    f.ListBoxControl2.SelectedIndex = 0
                                    f.SimpleButton2.PerformClick()
                                    f.DialogResult = DialogResult.Cancel
                                End Sub)
        ClickItem(accepted.BarButtonItem1)

        Assert.Equal(fuelBefore + 300, New FleetAircraft(chosenId).FuelCurrentLBS, 3)
        Assert.Equal(otherBefore, New FleetAircraft(otherId).FuelCurrentLBS, 3)
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM FleetCargo"))
    End Sub

    ' Depot fuel tops up the fuel already aboard: a depot holding less than the aircraft carries
    ' (50 USG of 100LL, 300 lbs, for the DC-3's 1,200 lbs) still gives all of its stock.
    <Fact>
    Public Sub DepotFuelSmallerThanTheFuelAboardCanAllBeLoaded()
        Dim fleetId As Integer = CargoCompany()
        Dim plane As New FleetAircraft(fleetId)
        plane.setFuelAmount(1200)
        plane.Save()
        PlayerExecute("UPDATE Base SET BaseFuelStorage = 1000, BaseFuelCurrent_100LL = 50 WHERE BaseICAO = 'KAWO'")
        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedJobsList)

        AnswerMessageBoxes(DialogResult.OK)
        LoadCargo(accepted, Sub(f)
                                f.radioDepot.Checked = True
                                f.trackFuel.Value = 1500
                                f.SimpleButton4.PerformClick()
                            End Sub)
        AnswerMessageBoxes()

        Assert.Equal(1500.0, New FleetAircraft(fleetId).FuelCurrentLBS, 3)
        Assert.Equal(0.0, CDbl(PlayerScalar("SELECT BaseFuelCurrent_100LL FROM Base WHERE BaseICAO = 'KAWO'")), 3)
    End Sub
End Class
