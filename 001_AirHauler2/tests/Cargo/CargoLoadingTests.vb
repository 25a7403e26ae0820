Public Class CargoLoadingTests
    Inherits WindowTest

    ' CargoLoading as the Accepted Jobs screen's Load Cargo opens it (the fly-now path opens it
    ' with the same arguments): at the base the job's goods go from the airport onto the chosen
    ' aircraft ("Load >") and fuel bought at the airport goes into its tanks at the company's
    ' cost (Ok); at the destination "< Unload" takes the goods off, which delivers the job and
    ' pays its fee.
    <Fact>
    Public Sub AJobsCargoGoesAboardAtItsBaseAndIsDeliveredAtItsDestination()
        Dim fleetId As Integer = CargoCompany()
        Dim jobId As Integer = LightestJobFrom("KAWO")
        AcceptJob(jobId)
        Dim job As New CargoJob(jobId)
        Dim fuelBefore As Double = New FleetAircraft(fleetId).FuelCurrentLBS
        Dim cashBefore As Double = Company_get_cash()
        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedJobsList)

        Dim onboardText As String = ""
        Dim result As DialogResult
        AnswerMessageBoxes(DialogResult.OK)
        LoadCargo(accepted, Sub(f)
                                f.ListBoxControl1.SelectedIndex = 0
                                f.SimpleButton1.PerformClick()
                                onboardText = f.lblOnboard.Text
                                f.trackFuel.Value = CInt(Math.Round(fuelBefore)) + 500
                                f.SimpleButton4.PerformClick()
                                result = f.DialogResult
                            End Sub)
        AnswerMessageBoxes()

        Assert.Equal(DialogResult.OK, result)
        Assert.StartsWith(FormatNumber(job.WeightLBS, 0) & " lbs", onboardText)
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM BaseCargo"))
        Assert.Equal(job.WeightLBS, CDbl(PlayerScalar("SELECT FleetCargoQuantity FROM FleetCargo WHERE FleetCargoFleetId = " & fleetId & " AND FleetCargoJobId = " & jobId)))
        Assert.Equal(job.ToICAO, PlayerScalar("SELECT FleetCargoToICAO FROM FleetCargo WHERE FleetCargoJobId = " & jobId))
        Assert.Equal(fuelBefore + 500, New FleetAircraft(fleetId).FuelCurrentLBS, 3)
        Assert.Equal(cashBefore - 500 * Airport_Get_100LL_Price_LBS("KAWO"), Company_get_cash(), 2)

        ArriveAt(fleetId, job.ToICAO)
        AnswerMessageBoxes(DialogResult.OK)
        LoadCargo(accepted, Sub(f)
                                f.ListBoxControl2.SelectedIndex = 0
                                f.SimpleButton2.PerformClick()
                                f.DialogResult = DialogResult.Cancel
                            End Sub)
        AnswerMessageBoxes()

        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM FleetCargo"))
        Assert.Equal(1L, PlayerScalar("SELECT JobCompleted FROM CargoJobs WHERE JobId = " & jobId))
        Assert.Equal(1L, PlayerScalar("SELECT JobStatus FROM CargoJobs WHERE JobId = " & jobId))
        Assert.Equal(cashBefore - 500 * Airport_Get_100LL_Price_LBS("KAWO") + job.Fee, Company_get_cash(), 2)
    End Sub

    ' "Part Load >" loads only the amount chosen: the rest stays at the airport. Unloading that
    ' part at the destination counts it delivered, but the job is settled and paid only once all
    ' of its goods have arrived.
    <Fact>
    Public Sub APartLoadLeavesTheRestAtTheAirportAndDeliversOnlyPartOfTheJob()
        Dim fleetId As Integer = CargoCompany()
        Dim jobId As Integer = LightestJobFrom("KAWO")
        AcceptJob(jobId)
        Dim job As New CargoJob(jobId)
        Dim part As Integer = CInt(job.WeightLBS) \ 2
        Dim cashBefore As Double = Company_get_cash()
        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedJobsList)

        Answer(Of frmSDQuantity)(Sub(q)
                                     q.SpinEdit1.EditValue = part
                                     q.SimpleButton1.PerformClick()
                                 End Sub)
        LoadCargo(accepted, Sub(f)
                                f.ListBoxControl1.SelectedIndex = 0
                                f.SimpleButton3.PerformClick()
                                f.DialogResult = DialogResult.Cancel
                            End Sub)

        Assert.Equal(CDbl(part), CDbl(PlayerScalar("SELECT FleetCargoQuantity FROM FleetCargo WHERE FleetCargoJobId = " & jobId)))
        Assert.Equal(job.WeightLBS - part, CDbl(PlayerScalar("SELECT BaseCargoQuantity FROM BaseCargo WHERE BaseCargoICAO = 'KAWO' AND BaseCargoJobId = " & jobId)))

        ArriveAt(fleetId, job.ToICAO)
        AnswerMessageBoxes(DialogResult.OK)
        LoadCargo(accepted, Sub(f)
                                f.ListBoxControl2.SelectedIndex = 0
                                f.SimpleButton2.PerformClick()
                                f.DialogResult = DialogResult.Cancel
                            End Sub)
        AnswerMessageBoxes()

        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM FleetCargo"))
        Assert.Equal(CDbl(part), CDbl(PlayerScalar("SELECT JobDelivered FROM CargoJobs WHERE JobId = " & jobId)))
        Assert.Equal(0L, PlayerScalar("SELECT JobCompleted FROM CargoJobs WHERE JobId = " & jobId))
        Assert.Equal(cashBefore, Company_get_cash(), 2)
    End Sub
End Class
