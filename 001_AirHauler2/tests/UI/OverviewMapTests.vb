Public Class OverviewMapTests
    <Fact>
    Public Sub ClickingAnAirportMarkerSelectsThatAirport()
        NewCompany("Test Air", "KAWO")
        ShowMainBehindLicence().mnu_do_overview_map()
        Dim overview = myOverview
        Try
            ' Draw Airports adds the static data's airports in view around the first base.
            overview.chkDrawAirports.Checked = True
            Dim map = overview.myMap
            Dim marker = map.Overlays(0).Markers.First(Function(m) m.Tag = "@KPAE")
            Dim at = map.FromLatLngToLocal(marker.Position)
            Dim args As New MouseEventArgs(MouseButtons.Left, 1, CInt(at.X), CInt(at.Y), 0)
            For Each name In {"OnMouseDown", "OnMouseUp"}
                GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(map, {args})
            Next
            Assert.Equal("KPAE", overview.lblICAO.Text)
            Assert.StartsWith("KPAE, Snohomish County", overview.lblAirportText.Text)
        Finally
            CloseMainWindow()
        End Try
    End Sub
End Class
