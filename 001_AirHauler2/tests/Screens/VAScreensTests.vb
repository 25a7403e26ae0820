''' <summary>
''' The VA screens, against the online-service stand-in with Ann Air: ann (the player, its admin)
''' and bob.
''' </summary>
Public Class VAScreensTests
    Inherits WindowTest

    Private Function AnnAir(ParamArray more() As KeyValuePair(Of String, String())) As OnlineServiceStandIn
        NewCompany()
        Dim va As New OnlineServiceStandIn(AnnAirWithBobSeed(more))
        SignIn(1, "ann", 1)
        Return va
    End Function

    <Fact>
    Public Sub TheVAsPilotsAreListedAndAPilotsRankEditedInTheDetailsIsSaved()
        Using AnnAir()
            Dim f = OpenFromRibbon(Of frmVAPilots)(myMainForm.btnVAPilots)
            ' The names are read in grid row order. Only a sorted copy is compared, so the grid's
            ' own order does not matter, and names keeps the row indexes used below.
            Dim names = Enumerable.Range(0, f.GridView1.RowCount).Select(Function(r) CStr(f.GridView1.GetRowCellValue(r, "Name"))).ToList()
            Assert.Equal({"ann", "bob"}, names.OrderBy(Function(x) x).ToArray())

            f.GridView1.FocusedRowHandle = names.IndexOf("bob")
            ' This is registered before the click because the details dialog is modal and opens
            ' from it. If the act leaves the dialog open without a result, Answer cancels it.
            Answer(Of frmPilotDetails)(Sub(d)
                                           d.txtRank.Text = "Captain"
                                           d.SimpleButton2.PerformClick()
                                       End Sub)
            ClickItem(f.BarButtonItem2)

            ' The row is looked up by name again instead of reusing the earlier index, so the test
            ' still holds if the list comes back in another order.
            Dim row As Integer = Enumerable.Range(0, f.GridView1.RowCount).First(Function(r) CStr(f.GridView1.GetRowCellValue(r, "Name")) = "bob")
            Assert.Equal("Captain", f.GridView1.GetRowCellValue(row, "Rank"))
        End Using
    End Sub

    <Fact>
    Public Sub TheVAsPassengerRoutesAreListed()
        Using AnnAir(SeedTable("pax", "1;1;1;ann;KAWO;KOLM;Scheduled;120;20;10;5;Mon;0;False;;;Standard;87;45;600;AAX101"))
            Dim f = OpenFromRibbon(Of frmVAPax)(myMainForm.btnVAPax)
            Assert.Equal(1, f.GridView1.RowCount)
            Assert.Equal("AAX101", f.GridView1.GetRowCellValue(0, "Flight No"))
            Assert.Equal("KAWO", f.GridView1.GetRowCellValue(0, "From ICAO"))
            Assert.Equal("KOLM", f.GridView1.GetRowCellValue(0, "To ICAO"))
            ' Only the time of day is compared, in the current culture's short format on both
            ' sides.
            Assert.Equal(New Date(2014, 12, 1, 10, 0, 0).ToShortTimeString, f.GridView1.GetRowCellValue(0, "Departs"))
            ' The seat count comes back as the text "120", not a number.
            Assert.Equal("120", f.GridView1.GetRowCellValue(0, "Economy"))
        End Using
    End Sub

    <Fact>
    Public Sub AMessageSentInTheVAChatShowsAfterTheOthers()
        Using AnnAir(SeedTable("chat", "1;1;2026-01-01 10:00;bob;Anyone flying tonight?"))
            Dim f = OpenFromRibbon(Of VAChat)(myMainForm.btnVAChat)
            Assert.Equal(1, f.GridView1.RowCount)

            f.txtMessage.Text = "KAWO to KOLM at 20:00"
            ' The grid is expected to hold the reply at once, with no pumping in between.
            f.btnSend.PerformClick()

            Assert.Equal(2, f.GridView1.RowCount)
            ' The new message is at row 1, after bob's seeded one, and carries the signed-in
            ' pilot's name.
            Assert.Equal("ann", f.GridView1.GetRowCellValue(1, "Pilot"))
            Assert.Equal("KAWO to KOLM at 20:00", f.GridView1.GetRowCellValue(1, "Message"))
            Assert.Equal("", f.txtMessage.Text)
        End Using
    End Sub
End Class
