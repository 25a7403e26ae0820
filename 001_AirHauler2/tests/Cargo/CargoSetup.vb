Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Set-up for the cargo tests: a company with a cargo aircraft at its base and the jobs the
''' program generates for it, jobs accepted as the job screens accept them, and the screens opened
''' from the main window's ribbon as the player opens them.
''' </summary>
Public Module CargoSetup
    ''' <summary>
    ''' A new company at KAWO with 100,000 in its account, a DC-3 (cargo) joined to its fleet at
    ''' KAWO, and the cargo jobs generated for it. Returns the aircraft's FleetId.
    ''' </summary>
    Public Function CargoCompany() As Integer
        NewCompany("Test Air", "KAWO")
        Company_Add_Cash(100000)
        Dim dc3 As New Aircraft(7)
        Dim fleetId As Integer = dc3.Add_to_Fleet("KAWO", dc3.CostNew, Now, 1, 0, False, False)
        NEW_Generate_Jobs()
        Return fleetId
    End Function

    ''' <summary>
    ''' The lightest job leaving icao. Generation is random: when it made none from there, the jobs
    ''' are made again.
    ''' </summary>
    Public Function LightestJobFrom(icao As String) As Integer
        For i As Integer = 1 To 10
            Dim id As Object = PlayerScalar("SELECT JobId FROM CargoJobs WHERE JobFromICAO = '" & icao & "' ORDER BY JobWeightLBS ASC LIMIT 1")
            If id IsNot Nothing Then Return CInt(id)
            PlayerExecute("DELETE FROM CargoJobs")
            NEW_Generate_Jobs()
        Next
        Throw New InvalidOperationException("no job from " & icao)
    End Function

    ''' <summary>Accepts a job as the job screens do once the player says yes: in progress, its goods at its departure airport.</summary>
    Public Sub AcceptCargoJob(jobId As Integer)
        PlayerExecute("UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = @p0", jobId)
        CargoJob_Move_JobGoods_to_BaseCargo(jobId)
    End Sub

    ''' <summary>The aircraft has flown to icao.</summary>
    Public Sub ArriveAt(fleetId As Integer, icao As String)
        Dim plane As New FleetAircraft(fleetId)
        plane.Location = icao
        plane.Save()
    End Sub

    ''' <summary>
    ''' Shows the main window (the screens' MDI host) on the open save without its Load, which holds
    ''' the licence check (always refused) and whose later set-up TestEnv has done.
    ''' </summary>
    Public Sub ShowCargoHost()
        If Not myMainForm.Visible Then
            Dim key As Object = GetType(Form).GetField("LoadEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
            Dim events = CType(GetType(Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(myMainForm), EventHandlerList)
            events.RemoveHandler(key, events(key))
            myMainForm.Show()
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a ribbon item of the main window and returns the one window of type T it opened.</summary>
    Public Function OpenFromRibbon(Of T As Form)(item As DevExpress.XtraBars.BarItem) As T
        ShowCargoHost()
        ClickItem(item)
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' The Accepted Jobs screen's Load Cargo: the company's one aircraft is picked in the fleet
    ''' chooser, and act works the CargoLoading dialog that opens for it.
    ''' </summary>
    Public Sub LoadCargo(accepted As frmAcceptedCargoJobs, act As Action(Of CargoLoading))
        Answer(Of frmSDFleetChooser2)(Sub(f) f.DialogResult = DialogResult.OK)
        Answer(act)
        ClickItem(accepted.BarButtonItem1)
    End Sub

    ''' <summary>Closes every window but the main one and hides the main one again.</summary>
    Public Sub CloseCargoScreens()
        AnswerMessageBoxes()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot myMainForm).ToList()
            f.Close()
            f.Dispose()
        Next
        If myMainForm IsNot Nothing Then myMainForm.Hide()
        Application.DoEvents()
    End Sub
End Module

''' <summary>A cargo test that opens screens: they are closed after it.</summary>
Public MustInherit Class CargoScreenTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseCargoScreens()
    End Sub
End Class
