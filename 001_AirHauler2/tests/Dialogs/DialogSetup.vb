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

    Private ReadOnly waiting As New List(Of Timer)

    ''' <summary>
    ''' As TestEnv.Answer: when a window of type T opens, act on it; a dialog the act leaves
    ''' without a result is then cancelled, so a broken step fails instead of waiting. An answer
    ''' still waiting when the test ends is dropped by CloseDialogs, so it cannot take a later
    ''' test's window.
    ''' </summary>
    Public Sub Reply(Of T As Form)(act As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        waiting.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   waiting.Remove(timer)
                                   timer.Dispose()
                                   act(f)
                                   If Not f.IsDisposed AndAlso f.Modal AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                               End Sub
        timer.Start()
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

    ''' <summary>Accepts a generated cargo job of 300 lbs or more out of icao on the Available Jobs screen; returns its id.</summary>
    Public Function AcceptJobFrom(icao As String) As Integer
        ' Job sizes are drawn at random: the generation runs again until one is big enough.
        For attempt = 1 To 5
            Assert.True(NEW_Generate_Jobs())
            If CLng(PlayerScalar("SELECT COUNT(*) FROM CargoJobs WHERE JobInProgress = 0 AND JobFromICAO = '" & icao & "' AND JobWeightLbs >= 300")) > 0 Then Exit For
        Next
        Ribbon(myMainForm.btnCargoJobs)
        Dim avail = myAvailCargoJobs
        For r = 0 To avail.GridView1.RowCount - 1
            If CStr(avail.GridView1.GetRowCellValue(r, "From ICAO")) = icao AndAlso CDbl(avail.GridView1.GetRowCellValue(r, "Quantity")) >= 300 Then
                avail.GridView1.FocusedRowHandle = r
                Exit For
            End If
        Next
        Dim jobId As Integer = avail.get_job_id()
        AnswerMessageBoxes(DialogResult.Yes)
        avail.btnAccept.PerformClick()
        AnswerMessageBoxes()
        Assert.Equal(icao, CargoJob_get_StartICAO(jobId))
        Return jobId
    End Function

    ''' <summary>Answers the next airport chooser: searches for icao and takes it.</summary>
    Public Sub ChooseAirport(icao As String)
        Reply(Of frmSDAirportChooser)(Sub(f)
                                           f.txtICAO.Text = icao
                                           f.btnSearch.PerformClick()
                                           f.btnOK.PerformClick()
                                       End Sub)
    End Sub

    ''' <summary>Closes every window but the main one and hides the main one again.</summary>
    Public Sub CloseDialogs()
        AnswerMessageBoxes()
        For Each t In waiting.ToList()
            t.Dispose()
        Next
        waiting.Clear()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot myMainForm).ToList()
            f.Close()
            f.Dispose()
        Next
        If myMainForm IsNot Nothing Then myMainForm.Hide()
        Application.DoEvents()
    End Sub
End Module
