''' <summary>
''' The start-up and timer housekeeping a company's jobs rest on (go_Load, do_Base_process, the
''' AI timer): offers that expire go, accepted jobs that expire fail, aircraft come back on their
''' date, contacts offer missions, and AI pilots carry out their tasks.
''' </summary>
Public Class HousekeepingTests
    ''' <summary>
    ''' Housekeeping_Clear_expired_cargo_Jobs deletes offers past their expiry and returns how many
    ''' it deleted.
    ''' </summary>
    <Fact>
    Public Sub ExpiredJobOffersGoWhileLiveAndAcceptedOnesStay()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        Dim expired As Integer = NewJobOffer(fleetId, "KSEA")
        Dim live As Integer = NewJobOffer(fleetId, "KSEA")
        Dim accepted As Integer = NewJobOffer(fleetId, "KSEA")
        AcceptJob(accepted)
        ' The first offer and the accepted job are both put an hour past expiry, while the live
        ' offer keeps its generated expiry.
        PlayerExecute("UPDATE CargoJobs SET JobExpiry = @p0 WHERE JobId IN (@p1, @p2)", Now.AddHours(-1), expired, accepted)

        ' The count of 1 is the expired offer alone; the accepted job shares its expiry but is not
        ' an offer any more.
        Assert.Equal(1, Housekeeping_Clear_expired_cargo_Jobs())

        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobId = @p0", expired))
        Assert.Equal(2L, PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobId IN (@p0, @p1)", live, accepted))
    End Sub

    <Fact>
    Public Sub AnAcceptedJobPastItsExpiryFailsWithItsWaitingCargoUnlessAnAIPilotFliesIt()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO")
        Dim mine As Integer = NewJobOffer(fleetId, "KSEA")
        Dim ai As Integer = NewJobOffer(fleetId, "KSEA")
        AcceptJob(mine)
        AcceptJob(ai)
        ' This AI_Job row, for pilot 2, marks the second job as flown by an AI pilot, which is
        ' what keeps it through the expiry check.
        PlayerExecute("INSERT INTO AI_Job (AI_Job_JobId, AI_Job_FleetId, AI_Job_PilotId, AI_Job_AssignedAt) VALUES (@p0, @p1, 2, @p2)", ai, fleetId, Now)
        PlayerExecute("UPDATE CargoJobs SET JobExpiry = @p0 WHERE JobId IN (@p1, @p2)", Now.AddHours(-1), mine, ai)
        ' Accepting left the job's cargo waiting at the base, and the failure must remove that
        ' cargo too.
        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM BaseCargo WHERE BaseCargoJobId = @p0", mine))
        ' Company cargo reputation and pilot 1's failed count are read before the check, so the
        ' losses can be compared after it.
        Dim rep As Double = New clsCompany().CargoRep
        Dim failed As Integer = New Pilot(1).JobsFailed

        ' Only the player's job fails: the returned count is 1, and the AI-flown job keeps both
        ' its row and its cargo.
        Assert.Equal(1, Housekeeping_ACCEPTED_expiry_check_cargo_jobs())

        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobId = @p0", mine))
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM BaseCargo WHERE BaseCargoJobId = @p0", mine))
        Assert.True(New clsCompany().CargoRep < rep)
        Assert.Equal(failed + 1, New Pilot(1).JobsFailed)
        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobId = @p0", ai))
        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM BaseCargo WHERE BaseCargoJobId = @p0", ai))
    End Sub

    <Fact>
    Public Sub ExpiredMissionOffersGoWithTheirWaypointsWhileAcceptedOnesStay()
        NewCompany()
        AddAircraft("KAWO")
        Dim npcId As Integer = NewContact("KAWO")
        ' A courier offer is dropped when no destination suits the aircraft: asked for until two stand.
        For i As Integer = 1 To 20
            If CLng(PlayerScalar("SELECT COUNT(*) FROM Mission")) >= 2 Then Exit For
            do_mission_detail("KAWO", False, MissionType.Reposition, npcId)
        Next
        ' The lowest id stays an offer and the highest is accepted; both get the same past expiry
        ' below.
        Dim offered As Integer = CInt(PlayerScalar("SELECT MIN(MissionId) FROM Mission"))
        Dim accepted As Integer = CInt(PlayerScalar("SELECT MAX(MissionId) FROM Mission"))
        AnswerMessageBoxes(DialogResult.Yes)
        Assert.True(New Mission(accepted).Accept())
        AnswerMessageBoxes()
        PlayerExecute("UPDATE Mission SET MissionExpiry = @p0 WHERE MissionId IN (@p1, @p2)", Now.AddHours(-1), offered, accepted)
        ' A waypoint is added to the offer so the check can show that clearing a mission also
        ' clears its waypoints.
        PlayerExecute("INSERT INTO MissionWaypoint (MissionWaypointMissionId, MissionWaypointOrder) VALUES (@p0, 1)", offered)
        ' Any further missions the loop created keep their own expiry, and their count must not
        ' change.
        Dim others As Long = CLng(PlayerScalar("SELECT COUNT(*) FROM Mission WHERE MissionId NOT IN (@p0, @p1)", offered, accepted))

        Assert.Equal(1, Housekeeping_Clear_expired_missions())

        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM Mission WHERE MissionId = @p0", offered))
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM MissionWaypoint WHERE MissionWaypointMissionId = @p0", offered))
        Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM Mission WHERE MissionId = @p0", accepted))
        Assert.Equal(others, CLng(PlayerScalar("SELECT COUNT(*) FROM Mission WHERE MissionId NOT IN (@p0, @p1)", offered, accepted)))
    End Sub

    <Fact>
    Public Sub AnUnavailableAircraftComesBackOnItsDateAndNotBefore()
        NewCompany()
        Dim due As New FleetAircraft(AddAircraft("KAWO"))
        Dim later As New FleetAircraft(AddAircraft("KAWO"))
        ' Both aircraft are put in transit for delivery; one is due an hour ago, the other a day
        ' ahead.
        For Each f As FleetAircraft In {due, later}
            f.Unavailable = True
            f.UnavailableReason = "Delivery"
            f.Status = "In Transit"
        Next
        due.UnavailableUntil = Now.AddHours(-1)
        later.UnavailableUntil = Now.AddDays(1)
        due.Save()
        later.Save()

        ' Housekeeping_FleetAvailability compares each return date with the moment passed in and
        ' returns how many aircraft came back.
        Assert.Equal(1, Housekeeping_FleetAvailability(Now))

        ' The aircraft is reloaded to read its saved state, which is available again and Idle.
        due = New FleetAircraft(due.ID)
        Assert.False(due.Unavailable)
        Assert.Equal("Idle", due.Status)
        Assert.True(New FleetAircraft(later.ID).Unavailable)
    End Sub

    <Fact>
    Public Sub TheBaseGetsAContactWhoOffersMissionsToTheirNumber()
        NewCompany()
        AddAircraft("KAWO")
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM Mission"))

        ' The run with True leaves a contact whose default airport is the base; every mission is
        ' that contact's.
        Housekeeping_Generate_Missions(True)

        ' An offer no destination suits is dropped and not asked for again, so a run may leave the
        ' contact short, even with none, but never over.
        Dim npc As New NPC(CInt(PlayerScalar("SELECT NPCId FROM NPC WHERE NPCDefaultICAO = 'KAWO'")))
        Dim offersNow As Func(Of Long) = Function() CLng(PlayerScalar("SELECT COUNT(*) FROM Mission WHERE MissionNPC = @p0", npc.ID))
        Dim offers As Long = offersNow()
        Assert.InRange(offers, 0L, CLng(npc.NominalMissions))
        Assert.Equal(offers, CLng(PlayerScalar("SELECT COUNT(*) FROM Mission")))

        ' Later runs (the base timer's, each Fly Now's) top up to the contact's number and no further.
        For i As Integer = 1 To 10
            Housekeeping_Generate_Missions(False)
            Dim topped As Long = offersNow()
            ' Each run may add offers but never drops below the previous count or rises above
            ' NominalMissions.
            Assert.InRange(topped, offers, CLng(npc.NominalMissions))
            offers = topped
        Next
        ' After ten top-ups the contact holds exactly its number of offers.
        Assert.Equal(CLng(npc.NominalMissions), offers)
    End Sub

    <Fact>
    Public Sub TheAITimerCarriesOutAPilotsTravelOnceItIsDue()
        NewCompany()
        Dim p As New Pilot()
        p.Name = "Al Tee"
        p.Location = "KAWO"
        p.Status = "Idle"
        p.Save()
        Dim pilotId As Integer = CInt(PlayerScalar("SELECT MAX(PilotId) FROM Pilot"))
        ' This queues a travel task for the pilot to KPAE that fell due two hours ago, so one tick
        ' carries it out.
        AI_3A_pilot_travel_to(pilotId, "KPAE", Now.AddHours(-2))
        Dim cash As Double = Company_get_cash()

        myMainForm.do_AI_Thinker_Tick()

        Dim moved As New Pilot(pilotId)
        Assert.Equal("KPAE", moved.Location)
        Assert.Equal("Idle", moved.Status)
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM AI_Task WHERE AI_TaskPilot = @p0", pilotId))
        ' Travel costs the rounded distance times 2; for example, a distance of 25.6 rounds to 26
        ' and costs 52.
        Assert.Equal(cash - CInt(AirportDistance("KAWO", "KPAE")) * 2, Company_get_cash(), 0)
    End Sub
End Class
