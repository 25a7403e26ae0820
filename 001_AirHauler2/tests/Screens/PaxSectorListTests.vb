Public Class PaxSectorListTests
    Inherits ScreenTest

    <Fact>
    Public Sub ASectorAddedToAnAircraftsScheduleShowsInTheRoutes()
        NewCompany()
        Dim fleetId As Integer = AddAircraft("KAWO", config:=2)
        ClickRibbon(myMainForm.btnPaxRoutes)
        Dim f = OpenScreen(Of frmPaxSectorList)()
        Assert.Equal(0, f.GridView1.RowCount)

        ' The aircraft's schedule: Add Sector (the calendar's menu) on Monday 00:00 from its
        ' location to KOLM, priced and named as offered; its crewing is left for later.
        f.cboFleet.SelectedIndex = 1
        Answer(Of frmPaxAircraft)(Sub(d)
                                      Dim menu As ContextMenuStrip = Nothing
                                      AddHandler d.SchedulerControl1.PopupMenuShowing, Sub(s, e) menu = e.Menu
                                      RightClick(d.SchedulerControl1, 50, 22)
                                      Answer(Of frmSDAirportChooser)(Sub(c)
                                                                         c.txtICAO.Text = "KOLM"
                                                                         c.btnSearch.PerformClick()
                                                                         c.btnOK.PerformClick()
                                                                     End Sub)
                                      Answer(Of frmRouteDetails)(Sub(r) r.btnOk.PerformClick())
                                      Answer(Of frmCrewing)(Sub(c) c.DialogResult = DialogResult.Cancel)
                                      AnswerMessageBoxes(DialogResult.OK)
                                      menu.Items(0).PerformClick()
                                      AnswerMessageBoxes()
                                      menu.Close()
                                      d.Close()
                                  End Sub)
        Answer(Of frm48Warn)(Sub(w) w.Close())
        f.btnAircraftSchedule.PerformClick()

        Assert.Equal(1, f.GridView1.RowCount)
        Assert.Equal(fleetId, CInt(f.GridView1.GetRowCellValue(0, "FleetId")))
        Assert.Equal("KAWO", f.GridView1.GetRowCellValue(0, "From ICAO"))
        Assert.Equal("KOLM", f.GridView1.GetRowCellValue(0, "To ICAO"))
        Assert.Equal("Mon, 00:00", f.GridView1.GetRowCellValue(0, "ETD Zulu"))
    End Sub
End Class
