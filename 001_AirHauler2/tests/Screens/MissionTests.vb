Public Class MissionTests
    Inherits WindowTest

    <Fact>
    Public Sub AnAvailableMissionAcceptedShowsInTheAcceptedMissions()
        NewCompany()
        AddAircraft("KAWO")
        Housekeeping_Generate_Missions(True)
        Dim f = OpenFromRibbon(Of frmMission)(myMainForm.btnMission)
        ' A contact's offer can come to nothing (no aircraft or destination in range): Refresh
        ' tops the offers up again.
        For i = 1 To 20
            If f.GridView1.RowCount > 0 Then Exit For
            f.btnRefresh.PerformClick()
        Next
        Dim offered As Integer = f.GridView1.RowCount
        Assert.True(offered > 0)
        Dim id As Integer = f.get_mission_id()
        Assert.NotEqual(0, id)

        AnswerMessageBoxes(DialogResult.Yes)
        f.btnAcceptMission.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal(offered - 1, f.GridView1.RowCount)
        Dim accepted = OpenFromRibbon(Of frmAcceptedMissions)(myMainForm.btnAcceptedMissions)
        Assert.Equal(1, accepted.GridView1.RowCount)
        Assert.Equal(id, accepted.get_mission_id())
    End Sub
End Class
