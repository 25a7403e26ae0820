Public Class OpsTests
    Inherits WindowTest

    <Fact>
    Public Sub TheCompanysAIPilotsAreListedAndTheTypeRatingDialogAddsARating()
        NewCompany()
        AddAircraft("KAWO")
        Dim pilotId As Integer = HireFromCrewMarket("KAWO")

        Dim f = OpenFromRibbon(Of frmOps)(myMainForm.btnOps)
        Assert.Equal(1, f.GridView1.RowCount)
        Assert.Equal(pilotId, CInt(f.GridView1.GetFocusedRowCellValue("PilotId")))

        ' Rated on the fleet's one type (the C172) that the pilot lacks.
        PlayerScalar("DELETE FROM PilotTypeRating WHERE PilotTypeRatingPilot = " & pilotId & " AND PilotTypeRatingType = 'C172'")
        f.btnRefresh.PerformClick()
        Dim cash As Double = Company_get_cash()
        Answer(Of frmSDAddTypeRating)(Sub(d)
                                          d.chkFleetOnly.Checked = True
                                          d.SimpleButton1.PerformClick()
                                      End Sub)
        AnswerMessageBoxes(DialogResult.OK)
        f.btnAddTypeRating.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal(1L, CLng(PlayerScalar("SELECT COUNT(*) FROM PilotTypeRating WHERE PilotTypeRatingPilot = " & pilotId & " AND PilotTypeRatingType = 'C172'")))
        Assert.True(Company_get_cash() < cash)
        Dim rated = Enumerable.Range(0, f.GridView2.RowCount).Select(Function(r) CStr(f.GridView2.GetRowCellValue(r, "Type"))).ToList()
        Assert.Contains("C172", rated)
    End Sub

    ' Hires a pilot from the crew market (the first applicant, or the one focused once inMarket has
    ' acted on the market) and deploys them to a base, as the crew market's Hire does; returns the
    ' new pilot's id.
    Friend Shared Function HireFromCrewMarket(icao As String, Optional inMarket As Action(Of frmAvailCrew) = Nothing) As Integer
        Generate_Crew_List()
        Dim market = OpenFromRibbon(Of frmAvailCrew)(myMainForm.btnCrewMarketplace)
        If inMarket IsNot Nothing Then inMarket(market)
        Answer(Of frmSDChooseBase)(Sub(d)
                                       For r = 0 To d.GridView1.RowCount - 1
                                           If CStr(d.GridView1.GetRowCellValue(r, "ICAO")) = icao Then d.GridView1.FocusedRowHandle = r
                                       Next
                                       d.btnUseSelected.PerformClick()
                                   End Sub)
        AnswerMessageBoxes(DialogResult.OK)
        market.SimpleButton1.PerformClick()
        AnswerMessageBoxes()
        market.Close()
        market.Dispose()
        Return CInt(PlayerScalar("SELECT MAX(PilotId) FROM Pilot"))
    End Function
End Class
