''' <summary>
''' Drives the All Jobs screen, opened from the ribbon, over jobs generated for a company with an
''' aircraft at KAWO. The grid lists each job neither in progress nor completed, and get_job_id
''' gives the focused one. Accept, after a yes, puts that job in progress with its cargo at the base
''' and off the grid. Fly Now hands the loading screen the destination of the job it accepted.
''' </summary>
Public Class AllJobsTests
    Inherits WindowTest

    <Fact>
    Public Sub TheJobsGeneratedForABaseAreListedAndAnAcceptedOneMovesToTheAcceptedJobs()
        NewCompany()
        AddAircraft("KAWO")
        Assert.True(NEW_Generate_Jobs())
        Dim f = OpenFromRibbon(Of frmAllJobs)(myMainForm.btnAllJobs)
        Assert.Equal(CInt(PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobInProgress = 0 AND JobCompleted = 0")), f.GridView1.RowCount)
        Dim id As Integer = f.get_job_id()
        Assert.NotEqual(0, id)

        AnswerMessageBoxes(DialogResult.Yes)
        f.btnAccept.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal(1L, CLng(PlayerScalar("SELECT JobInProgress FROM CargoJobs WHERE JobId = " & id)))
        ' With a single accepted job, BaseCargo holds one row, and it is for that job.
        Assert.Equal(id, CInt(PlayerScalar("SELECT BaseCargoJobId FROM BaseCargo")))
        ' The reloaded grid no longer has the accepted id in any row.
        For r = 0 To f.GridView1.RowCount - 1
            Assert.NotEqual(id, CInt(f.GridView1.GetRowCellValue(r, "JobId")))
        Next

        Dim accepted = OpenFromRibbon(Of frmAcceptedCargoJobs)(myMainForm.btnAcceptedCargoJobs)
        Assert.Equal(1, accepted.GridView1.RowCount)
        Assert.Equal(id, CInt(accepted.GridView1.GetRowCellValue(0, "JobId")))
    End Sub

    <Fact>
    Public Sub TheFocusedJobsDetailsNameTheDestinationCity()
        NewCompany()
        AddAircraft("KAWO")
        Assert.True(NEW_Generate_Jobs())
        Dim f = OpenFromRibbon(Of frmAllJobs)(myMainForm.btnAllJobs)
        Dim job As New CargoJob(f.get_job_id())
        Assert.False(String.IsNullOrEmpty(job.ToCity))

        ' The details line reads "To: ICAO, City" and ends in a newline.
        Assert.Contains("To: " & job.ToICAO & ", " & job.ToCity & vbNewLine, f.txtJobDetails.Text)
    End Sub

    ' Fly Now flies the job it accepted, not the one the reloaded list focuses next.
    <Fact>
    Public Sub FlyNowFliesTheJobItAccepted()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", rated:=True)
        NewJobOffer(fleetId, "KPAE")
        NewJobOffer(fleetId, "KSEA")
        Dim f = OpenFromRibbon(Of frmAllJobs)(myMainForm.btnAllJobs)
        ' The destination is read before the click, since after accepting, the reloaded list
        ' focuses a different job.
        Dim toICAO As String = New CargoJob(f.get_job_id()).ToICAO
        Dim flown As String = Nothing
        ChooseFleetAircraft(fleetId, New List(Of Integer))
        ' The loading screen's myToICAO is captured when it opens; that value is what gets flown.
        Answer(Of CargoLoading)(Sub(l) flown = l.myToICAO)
        AnswerMessageBoxes(DialogResult.Yes)
        f.btnFlyNow.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal(toICAO, flown)
    End Sub
End Class
