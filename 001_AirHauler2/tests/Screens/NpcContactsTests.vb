''' <summary>
''' Generates missions until the contact based at KAWO offers at least one that is not a delivery,
''' then opens that contact's mission list from the contacts window. It accepts the focused mission
''' twice, first answering No to the confirmation and then Yes. The values read inside the dialog
''' handler are asserted only after the dialog has closed.
''' </summary>
Public Class NpcContactsTests
    Inherits WindowTest

    <Fact>
    Public Sub ACalledContactListsTheirMissionsAndOneIsAccepted()
        NewCompany()
        AddAircraft("KAWO")
        ' Delivery missions (type 6) can't be accepted from this window: the contact's offers are
        ' topped up until one of another type stands.
        Dim npcId, offered As Integer
        For i = 1 To 20
            Housekeeping_Generate_Missions(True)
            ' Deleting type 6 after each round leaves only offers this window can accept, so
            ' offered is the count the list should show.
            PlayerExecute("DELETE FROM Mission WHERE MissionType = 6")
            npcId = CInt(PlayerScalar("SELECT NPCId FROM NPC WHERE NPCDefaultICAO = 'KAWO'"))
            offered = CInt(PlayerScalar("SELECT COUNT(*) FROM Mission WHERE MissionNPC = @p0", npcId))
            If offered > 0 Then Exit For
        Next
        Assert.True(offered > 0)

        Dim contacts = OpenFromRibbon(Of frm_NPCContacts)(myMainForm.btnContacts)
        For r = 0 To contacts.GridView1.RowCount - 1
            If CInt(contacts.GridView1.GetRowCellValue(r, "NPCId")) = npcId Then contacts.GridView1.FocusedRowHandle = r
        Next
        Dim listed, missionId As Integer
        Dim afterNo, afterYes, shown As Object
        ' The handler runs when SimpleButton1 below shows frm_NPCMissionsForContact, so it must be
        ' registered before the click; its readings go into locals for the asserts afterwards.
        Answer(Of frm_NPCMissionsForContact)(Sub(f)
                                                 listed = f.GridView1.RowCount
                                                 missionId = CInt(f.GridView1.GetFocusedRowCellValue("MissionId"))
                                                 ' Answering No must leave MissionAccepted false; the
                                                 ' same button answered with Yes must then set it.
                                                 AnswerMessageBoxes(DialogResult.No)
                                                 f.btnAcceptMission.PerformClick()
                                                 afterNo = PlayerScalar("SELECT MissionAccepted FROM Mission WHERE MissionId = @p0", missionId)
                                                 AnswerMessageBoxes(DialogResult.Yes)
                                                 f.btnAcceptMission.PerformClick()
                                                 AnswerMessageBoxes()
                                                 afterYes = PlayerScalar("SELECT MissionAccepted FROM Mission WHERE MissionId = @p0", missionId)
                                                 ' The row is found again by MissionId rather than by
                                                 ' the earlier focus, since the grid's rows may have
                                                 ' changed.
                                                 For r = 0 To f.GridView1.RowCount - 1
                                                     If CInt(f.GridView1.GetRowCellValue(r, "MissionId")) = missionId Then shown = f.GridView1.GetRowCellValue(r, "MissionAccepted")
                                                 Next
                                             End Sub)
        contacts.SimpleButton1.PerformClick()

        Assert.Equal(offered, listed)
        Assert.False(CBool(afterNo))
        Assert.True(CBool(afterYes))
        ' The list was filled again after the accept, so it shows the mission as accepted.
        Assert.True(CBool(shown))
    End Sub
End Class
