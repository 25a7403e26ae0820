''' <summary>
''' The dialogs the fleet and passenger screens ask through, as those screens use them.
''' </summary>
Public Class FleetDialogTests
    Inherits WindowTest

    ' The marketplace asks who pays, how the aircraft is configured, where a personal aircraft is
    ' delivered and, for passengers, its seating: the new fleet row has what was chosen.
    <Fact>
    Public Sub APersonalPassengerPurchaseGetsTheOwnerConfigurationAirportAndSeatingChosen()
        NewCompany()
        player_add_cash(500000)
        Company_Add_Cash(100000)
        Dim price As Double = aircraft_get_price_new(2)
        Dim personal As Double = player_getCash()

        ClickRibbon(myMainForm.btnBuyAircraft)
        Dim market = myBuyAircraft
        For r = 0 To market.GridView1.RowCount - 1
            If CInt(market.GridView1.GetRowCellValue(r, "ID")) = 2 Then market.GridView1.FocusedRowHandle = r
        Next
        Answer(Of frmSDCompanyPrivatePurchase)(Sub(f) f.btnPersonal.PerformClick())
        Answer(Of frmSDAircraftConfig)(Sub(f) f.btnPassenger.PerformClick())
        ChooseAirport("KPAE")
        Answer(Of frmFleetChangeConfig)(Sub(f)
                                            f.cboClass.SelectedIndex = 1
                                            f.btnOk.PerformClick()
                                        End Sub)
        ' The type-rating test offered at the end is declined.
        AnswerMessageBoxes(Function(c) If(c = "Not Type Rated!", DialogResult.No, DialogResult.Yes))
        Dim before = CLng(PlayerScalar("SELECT IFNULL(MAX(FleetId), 0) FROM Fleet"))
        market.btnBuy.PerformClick()
        AnswerMessageBoxes()

        Dim id = CLng(PlayerScalar("SELECT MAX(FleetId) FROM Fleet"))
        Assert.True(id > before)
        Dim ac As New FleetAircraft(id)
        Assert.True(ac.IsPersonal)
        Assert.Equal(2, ac.Config)
        Assert.Equal("KPAE", ac.Location)
        ' Two classes of the M7's three seats: two economy, one premium.
        Assert.Equal({0, 0, 1, 2, 1}, {ac.SeatClass1, ac.SeatClass2, ac.SeatClass3, ac.SeatClass4, ac.SeatClassConfig})
        Assert.Equal(personal - price, player_getCash(), 0)
    End Sub

    ' Loading cargo from the Accepted Jobs screen asks for the aircraft with a chooser that leaves
    ' out VA aircraft; on board, cargo moves only to another aircraft on the ground at the same
    ' airport.
    <Fact>
    Public Sub CargoLoadedInAChosenAircraftIsTransferredToAnotherAircraftThere()
        NewCompany()
        Dim loaded = AddAircraft("KAWO", rated:=True)
        Dim other = AddAircraft("KAWO", 2, personal:=True)
        Dim va = AddAircraft("KAWO", 2, va:=True)
        Dim away = AddAircraft("KPAE", 2)
        ' A generated job of 300 lbs or more out of KAWO, accepted on the Available Jobs screen (job
        ' sizes are drawn at random: the generation runs again until one is big enough).
        For attempt = 1 To 5
            Assert.True(NEW_Generate_Jobs())
            If CLng(PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobInProgress = 0 AND JobFromICAO = 'KAWO' AND JobWeightLbs >= 300")) > 0 Then Exit For
        Next
        ClickRibbon(myMainForm.btnCargoJobs)
        Dim avail = myAvailCargoJobs
        For r = 0 To avail.GridView1.RowCount - 1
            If CStr(avail.GridView1.GetRowCellValue(r, "From ICAO")) = "KAWO" AndAlso CDbl(avail.GridView1.GetRowCellValue(r, "Quantity")) >= 300 Then
                avail.GridView1.FocusedRowHandle = r
                Exit For
            End If
        Next
        Dim jobId As Integer = avail.get_job_id()
        AnswerMessageBoxes(DialogResult.Yes)
        avail.btnAccept.PerformClick()
        AnswerMessageBoxes()
        Assert.Equal("KAWO", CargoJob_get_StartICAO(jobId))

        ClickRibbon(myMainForm.btnAcceptedCargoJobs)
        Dim chosen As New List(Of Integer)
        ChooseFleetAircraft(loaded, chosen)
        Dim offered As New List(Of Integer)
        Answer(Of CargoLoading)(Sub(l)
                                    l.ListBoxControl1.SelectedIndex = 0
                                    Answer(Of frmSDQuantity)(Sub(q)
                                                                 q.track1.Value = 300
                                                                 q.DialogResult = DialogResult.OK
                                                             End Sub)
                                    l.SimpleButton3.PerformClick()
                                    l.ListBoxControl2.SelectedIndex = 0
                                    Answer(Of frmCargoTransfer)(Sub(t)
                                                                    For r = 0 To t.GridView1.RowCount - 1
                                                                        offered.Add(CInt(t.GridView1.GetRowCellValue(r, "ID")))
                                                                        If offered.Last() = other Then t.GridView1.FocusedRowHandle = r
                                                                    Next
                                                                    t.btnTransfer.PerformClick()
                                                                End Sub)
                                    AnswerMessageBoxes(DialogResult.OK)
                                    l.btnTransfer.PerformClick()
                                    AnswerMessageBoxes()
                                    l.SimpleButton4.PerformClick()
                                End Sub)
        ClickItem(myCargoJobs.BarButtonItem1)

        Assert.Equal({loaded, other, away}, chosen.OrderBy(Function(x) x).ToArray())
        Assert.Equal({other, va}, offered.OrderBy(Function(x) x).ToArray())
        Assert.Equal(other, CInt(PlayerScalar("SELECT FleetCargoFleetId FROM FleetCargo WHERE FleetCargoJobId = " & jobId)))
        Assert.Equal(300.0, CDbl(PlayerScalar("SELECT FleetCargoQuantity FROM FleetCargo WHERE FleetCargoJobId = " & jobId)))
    End Sub

    ' The Fleet screen's Set Registry renames the aircraft and the sectors that show its name; a
    ' blank name is refused.
    <Fact>
    Public Sub TheRegistryDialogRenamesTheAircraftAndItsSectors()
        NewCompany()
        Dim id = AddAircraft("KAWO", 2, 2)
        Dim sector As New clsSector With {.FromICAO = "KAWO", .ToICAO = "KBLI", .FleetId = id, .FleetDesc = New FleetAircraft(id).Desc,
            .DepartDay = 1, .DepartMins = 600, .ArrivalMins = 640, .FlightTime = 40, .LastProcessed = Now}
        sector.Save()

        ClickRibbon(myMainForm.btnFleet)
        SelectAircraft(myFleetFrm, id)
        Dim refusedStaysOpen As Boolean = False
        Answer(Of frmFleetRegistry)(Sub(f)
                                        f.txtDesc.Text = ""
                                        AnswerMessageBoxes(DialogResult.OK)
                                        f.btnOk.PerformClick()
                                        AnswerMessageBoxes()
                                        refusedStaysOpen = f.Visible AndAlso f.DialogResult = DialogResult.None
                                        f.txtDesc.Text = "Blue Maule"
                                        f.txtReg.Text = "N123TA"
                                        f.btnOk.PerformClick()
                                    End Sub)
        myFleetFrm.SetRegistryToolStripMenuItem.PerformClick()

        Assert.True(refusedStaysOpen)
        Dim ac As New FleetAircraft(id)
        Assert.Equal({"Blue Maule", "N123TA"}, {ac.Desc, ac.Registry})
        Assert.Equal("Blue Maule", New clsSector(sector.ID).FleetDesc)
    End Sub

    ' Company Info's Change Name asks for the new name with the one-line text dialog.
    <Fact>
    Public Sub TheCompanyIsRenamedWithTheNameTyped()
        NewCompany()
        ClickRibbon(myMainForm.btnCompanyInfo)
        Answer(Of frmSDText)(Sub(f)
                                 f.TextEdit1.Text = "North Air"
                                 f.SimpleButton1.PerformClick()
                             End Sub)
        myCompanyInfo.btnChangeName.PerformClick()
        Assert.Equal("North Air", New clsCompany().Name)
    End Sub

    ' An ad-hoc passenger flight asks for a passenger aircraft the player is rated on, a
    ' destination in its range and the fares; the passengers sold are on board when loading opens.
    <Fact>
    Public Sub AnAdHocFlightSellsItsSeatsForTheAircraftAndDestinationChosen()
        NewCompany()
        Dim pax = AddAircraft("KAWO", 2, 2, rated:=True)
        Dim cargo = AddAircraft("KAWO", 2, 1, rated:=True)
        Dim unrated = AddAircraft("KAWO", 3, 2)
        Dim range As Double = New FleetAircraft(pax).Range

        Dim chosen As New List(Of Integer)
        ChooseFleetAircraft(pax, chosen)
        Dim listed As New List(Of String)
        Dim farthest As Integer = 0
        Answer(Of frmSDAirportChooser)(Sub(a)
                                           For r = 0 To a.GridView1.RowCount - 1
                                               listed.Add(CStr(a.GridView1.GetRowCellValue(r, "ICAO")))
                                               farthest = Math.Max(farthest, CInt(a.GridView1.GetRowCellValue(r, "Distance (NM)")))
                                               If listed.Last() = "KPDX" Then a.GridView1.FocusedRowHandle = r
                                           Next
                                           a.btnOK.PerformClick()
                                       End Sub)
        Answer(Of frmPaxAdHocSetup)(Sub(f)
                                        f.spinEcon.EditValue = 1
                                        f.btnOk.PerformClick()
                                    End Sub)
        Dim aboard As Object = Nothing
        Answer(Of CargoLoading)(Sub(l)
                                    aboard = PlayerScalar("SELECT FleetPaxToICAO || ' ' || FleetPaxTotal FROM FleetPax WHERE FleetPaxFleetId = " & pax)
                                    l.SimpleButton5.PerformClick()
                                End Sub)
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        ClickRibbon(myMainForm.btnPaxAdHoc)
        AnswerMessageBoxes()

        Assert.Equal({pax}, chosen.ToArray())
        Assert.Contains("KPDX", listed)
        Assert.DoesNotContain("KLAX", listed)
        Assert.True(farthest <= range)
        Assert.True(myAdHocJob.TotalPax > 0)
        Assert.Equal("KPDX " & myAdHocJob.TotalPax, aboard)
    End Sub
End Class
