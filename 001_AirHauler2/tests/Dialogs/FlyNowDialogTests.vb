''' <summary>
''' Issue 20: a cargo job flown from Fly Now on the Accepted Jobs screen (do_fly_now) through the
''' dialogs it asks in turn (fleet chooser, cargo loading, flight plan, networked-mode set-up) to
''' the flight tracker, with the simulator stand-in running.
''' </summary>
Public Class FlyNowDialogTests
    Implements IDisposable

    Private ReadOnly simDir As String = Path.Combine(Path.GetTempPath(), "ah2sim-" & Guid.NewGuid().ToString("N"))

    <Fact>
    Public Sub AnAcceptedCargoJobIsFlownThroughTheDialogsToTheTracker()
        NewCompany()
        Dim fleetId = RatedAircraft("KAWO")
        ' It has stood at KAWO before (a last position), so no gate is drawn for it at random.
        Dim parked As New FleetAircraft(fleetId) With {.Lat = 48.1607, .Lon = -122.159}
        parked.Save()
        Dim unrated = New Aircraft(2).Add_to_Fleet("KAWO", 0, Now, 1, 0, False, False)

        ' The simulator runs on another machine (networked mode), its folder set in Options.
        Directory.CreateDirectory(simDir)
        Reply(Of frmOptionsForm)(Sub(o)
                                      o.txtFSPath.Text = simDir
                                      o.chkWideFS.Checked = True
                                      o.SimpleButton1.PerformClick()
                                  End Sub)
        myMainForm.mnu_do_options_options()
        Dim state = Path.Combine(simDir, "sim.txt")
        File.WriteAllLines(state, {"PLANE LATITUDE = 48.1607", "PLANE LONGITUDE = -122.159", "SIM ON GROUND = 1"})
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", state)

        Dim jobId As Integer = AcceptJobFrom("KAWO")
        Dim toICAO As String = CargoJob_get_EndICAO(jobId)

        Ribbon(myMainForm.btnAcceptedCargoJobs)
        For r = 0 To myCargoJobs.GridView1.RowCount - 1
            If CInt(myCargoJobs.GridView1.GetRowCellValue(r, "JobId")) = jobId Then myCargoJobs.GridView1.FocusedRowHandle = r
        Next

        Dim offered As New List(Of Integer)
        Reply(Of frmSDFleetChooser2)(Sub(c)
                                          For r = 0 To c.GridView1.RowCount - 1
                                              offered.Add(CInt(c.GridView1.GetRowCellValue(r, "ID")))
                                              If offered.Last() = fleetId Then c.GridView1.FocusedRowHandle = r
                                          Next
                                          c.SimpleButton1.PerformClick()
                                      End Sub)
        Reply(Of CargoLoading)(Sub(l)
                                    l.ListBoxControl1.SelectedIndex = 0
                                    Reply(Of frmSDQuantity)(Sub(q)
                                                                 q.track1.Value = 300
                                                                 q.DialogResult = DialogResult.OK
                                                             End Sub)
                                    l.SimpleButton3.PerformClick()
                                    l.SimpleButton4.PerformClick()
                                End Sub)
        Reply(Of frmPlanFlight)(Sub(p)
                                     p.txtWaypoint.Text = "PAE"
                                     p.btnAdd.PerformClick()
                                     p.cboGate.SelectedIndex = 2
                                     p.btnOK.PerformClick()
                                 End Sub)
        Dim setUp As String = Nothing
        Reply(Of NetworkModeDialog)(Sub(n)
                                         setUp = n.txtDep.Text & " " & n.txtArr.Text & " " & n.txtPayload.Text
                                         n.SimpleButton1.PerformClick()
                                     End Sub)
        Dim tracked As String = Nothing
        Reply(Of frmFlightTrackerSimConnect)(Sub(t)
                                                  ' It connects to the simulator on its connect timer.
                                                  Dim until = Now.AddSeconds(10)
                                                  Do While t.lblMon.Text <> "Connected!" AndAlso Now < until
                                                      PumpFor(100)
                                                  Loop
                                                  Screenshot(t, "flynow-tracker.png")
                                                  tracked = t.lblFrom.Text & " " & t.lblTo.Text & " " & t.lblMon.Text
                                                  t.Close()
                                              End Sub)
        myCargoJobs.btnFlyNow.PerformClick()

        Assert.Equal({fleetId}, offered.ToArray())
        Assert.Equal(300.0, CDbl(PlayerScalar("SELECT SUM(FleetCargoQuantity) FROM FleetCargo WHERE FleetCargoFleetId = " & fleetId & " AND FleetCargoJobId = " & jobId)))
        Assert.StartsWith("KAWO " & toICAO & " 470 Lbs", setUp)
        Dim plan = File.ReadAllText(Path.Combine(simDir, "AH2.pln"))
        Assert.Contains("<DeparturePosition>PARKING 3</DeparturePosition>", plan)
        Assert.Contains("PAE", plan)
        Assert.Equal("KAWO " & toICAO & " Connected!", tracked)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("SIMCONNECT_STATE_FILE", Nothing)
        CloseDialogs()
    End Sub
End Class
