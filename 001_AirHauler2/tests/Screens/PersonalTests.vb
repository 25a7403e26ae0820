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

    ' A type-rating test in the player's own aircraft, paid through a transfer from the company
    ' when the personal account is short: the company ledger books the transfer as money out.
    <Fact>
    Public Sub ATypeRatingTestPaidByACompanyTransferIsBookedAsMoneyOutOfTheCompany()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", personal:=True)
        Dim charge As Double = Math.Ceiling(player_getCash()) + 1000
        Company_Add_Cash(charge)
        Dim company As Double = Company_get_cash()
        myFSPath = Path.GetTempPath()

        ' Loading is confirmed and the transfer accepted; no simulator is found to start.
        Answer(Of CargoLoading)(Sub(l) l.SimpleButton4.PerformClick())
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        do_TR_Fly_Now("KAWO", "KAWO", fleetId, charge)
        AnswerMessageBoxes()

        Assert.Equal(company - charge, Company_get_cash(), 2)
        Assert.Equal(-charge, CDbl(PlayerScalar("SELECT CompanyLedgerAmount FROM CompanyLedger WHERE CompanyLedgerDescription = 'Payment To Personal Account'")), 2)
    End Sub

    ' The Pax tab's Disembark takes off the passenger group focused in its list, which then shows
    ' the aircraft's other group.
    <Fact>
    Public Sub DisembarkTakesOffTheFocusedPassengersAndTheListKeepsTheRest()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", personal:=True)
        PlayerExecute("INSERT INTO FleetPax (FleetPaxFleetId, FleetPaxFromICAO, FleetPaxToICAO, FleetPaxTotal, FleetPaxDepartTime, FleetPaxArriveTime) " &
                      "VALUES (@p0, 'KBLI', 'KAWO', 3, @p1, @p1), (@p0, 'KBLI', 'KORS', 4, @p1, @p1)", fleetId, Now)
        Dim f = OpenFromRibbon(Of frmPersonal)(myMainForm.BarButtonItem19)
        Assert.Equal(2, f.GridView8.RowCount)
        Dim focused = f.GridView8.GetFocusedRowCellValue("ID")

        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        f.XtraTabControl1.SelectedTabPage = f.tabFleet
        f.XtraTabControl2.SelectedTabPage = f.XtraTabPage4
        f.SimpleButton9.PerformClick()
        AnswerMessageBoxes()

        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM FleetPax WHERE FleetPaxId = @p0", focused))
        Assert.Equal(1, f.GridView8.RowCount)
    End Sub
End Class
