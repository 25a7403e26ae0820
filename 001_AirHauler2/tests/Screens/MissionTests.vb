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

    ' A destination chosen for an aircraft has the runway the aircraft needs: a Boeing 737 at
    ' Arlington can reach every airport, but Friday Harbor's and Orcas Island's are too short.
    <Fact>
    Public Sub ADestinationChosenForAnAircraftHasTheRunwayItNeeds()
        NewCompany()
        Dim ac As FleetEntry = get_aircraft_structure_for_id(AddAircraft("KAWO", 10))
        Dim chosen As New HashSet(Of String)
        For i = 1 To 200
            chosen.Add(mission_choose_dest("KAWO", ac))
        Next
        chosen.RemoveWhere(Function(icao) String.IsNullOrEmpty(icao))
        Assert.NotEmpty(chosen)
        Assert.All(chosen, Sub(icao) Assert.True(New Airport(icao).LongestRunway >= ac.RwyReq, icao))
    End Sub

    ' A recon job needs cities near its airport to photograph: with none, no job is offered
    ' (not one with a waypoint at 0,0 and a fee for several locations).
    <Fact>
    Public Sub NoReconJobIsOfferedWhereNoCityIsNearby()
        NewCompany()
        AddAircraft("KAWO")
        Dim npcId As Integer = NewContact("KAWO")
        Using con As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            con.Open()
            Call New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Cities", con).ExecuteNonQuery()
        End Using
        For i = 1 To 5
            Assert.False(do_mission_detail("KAWO", False, MissionType.Recon, npcId))
        Next
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM Mission WHERE MissionType = 5"))
    End Sub

    ' Every waypoint of a recon job is stored with its job and position: Arlington has at least
    ' two cities nearby, so the job has more than one.
    <Fact>
    Public Sub EveryWaypointOfAReconJobIsStored()
        NewCompany()
        AddAircraft("KAWO")
        Dim npcId As Integer = NewContact("KAWO")
        For i = 1 To 5
            If do_mission_detail("KAWO", False, MissionType.Recon, npcId) Then Exit For
        Next
        Dim missionId As Long = CLng(PlayerScalar("SELECT MissionId FROM Mission WHERE MissionType = 5"))
        Dim stored As Long = CLng(PlayerScalar("SELECT COUNT(*) FROM MissionWaypoint"))
        Assert.True(stored > 1)
        Assert.Equal(stored, PlayerScalar("SELECT COUNT(*) FROM MissionWaypoint WHERE MissionWaypointMissionId = @p0 AND MissionWaypointLat <> 0", missionId))
    End Sub
End Class
