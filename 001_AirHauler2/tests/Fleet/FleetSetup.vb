''' <summary>
''' Set-up for the fleet tests: aircraft come into the company fleet through the marketplace
''' window (frmBuyAircraft), as the player buys or leases them; the Fleet screen is opened from
''' the main window's ribbon.
''' </summary>
Public Module FleetSetup
    ''' <summary>
    ''' A new company (TestEnv.NewCompany, first base KAWO) with cash enough for its aircraft.
    ''' </summary>
    Public Sub NewFleetCompany(Optional cash As Double = 5000000)
        NewCompany("Test Air", "KAWO")
        Company_Add_Cash(cash)
    End Sub

    ''' <summary>
    ''' Buys aircraft type aircraftId (static Aircraft) for the company in the marketplace: Buy,
    ''' Yes, Company, Cargo, the first base; the type-rating test offered afterwards is declined.
    ''' Returns the new FleetId.
    ''' </summary>
    Public Function BuyAircraft(aircraftId As Integer) As Integer
        ' Only buying asks who pays: an answer left waiting would take a later test's dialog.
        Answer(Of frmSDCompanyPrivatePurchase)(Sub(f) f.btnCompany.PerformClick())
        Return Marketplace(aircraftId, Sub(f) f.btnBuy.PerformClick())
    End Function

    ''' <summary>Leases aircraft type aircraftId to the company in the marketplace.</summary>
    Public Function LeaseAircraft(aircraftId As Integer) As Integer
        Return Marketplace(aircraftId, Sub(f) f.btnLease.PerformClick())
    End Function

    Private Function Marketplace(aircraftId As Integer, act As Action(Of frmBuyAircraft)) As Integer
        Dim before As Long = CLng(PlayerScalar("SELECT IFNULL(MAX(FleetId), 0) FROM Fleet"))
        Answer(Of frmSDAircraftConfig)(Sub(f) f.btnCargo.PerformClick())
        Answer(Of frmSDChooseBase)(Sub(f) f.btnUseSelected.PerformClick())
        AnswerMessageBoxes(Function(c) If(c = "Not Type Rated!", DialogResult.No, DialogResult.Yes))
        Using f As New frmBuyAircraft(False)
            f.Show()
            For x As Integer = 0 To f.GridView1.RowCount - 1
                If CInt(f.GridView1.GetRowCellValue(x, "ID")) = aircraftId Then f.GridView1.FocusedRowHandle = x
            Next
            act(f)
            f.Close()
        End Using
        AnswerMessageBoxes()
        Dim id As Long = CLng(PlayerScalar("SELECT IFNULL(MAX(FleetId), 0) FROM Fleet"))
        Assert.True(id > before, "the marketplace added no aircraft")
        Return CInt(id)
    End Function

    ''' <summary>
    ''' A pilot taken on as the crew marketplace hires one (do_hire_pilot): a new Pilot row at
    ''' icao, idle, with a type rating for aircraftType. Returns the pilot id.
    ''' </summary>
    Public Function HirePilot(name As String, icao As String, aircraftType As String) As Integer
        Dim myPilot As New Pilot
        myPilot.Name = name
        myPilot.Rank = 5
        myPilot.Location = icao
        myPilot.MonthlySalary = 4000
        myPilot.Deleted = False
        myPilot.Status = "Idle"
        myPilot.JoinDate = Now
        myPilot.LastPayDay = Now
        myPilot.NextPayDay = Now.AddMonths(1)
        myPilot.Save()
        myPilot.Add_Type_Rating(aircraftType, Now)
        Return myPilot.ID
    End Function

    ''' <summary>The Fleet screen as the main window's ribbon opens it (Company ▸ Fleet, mnu_do_fleet), once it has drawn.</summary>
    Public Function OpenFleetScreen() As Fleet
        Dim f = OpenFromRibbon(Of Fleet)(myMainForm.btnFleet)
        Pump(200)
        Return f
    End Function

    ''' <summary>Focuses the Fleet grid's row of an aircraft, as a click on it does.</summary>
    Public Sub SelectAircraft(f As Fleet, fleetId As Integer)
        For x As Integer = 0 To f.GridView1.RowCount - 1
            If CInt(f.GridView1.GetRowCellValue(x, "FleetId")) = fleetId Then f.GridView1.FocusedRowHandle = x
        Next
        Assert.Equal(fleetId, CInt(f.GridView1.GetFocusedRowCellValue("FleetId")))
    End Sub

End Module
