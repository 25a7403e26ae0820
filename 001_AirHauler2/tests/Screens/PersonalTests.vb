Public Class PersonalTests
    Inherits WindowTest

    <Fact>
    Public Sub ThePlayersOwnAircraftIsListedAndTransferredToTheCompanyFleet()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", personal:=True)
        Dim f = OpenFromRibbon(Of frmPersonal)(myMainForm.BarButtonItem19)
        Assert.Equal(FormatCurrency(player_getCash(), 2), f.lblCash.Text)
        Assert.Equal(1, f.GridView3.RowCount)
        Assert.Equal(fleetId, CInt(f.GridView3.GetFocusedRowCellValue("FleetId")))

        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        ClickItem(f.BarButtonItem9)
        AnswerMessageBoxes()

        Assert.Equal(0L, CLng(PlayerScalar("SELECT FleetPersonal FROM Fleet WHERE FleetId = " & fleetId)))
        Assert.Equal(0, f.GridView3.RowCount)
    End Sub
End Class
