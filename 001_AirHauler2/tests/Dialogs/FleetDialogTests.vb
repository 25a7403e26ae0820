''' <summary>
''' Issue 20: the dialogs the fleet and passenger screens ask through, as those screens use them.
''' </summary>
Public Class FleetDialogTests
    Implements IDisposable

    ' The marketplace asks who pays, how the aircraft is configured, where a personal aircraft is
    ' delivered and, for passengers, its seating: the new fleet row has what was chosen.
    <Fact>
    Public Sub APersonalPassengerPurchaseGetsTheOwnerConfigurationAirportAndSeatingChosen()
        NewCompany()
        player_add_cash(500000)
        Company_Add_Cash(100000)
        Dim price As Double = aircraft_get_price_new(2)
        Dim personal As Double = player_getCash()

        Ribbon(myMainForm.btnBuyAircraft)
        Dim market = myBuyAircraft
        For r = 0 To market.GridView1.RowCount - 1
            If CInt(market.GridView1.GetRowCellValue(r, "ID")) = 2 Then market.GridView1.FocusedRowHandle = r
        Next
        Reply(Of frmSDCompanyPrivatePurchase)(Sub(f) f.btnPersonal.PerformClick())
        Reply(Of frmSDAircraftConfig)(Sub(f) f.btnPassenger.PerformClick())
        Reply(Of frmSDAirportChooser)(Sub(f)
                                                                              f.txtICAO.Text = "KPAE"
                                           f.btnSearch.PerformClick()
                                           f.btnOK.PerformClick()
                                       End Sub)
        Reply(Of frmFleetChangeConfig)(Sub(f)
                                                                                f.cboClass.SelectedIndex = 1
                                            f.btnOk.PerformClick()
                                        End Sub)
        ' The type-rating test offered at the end is declined.
        AnswerBoxes(Function(c) If(c = "Not Type Rated!", DialogResult.No, DialogResult.Yes))
        Dim before = CLng(PlayerScalar("SELECT IFNULL(MAX(FleetId), 0) FROM Fleet"))
        market.btnBuy.PerformClick()
        StopAnswering()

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
        Dim loaded = RatedAircraft("KAWO")
        Dim other = New Aircraft(2).Add_to_Fleet("KAWO", 0, Now, 1, 0, True, False)
        Dim va = New Aircraft(2).Add_to_Fleet("KAWO", 0, Now, 1, 0, False, True)
        Dim away = New Aircraft(2).Add_to_Fleet("KPAE", 0, Now, 1, 0, False, False)
        Dim jobId = AcceptJobFrom("KAWO")

        Ribbon(myMainForm.btnAcceptedCargoJobs)
        Dim chosen As New List(Of Integer)
        Reply(Of frmSDFleetChooser2)(Sub(c)
                                          For r = 0 To c.GridView1.RowCount - 1
                                              chosen.Add(CInt(c.GridView1.GetRowCellValue(r, "ID")))
                                              If chosen.Last() = loaded Then c.GridView1.FocusedRowHandle = r
                                          Next
                                          c.SimpleButton1.PerformClick()
                                      End Sub)
        Dim offered As New List(Of Integer)
        Reply(Of CargoLoading)(Sub(l)
                                    l.ListBoxControl1.SelectedIndex = 0
                                    Reply(Of frmSDQuantity)(Sub(q)
                                                                 q.track1.Value = 300
                                                                 q.DialogResult = DialogResult.OK
                                                             End Sub)
                                    l.SimpleButton3.PerformClick()
                                    l.ListBoxControl2.SelectedIndex = 0
                                    Reply(Of frmCargoTransfer)(Sub(t)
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
        Dim id = New Aircraft(2).Add_to_Fleet("KAWO", 0, Now, 2, 0, False, False)
        Dim sector As New clsSector With {.FromICAO = "KAWO", .ToICAO = "KBLI", .FleetId = id, .FleetDesc = New FleetAircraft(id).Desc,
            .DepartDay = 1, .DepartMins = 600, .ArrivalMins = 640, .FlightTime = 40, .LastProcessed = Now}
        sector.Save()

        Ribbon(myMainForm.btnFleet)
        SelectAircraft(myFleetFrm, id)
        Dim refusedStaysOpen As Boolean = False
        Reply(Of frmFleetRegistry)(Sub(f)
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

    ' A sector added on an aircraft's schedule (the scheduler's Add Sector) goes to the airport
    ' chosen and takes the flight number and fares set in its details; cancelling the details
    ' drops the sector again.
    <Fact>
    Public Sub ANewSectorTakesTheDetailsSetAndIsDroppedWhenTheyAreCancelled()
        NewCompany()
        Dim id = New Aircraft(2).Add_to_Fleet("KAWO", 0, Now, 2, 0, False, False)
        AnswerMessageBoxes(DialogResult.OK)
        Using schedule As New frmPaxAircraft(id)
            schedule.Show()
            ChooseAirport("KBLI")
            Reply(Of frmRouteDetails)(Sub(d)
                                           d.txtIdent.Text = "TA77"
                                           d.spinEcon.EditValue = 123
                                           d.btnOk.PerformClick()
                                       End Sub)
            ' Its crew is left to assign later.
            Reply(Of frmCrewing)(Sub(c) c.DialogResult = DialogResult.Cancel)
            AddSectorAt(schedule.SchedulerControl1, 0)
            ChooseAirport("KORS")
            Reply(Of frmRouteDetails)(Sub(d) d.btnCancel.PerformClick())
            AddSectorAt(schedule.SchedulerControl1, 2)
            schedule.Close()
        End Using
        AnswerMessageBoxes()

        Assert.Equal(1L, CLng(PlayerScalar("SELECT COUNT(*) FROM Sector WHERE SectorFleetId = " & id)))
        Dim sector As New clsSector(CInt(PlayerScalar("SELECT SectorId FROM Sector WHERE SectorFleetId = " & id)))
        Assert.Equal({"KAWO", "KBLI", "TA77"}, {sector.FromICAO, sector.ToICAO, sector.Ident})
        Assert.Equal(123.0, sector.PriceEcon)
    End Sub

    ' A right click on the schedule's first slot of a day, then its menu's Add Sector.
    Private Sub AddSectorAt(schedule As DevExpress.XtraScheduler.SchedulerControl, day As Integer)
        Const flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim dayWidth As Integer = (schedule.Width - 46) \ Math.Max(1, schedule.Views.DayView.DayCount)
        GetType(Control).GetMethod("OnMouseDown", flags).Invoke(schedule, {New MouseEventArgs(MouseButtons.Right, 1, 46 + day * dayWidth + dayWidth \ 2, 22, 0)})
        Dim menu = CType(GetType(DevExpress.XtraScheduler.SchedulerControl).GetField("popupMenu", flags).GetValue(schedule), ContextMenuStrip)
        Dim item = menu.Items.Cast(Of ToolStripItem)().Single(Function(x) x.Text = "Add Sector")
        menu.Close()
        item.PerformClick()
    End Sub

    ' Company Info's Change Name asks for the new name with the one-line text dialog.
    <Fact>
    Public Sub TheCompanyIsRenamedWithTheNameTyped()
        NewCompany()
        Ribbon(myMainForm.btnCompanyInfo)
        Reply(Of frmSDText)(Sub(f)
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
        Dim pax = RatedAircraft("KAWO", 2, 2)
        Dim cargo = RatedAircraft("KAWO", 2, 1)
        Dim unrated = New Aircraft(3).Add_to_Fleet("KAWO", 0, Now, 2, 0, False, False)
        Dim range As Double = New FleetAircraft(pax).Range

        Dim chosen As New List(Of Integer)
        Reply(Of frmSDFleetChooser2)(Sub(c)
                                          For r = 0 To c.GridView1.RowCount - 1
                                              chosen.Add(CInt(c.GridView1.GetRowCellValue(r, "ID")))
                                          Next
                                          c.GridView1.FocusedRowHandle = 0
                                          c.SimpleButton1.PerformClick()
                                      End Sub)
        Dim listed As New List(Of String)
        Dim farthest As Integer = 0
        Reply(Of frmSDAirportChooser)(Sub(a)
                                           For r = 0 To a.GridView1.RowCount - 1
                                               listed.Add(CStr(a.GridView1.GetRowCellValue(r, "ICAO")))
                                               farthest = Math.Max(farthest, CInt(a.GridView1.GetRowCellValue(r, "Distance (NM)")))
                                               If listed.Last() = "KPDX" Then a.GridView1.FocusedRowHandle = r
                                           Next
                                           a.btnOK.PerformClick()
                                       End Sub)
        Reply(Of frmPaxAdHocSetup)(Sub(f)
                                        f.spinEcon.EditValue = 1
                                        f.btnOk.PerformClick()
                                    End Sub)
        Dim aboard As Object = Nothing
        Reply(Of CargoLoading)(Sub(l)
                                    aboard = PlayerScalar("SELECT FleetPaxToICAO || ' ' || FleetPaxTotal FROM FleetPax WHERE FleetPaxFleetId = " & pax)
                                    l.SimpleButton5.PerformClick()
                                End Sub)
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        Ribbon(myMainForm.btnPaxAdHoc)
        AnswerMessageBoxes()

        Assert.Equal({pax}, chosen.ToArray())
        Assert.Contains("KPDX", listed)
        Assert.DoesNotContain("KLAX", listed)
        Assert.True(farthest <= range)
        Assert.True(myAdHocJob.TotalPax > 0)
        Assert.Equal("KPDX " & myAdHocJob.TotalPax, aboard)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseDialogs()
    End Sub
End Class
