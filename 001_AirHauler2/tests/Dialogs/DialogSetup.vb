''' <summary>
''' Set-up for the dialog tests: the main window shown as the MDI host its screens open in, a
''' company aircraft the player is rated on, and the windows a test opened closed after it.
''' </summary>
Public Module DialogSetup
    ''' <summary>
    ''' Shows the main window on the open save with its Load left out: Load holds the licence
    ''' check, which always refuses, and TestEnv has done what follows it.
    ''' </summary>
    Public Sub ShowMain()
        If Not myMainForm.Visible Then
            Const flags = Reflection.BindingFlags.NonPublic
            Dim key As Object = GetType(Form).GetField("LoadEvent", flags Or Reflection.BindingFlags.Static).GetValue(Nothing)
            Dim events = CType(GetType(ComponentModel.Component).GetProperty("Events", flags Or Reflection.BindingFlags.Instance).GetValue(myMainForm), ComponentModel.EventHandlerList)
            events.RemoveHandler(key, events(key))
            myMainForm.Show()
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a ribbon item of the main window as the ribbon does.</summary>
    Public Sub Ribbon(item As DevExpress.XtraBars.BarItem)
        ShowMain()
        item.GetType().GetMethod("PerformItemClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(item, {Nothing})
        Application.DoEvents()
    End Sub

    ''' <summary>Runs the message loop for a while.</summary>
    Public Sub PumpFor(ms As Integer)
        Dim until = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' A company aircraft of catalogue type aircraftId at icao (config 1 cargo, 2 passengers) with
    ''' the player rated on its type.
    ''' </summary>
    Public Function RatedAircraft(icao As String, Optional aircraftId As Integer = 1, Optional config As Integer = 1) As Integer
        Dim id As Integer = New Aircraft(aircraftId).Add_to_Fleet(icao, 0, Now, config, 0, False, False)
        Dim player As New Pilot(1)
        player.Add_Type_Rating(New FleetAircraft(id).FlightSimType, Now.AddDays(-1))
        Return id
    End Function

    ''' <summary>Closes every window but the main one and hides the main one again.</summary>
    Public Sub CloseDialogs()
        AnswerMessageBoxes()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot myMainForm).ToList()
            f.Close()
            f.Dispose()
        Next
        If myMainForm IsNot Nothing Then myMainForm.Hide()
        Application.DoEvents()
    End Sub
End Module
