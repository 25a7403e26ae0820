''' <summary>
''' Shows one passenger mission for one fleet aircraft and estimates what flying it costs. The
''' constructor only stores the mission and fleet ids. The Load handler builds the Mission, fills
''' the route, airport, passenger and sale-window labels, then calls populate_details.
''' populate_details works out duration, fees, cabin crew and service, fuel, direct operating cost
''' and cost per seat mile into fields and labels. It reads myMission, so Load must run first;
''' changing the cabin service reruns it.
''' </summary>
Public Class frmPaxMission
    Private myMission As Mission
    Private myMissionId As Integer = 0
    Private myFleetId As Integer = 0

    Private myDistance As Integer = 0
    Private myDuration As Integer = 0
    Private myLandingTotal As Double = 0
    Private mySlotFrom As Double = 0
    Private myCabinCrew As Integer = 0
    Private myCabinCrewCost As Double = 0
    Private myCabinServiceCost As Double = 0
    Private myAvailSeatMiles As Double = 0
    Private myFuelReq As Double = 0
    Private myFuelCost As Double = 0
    Private mySlotTo As Double = 0
    Private CASM As Double = 0
    Private AvailSeatMiles As Double = 0


    Public Sub New(ByVal MissionId As Integer, ByVal fleetid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myMissionId = MissionId
        myFleetId = fleetid

    End Sub

    Private Sub frmPaxMission_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myMission = New Mission(myMissionId)

        lblFrom.Text = myMission.StartICAO
        lblTo.Text = myMission.EndICAO

        Dim myICAO As New Airport(myMission.StartICAO)
        lblFromDetail.Text = myICAO.Details

        ' This label is overwritten by populate_details, except when the distance is zero.
        Me.lblDistance.Text = AirportDistance(myMission.StartICAO, myMission.EndICAO) & " NM"

        myICAO = New Airport(myMission.EndICAO)
        lblToDetail.Text = myICAO.Details

        Dim myFleet As New FleetAircraft(myFleetId)
        lblTotalFare.Text = "of " & myFleet.TotalPax.ToString

        LabelControl24.Text = myMission.MissionPax.ToString

        lblTotalSeats.Text = FormatCurrency(myMission.Fee, 0)

        ' Get Available seat window
        Dim LocalDT As DateTime = Now.ToUniversalTime()
        ' Cuts the current UTC time back to midnight of the same day by formatting it as a date
        ' string and parsing it again, so CommodityLimit counts in minutes from midnight.
        Dim JustDate As DateTime = CDate(LocalDT.ToString("yyyy/MM/dd") & " " & "00:00:00")

        'Add the Commodity limit, which is the start boarding time
        JustDate = DateAdd(DateInterval.Minute, myMission.CommodityLimit, JustDate)

        'Now get the end of the sale date
        Dim MyEndTime As DateTime = DateAdd(DateInterval.Minute, myMission.TimeLimit, JustDate)
        ' The sale window ends TimeLimit minutes after the start of boarding, not after midnight.
        TimeEdit1.EditValue = JustDate
        TimeEdit2.EditValue = MyEndTime

        lblAircraftName.Text = myFleet.Desc

        populate_details()
    End Sub

    Sub populate_details()

        Dim myICAOfrom As String = myMission.StartICAO
        Dim myICAOto As String = myMission.EndICAO

        'Distance
        myDistance = AirportDistance(myICAOto, myICAOfrom)

        'Time
        myDuration = CInt(myDistance / fleet_Get_Cruise_Speed(myFleetId) + 0.5)
        ' Hours are rounded to a whole number before the conversion to minutes, so the duration is
        ' always a multiple of 60. For example, 400 nm at 300 kt gives 1.33 + 0.5, which CInt
        ' rounds to 2, so the duration is 120 mins.
        myDuration = CInt(Math.Round(CDec(myDuration * 60), 1))

        ' With a zero distance, every cost label keeps the value it had before.
        If myDistance = 0 Then Exit Sub

        Me.lblDistance.Text = myDistance.ToString & " nm"
        Me.lblDuration.Text = FormatNumber(myDuration, 2) & " mins"

        'Landing Fees
        myLandingTotal = fleet_get_landing_fees(myFleetId, myICAOto)
        lblLandingFees.Text = FormatCurrency(myLandingTotal, 2)

        Dim ICAO_From_MTOW As Double = Fleet_Get_MTOW(myFleetId) / 2.2 / 1000

        ' Slot fees are 30% of each airport's landing fee. Only the origin slot fee is shown, but
        ' both go into the DOC.
        mySlotFrom = fleet_get_landing_fees(myFleetId, myICAOfrom) * 0.3
        mySlotTo = fleet_get_landing_fees(myFleetId, myICAOto) * 0.3
        lblSlotFees.Text = FormatCurrency(mySlotFrom, 2)

        'Cabin service costs
        myCabinCrew = fn_cabin_crew_req(myMission.MissionPax)

        ' Crew is multiplied only when the duration is strictly over 12 hours. For example, 840
        ' mins is 14 h, and CInt(1.17) = 1, so the crew doubles.
        If myDuration / 60 / 12 > 1 Then myCabinCrew = myCabinCrew * (1 + CInt(myDuration / 60 / 12))

        Me.lblCabinCrew.Text = myCabinCrew.ToString
        myCabinCrewCost = myCabinCrew * CabinStaffCostPerHour * (myDuration / 60)

        ' Each service level is charged per passenger per flight hour. "No Service" costs nothing.
        If cboCabinService.Text = "No Service" Then
            myCabinServiceCost = 0
        ElseIf cboCabinService.Text = "Purchase Service" Then
            myCabinServiceCost = myMission.MissionPax * CabinService_Purchase_Cost_perHour * (myDuration / 60)
        ElseIf cboCabinService.Text = "Complementary Service" Then
            myCabinServiceCost = myMission.MissionPax * CabinService_Complementary_Cost_perHour * (myDuration / 60)
        ElseIf cboCabinService.Text = "Executive Service" Then
            myCabinServiceCost = myMission.MissionPax * CabinService_Executive_Cost_perHour * (myDuration / 60)
        End If

        ' Crew cost is folded in here, so the DOC counts it through the cabin service cost alone.
        myCabinServiceCost = myCabinServiceCost + myCabinCrewCost
        ' A digit count of -1 uses the regional default number of decimal places.
        Me.lblCabinService.Text = FormatCurrency(myCabinServiceCost, -1)

        'Economics
        AvailSeatMiles = myDistance * myMission.MissionPax
        ' Seat miles count booked passengers rather than the aircraft's seats. For example, 500 nm
        ' × 100 pax gives 50,000.
        lblSeatMiles.Text = AvailSeatMiles.ToString

        myFuelReq = Fleet_Get_Fuel_Required_USG(myFleetId, myDistance)
        Me.lblFuel.Text = myFuelReq.ToString & " USG"

        myFuelCost = fleet_Get_Fuel_Cost(myFleetId, myICAOto, myICAOfrom)
        Me.lblFuelCost.Text = FormatCurrency(myFuelCost, 2)

        'DOC
        Dim myDOC As Double = myFuelCost + myCabinServiceCost + mySlotFrom + mySlotTo + myLandingTotal
        lblDOC.Text = FormatCurrency(myDOC, 2)

        'CASM
        CASM = myDOC / AvailSeatMiles
        ' For example, a DOC of 10,000 over 50,000 seat miles gives 0.20 per seat mile.
        Me.lblCostPerSeatMile.Text = FormatCurrency(CASM, 2)
    End Sub

    Private Sub cboCabinService_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCabinService.SelectedIndexChanged
        ' Any change of service recomputes the whole cost breakdown.
        populate_details()
    End Sub
End Class
