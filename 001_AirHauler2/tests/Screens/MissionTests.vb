Public Class MissionTests
    Inherits ScreenTest

    <Fact>
    Public Sub AnAvailableMissionAcceptedShowsInTheAcceptedMissions()
        NewCompany()
        AddAircraft("KAWO")
        Housekeeping_Generate_Missions(True)
        ClickRibbon(myMainForm.btnMission)
        Dim f = OpenScreen(Of frmMission)()
        Dim offered As Integer = f.GridView1.RowCount
        Assert.True(offered > 0)
        Dim id As Integer = f.get_mission_id()
        Assert.NotEqual(0, id)

        AnswerMessageBoxes(DialogResult.Yes)
        f.btnAcceptMission.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal(offered - 1, f.GridView1.RowCount)
        ClickRibbon(myMainForm.btnAcceptedMissions)
        Dim accepted = OpenScreen(Of frmAcceptedMissions)()
        Assert.Equal(1, accepted.GridView1.RowCount)
        Assert.Equal(id, accepted.get_mission_id())
    End Sub
End Class
