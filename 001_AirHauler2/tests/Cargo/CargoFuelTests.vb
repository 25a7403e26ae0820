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
End Class
