Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Module Module_PaxOps

    ''' <summary>
    ''' Writes one RouteRes row per scheduled sector for each day from the day after
    ''' RouteLastProcess up to today.
    ''' </summary>
    Function process_route(ByVal RouteId As Integer) As Boolean

        Dim LastProcess As DateTime

        'open connection
        Using mycon As New SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        Dim cmd As New SQLiteCommand("SELECT RouteLastProcess FROM Route WHERE RouteId = " & RouteId.ToString, mycon)
        Dim LP As Object = cmd.ExecuteScalar

        'close connection
        mycon.Close()

        ' A route never processed is taken as processed up to the day before yesterday, so it
        ' starts from yesterday, the last whole day.
        If IsDBNull(LP) Then
            LastProcess = Now.Date.AddDays(-2)
        Else
            LastProcess = CType(LP, Date)
        End If

        'check if Lastprocess equals today's date or above; if so, exit function
        Dim myStart As Date = LastProcess.Date
        Dim noNewBookingsBeyond As Date = Now.Date
        ' Returns False when the route was already processed today or its last process date lies
        ' in the future. True means a processing pass ran.
        If myStart = noNewBookingsBeyond Then
            Return False
        End If
        If LastProcess > Now Then
            Return False
        End If

        'add 1 day to lastprocess to ensure bookings don't commence on day processing takes place
        LastProcess = LastProcess.AddDays(1)

        'establish the day of the week on which the route should commence
        Dim CommDayId As Integer = 0

        ' Route sectors number days 1 = Monday to 7 = Sunday, while .NET's DayOfWeek has Sunday =
        ' 0, so Sunday must map to 7.
        Select Case LastProcess.DayOfWeek
            Case DayOfWeek.Monday
                CommDayId = 1
            Case DayOfWeek.Tuesday
                CommDayId = 2
            Case DayOfWeek.Wednesday
                CommDayId = 3
            Case DayOfWeek.Thursday
                CommDayId = 4
            Case DayOfWeek.Friday
                CommDayId = 5
            Case DayOfWeek.Saturday
                CommDayId = 6
            Case DayOfWeek.Sunday
                CommDayId = 7
        End Select

        'establish whether lastprocess is in the past, if so, number of days
        Dim Days As Integer = DateDiff(DateInterval.Day, LastProcess.Date, Now.ToUniversalTime.Date)
        MsgBox("Days: " & Days.ToString)

        'establish the from and to catchment populations
        Dim FromCatchment, ToCatchment As Double
        Dim FromICAO As String = ""

        mycon.Open()
        Dim cmdr As New SQLiteCommand("SELECT * FROM Route WHERE RouteId = " & RouteId.ToString, mycon)
        Dim drr As SQLiteDataReader
        drr = cmdr.ExecuteReader
        drr.Read()
        FromCatchment = fn_get_catchment_for_ICAO(drr("RouteFromICAO"))
        ToCatchment = fn_get_catchment_for_ICAO(drr("RouteToICAO"))

        FromICAO = drr("RouteFromICAO")

        Dim myDistance, myDuration As Double

        myDistance = drr("RouteDistance")
        myDuration = drr("RouteDuration")


        'these are revenue prices
        Dim priceEcon, priceBus, priceFirst, pricePrem As Double
        priceEcon = drr("RoutePriceEcon")
        pricePrem = drr("RoutePricePrem")
        priceBus = drr("RoutePriceBus")
        priceFirst = drr("RoutePriceFirst")

        'these are the totals for each sector
        Dim RouteRevenueTotal, RouteLoadFactor As Double
        RouteRevenueTotal = 0
        RouteLoadFactor = 0



        Dim RouteTotalSeats As Double = drr("RouteSeatsEcon") + drr("RouteSeatsPrem") + drr("RouteSeatsBus") + drr("RouteSeatsFirst")

        'end route global stuff (read only from RouteDBase



        'process each day from lastprocess to, but not including, today

        Dim processingDate As DateTime = LastProcess
        Dim newDateOK As Boolean = True
        Dim daynumber As Integer = 0

        Dim NumSeats As Integer = 0
        Dim LoadFactor(4) As Double

        'how do we know the number of seats?
        'from routes in the route dbase, we select sectors afresh for each booking, 
        'using FromCatchment, ToCatchment and departure day:
        'offer each of the possible sectors
        'book each of these offers in as a route sector
        'enter bookings in a routeres table

        'the routeres command uses the connection opened above
        Dim mycommd As SQLiteCommand
        mycommd = New SQLiteCommand("SELECT * FROM RouteRes", mycon)
        ' These parameters are set by index below (0 = date through 5 = fleet), so their order
        ' here must not change.
        mycommd.Parameters.Add("@mydate", DbType.DateTime)
        mycommd.Parameters.Add("@myflight", DbType.String)
        mycommd.Parameters.Add("@myfrom", DbType.String)
        mycommd.Parameters.Add("@myto", DbType.String)
        mycommd.Parameters.Add("@myaircraft", DbType.String)
        mycommd.Parameters.Add("@myfleet", DbType.String)

        'for each day up to but not today
        Do While processingDate.Date.ToUniversalTime <> Now.Date.ToUniversalTime
            For daynumber = 1 To 7
                If processingDate.Date.ToUniversalTime = Now.Date.ToUniversalTime Then Exit For

                'if this is the first day, start at the commencement day
                If newDateOK = True Then


                    ' Only the first pass jumps to the commencement weekday. Later weeks start
                    ' again at Monday (1).
                    daynumber = CommDayId
                    newDateOK = False
                End If

                'go through each sector of the route
                Dim ThisCatchment As Double
                Dim ThisICAO As String
                Dim thatCatchment As Double
                Dim ThatICAO As String
                ' Sectors are read in departure order, so rows for a day are written in that
                ' order.
                cmd.CommandText = "SELECT * FROM RouteSector WHERE RouteSectorRoute = " & RouteId.ToString & " AND RouteSectorDay = " & daynumber.ToString & " ORDER BY RouteSectorDeparture ASC"

                Dim DrSector As SQLiteDataReader

                DrSector = cmd.ExecuteReader

                'for each sector of the route on this day, generate the bookings
                Do While DrSector.Read
                    ThisICAO = DrSector("RouteSectorFromICAO")
                    ThatICAO = DrSector("RouteSectorToICAO")

                    ' A sector leaving the route's origin uses the origin catchment as its own.
                    ' Any other sector is treated as the return leg, so the catchments swap.
                    If ThisICAO = FromICAO Then
                        ThisCatchment = FromCatchment
                        thatCatchment = ToCatchment
                    Else
                        ThisCatchment = ToCatchment
                        thatCatchment = FromCatchment
                    End If

                    LoadFactor = process_route_sector(ThisCatchment, thatCatchment, _
                                                ThisICAO, _
                                                thatCatchment, _
                                                 myDistance, _
                                                 myDuration, _
                                                 priceEcon, pricePrem, _
                                                 priceBus, priceFirst, _
                                                 DrSector("RouteSectorDeparture"),
                                                 DrSector("RouteSectorDay"))


                    'reset day's counters
                    RouteLoadFactor = 0
                    NumSeats = 0
                    RouteRevenueTotal = 0
                    Dim priceGrossEcon, priceGrossPrem, priceGrossBus, priceGrossFirst As Double
                    Dim seatsEcon, seatsprem, seatsbus, seatsfirst As Integer
                    seatsEcon = 0
                    seatsprem = 0
                    seatsbus = 0
                    seatsfirst = 0
                    priceGrossEcon = 0
                    priceGrossPrem = 0
                    priceGrossBus = 0
                    priceGrossFirst = 0
                    'generate a booking on this sector
                    'pass in the proportions of each class offered
                    If drr("RouteSeatsEcon") > 0 Then

                        'work out number of seats econ accepting a booking
                        seatsEcon = CInt((drr("RouteSeatsEcon") / 100) * LoadFactor(0))
                        If seatsEcon < 0 Then seatsEcon = 0
                        If seatsEcon > drr("RouteSeatsEcon") Then seatsEcon = drr("RouteSeatsEcon")
                        'calculate gross:
                        priceGrossEcon = seatsEcon * priceEcon
                    End If


                    If drr("RouteSeatsPrem") > 0 Then

                        'work out number of seats prem accepting a booking
                        seatsprem = CInt((drr("RouteSeatsPrem") / 100) * LoadFactor(1))
                        If seatsprem < 0 Then seatsprem = 0
                        If seatsprem > drr("RouteSeatsPrem") Then seatsprem = drr("RouteSeatsPrem")
                        'calculate gross:
                        priceGrossPrem = seatsprem * pricePrem
                    End If


                    If drr("RouteSeatsBus") > 0 Then

                        'work out number of seats bus accepting a booking
                        seatsbus = CInt((drr("RouteSeatsBus") / 100) * LoadFactor(2))
                        If seatsbus < 0 Then seatsbus = 0
                        If seatsbus > drr("RouteSeatsBus") Then seatsbus = drr("RouteSeatsBus")
                        'calculate gross:
                        priceGrossBus = seatsbus * priceBus
                    End If


                    If drr("RouteSeatsFirst") > 0 Then

                        'work out number of seats first accepting a booking
                        seatsfirst = CInt((drr("RouteSeatsFirst") / 100) * LoadFactor(3))
                        If seatsfirst < 0 Then seatsfirst = 0
                        If seatsfirst > drr("RouteSeatsFirst") Then seatsfirst = drr("RouteSeatsFirst")
                        'calculate gross:
                        priceGrossFirst = seatsfirst * priceFirst
                    End If


                    'calculate total seats sold for sector
                    NumSeats = seatsEcon + seatsprem + seatsbus + seatsfirst
                    RouteRevenueTotal = priceGrossEcon + priceGrossPrem + priceGrossBus + priceGrossFirst
                    ' This is a fraction of all seats on the route, not a percentage. For example,
                    ' 95 sold of 180 gives 0.528. With zero total seats, the Double division gives
                    ' NaN rather than an error.
                    RouteLoadFactor = NumSeats / RouteTotalSeats

                    'record the booking in route res

                    'count total seats calc against routeseatstotal (capacity on route leg)
                    Dim cmstr As String = "INSERT INTO RouteRes (RouteResRoute,RouteResFlightNumber,RouteResFrom, RouteResTo, RouteResAircraft,RouteResFleet, RouteResETD, RouteResSeatsTotal, RouteResSeatsEcon, RouteResSeatsPrem, RouteResSeatsBus, RouteResSeatsFirst, RouteResEcon,RouteResPrem,RouteResBus,RouteResFirst,RouteResTicketsTotal, RouteResEconRevenue, RouteResPremRevenue,RouteResBusRevenue, RouteResFirstRevenue,RouteLoadFactor,RouteRevenueTotal,RouteUtilisation) VALUES ("

                    cmstr = cmstr & drr("RouteId").ToString & ","
                    cmstr = cmstr & "@myflight,"
                    cmstr = cmstr & "@myfrom,"
                    cmstr = cmstr & "@myto,"
                    cmstr = cmstr & "@myaircraft,"
                    cmstr = cmstr & "@myfleet,"
                    cmstr = cmstr & "@mydate,"
                    cmstr = cmstr & RouteTotalSeats.ToString & ","
                    cmstr = cmstr & drr("RouteSeatsEcon").ToString & ","
                    cmstr = cmstr & drr("RouteSeatsPrem").ToString & ","
                    cmstr = cmstr & drr("RouteSeatsBus").ToString & ","
                    cmstr = cmstr & drr("RouteSeatsFirst").ToString & ","
                    cmstr = cmstr & seatsEcon.ToString & ","
                    cmstr = cmstr & seatsprem.ToString & ","
                    cmstr = cmstr & seatsbus.ToString & ","
                    cmstr = cmstr & seatsfirst.ToString & ","
                    cmstr = cmstr & NumSeats.ToString & ","
                    cmstr = cmstr & priceGrossEcon.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
                    cmstr = cmstr & priceGrossPrem.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
                    cmstr = cmstr & priceGrossBus.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
                    cmstr = cmstr & priceGrossFirst.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
                    cmstr = cmstr & RouteLoadFactor.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
                    cmstr = cmstr & RouteRevenueTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
                    ' RouteUtilisation holds the four class load factors as text
                    ' "econ/prem/bus/first", each with 2 decimals in regional number format.
                    cmstr = cmstr & "'" & FormatNumber(LoadFactor(0), 2) & "/" & FormatNumber(LoadFactor(1), 2) & "/" & FormatNumber(LoadFactor(2), 2) & "/" & FormatNumber((LoadFactor(3)), 2) & "'"
                    cmstr = cmstr & ")"
                    mycommd.CommandText = cmstr
                    ' The stored ETD combines the processing date with the sector's departure time
                    ' of day. It goes through short date and time strings, so seconds are dropped
                    ' and parsing follows the current culture.
                    mycommd.Parameters(0).Value = CDate(processingDate.ToShortDateString & " " & CType(DrSector("RouteSectorDeparture"), Date).ToShortTimeString)
                    mycommd.Parameters(1).Value = DrSector("RouteSectorFlightNumber")
                    mycommd.Parameters(2).Value = ThisICAO
                    mycommd.Parameters(3).Value = ThatICAO
                    mycommd.Parameters(4).Value = drr("RouteAircraft")
                    mycommd.Parameters(5).Value = fleet_getAircraftDescFromFleetId(drr("RouteFleetId"))

                    mycommd.ExecuteNonQuery()

                Loop

                DrSector.Close()

                'update routes with lastprocessing date
                Dim cmd3 As New SQLiteCommand("UPDATE Route SET RouteLastProcess = @myProcess WHERE RouteId = " & RouteId.ToString, mycon)

                ' RouteLastProcess advances after every processed day, so a later run resumes the
                ' day after the last completed one.
                cmd3.Parameters.Add("@myProcess", DbType.Date).Value = processingDate

                cmd3.ExecuteNonQuery()

                'increment processing date
                processingDate = processingDate.AddDays(1)

            Next
        Loop

        'close the routeres connection
        mycon.Close()

        'close datareader
        drr.Close()

        End Using

        Return True

    End Function

    ''' <summary>
    ''' Returns five Doubles. Indexes 0 to 3 are the economy, premium, business and first
    ''' load-factor percentages, each at least 0. Index 4 is never set and stays 0.
    ''' </summary>
    Function process_route_sector(ByVal Pop_From As Double, ByVal Pop_To As Double, ByVal FromICAO As String, _
                              ByVal ToICAO As String, ByVal Distance As Double, _
                              ByVal duration As Double, _
                              ByVal priceEcon As Double, _
                              ByVal pricePrem As Double, _
                              ByVal priceBus As Double, _
                              ByVal priceFirst As Double, _
                              ByVal ETD As Date, _
                              ByVal DepartureDay As Integer) As Array

        Dim LoadFactor(4) As Double

        'loadfactor Econ, Prem, Bus, First
        Dim OverallLF As Double

        Dim fromAp As New Airport(FromICAO)
        ' The departure is shifted by the origin airport's UTC offset so the time-of-day bonus
        ' uses local time.
        ETD = ETD.AddHours(fromAp.SimpleUTCOffset)


        '*** Construct an Overall Component ***
        '---------------------------------
        '1. create a base load factor from population differences
        'exaggerate the differences to discriminate between populations

        Dim PopFactor As Double

        'select the highest of the populations
        Dim RefPop As Double = Pop_From
        If Pop_To > RefPop Then RefPop = Pop_To

        ' The base score grows with the population gap relative to the larger catchment and falls
        ' with distance. For example, catchments of 1,000,000 and 400,000 at distance 500 give
        ' 100/1,000,000 * 600,000 / 5 = 12. Equal catchments give 0.
        PopFactor = (100 / RefPop) * Math.Abs(Pop_From - Pop_To) / (Distance / 100)
        'add reputation factor
        PopFactor = PopFactor + (CompanyReputation / 2)

        '2. Add 3-10 to the loadfactor if the departure time is before 10am or after 5pm
        'and 1-5 if the departure is on Saturday or Sunday

        If ETD.Hour < 10 Or ETD.Hour > 17 Then
            PopFactor = PopFactor + fn_getRandom(3, 10)
        End If

        If DepartureDay = 6 Or DepartureDay = 7 Then
            PopFactor = PopFactor + fn_getRandom(1, 5)
        End If

        '3. Add the ratio of destpop to sourcepop, up to a max of 5

        Dim Ratio As Integer = CInt(Pop_To / Pop_From)
        If Ratio > 5 Then Ratio = 5
        PopFactor = PopFactor + Ratio

        'random factor +- 5
        PopFactor = PopFactor + fn_getRandom(-5, 5)

        'limit PopFactor to 100
        If PopFactor > 100 Then PopFactor = 100

        '*** Construct Sector Component ** 
        '---------------------------------
        Dim Nominal As Double = Distance * nominalPriceMultiplier

        ' Each class adds minus half the percentage gap between its price and its nominal fare,
        ' Nominal times the class ratio. With a nominal fare of 200, a price of 240 subtracts 10
        ' points and a price of 160 adds 10. Underpricing can push a class above 100.
        Dim sectoract As Double = 100 / (Nominal * PricingEconomyRatio) * (priceEcon - (Nominal * PricingEconomyRatio)) / 2 * -1
        LoadFactor(0) = PopFactor + sectoract

        sectoract = 100 / (Nominal * PricingPremiumRatio) * (pricePrem - (Nominal * PricingPremiumRatio)) / 2 * -1
        LoadFactor(1) = PopFactor + sectoract

        sectoract = 100 / (Nominal * PricingBusinessRatio) * (priceBus - (Nominal * PricingBusinessRatio)) / 2 * -1
        LoadFactor(2) = PopFactor + sectoract

        sectoract = 100 / (Nominal * PricingFirstRatio) * (priceFirst - (Nominal * PricingFirstRatio)) / 2 * -1
        LoadFactor(3) = PopFactor + sectoract

        ' Only negative values are clamped here. Values above 100 are left for the caller to cap
        ' per class.
        If LoadFactor(0) < 0 Then LoadFactor(0) = 0
        If LoadFactor(1) < 0 Then LoadFactor(1) = 0
        If LoadFactor(2) < 0 Then LoadFactor(2) = 0
        If LoadFactor(3) < 0 Then LoadFactor(3) = 0

        Return LoadFactor

    End Function

    ''' <summary>
    ''' Returns the total passenger weight in the units of the 190 and 87 figures, which the
    ''' existing comment gives as pounds. For example, 7 passengers give CInt(5.6) = 6 males and 1
    ''' female, so 6*190 + 87 = 1227. Zero or negative counts give 0 because neither loop runs.
    ''' </summary>
    Function pax_calc_weight(ByVal numPax As Integer) As Double
        'this function assumes a mix of 4 males to 1 female
        'an average adult passenger is legally declared as: 185lbs = 83.91Kgs

        Dim weight As Double = 0
        Dim maleCount, femaleCount As Integer

        maleCount = CInt(numPax * 0.8)
        femaleCount = numPax - maleCount

        'refer to wikipedia, adult man = 190lbs (186 -194lbs), adult female = 87lbs (80.4-112lbs)

        For i As Integer = 0 To maleCount - 1
            weight = weight + 190
        Next

        For i As Integer = 0 To femaleCount - 1
            weight = weight + 87
        Next

        Return weight

    End Function

    ''' <summary>
    ''' The result is random on every call. Routes up to 520 count as domestic, routes between 520
    ''' and 1500 as short-haul, and 1500 or more as long-haul. A count of zero or less returns 0.
    ''' </summary>
    Function Pax_calc_luggage(ByVal numPax As Integer, ByVal fromICAO As String, ByVal toICAO As String) As Double
        'function returns the luggage weight of all passengers
        'the share of passengers carrying hold luggage depends on the distance flown

        Dim luggageWeight As Double = 0
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim rand As Double = 0
        Dim myDistance As Double = AirportDistance(fromICAO, toICAO)

        'determine which luggage allowance group each passenger is in

        For i = 0 To numPax - 1
            ' One draw per passenger decides hold luggage. Hand luggage is added to every
            ' passenger regardless.
            rand = fn_getRandom(0, 100)
            If myDistance <= 520 Then
                'all passengers are domestic; 25% should carry luggage
                If rand > 75 Then luggageWeight = luggageWeight + fn_getRandom(8, 44)
            ElseIf myDistance > 520 And myDistance < 1500 Then
                'all passengers are shorthaul international; 50% should carry luggage
                If rand > 50 Then luggageWeight = luggageWeight + fn_getRandom(8, 44)
            Else
                'all passengers are longhaul international; 75% should carry luggage
                If rand > 25 Then luggageWeight = luggageWeight + fn_getRandom(8, 44)
            End If
            'every passenger has 1 to 10 kgs of hand luggage
            luggageWeight = luggageWeight + fn_getRandom(1, 10)
        Next

        Return luggageWeight

    End Function

    ''' <summary>
    ''' No return type is declared, so this returns Object holding a Boolean. It is True only when
    ''' the player confirmed.
    ''' </summary>
    Function PAX_do_disembark(ByVal FleetPaxId As Integer)
        'get paxgroup info
        Dim myPaxGroup As New clsFleetPax(FleetPaxId)
        Dim myFleet As New FleetAircraft(myPaxGroup.FleetId)

        'disembark pax for player
        'initiate a disembark dialog box

        'reduce sat on paxgroup
        Dim result As DialogResult = XtraMessageBox.Show("Do you really want to disembark these passengers at " & myFleet.Location & "? They are " & AirportDistance(myFleet.Location, myPaxGroup.ToICAO) & " NM from their destination!", "Disembark Passengers?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            'reduce pax sat by distance from destination * 3.33
            'ie. 100 points off for passing through a location which is 30 nm away from destination.
            myPaxGroup.PaxSatisfaction = myPaxGroup.PaxSatisfaction - (AirportDistance(myFleet.Location, myPaxGroup.ToICAO) * 3.33)
            ' Satisfaction is floored at 0, however far the passengers are from their destination.
            If myPaxGroup.PaxSatisfaction < 0 Then myPaxGroup.PaxSatisfaction = 0

            'record a new pax satisfaction entry
            Dim myPaxSat As New clsPaxSat
            myPaxSat.Value = myPaxGroup.PaxSatisfaction
            myPaxSat.Timestamp = Now
            myPaxSat.Save()

            'post company reputation
            Call Company_add_rep(-2, 2, Now, "", "Disembark " & CType(myPaxGroup.PaxTotal, String) & " Pax at " & myFleet.Location & " rather than " & myPaxGroup.ToICAO, False)

            'delete paxgroup for this fleet
            Dim tmpCon As New SQLiteConnection(myPlayerConnectionString)
            Dim tmpCmd As SQLiteCommand
            tmpCon.Open()
            tmpCmd = New SQLiteCommand("DELETE FROM FleetPax WHERE FleetPaxId = @myid", tmpCon)
            tmpCmd.Parameters.AddWithValue("@myid", myPaxGroup.ID)
            tmpCmd.ExecuteNonQuery()
            tmpCon.Close()

            XtraMessageBox.Show("Passengers Disembarked at " & myFleet.Location, "Passengers Disembarked", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        Else
            Return False
        End If
    End Function
End Module
