''' <summary>The VA screens, against the online-service stand-in with a VA of two pilots.</summary>
Public Class VAScreensTests
    Inherits ScreenTest

    Private Sub NewVACompany(Optional more As Dictionary(Of String, String()) = Nothing)
        NewCompany()
        Dim seed As New Dictionary(Of String, String()) From {
            {"users", {"7;capt;capt@va.test;secret;KAWO;Captain;5", "8;jo;jo@va.test;pw2;KOLM;First Officer;2"}},
            {"companies", {"3;Cascade VA;100000;capt;7;KAWO;1234;;0;0;0;0;None;0;;0;True"}},
            {"pilots", {"7;capt;Captain;10;5;20000;300;2026-01-01 10:00;;True;True;True;0;2025-01-01;True;True;True;True;True;True;True;True;True;True;3;0",
                        "8;jo;First Officer;2;1;500;20;2026-01-02 10:00;;False;False;False;0;2025-06-01;False;False;False;False;False;False;False;False;False;False;3;0"}}}
        If more IsNot Nothing Then
            For Each t In more
                seed(t.Key) = t.Value
            Next
        End If
        StartOnlineService(seed)
        JoinVA(7, "capt", "capt@va.test", "secret")
    End Sub

    <Fact>
    Public Sub TheVAsPilotsAreListedAndAPilotsRankEditedInTheDetailsIsSaved()
        NewVACompany()
        ClickRibbon(myMainForm.btnVAPilots)
        Dim f = OpenScreen(Of frmVAPilots)()
        Dim names = Enumerable.Range(0, f.GridView1.RowCount).Select(Function(r) CStr(f.GridView1.GetRowCellValue(r, "Name"))).ToList()
        Assert.Equal({"capt", "jo"}, names.OrderBy(Function(x) x).ToArray())

        f.GridView1.FocusedRowHandle = names.IndexOf("jo")
        Answer(Of frmPilotDetails)(Sub(d)
                                       d.txtRank.Text = "Captain"
                                       d.SimpleButton2.PerformClick()
                                   End Sub)
        ClickBarItem(f.BarButtonItem2)

        Dim row As Integer = Enumerable.Range(0, f.GridView1.RowCount).First(Function(r) CStr(f.GridView1.GetRowCellValue(r, "Name")) = "jo")
        Assert.Equal("Captain", f.GridView1.GetRowCellValue(row, "Rank"))
    End Sub

    <Fact>
    Public Sub TheVAsPassengerRoutesAreListed()
        NewVACompany(New Dictionary(Of String, String()) From {
            {"pax", {"1;3;7;capt;KAWO;KOLM;Scheduled;120;20;10;5;Mon;0;False;;;Standard;87;45;600;CVA101"}}})
        ClickRibbon(myMainForm.btnVAPax)
        Dim f = OpenScreen(Of frmVAPax)()
        Assert.Equal(1, f.GridView1.RowCount)
        Assert.Equal("CVA101", f.GridView1.GetRowCellValue(0, "Flight No"))
        Assert.Equal("KAWO", f.GridView1.GetRowCellValue(0, "From ICAO"))
        Assert.Equal("KOLM", f.GridView1.GetRowCellValue(0, "To ICAO"))
        Assert.Equal(New Date(2014, 12, 1, 10, 0, 0).ToShortTimeString, f.GridView1.GetRowCellValue(0, "Departs"))
        Assert.Equal("120", f.GridView1.GetRowCellValue(0, "Economy"))
    End Sub

    <Fact>
    Public Sub AMessageSentInTheVAChatShowsAfterTheOthers()
        NewVACompany(New Dictionary(Of String, String()) From {
            {"chat", {"1;3;2026-01-01 10:00;jo;Anyone flying tonight?"}}})
        ClickRibbon(myMainForm.btnVAChat)
        Dim f = OpenScreen(Of VAChat)()
        Assert.Equal(1, f.GridView1.RowCount)

        f.txtMessage.Text = "KAWO to KOLM at 20:00"
        f.btnSend.PerformClick()

        Assert.Equal(2, f.GridView1.RowCount)
        Assert.Equal("capt", f.GridView1.GetRowCellValue(1, "Pilot"))
        Assert.Equal("KAWO to KOLM at 20:00", f.GridView1.GetRowCellValue(1, "Message"))
        Assert.Equal("", f.txtMessage.Text)
    End Sub
End Class
