Public Class NpcTests
    ' NPC: a contact at the company's base offers a ferry job; returning the ferry aircraft
    ' unflown (the personal fleet's Sell) fails the job and costs the contact its penalty, which
    ' moves its standing down a band; the change is logged.
    <Fact>
    Public Sub ReturningAContactsFerryAircraftCostsItsReputation()
        NewCompany("Test Air", "KAWO")
        Dim npcId As Integer = NewContact("KAWO")
        Dim contact As New NPC(npcId)
        Assert.Equal("Liked", contact.GetStandingText())

        ' A ferry job needs a destination in another part of the world: a few tries.
        For i As Integer = 1 To 5
            If do_mission_detail("KAWO", False, MissionType.Ferry, npcId) Then Exit For
        Next
        Dim missionId As Integer = CInt(PlayerScalar("SELECT MissionId FROM Mission WHERE MissionType = 7"))
        Dim penalty As Double = CDbl(PlayerScalar("SELECT MissionRepPenalty FROM Mission WHERE MissionId = " & missionId))
        Assert.Equal(2.0, penalty)

        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        Try
            Using offers As New frmMission
                offers.Show()
                Assert.True(offers.do_accept_mission(missionId))
                offers.Close()
            End Using
            Dim fleetId As Integer = CInt(PlayerScalar("SELECT FleetId FROM Fleet WHERE FleetMission = " & missionId))
            Assert.True(CBool(PlayerScalar("SELECT FleetPersonal FROM Fleet WHERE FleetId = " & fleetId)))

            Using personal As New frmPersonal
                personal.Show()
                personal.do_mission_sell(fleetId)
                personal.Close()
            End Using
        Finally
            AnswerMessageBoxes()
        End Try

        contact = New NPC(npcId)
        Assert.Equal(48.0, contact.Rep)
        Assert.Equal("Ambivalent", contact.GetStandingText())
        Assert.Equal(48.0, CDbl(PlayerScalar("SELECT NPCRep FROM NPCRepLog WHERE NPCId = " & npcId & " ORDER BY NPCTimestamp DESC LIMIT 1")))
        Assert.Equal(2L, PlayerScalar("SELECT MissionResult FROM Mission WHERE MissionId = " & missionId))
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM Fleet WHERE FleetMission = " & missionId))
    End Sub
End Class
