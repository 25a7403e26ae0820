Public Class OpsTests
    Inherits ScreenTest

    <Fact>
    Public Sub TheCompanysAIPilotsAreListedAndTheTypeRatingDialogAddsARating()
        NewCompany()
        AddAircraft("KAWO")
        Dim pilotId As Integer = HireFromCrewMarket("KAWO")

        ClickRibbon(myMainForm.btnOps)
        Dim f = OpenScreen(Of frmOps)()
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
End Class
