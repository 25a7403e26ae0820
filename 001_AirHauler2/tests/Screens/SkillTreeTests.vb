Public Class SkillTreeTests
    Inherits WindowTest

    ' The 18 skill levels of a PilotSkill or CrewSkill row, summed.
    Private Const Levels As String = "PSM1+PSM2+PSM3+PSC1+PSC2+PSC3+PSC4+PSP1+PSP2+PSP3+PSP4+PSA1+PSA2+PSA3+PSA4+PST1+PST2+PST3"

    ' Looks at every candidate's skill tree in the crew market and cancels it, ending on the first.
    Private Shared Sub ViewEveryTree(market As frmAvailCrew)
        For r = market.GridView1.RowCount - 1 To 0 Step -1
            market.GridView1.FocusedRowHandle = r
            Answer(Of frmSkillTree)(Sub(t) t.SimpleButton1.PerformClick())
            market.SimpleButton2.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub ACandidatesTreeLeavesPilotSkillAloneAndTheHiredPilotKeepsHisSkills()
        NewCompany()
        Dim hiredLevels As Integer = 0
        Dim pilotId As Integer = OpsTests.HireFromCrewMarket("KAWO", Sub(market)
                                                                         ViewEveryTree(market)
                                                                         Assert.Equal(0L, CLng(PlayerScalar("SELECT COUNT(*) FROM PilotSkill")))
                                                                         hiredLevels = CInt(PlayerScalar("SELECT " & Levels & " FROM CrewSkill WHERE CrewSkillPilotId = @p0", market.GridView1.GetFocusedRowCellValue("CrewId")))
                                                                     End Sub)
        Assert.True(hiredLevels > 0)
        Assert.Equal(hiredLevels, Levels.Split("+"c).Sum(Function(c) New Pilot(pilotId).GetSkill(c)))

        ' The candidates left, one of whom may share the new pilot's id, change nothing either.
        ViewEveryTree(OpenFromRibbon(Of frmAvailCrew)(myMainForm.btnCrewMarketplace))
        Assert.Equal(1L, CLng(PlayerScalar("SELECT COUNT(*) FROM PilotSkill")))
        Assert.Equal(hiredLevels, Levels.Split("+"c).Sum(Function(c) New Pilot(pilotId).GetSkill(c)))
    End Sub

    <Fact>
    Public Sub PilotsAndOpsOpensThePilotsTreeWhereAPointIsSpentAndCancelUndoesIt()
        NewCompany()
        Dim pilotId As Integer = HirePilot("Test Pilot", "KAWO", "C172")
        Dim f = OpenFromRibbon(Of frmOps)(myMainForm.btnOps)
        Assert.Equal("Skill Points Available: 10", f.lblSkillPoints.Text)

        Assert.Equal("Points to Spend: 9", SpendAPointInTree(f, True))
        Assert.Equal(1, New Pilot(pilotId).GetSkill("PSC1"))
        Assert.Equal("Skill Points Available: 9", f.lblSkillPoints.Text)

        Assert.Equal("Points to Spend: 8", SpendAPointInTree(f, False))
        Assert.Equal(1, New Pilot(pilotId).GetSkill("PSC1"))
        Assert.Equal("Skill Points Available: 9", f.lblSkillPoints.Text)
    End Sub

    ' Opens the focused pilot's tree from Pilots & Ops, raises Load Master a level and closes it
    ' with Ok or Cancel; returns the points the tree showed after the raise.
    Private Shared Function SpendAPointInTree(f As frmOps, ok As Boolean) As String
        Dim shown As String = ""
        Answer(Of frmSkillTree)(Sub(t)
                                    t.SimpleButton6.PerformClick()
                                    shown = t.lblPoints.Text
                                    If ok Then t.SimpleButton2.PerformClick() Else t.SimpleButton1.PerformClick()
                                End Sub)
        f.btnSkillTree.PerformClick()
        Return shown
    End Function
End Class
