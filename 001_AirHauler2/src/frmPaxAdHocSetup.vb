''' <summary>
''' Sets up a passenger flight that is flown now: an ad-hoc charter (no sector, no VA route), a
''' scheduled sector (SectorId) or a VA route (VARouteId). It offers the take-off and landing
''' times (Zulu), the flight simulator start and the ticket prices, which come from the sector or
''' VA route when one is given and default to the nominal fares for a charter. OK sells the
''' tickets with PaxOps_AdHoc_Revenue and starts a fresh myAdHocJob holding the passengers and
''' income per class; the callers then read TimeEdit1, TimeEdit2, cboFSstart, cboFrom and cboTo.
''' </summary>
Public Class frmPaxAdHocSetup

    Private myFleetId As Integer = 0
    Private myFromICAO As String = ""
    Private myToICAO As String = ""
    Private mySectorId As Integer = 0
    Private myVARouteId As Integer = 0

    Public Sub New(ByVal FleetId As Integer, ByVal FromICAO As String, ByVal SectorId As Integer, ByVal ToICAO As String, ByVal VARouteId As Integer)
        InitializeComponent()
        myFleetId = FleetId
        myFromICAO = FromICAO
        myToICAO = ToICAO
        mySectorId = SectorId
        myVARouteId = VARouteId

        ' The airports are filled here, so a caller can set cboTo before the dialog is shown.
        cboFrom.Properties.Items.Add(myFromICAO)
        cboFrom.EditValue = myFromICAO
        cboTo.Properties.Items.Add(myToICAO)
        cboTo.EditValue = myToICAO
    End Sub

    Private Sub frmPaxAdHocSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim myFleet As New FleetAircraft(myFleetId)
        lblAircraft.Text = myFleet.Desc & ", " & myFleet.FlightSimType
        lblEcon.Text = "Economy (" & myFleet.SeatClass4.ToString & " seats):"
        lblPrem.Text = "Premium Economy (" & myFleet.SeatClass3.ToString & " seats):"
        lblBus.Text = "Business (" & myFleet.SeatClass2.ToString & " seats):"
        lblFirst.Text = "First (" & myFleet.SeatClass1.ToString & " seats):"

        Dim myNow As Date = Now.ToUniversalTime
        Dim myDepart As Date = New Date(myNow.Year, myNow.Month, myNow.Day, myNow.Hour, myNow.Minute, 0)
        Dim myDuration As Integer = 0

        If mySectorId > 0 Then
            ' A sector departs today at its scheduled time of day and keeps its prices.
            Dim mySector As New clsSector(mySectorId)
            myDepart = myDepart.Date.AddMinutes(mySector.DepartMins Mod 1440)
            myDuration = mySector.ArrivalMins - mySector.DepartMins
            set_prices(mySector.PriceEcon, mySector.PricePrem, mySector.PriceBus, mySector.PriceFirst, True)
        ElseIf myVARouteId > 0 Then
            ' A VA route's time and prices are set by the VA.
            Dim myRoute As New VARoute(myVARouteId)
            myDepart = myDepart.Date.AddMinutes(myRoute.DepartMins Mod 1440)
            myDuration = myRoute.DurationMins
            set_prices(myRoute.Economy, myRoute.Premium, myRoute.Business, myRoute.First, True)
        Else
            ' A charter leaves now; its nominal fares are the distance-based fares of the route
            ' pricing (process_route_sector) with the company's class multipliers.
            myDuration = myFleet.getFlightDuration_Mins(myFromICAO, myToICAO, 1)
            Dim myNominal As Double = AirportDistance(myFromICAO, myToICAO) * nominalPriceMultiplier
            set_prices(Math.Round(myNominal * PricingEconomyRatio, 0), Math.Round(myNominal * PricingPremiumRatio, 0),
                       Math.Round(myNominal * PricingBusinessRatio, 0), Math.Round(myNominal * PricingFirstRatio, 0), False)
        End If

        TimeEdit1.EditValue = myDepart
        TimeEdit2.EditValue = myDepart.AddMinutes(myDuration)
        cboFSstart.EditValue = "15 Minutes before TO"
    End Sub

    Sub set_prices(ByVal Econ As Double, ByVal Prem As Double, ByVal Bus As Double, ByVal First As Double, ByVal isFixed As Boolean)
        spinEcon.EditValue = Econ
        spinPrem.EditValue = Prem
        spinBus.EditValue = Bus
        spinFirst.EditValue = First
        spinEcon.Properties.ReadOnly = isFixed
        spinPrem.Properties.ReadOnly = isFixed
        spinBus.Properties.ReadOnly = isFixed
        spinFirst.Properties.ReadOnly = isFixed
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim myDepart As Date = CDate(TimeEdit1.EditValue)
        Dim myArrive As Date = CDate(TimeEdit2.EditValue)
        If myArrive <= myDepart Then
            XtraMessageBox.Show("The arrival time must be after the departure time!", "Check times", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim myFrom As String = cboFrom.EditValue.ToString
        Dim myTo As String = cboTo.EditValue.ToString
        If myFrom = "" Or myTo = "" Or myFrom = myTo Then
            XtraMessageBox.Show("Please choose two different airports!", "Check airports", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Day 1 is Monday through 7 for Sunday, as PaxOps_Base_Utilisation counts them.
        Dim mySales As Array = PaxOps_AdHoc_Revenue(myFrom, myTo, myFleetId, Weekday(myDepart, FirstDayOfWeek.Monday), myDepart,
                                                    spinEcon.Value, spinPrem.Value, spinBus.Value, spinFirst.Value)

        If XtraMessageBox.Show("Ticket Sales: " & mySales(4) & " passengers, " & FormatCurrency(mySales(5), 2) & vbNewLine & vbNewLine & "Fly this flight?",
                               "Ticket Sales", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' Result layout: 0 to 3 income economy, premium, business, first; 4 passengers; 5 income;
        ' 6 to 9 passengers per class in the same order.
        myAdHocJob = New AdHocJob
        myAdHocJob.IncomeEco = mySales(0)
        myAdHocJob.IncomePrem = mySales(1)
        myAdHocJob.IncomeBus = mySales(2)
        myAdHocJob.IncomeFirst = mySales(3)
        myAdHocJob.TotalPax = mySales(4)
        myAdHocJob.TotalIncome = mySales(5)
        myAdHocJob.UsedEco = mySales(6)
        myAdHocJob.UsedPrem = mySales(7)
        myAdHocJob.UsedBus = mySales(8)
        myAdHocJob.UsedFirst = mySales(9)

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
