''' <summary>
''' Shows a scheduled passenger sector and sets its flight number (SectorIdent) and its ticket
''' prices per class, which the sector's flights sell at. A new sector gets the airline id and its
''' sector id, as schema_set_Sector_ident builds them, and the nominal fares for its distance. OK
''' saves both; on anything else the add-sector callers delete the new sector again.
''' Every caller passes False, 0, 0 for the last three arguments, so nothing here depends on them.
''' </summary>
Public Class frmRouteDetails

    Private mySectorId As Integer = 0
    Private mySector As clsSector

    Public Sub New(ByVal SectorId As Integer, ByVal Flag As Boolean, ByVal Value1 As Integer, ByVal Value2 As Integer)
        InitializeComponent()
        mySectorId = SectorId
    End Sub

    Private Sub frmRouteDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mySector = New clsSector(mySectorId)

        Dim myFAirport As New Airport(mySector.FromICAO)
        lblFrom.Text = myFAirport.ICAO & ", " & myFAirport.Name & ", " & myFAirport.City
        Dim myTAirport As New Airport(mySector.ToICAO)
        lblTo.Text = myTAirport.ICAO & ", " & myTAirport.Name & ", " & myTAirport.City
        lblDistance.Text = AirportDistance(mySector.FromICAO, mySector.ToICAO) & " NM"
        lblDuration.Text = (mySector.ArrivalMins - mySector.DepartMins) & " mins"

        ' Sector minutes count from Monday 01-DEC-2014 00:00, as frmPaxAircraft shows them.
        Dim myWeekStart As New Date(2014, 12, 1)
        Dim myDepart As Date = myWeekStart.AddMinutes(mySector.DepartMins)
        lblDeparture.Text = WeekdayName(Weekday(myDepart)) & ", " & myDepart.ToString("HH:mm") & " Z"
        Dim myArrive As Date = myWeekStart.AddMinutes(mySector.ArrivalMins)
        lblArrival.Text = WeekdayName(Weekday(myArrive)) & ", " & myArrive.ToString("HH:mm") & " Z"

        Dim myAircraft As New FleetAircraft(mySector.FleetId)
        lblAircraft.Text = myAircraft.Desc & ", " & myAircraft.FlightSimType

        If mySector.Ident = "" Then
            Dim myCo As New clsCompany
            txtIdent.Text = myCo.AirlineID & mySector.ID.ToString.PadLeft(4, "0"c)
        Else
            txtIdent.Text = mySector.Ident
        End If

        If mySector.PriceEcon + mySector.PricePrem + mySector.PriceBus + mySector.PriceFirst = 0 Then
            ' The nominal fares of the route pricing (process_route_sector) with the company's
            ' class multipliers.
            Dim myNominal As Double = AirportDistance(mySector.FromICAO, mySector.ToICAO) * nominalPriceMultiplier
            spinEcon.EditValue = Math.Round(myNominal * PricingEconomyRatio, 0)
            spinPrem.EditValue = Math.Round(myNominal * PricingPremiumRatio, 0)
            spinBus.EditValue = Math.Round(myNominal * PricingBusinessRatio, 0)
            spinFirst.EditValue = Math.Round(myNominal * PricingFirstRatio, 0)
        Else
            spinEcon.EditValue = mySector.PriceEcon
            spinPrem.EditValue = mySector.PricePrem
            spinBus.EditValue = mySector.PriceBus
            spinFirst.EditValue = mySector.PriceFirst
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        mySector.Ident = Trim(txtIdent.Text)
        mySector.Save()

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Sector SET SectorPriceEcon = @econ, SectorPricePrem = @prem, SectorPriceBus = @bus, SectorPriceFirst = @first WHERE SectorId = @id", myConn)
        myCmd.Parameters.AddWithValue("@econ", CDbl(spinEcon.Value))
        myCmd.Parameters.AddWithValue("@prem", CDbl(spinPrem.Value))
        myCmd.Parameters.AddWithValue("@bus", CDbl(spinBus.Value))
        myCmd.Parameters.AddWithValue("@first", CDbl(spinFirst.Value))
        myCmd.Parameters.AddWithValue("@id", mySector.ID)
        myCmd.ExecuteNonQuery()
        myConn.Close()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
