''' <summary>
''' Set-up for the fleet tests: aircraft come into the company fleet through the marketplace
''' window (frmBuyAircraft), as the player buys or leases them; message boxes are answered by
''' their caption and the captions seen are kept.
''' </summary>
Public Module FleetSetup
    ''' <summary>Captions of the message boxes answered since the last AnswerBoxes.</summary>
    Public ReadOnly BoxesSeen As New List(Of String)
    Private boxTimer As Timer

    ''' <summary>
    ''' Answers every message box with answer(caption), or OK where the box has no such button,
    ''' until StopAnswering.
    ''' </summary>
    Public Sub AnswerBoxes(answer As Func(Of String, DialogResult))
        StopAnswering()
        BoxesSeen.Clear()
        boxTimer = New Timer With {.Interval = 50}
        AddHandler boxTimer.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                          If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" Then
                                              BoxesSeen.Add(f.Text)
                                              Dim want As DialogResult = answer(f.Text)
                                              Dim buttons = Buttons_of(f)
                                              Dim b = If(buttons.FirstOrDefault(Function(x) x.DialogResult = want OrElse x.Text.Replace("&", "") = want.ToString()),
                                                         buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text.Replace("&", "") = "OK"))
                                              If b IsNot Nothing Then b.PerformClick() Else f.Close()
                                          End If
                                      Next
                                  End Sub
        boxTimer.Start()
    End Sub

    ''' <summary>Yes to every question, OK to every notice.</summary>
    Public Sub AnswerBoxesYes()
        AnswerBoxes(Function(c) DialogResult.Yes)
    End Sub

    Public Sub StopAnswering()
        If boxTimer IsNot Nothing Then boxTimer.Dispose()
        boxTimer = Nothing
    End Sub

    Private Function Buttons_of(c As Control) As List(Of Button)
        Dim found As New List(Of Button)
        For Each x As Control In c.Controls
            If TypeOf x Is Button Then found.Add(DirectCast(x, Button))
            found.AddRange(Buttons_of(x))
        Next
        Return found
    End Function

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
        AnswerBoxes(Function(c) If(c = "Not Type Rated!", DialogResult.No, DialogResult.Yes))
        Using f As New frmBuyAircraft(False)
            f.Show()
            For x As Integer = 0 To f.GridView1.RowCount - 1
                If CInt(f.GridView1.GetRowCellValue(x, "ID")) = aircraftId Then f.GridView1.FocusedRowHandle = x
            Next
            act(f)
            f.Close()
        End Using
        StopAnswering()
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

    ''' <summary>
    ''' The Fleet screen as the main window's ribbon opens it (Company ▸ Fleet, mnu_do_fleet). The
    ''' main window stays hidden behind the licence check, which keeps its MDI children from
    ''' showing, so the screen is taken out of it and shown on its own (its Load runs then). The
    ''' caller closes it.
    ''' </summary>
    Public Function OpenFleetScreen() As Fleet
        ClickItem(myMainForm.btnFleet)
        Dim f As Fleet = myMainForm.MdiChildren.OfType(Of Fleet)().Single()
        f.MdiParent = Nothing
        ' Mono's MDI manager leaves its handlers on the form it lets go; they would still look for
        ' the parent.
        Const flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim events = DirectCast(GetType(ComponentModel.Component).GetProperty("Events", flags).GetValue(f), ComponentModel.EventHandlerList)
        For Each key In GetType(Control).GetFields(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Where(Function(x) x.Name.EndsWith("Event")).Select(Function(x) x.GetValue(Nothing))
            Dim d = events(key)
            If d Is Nothing Then Continue For
            For Each h In d.GetInvocationList().Where(Function(x) x.Target IsNot Nothing AndAlso x.Target.GetType().Name = "MdiWindowManager")
                events.RemoveHandler(key, h)
            Next
        Next
        f.Show()
        Pump(200)
        Return f
    End Function

    ''' <summary>Runs the message loop for a while.</summary>
    Public Sub Pump(ms As Integer)
        Dim until = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Focuses the Fleet grid's row of an aircraft, as a click on it does.</summary>
    Public Sub SelectAircraft(f As Fleet, fleetId As Integer)
        For x As Integer = 0 To f.GridView1.RowCount - 1
            If CInt(f.GridView1.GetRowCellValue(x, "FleetId")) = fleetId Then f.GridView1.FocusedRowHandle = x
        Next
        Assert.Equal(fleetId, CInt(f.GridView1.GetFocusedRowCellValue("FleetId")))
    End Sub

End Module
