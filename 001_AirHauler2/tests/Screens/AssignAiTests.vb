''' <summary>
''' Assign to AI on the Available Jobs screen: the job goes to an AI pilot, whom the AI timer
''' then flies through loading, the flight and unloading to a delivered, paid job.
''' </summary>
Public Class AssignAiTests
    Inherits WindowTest

    <Fact>
    Public Sub AJobAssignedToAIFromAvailableJobsIsFlownAndPaidWhileAnotherPilotCarriesOn()
        NewCompany()
        Dim plane As Integer = AddAircraft("KAWO", 3)
        Dim pilot As Integer = HirePilot("Al Tee", "KAWO", "DHC2")
        Dim other As Integer = HirePilot("Bea Vee", "KAWO", "BE58")
        AI_3A_pilot_travel_to(other, "KPAE", Now.AddHours(-2))
        Dim jobId As Integer = LightestJobFrom("KAWO")
        Dim f = OpenFromRibbon(Of frmAllJobs)(myMainForm.btnAllJobs)
        For r = 0 To f.GridView1.RowCount - 1
            If CInt(f.GridView1.GetRowCellValue(r, "JobId")) = jobId Then f.GridView1.FocusedRowHandle = r
        Next
        Dim cash As Double = Company_get_cash()

        AnswerMessageBoxes(DialogResult.Yes)
        ChooseFleetAircraft(plane, New List(Of Integer))
        Answer(Of frmSDAIPilotChooser)(Sub(c) c.SimpleButton1.PerformClick(), Function(c) c.GridView1.RowCount > 0)
        f.btnAssignAI.PerformClick()
        AnswerMessageBoxes()

        ' Before each tick the tasks under way have come to their end: loading, the flight, unloading.
        For i As Integer = 1 To 4
            PlayerExecute("UPDATE AI_Task SET AI_TaskETA = @p0", Now.AddMinutes(-1))
            myMainForm.do_AI_Thinker_Tick()
        Next

        Assert.Equal(1L, PlayerScalar("SELECT JobCompleted FROM CargoJobs WHERE JobId = @p0", jobId))
        Assert.Equal(1L, PlayerScalar("SELECT JobStatus FROM CargoJobs WHERE JobId = @p0", jobId))
        Assert.Equal(CLng(pilot), CLng(PlayerScalar("SELECT JobCompletedBy FROM CargoJobs WHERE JobId = @p0", jobId)))
        Assert.True(CDbl(PlayerScalar("SELECT JobFeePaid FROM CargoJobs WHERE JobId = @p0", jobId)) > 0)
        Assert.True(Company_get_cash() > cash)
        Assert.Equal("KPAE", New Pilot(other).Location)
    End Sub
End Class
