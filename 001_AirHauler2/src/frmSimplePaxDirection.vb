''' <summary>
''' Sets up a flight on a passenger route: the direction, the take-off time and when the flight
''' simulator starts. CheckEdit1 ticked flies the route from RouteFromICAO to RouteToICAO, unticked
''' the return leg. The caller joins TimeEdit1's clock time to today's date and reads the minutes
''' from the first word of cboFSstart. Cancel abandons the flight.
''' </summary>
Public Class frmSimplePaxDirection

    Private myFromICAO As String = ""
    Private myToICAO As String = ""

    Public Sub New(ByVal FromICAO As String, ByVal ToICAO As String)
        InitializeComponent()
        myFromICAO = FromICAO
        myToICAO = ToICAO
    End Sub

    Private Sub frmSimplePaxDirection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckEdit1.Properties.Caption = "Fly " & myFromICAO & " to " & myToICAO & "  (untick to fly " & myToICAO & " to " & myFromICAO & ")"
        TimeEdit1.EditValue = Now
        cboFSstart.EditValue = "15 Minutes before TO"
    End Sub

End Class
