Public Class AirportChooserTests
    Inherits WindowTest

    ' "Use Selected" with no airport listed (a search that finds none) does not answer OK, so
    ' the ad-hoc flight goes no further without a destination.
    <Fact>
    Public Sub AnAdHocFlightGoesNoFurtherWithoutADestination()
        NewCompany()
        ChooseFleetAircraft(AddAircraft("KAWO", 2, 2, rated:=True), New List(Of Integer))
        Answer(Of frmSDAirportChooser)(Sub(a)
                                           a.txtICAO.Text = "ZZZZ"
                                           a.btnSearch.PerformClick()
                                           a.btnOK.PerformClick()
                                       End Sub)
        Dim setupOpened As Boolean = False
        Answer(Of frmPaxAdHocSetup)(Sub(f) setupOpened = True)
        AnswerMessageBoxes(DialogResult.OK)
        ClickRibbon(myMainForm.btnPaxAdHoc)
        AnswerMessageBoxes()

        Assert.False(setupOpened)
    End Sub
End Class
