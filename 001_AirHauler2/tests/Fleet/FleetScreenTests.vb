''' <summary>
''' The Fleet screen (Company ▸ Fleet, frmMain's mnu_do_fleet): the company's aircraft in the grid
''' and on the map, the selected one's details, and the actions on the selected aircraft through
''' the screen's own buttons and menus.
''' </summary>
Public Class FleetScreenTests
    Inherits WindowTest

    ' The ribbon's Fleet opens the screen in the main window; it lists the company's aircraft,
    ' shows the selected one's details and puts the company's aircraft on its map.
    <Fact>
    Public Sub TheScreenListsTheCompanysAircraftAndShowsTheOneSelected()
        NewFleetCompany()
        Dim maule As Integer = BuyAircraft(2)
        Dim beaver As Integer = BuyAircraft(3)
        ' The player's own aircraft (a ferry mission's) is not the company's.
        Dim own As Integer = AddAircraft("KAWO", personal:=True)
        ' Opened as the user opens it: the ribbon's Company Information page, then its Fleet item.
        ShowMain()
        RibbonClick("Company Information")
        RibbonClick("Fleet")
        Dim f As Fleet = OpenWindow(Of Fleet)()
        Pump(200)
        Assert.True(isMyFleetOpen)
        Assert.Same(myMainForm, f.MdiParent)
        Dim listed = Enumerable.Range(0, f.GridView1.RowCount).Select(Function(x) CInt(f.GridView1.GetRowCellValue(x, "FleetId"))).OrderBy(Function(x) x)
        Assert.Equal({maule, beaver}, listed)

        SelectAircraft(f, beaver)
        Dim ac As New FleetAircraft(beaver)
        Assert.Equal("Aircraft Information: DHC2", f.GroupControl3.Text)
        Assert.Equal(FormatNumber(ac.FuelCurrentLBS, 0), f.lblFuelCurrent.Text)
        Assert.Equal("1500", f.lblCargoCap.Text)

        Dim onMap = f.Map1.Overlays(0).Markers.Select(Function(m) CStr(m.Tag)).ToList()
        Assert.Contains("F" & maule, onMap)
        Assert.Contains("F" & beaver, onMap)
        Assert.DoesNotContain("F" & own, onMap)
    End Sub

    <Fact>
    Public Sub EachCheckChargesItsShareOfThePriceAndResetsItsCounters()
        NewFleetCompany()
        Dim id As Integer = BuyAircraft(2) ' bought for 300,000
        Dim ac As New FleetAircraft(id)
        ac.TimeTo50HourCheck = 5
        ac.TimeTo100HourCheck = 5
        ac.TimeToAnnualCheck = 5
        ac.Save()
        Dim f As Fleet = OpenFleetScreen()
        SelectAircraft(f, id)
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        Dim cash As Double = Company_get_cash()

        f.SimpleButton2.PerformClick() ' A check: 0.2%, the 50-hour counter
        ac = New FleetAircraft(id)
        Assert.Equal({50.0, 5.0, 5.0}, {ac.TimeTo50HourCheck, ac.TimeTo100HourCheck, ac.TimeToAnnualCheck})
        Assert.Equal(cash - 600, Company_get_cash())
        Assert.Equal("50.0", f.lbl50.Text)

        f.SimpleButton3.PerformClick() ' B check: 0.5%, the 100 and 50-hour counters
        ac = New FleetAircraft(id)
        Assert.Equal({50.0, 100.0, 5.0}, {ac.TimeTo50HourCheck, ac.TimeTo100HourCheck, ac.TimeToAnnualCheck})
        Assert.Equal(cash - 2100, Company_get_cash())

        f.SimpleButton4.PerformClick() ' C check: 0.8%, all three
        ac = New FleetAircraft(id)
        Assert.Equal({50.0, 100.0, 300.0}, {ac.TimeTo50HourCheck, ac.TimeTo100HourCheck, ac.TimeToAnnualCheck})
        Assert.Equal(cash - 4500, Company_get_cash())
    End Sub

    <Fact>
    Public Sub AnAircraftWithChecksDueHasTheMostThoroughDoneBeforeItFlies()
        NewFleetCompany()
        Dim id As Integer = BuyAircraft(2)
        Dim ac As New FleetAircraft(id)
        ac.TimeTo50HourCheck = 0
        ac.TimeTo100HourCheck = 0
        ac.Save()
        Dim destinationAsked As Integer = 0
        Answer(Of frmSDAirportChooser)(Sub(x)
                                           destinationAsked += 1
                                           x.DialogResult = DialogResult.Cancel
                                       End Sub)
        Dim f As Fleet = OpenFleetScreen()
        SelectAircraft(f, id)
        Dim cash As Double = Company_get_cash()

        ' The check refused, the flight goes no further.
        AnswerMessageBoxes(DialogResult.No, DialogResult.OK)
        f.btnFlyAircraft.PerformClick()
        Assert.Contains("Maintenance Check?", BoxCaptions)
        Assert.Equal(0, destinationAsked)
        Assert.Equal(0.0, New FleetAircraft(id).TimeTo100HourCheck)
        Assert.Equal(cash, Company_get_cash())

        ' The B check (0.5% of 300,000) done, the destination is asked.
        AnswerMessageBoxes(Function(c) If(c = "Not Type Rated!", DialogResult.No, DialogResult.Yes))
        f.btnFlyAircraft.PerformClick()
        Pump(200)
        Assert.Equal(1, destinationAsked)
        ac = New FleetAircraft(id)
        Assert.Equal({50.0, 100.0}, {ac.TimeTo50HourCheck, ac.TimeTo100HourCheck})
        Assert.Equal(cash - 1500, Company_get_cash())
    End Sub

    <Fact>
    Public Sub APilotCrewsOneAircraftAtATime()
        NewFleetCompany()
        Dim first As Integer = BuyAircraft(2)
        Dim second As Integer = BuyAircraft(2)
        Dim pilot As Integer = HirePilot("Pat Flyer", "KAWO", "M7")
        Dim f As Fleet = OpenFleetScreen()
        For Each id In {first, second}
            SelectAircraft(f, id)
            Answer(Of frmFleetCrewing)(Sub(x)
                                           x.ComboBoxEdit1.SelectedIndex = 0
                                           x.btnSave.PerformClick()
                                       End Sub)
            f.AssignPilotsToolStripMenuItem.PerformClick()
        Next
        Assert.Equal(0, New FleetAircraft(first).CurrentPilot)
        Assert.Equal(pilot, New FleetAircraft(second).CurrentPilot)
        Assert.Equal("Pat Flyer", f.GridView1.GetFocusedRowCellValue("Pilot"))

        f.UnAssignPilotToolStripMenuItem.PerformClick()
        Assert.Equal(0, New FleetAircraft(second).CurrentPilot)
        Assert.Equal("", f.GridView1.GetFocusedRowCellValue("Pilot") & "")
    End Sub

    <Fact>
    Public Sub SellingPaysTheOwnerByConditionAndTakesTheAircraftOut()
        NewFleetCompany()
        Dim owned As Integer = BuyAircraft(2)   ' bought for 300,000
        Dim leased As Integer = LeaseAircraft(3) ' a 75,000 deposit
        Dim loaded As Integer = BuyAircraft(2)
        For Each pair In {({owned, 80}), ({leased, 60})}
            Dim ac As New FleetAircraft(pair(0))
            ac.Condition = pair(1)
            ac.Save()
        Next
        Assert.True(buy_commod(10, "KAWO", 3, False, loaded))
        Dim f As Fleet = OpenFleetScreen()
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        SelectAircraft(f, loaded)
        ClickItem(f.BarButtonItem7)
        Assert.Contains("Cannot Sell Aircraft!", BoxCaptions)
        Assert.Equal(3, f.GridView1.RowCount)

        ' Owned: half the purchase cost, by condition.
        Dim cash As Double = Company_get_cash()
        SelectAircraft(f, owned)
        ClickItem(f.BarButtonItem7)
        Assert.Equal(cash + 120000, Company_get_cash())
        Assert.Equal(0L, CLng(PlayerScalar("SELECT COUNT(*) FROM Fleet WHERE FleetId = " & owned)))
        Assert.Equal(2, f.GridView1.RowCount)

        ' Leased: the deposit back, by condition.
        cash = Company_get_cash()
        SelectAircraft(f, leased)
        ClickItem(f.BarButtonItem7)
        Assert.Equal(cash + 45000, Company_get_cash())
        Assert.Equal(1, f.GridView1.RowCount)
    End Sub

    ' Clicks what the ribbon shows under that caption: a page's tab or an item of the shown page.
    Private Sub RibbonClick(caption As String)
        Dim strips = AllControls(myMainForm.RibbonControl1).OfType(Of ToolStrip)()
        strips.SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Text = caption).PerformClick()
    End Sub
End Class
