''' <summary>
''' Serves two METAR files from a local WebServer rooted in a www folder beside the player database,
''' and checks how METAR splits them: a time-stamped EGLL report and a bare KGEG line. KAWO is left
''' without a file.
''' </summary>
Public Class MetarTests
    ' METAR: the live report for an airport is read from the program's web files and split into
    ' the groups the trackers hand to the simulator; a station without a report gives none.
    <Fact>
    Public Sub AStationsReportIsSplitIntoItsGroups()
        NewCompany("Test Air", "KAWO")
        Dim root As String = Path.Combine(Path.GetDirectoryName(playerDBPath), "www")
        Directory.CreateDirectory(Path.Combine(root, "metar"))
        ' The EGLL file starts with a time-stamp line and ends in LF, while the KGEG file is the
        ' report alone ending in CRLF, so both shapes get read.
        File.WriteAllText(Path.Combine(root, "metar", "EGLL.txt"), "2024/05/12 18:50" & vbLf &
            "METAR EGLL 121850Z AUTO 24015G27KT 210V280 9999 4000SW R27L/P1500 -SHRA BR FEW012 BKN025CB M02/M05 Q1008 TEMPO 3000 RA" & vbLf)
        File.WriteAllText(Path.Combine(root, "metar", "KGEG.txt"), "KGEG 121853Z 02012KT 1 1/2SM OVC025 08/05 A2989 RMK AO2" & vbCrLf)

        Dim port As Integer = FreePort()
        Dim server As New WebServer With {.VirtualRoot = root, .Port = port}
        server.StartWebServer()
        Dim before As String = AH2WebURL
        ' METAR fetches go through AH2WebURL, so it is pointed at the local server here; Finally
        ' puts it back for the tests that follow.
        AH2WebURL = "http://127.0.0.1:" & port & "/"
        Try
            ' Lower-case input comes back as EGLL. The runway range R27L/P1500 and the TEMPO trend
            ' land in none of the asserted groups.
            Dim heathrow As New METAR("egll")
            Assert.Equal("EGLL", heathrow.ICAO)
            Assert.StartsWith("METAR EGLL 121850Z", heathrow.RawMetar)
            Assert.Equal("24015G27KT 210V280", heathrow.Wind)
            Assert.Equal("9999 4000SW", heathrow.Vis)
            Assert.Equal("-SHRA BR", heathrow.Weather)
            Assert.Equal("FEW012 BKN025CB", heathrow.Clouds)
            Assert.Equal("M02/M05", heathrow.Temp)
            Assert.Equal("Q1008", heathrow.Alt)

            Dim spokane As New METAR("KGEG")
            ' The fractional visibility stays one group, and a report with no weather group gives
            ' an empty Weather.
            Assert.Equal("1 1/2SM", spokane.Vis)
            Assert.Equal("", spokane.Weather)
            Assert.Equal("A2989", spokane.Alt)

            ' There is no file for KAWO, so its RawMetar is empty.
            Assert.Equal("", New METAR("KAWO").RawMetar)
        Finally
            AH2WebURL = before
        End Try
    End Sub
End Class
