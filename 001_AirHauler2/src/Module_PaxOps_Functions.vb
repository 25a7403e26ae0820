' Simulates passenger demand and revenue for flights in an airline simulation that is stored in an
' SQLite player database. PaxOps_Calc_Revenue_for_Flight works from a stored route row, and
' PaxOps_AdHoc_Revenue works from a fleet aircraft and prices passed in directly. For each cabin
' class, both combine two figures into a percentage of the available seats and clamp the result to
' the seats. The first figure is a month, day and hour utilisation from PaxOps_Base_Utilisation,
' and the second is a price fairness score from PaxOps_Base_TicketValue. The route path appends
' its result to RouteLog, while the ad hoc path returns a ten-element array. Each opens its own
' connection from the module-level myPlayerConnectionString, and smaller helpers estimate boarding
' time and traveller counts.
Imports Devart.Data.SQLite

Module Module_PaxOps_Functions

    ''' <summary>
    ''' Turns a seat count into boarding time text using the global Boarding_PaxPerMinute rate.
    ''' Seats is untyped, so the division is late-bound.
    ''' </summary>
    Public Function PaxOps_EstBoardingTime(ByVal Seats) As String
        Dim myMins As Double
        myMins = Seats / Boarding_PaxPerMinute
        ' TimeSpan takes whole minutes, so the Double is rounded, with halves going to the even
        ' neighbour, and the seconds shown are always 0. At a rate of 20, 150 seats gives 7.5,
        ' stored as 8 minutes, which shows as "0h 8m 0s".
        Dim ts As New TimeSpan(0, myMins, 0)
        Return ts.Hours.ToString & "h " & ts.Minutes.ToString & "m " & ts.Seconds.ToString & "s"
    End Function

    ''' <summary>
    ''' Uses the same division as PaxOps_EstBoardingTime but returns whole minutes. A zero or
    ''' negative seat count returns 0 without dividing.
    ''' </summary>
    Public Function PaxOps_EstBoardingTimeMins(ByVal Seats) As Integer
        Dim myReturn As Integer = 0
        If Seats > 0 Then
            ' Assigning the Double quotient to an Integer rounds it, with halves going to the even
            ' neighbour, so 7.5 becomes 8 and 6.5 becomes 6.
            myReturn = Seats / Boarding_PaxPerMinute
        End If

        Return myReturn
    End Function

    ''' <summary>
    ''' Estimates travellers between two airports from populations and sizes, then scales the count
    ''' by company reputation. The first formula reduces to half the square root of the absolute
    ''' population difference, because (100 / fromPop) * toPop / 100 equals toPop / fromPop. With
    ''' populations 10000 and 3600 it gives sqrt(6400) / 2 = 40.
    ''' </summary>
    Public Function PaxOps_CalcTravellers(ByVal FromICAO As String, ByVal ToICAO As String) As Double
        Dim myTravellers As Double
        Dim myFromPop As Double = Airport_get_Pop(FromICAO)
        Dim myToPop As Double = Airport_get_Pop(ToICAO)
        Dim myFromSize As Integer = Airport_get_Size(FromICAO)
        Dim myToSize As Integer = Airport_get_Size(ToICAO)

        'retreive popoulation of regions - home vs destination
        'ultimately - higher proportion to Free Will... lower passenger numbers
        myTravellers = Math.Sqrt(Math.Abs(myFromPop * (1 - ((100 / myFromPop) * myToPop) / 100))) / 2
        ' A destination of size 8 or more triples the count, so the example's 40 becomes 120.
        If myToSize >= 8 Then
            myTravellers = myTravellers * 3
        End If
        Dim myReputation As Integer = Company_get_rep()

        'home airport size
        Dim myDistributor As Integer = Math.Floor(myFromSize / 2)
        ' The count is divided by half the origin size, rounded down. Sizes 0 and 1 give 0 and
        ' skip the division, sizes 2 and 3 give 1 and leave the count unchanged, and size 5 gives
        ' 2, turning 120 into 60.
        If myDistributor > 0 Then
            myTravellers = myTravellers / myDistributor
        End If

        ' Reputation acts as a percentage, so a reputation of 80 turns 60 into 48 and a reputation
        ' of 0 gives 0 travellers.
        myTravellers = (myTravellers / 100) * myReputation
        Return myTravellers

    End Function

    ''' <summary>
    ''' Returns a load percentage, held as an untyped Object, that averages a monthly base figure
    ''' with a day-and-hour figure. The hour comes from myDate and falls in one of the bands 0-6,
    ''' 7-12, 13-17, 18-20 or 21-23. The two airport codes only decide which day-and-hour table is
    ''' used.
    ''' </summary>
    Public Function PaxOps_Base_Utilisation(ByVal FromICAO As String, ByVal ToICAO As String, ByVal DayOfWeek As Integer, ByVal myMonth As Integer, ByVal myDate As Date)
        Dim myReturn As Double = 0

        ' Base figures rise from 60 in January and December to 86 in June to August. A month
        ' outside 1 to 12 matches no case and leaves 0.
        Select Case myMonth
            Case 1
                myReturn = 60
            Case 2
                myReturn = 69
            Case 3
                myReturn = 76
            Case 4
                myReturn = 81
            Case 5
                myReturn = 83
            Case 6
                myReturn = 86
            Case 7
                myReturn = 86
            Case 8
                myReturn = 86
            Case 9
                myReturn = 82
            Case 10
                myReturn = 76
            Case 11
                myReturn = 69
            Case 12
                myReturn = 60
        End Select

        ' A pair counts as commuter when the origin code does not start with a digit and both
        ' codes share their first character; every other pair uses the holiday table. The value
        ' stays 0 when DayOfWeek is outside 1 to 7, and the result is then half the monthly
        ' figure, for example 43 in July.
        Dim myUtlistation As Integer = 0

        'commuter flight
        If Not IsNumeric(Left(FromICAO, 1)) And Left(FromICAO, 1) = Left(ToICAO, 1) Then
            'AM'
            If myDate.Hour <= 06 Then
                ' In the commuter table, days 6 and 7 score at least as high as weekdays in every
                ' band, with the biggest lead before 13:00.
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 80
                    Case 2 'tuesday'
                        myUtlistation = 80
                    Case 3 'wednesday'
                        myUtlistation = 80
                    Case 4 'thursday'
                        myUtlistation = 80
                    Case 5 'friday'
                        myUtlistation = 80
                    Case 6 'weekend
                        myUtlistation = 90
                    Case 7 'weekend
                        myUtlistation = 90
                End Select
            ElseIf myDate.Hour <= 12 Then
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 60
                    Case 2 'tuesday'
                        myUtlistation = 60
                    Case 3 'wednesday'
                        myUtlistation = 60
                    Case 4 'thursday'
                        myUtlistation = 60
                    Case 5 'friday'
                        myUtlistation = 60
                    Case 6 'weekend
                        myUtlistation = 90
                    Case 7 'weekend
                        myUtlistation = 90
                End Select
            ElseIf myDate.Hour <= 17 Then
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 65
                    Case 2 'tuesday'
                        myUtlistation = 65
                    Case 3 'wednesday'
                        myUtlistation = 65
                    Case 4 'thursday'
                        myUtlistation = 65
                    Case 5 'friday'
                        myUtlistation = 65
                    Case 6 'weekend
                        myUtlistation = 70
                    Case 7 'weekend
                        myUtlistation = 70
                End Select
            ElseIf myDate.Hour <= 20 Then
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 70
                    Case 2 'tuesday'
                        myUtlistation = 70
                    Case 3 'wednesday'
                        myUtlistation = 70
                    Case 4 'thursday'
                        myUtlistation = 70
                    Case 5 'friday'
                        myUtlistation = 70
                    Case 6 'weekend
                        myUtlistation = 70
                    Case 7 'weekend
                        myUtlistation = 70
                End Select
            Else
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 70
                    Case 2 'tuesday'
                        myUtlistation = 70
                    Case 3 'wednesday'
                        myUtlistation = 70
                    Case 4 'thursday'
                        myUtlistation = 70
                    Case 5 'friday'
                        myUtlistation = 70
                    Case 6 'weekend
                        myUtlistation = 80
                    Case 7 'weekend
                        myUtlistation = 80
                End Select
            End If
        Else
            'HOLIDAY HOP
            If myDate.Hour <= 06 Then
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 65
                    Case 2 'tuesday'
                        myUtlistation = 65
                    Case 3 'wednesday'
                        myUtlistation = 65
                    Case 4 'thursday'
                        myUtlistation = 65
                    Case 5 'friday'
                        myUtlistation = 65
                    Case 6 'weekend
                        myUtlistation = 60
                    Case 7 'weekend
                        myUtlistation = 60
                End Select
            ElseIf myDate.Hour <= 12 Then
                ' In the holiday table, weekday mornings and evenings score highest, with Monday
                ' and Friday at 90 against 70 for days 6 and 7.
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 90
                    Case 2 'tuesday'
                        myUtlistation = 85
                    Case 3 'wednesday'
                        myUtlistation = 85
                    Case 4 'thursday'
                        myUtlistation = 85
                    Case 5 'friday'
                        myUtlistation = 90
                    Case 6 'weekend
                        myUtlistation = 70
                    Case 7 'weekend
                        myUtlistation = 70
                End Select
            ElseIf myDate.Hour <= 17 Then
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 70
                    Case 2 'tuesday'
                        myUtlistation = 75
                    Case 3 'wednesday'
                        myUtlistation = 60
                    Case 4 'thursday'
                        myUtlistation = 65
                    Case 5 'friday'
                        myUtlistation = 75
                    Case 6 'weekend
                        myUtlistation = 70
                    Case 7 'weekend
                        myUtlistation = 70
                End Select
            ElseIf myDate.Hour <= 20 Then
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 90
                    Case 2 'tuesday'
                        myUtlistation = 85
                    Case 3 'wednesday'
                        myUtlistation = 85
                    Case 4 'thursday'
                        myUtlistation = 85
                    Case 5 'friday'
                        myUtlistation = 90
                    Case 6 'weekend
                        myUtlistation = 70
                    Case 7 'weekend
                        myUtlistation = 70
                End Select
            Else
                Select Case DayOfWeek
                    Case 1 'monday'
                        myUtlistation = 70
                    Case 2 'tuesday'
                        myUtlistation = 70
                    Case 3 'wednesday'
                        myUtlistation = 70
                    Case 4 'thursday'
                        myUtlistation = 70
                    Case 5 'friday'
                        myUtlistation = 70
                    Case 6 'weekend
                        myUtlistation = 60
                    Case 7 'weekend
                        myUtlistation = 60
                End Select
            End If
        End If

        ' CInt rounds halves to even. March (76) with a utilisation of 85 gives 80.5, returned as
        ' 80, and July (86) with 90 gives 88.
        myReturn = CInt((myReturn + myUtlistation) / 2)
        Return myReturn

    End Function

    ''' <summary>
    ''' Returns a price fairness score, held as an untyped Object, that compares TicketPrice with a
    ''' reference fare built here. The score is 100 when the price equals the reference fare, above
    ''' 100 when the price is cheaper and below 100 when it is dearer, with no lower bound.
    ''' </summary>
    Public Function PaxOps_Base_TicketValue(ByVal PaxClass As Integer, ByVal FromICAO As String, ByVal ToICAO As String, ByVal TicketPrice As Double, ByVal Services As Integer, ByVal DayOfWeek As Integer, ByVal myDateTime As Date, ByVal myFleetId As Integer)

        ' Starts at 100 but is replaced by the computed score at the end. The early returns of 1
        ' and 0 bypass it.
        Dim DesiredMargin As Double = 100 'means constant'
        ' The reference fare is built in steps: a class factor plus a reputation bonus, scaled by
        ' a weight band, plus a service adjustment, all multiplied by the distance. A PaxClass
        ' outside 1 to 4 starts from 0.
        Dim TicketValue As Double = 0
        'base value

        Select Case PaxClass
            Case 1
                TicketValue = 0.4
            Case 2
                TicketValue = 0.8
            Case 3
                TicketValue = 1.2
            Case 4
                TicketValue = 1.5
        End Select

        ' A new clsCompany is created on every call and only its PaxRep is read.
        Dim myCompany As New clsCompany()
        ' The thresholds are strict, so a PaxRep of exactly 90 earns 0.2 rather than 0.3, and 60
        ' or below earns nothing.
        If myCompany.PaxRep > 90 Then
            TicketValue += 0.3
        ElseIf myCompany.PaxRep > 80 Then
            TicketValue += 0.2
        ElseIf myCompany.PaxRep > 70 Then
            TicketValue += 0.15
        ElseIf myCompany.PaxRep > 60 Then
            TicketValue += 0.1
        End If

        ' Heavier aircraft lower the rate. Up to 15400 MTOW doubles it, up to 299200 keeps 80% and
        ' anything heavier keeps 70%, so for class 1 with PaxRep 85, 0.6 becomes 0.48 at an MTOW
        ' of 70000.
        Dim myActiveAircraft As New FleetAircraft(myFleetId)
        If myActiveAircraft.MTOW <= 15400 Then
            TicketValue = TicketValue * 2
        ElseIf myActiveAircraft.MTOW <= 299200 Then
            TicketValue = TicketValue * 0.8
        ElseIf myActiveAircraft.MTOW > 299200 Then
            TicketValue = TicketValue * 0.7
        Else
            Return 1
        End If

        'modify for service levels
        Dim myClassSurcharge As Double = 0
        ' Services 0 subtracts 0.05, and 2 and 3 add 0.05 and 0.1. Any other value, including 1,
        ' adds nothing.
        Select Case Services
            Case 0
                myClassSurcharge = -0.05
            Case 1
                myClassSurcharge = 0
            Case 2
                myClassSurcharge = 0.05
            Case 3
                myClassSurcharge = 0.1
        End Select
        TicketValue += myClassSurcharge

        ' Storing the distance in an Integer rounds it before it multiplies the rate. A rate of
        ' 0.48 over 500 gives a reference fare of 240.
        Dim myFlightDistance As Integer = AirportDistance(FromICAO, ToICAO)
        TicketValue = TicketValue * myFlightDistance

        ' Guards the division below, so a zero rate or a zero distance returns 0 at once.
        If TicketValue = 0 Then
            Return 0
        End If

        ' Takes the percentage by which the reference fare exceeds the price, halves it and adds
        ' it to 100. With fare 240 and price 180: (100 / 240) * 60 = 25, halved to 12.5, gives a
        ' score of 112.5. A price of 480 gives -100, halved to -50, for a score of 50, and a price
        ' three times the fare scores 0.
        TicketValue = (100 / TicketValue) * (TicketValue - TicketPrice)
        TicketValue = (TicketValue / 2)

        TicketValue = 100 + TicketValue

        DesiredMargin = TicketValue

        Return DesiredMargin
    End Function

    ''' <summary>
    ''' Simulates one departure of a stored route for procDate and appends the outcome to RouteLog,
    ''' returning True as an Object once done. The Route row supplies the endpoints, the schedule,
    ''' the seats and prices per class, the cabin service and the fleet id.
    ''' </summary>
    Public Function PaxOps_Calc_Revenue_for_Flight(ByVal RouteId As Integer, ByVal procDate As Date)
        Dim dBOps As New SQLiteConnection(myPlayerConnectionString)
        dBOps.Open()

        ' Reads the Route row by id. The same connection then carries the RouteLog insert.
        Dim dbComm As New SQLiteCommand("SELECT * FROM Route WHERE RouteID = @RouteId", dBOps)
        dbComm.Parameters.AddWithValue("@RouteId", RouteId)
        Dim rReader As SQLiteDataReader = dbComm.ExecuteReader

        rReader.Read()

        Dim LoadFactorEco As Integer = 0
        Dim LoadFactorPrem As Integer = 0
        Dim LoadFactorBus As Integer = 0
        Dim LoadFactorFirst As Integer = 0
        Dim IncomeEcon As Double = 0
        Dim IncomePrem As Double = 0
        Dim IncomeBus As Double = 0
        Dim IncomeFirst As Double = 0
        Dim TotalPax As Integer = 0

        Dim RouteFromICAO As String = rReader("RouteFromICAO")
        Dim RouteToICAO As String = rReader("RouteToICAO")
        Dim RouteStartTime As DateTime = rReader("RouteStartTime")
        Dim RouteDayOfWeek As Integer = rReader("RouteStartDayOfWeek")

        Dim myRate As Double
        Dim NumPax As Double
        Dim myTicketValue As Double

        ' The month comes from procDate, while the hour comes from RouteStartTime and the day from
        ' the route's stored day number. A class with zero seats is skipped and keeps 0 passengers
        ' and 0 income.
        If rReader("RouteSeatsEcon") > 0 Then
            NumPax = PaxOps_Base_Utilisation(RouteFromICAO, RouteToICAO, RouteDayOfWeek, procDate.Month, RouteStartTime)
            myTicketValue = PaxOps_Base_TicketValue(1, RouteFromICAO, RouteToICAO, rReader("RoutePriceEcon"), rReader("RouteCabinService"), RouteDayOfWeek, RouteStartTime, rReader("RouteFleetId"))
            ' The utilisation percentage and the fairness score are averaged, and the result is
            ' applied as a percentage of seats. Example: 150 seats, utilisation 88 and score 112.5
            ' give a rate of 100.25, or 150.375 passengers, stored as 150 in the Integer. The
            ' count is then clamped between 0 and the seats in the class.
            myRate = (NumPax + myTicketValue) / 2
            LoadFactorEco = (rReader("RouteSeatsEcon") / 100) * myRate
            If LoadFactorEco < 0 Then
                LoadFactorEco = 0
            End If
            If LoadFactorEco > rReader("RouteSeatsEcon") Then
                LoadFactorEco = rReader("RouteSeatsEcon")
            End If
        End If
        ' Repeats the economy steps with class 2. Only the class number, price and seat columns
        ' change, so the utilisation is the same for every class and only the fairness score
        ' differs.
        If rReader("RouteSeatsPrem") > 0 Then
            NumPax = PaxOps_Base_Utilisation(RouteFromICAO, RouteToICAO, RouteDayOfWeek, procDate.Month, RouteStartTime)
            myTicketValue = PaxOps_Base_TicketValue(2, RouteFromICAO, RouteToICAO, rReader("RoutePricePrem"), rReader("RouteCabinService"), RouteDayOfWeek, RouteStartTime, rReader("RouteFleetId"))
            myRate = (NumPax + myTicketValue) / 2
            LoadFactorPrem = (rReader("RouteSeatsPrem") / 100) * myRate
            ' The zero floor matters because a price well above the reference fare gives a
            ' negative score. A utilisation of 80 with a score of -100 gives a rate of -10, so 20
            ' seats would otherwise yield -2 passengers.
            If LoadFactorPrem < 0 Then
                LoadFactorPrem = 0
            End If
            If LoadFactorPrem > rReader("RouteSeatsPrem") Then
                LoadFactorPrem = rReader("RouteSeatsPrem")
            End If
        End If
        If rReader("RouteSeatsBus") > 0 Then
            NumPax = PaxOps_Base_Utilisation(RouteFromICAO, RouteToICAO, RouteDayOfWeek, procDate.Month, RouteStartTime)
            myTicketValue = PaxOps_Base_TicketValue(3, RouteFromICAO, RouteToICAO, rReader("RoutePriceBus"), rReader("RouteCabinService"), RouteDayOfWeek, RouteStartTime, rReader("RouteFleetId"))
            myRate = (NumPax + myTicketValue) / 2
            LoadFactorBus = (rReader("RouteSeatsBus") / 100) * myRate
            If LoadFactorBus < 0 Then
                LoadFactorBus = 0
            End If
            If LoadFactorBus > rReader("RouteSeatsBus") Then
                LoadFactorBus = rReader("RouteSeatsBus")
            End If
        End If
        ' First class uses a class factor of 1.5 against economy's 0.4, so the same price scores
        ' far better here.
        If rReader("RouteSeatsFirst") > 0 Then
            NumPax = PaxOps_Base_Utilisation(RouteFromICAO, RouteToICAO, RouteDayOfWeek, procDate.Month, RouteStartTime)
            myTicketValue = PaxOps_Base_TicketValue(4, RouteFromICAO, RouteToICAO, rReader("RoutePriceFirst"), rReader("RouteCabinService"), RouteDayOfWeek, RouteStartTime, rReader("RouteFleetId"))
            myRate = (NumPax + myTicketValue) / 2
            LoadFactorFirst = (rReader("RouteSeatsFirst") / 100) * myRate
            If LoadFactorFirst < 0 Then
                LoadFactorFirst = 0
            End If
            If LoadFactorFirst > rReader("RouteSeatsFirst") Then
                LoadFactorFirst = rReader("RouteSeatsFirst")
            End If
        End If

        ' The per-class counts are already whole numbers, so TotalPax is their exact sum.
        TotalPax = LoadFactorEco + LoadFactorPrem + LoadFactorBus + LoadFactorFirst

        ' Equals the sum of the four per-class incomes worked out just below.
        Dim totalIncome As Double = (LoadFactorEco * rReader("RoutePriceEcon")) + (LoadFactorPrem * rReader("RoutePricePrem")) + (LoadFactorBus * rReader("RoutePriceBus")) + (LoadFactorFirst * rReader("RoutePriceFirst"))

        IncomeEcon = LoadFactorEco * rReader("RoutePriceEcon")
        IncomePrem = LoadFactorPrem * rReader("RoutePricePrem")
        IncomeBus = LoadFactorBus * rReader("RoutePriceBus")
        IncomeFirst = LoadFactorFirst * rReader("RoutePriceFirst")

        Dim cabinSales As Double = 0

        'adjust for CABIN SERVICE LEVEL

        Dim factor As Double = 75 - ((100 - Company_get_rep) / 2)
        ' The cabin sales factor starts at 75 less half the reputation shortfall, so a reputation
        ' of 80 gives 65 and 100 gives 75. That factor, plus and minus ten, is then passed to
        ' fn_getRandom as its bounds.
        factor = fn_getRandom(factor - 10, factor + 10)

        ' The factor is scaled by passengers per hundred and by a second fn_getRandom value
        ' divided by 10. With 100 passengers, a factor of 65 and a second draw of 50, this gives 1
        ' * 65 * 5 = 325.
        factor = (TotalPax / 100) * factor * (fn_getRandom(30, 70) / 10)

        cabinSales = factor

        ' Landing fees take the route's fleet id with the destination code, and fuel cost takes
        ' the fleet id with both endpoints.
        Dim LandingFees As Double = fleet_get_landing_fees(rReader("RouteFleetId"), RouteToICAO)
        Dim FuelCost As Double = fleet_Get_Fuel_Cost(rReader("RouteFleetId"), RouteFromICAO, RouteToICAO)
        ' CrewWages is logged as 0.
        Dim CrewWages As Integer = 0
        ' Each call appends one new RouteLog row holding passengers, income and seats per class,
        ' plus totals and costs.
        Dim sqlComm As String = "INSERT INTO RouteLog (RouteLogRouteId, RouteLogFromICAO, RouteLogToICAO, RouteLogAircraft, RouteLogDayOfWeek, RouteLogProcessTime, RouteLogStartTime, RouteLogActualStartTime, RouteLogPaxEcon, RouteLogPaxPrem, RouteLogPaxBus, RouteLogPaxFirst, RouteLogIncomeEcon, RouteLogIncomePrem, RouteLogIncomeBus, RouteLogIncomeFirst, RouteLogSeatsEcon, RouteLogSeatsPrem, RouteLogSeatsBus, RouteLogSeatsFirst, RouteLogPaxTotal, RouteLogIncomeTotal, RouteLogFuelCost, RouteLogCabinSales, RouteLogLandingFees, RouteLogCrewWages) "
        sqlComm += " VALUES(@RouteId, @FromICAO, @ToICAO, @Aircraft, @DayOfWeek, @ProcessTime, @StartTime, @ActualStartTime, @PaxEcon, @PaxPrem, @PaxBus, @PaxFirst, @IncomeEcon, @IncomePrem, @IncomeBus, @IncomeFirst, @SeatsEcon, @SeatsPrem, @SeatsBus, @SeatsFirst, @PaxTotal, @IncomeTotal, @FuelCost, @CabinSales, @LandingFees, @CrewWages)"

        Dim nComm As New SQLiteCommand(sqlComm, dBOps)

        nComm.Parameters.Add("@RouteId", SQLiteType.Int32).Value = RouteId
        nComm.Parameters.Add("@FromICAO", SQLiteType.Text).Value = RouteFromICAO
        nComm.Parameters.Add("@ToICAO", SQLiteType.Text).Value = RouteToICAO
        nComm.Parameters.Add("@Aircraft", SQLiteType.Text).Value = rReader("RouteAircraft")
        nComm.Parameters.Add("@DayOfWeek", SQLiteType.Int32).Value = RouteDayOfWeek
        nComm.Parameters.Add("@ProcessTime", SQLiteType.DateTime).Value = procDate
        nComm.Parameters.Add("@StartTime", SQLiteType.DateTime).Value = rReader("RouteStartTime")
        ' The actual start time is recorded as the scheduled RouteStartTime.
        nComm.Parameters.Add("@ActualStartTime", SQLiteType.DateTime).Value = rReader("RouteStartTime")
        nComm.Parameters.Add("@PaxEcon", SQLiteType.Int32).Value = LoadFactorEco
        nComm.Parameters.Add("@PaxPrem", SQLiteType.Int32).Value = LoadFactorPrem
        nComm.Parameters.Add("@PaxBus", SQLiteType.Int32).Value = LoadFactorBus
        nComm.Parameters.Add("@PaxFirst", SQLiteType.Int32).Value = LoadFactorFirst
        nComm.Parameters.Add("@IncomeEcon", SQLiteType.Double).Value = IncomeEcon
        nComm.Parameters.Add("@IncomePrem", SQLiteType.Double).Value = IncomePrem
        nComm.Parameters.Add("@IncomeBus", SQLiteType.Double).Value = IncomeBus
        nComm.Parameters.Add("@IncomeFirst", SQLiteType.Double).Value = IncomeFirst
        nComm.Parameters.Add("@SeatsEcon", SQLiteType.Int32).Value = rReader("RouteSeatsEcon")
        nComm.Parameters.Add("@SeatsBus", SQLiteType.Int32).Value = rReader("RouteSeatsBus")
        nComm.Parameters.Add("@SeatsPrem", SQLiteType.Int32).Value = rReader("RouteSeatsPrem")
        nComm.Parameters.Add("@SeatsFirst", SQLiteType.Int32).Value = rReader("RouteSeatsFirst")
        nComm.Parameters.Add("@PaxTotal", SQLiteType.Int32).Value = TotalPax
        nComm.Parameters.Add("@IncomeTotal", SQLiteType.Double).Value = totalIncome
        nComm.Parameters.Add("@FuelCost", SQLiteType.Double).Value = FuelCost
        nComm.Parameters.Add("@CabinSales", SQLiteType.Double).Value = cabinSales
        nComm.Parameters.Add("@LandingFees", SQLiteType.Double).Value = LandingFees
        nComm.Parameters.Add("@CrewWages", SQLiteType.Double).Value = CrewWages

        nComm.ExecuteNonQuery()

        ' The reader closes only after the insert, because the parameters above still read Route
        ' columns from it.
        rReader.Close()

        dBOps.Close()
        dBOps = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Prices a one-off flight for a fleet aircraft without a stored route and returns a
    ''' ten-element Double array, with nothing written to the database. The seats for each class are
    ''' the aircraft's configured seats less the passengers already held for it in FleetPax.
    ''' </summary>
    Public Function PaxOps_AdHoc_Revenue(ByVal FromICAO As String, ByVal ToICAO As String, ByVal FleetId As Integer, ByVal myDay As Integer, ByVal myTime As Date, ByVal PriceEco As Double, ByVal PricePrem As Double, ByVal PriceBus As Double, ByVal PriceFirst As Double) As Array
        'on additional flights - you have access to passengers unused in ROUTES >= departure time
        'view total seats on the flight
        'last minute sales if >10%

        If FleetId = 0 Then
            ' A fleet id of 0 returns all zeros before any connection is opened.
            Dim myZeroResult(9) As Double
            myZeroResult(0) = 0
            myZeroResult(1) = 0
            myZeroResult(2) = 0
            myZeroResult(3) = 0
            myZeroResult(4) = 0
            myZeroResult(5) = 0
            myZeroResult(6) = 0
            myZeroResult(7) = 0
            myZeroResult(8) = 0
            myZeroResult(9) = 0
            Return myZeroResult
        End If

        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim LoadFactorEco As Integer = 0
        Dim LoadFactorPrem As Integer = 0
        Dim LoadFactorBus As Integer = 0
        Dim LoadFactorFirst As Integer = 0
        Dim IncomeEcon As Double = 0
        Dim IncomePrem As Double = 0
        Dim IncomeBus As Double = 0
        Dim IncomeFirst As Double = 0
        Dim TotalPax As Integer = 0

        ' Empty endpoints also return ten zeros, since a new Double array starts zero-filled. The
        ' connection opened above is closed first.
        If FromICAO = "" Or ToICAO = "" Then
            Dim myEmptyResult(9) As Double
            myConn.Close()
            Return myEmptyResult
        End If

        Dim StartDate As Date = myTime

        'SEATING - E. view Oversell and Oversell/route
        'convert start time to UTC - for seating aircraft
        Dim myFromAirport As New Airport(FromICAO)
        ' Shifts the given time by the departure airport's SimpleUTCOffset hours. The shifted hour
        ' picks the utilisation band and is also passed on as the ticket date.
        StartDate = StartDate.AddHours(myFromAirport.SimpleUTCOffset)
        Dim RouteDayOfWeek As Integer = myDay

        ' These are held as Object so they take database values directly, which makes the
        ' arithmetic on them below late-bound.
        Dim tempSeatsEcon As Object = 0
        Dim tempSeatsPrem As Object = 0
        Dim tempSeatsBus As Object = 0
        Dim tempSeatsFirst As Object = 0

        'LOAD AIRCRAFT SEATING
        Dim myAircraftCommand As New SQLiteCommand("SELECT * FROM Fleet WHERE FleetId = @myid", myConn)
        myAircraftCommand.Parameters.AddWithValue("@myid", FleetId)
        Dim myAircraftReader As SQLiteDataReader = myAircraftCommand.ExecuteReader
        myAircraftReader.Read()

        ' Economy seats come from FleetClass4, premium from FleetClass3, business from FleetClass2
        ' and first from FleetClass1. Only the economy column is checked for null, and a null
        ' there leaves economy at 0.
        If Not IsDBNull(myAircraftReader("FleetClass4")) Then
            tempSeatsEcon = myAircraftReader("FleetClass4")
        End If

        tempSeatsPrem = myAircraftReader("FleetClass3")
        tempSeatsBus = myAircraftReader("FleetClass2")
        tempSeatsFirst = myAircraftReader("FleetClass1")

        myAircraftReader.Close()

        'BLOCK SEATING IN OTHER ROUTES
        myAircraftCommand.Parameters.Clear()
        myAircraftCommand.CommandText = "SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid"
        myAircraftCommand.Parameters.AddWithValue("@myid", FleetId)
        myAircraftReader = myAircraftCommand.ExecuteReader
        If myAircraftReader.HasRows Then
            ' Every FleetPax row for the aircraft subtracts its passengers per class. For example,
            ' 180 economy seats with rows of 60 and 50 leave 70, and a count that drops to 0 or
            ' below skips that class.
            Do While myAircraftReader.Read
                tempSeatsEcon -= myAircraftReader("FleetPaxEcon")
                tempSeatsPrem -= myAircraftReader("FleetPaxPrem")
                tempSeatsBus -= myAircraftReader("FleetPaxBus")
                tempSeatsFirst -= myAircraftReader("FleetPaxFirst")
            Loop
        End If
        myAircraftReader.Close()

        Dim LoadFactor As Double

        Dim NumPax As Double
        Dim myTicketValue As Double
        Dim myRate As Double

        If tempSeatsEcon > 0 Then
            ' The month comes from the system clock (Now) rather than from myTime. The cabin
            ' service is fixed at 1, which adds no surcharge.
            NumPax = PaxOps_Base_Utilisation(FromICAO, ToICAO, RouteDayOfWeek, Now.Month, StartDate)
            myTicketValue = PaxOps_Base_TicketValue(1, FromICAO, ToICAO, PriceEco, 1, RouteDayOfWeek, StartDate, FleetId)
            ' The divisors differ from the route path's 2: 1.4 for economy, 1.75 for premium and
            ' business, and 2 for first, so the same inputs fill more seats here. A utilisation of
            ' 88 with a score of 112.5 gives 143.2 for economy, which is above 100, so the count
            ' is capped at the free seats.
            myRate = (NumPax + myTicketValue) / 1.4
            LoadFactor = myRate
            ' Only economy clamps the rate before scaling. The count clamps in every class give
            ' the same zero floor.
            If LoadFactor < 0 Then
                LoadFactor = 0
            End If

            ' For example, 70 free seats at a rate of 90 give 63 passengers.
            LoadFactorEco = tempSeatsEcon / 100 * LoadFactor
            If LoadFactorEco < 0 Then
                LoadFactorEco = 0
            End If
            If LoadFactorEco > tempSeatsEcon Then
                LoadFactorEco = tempSeatsEcon
            End If
        End If

        If tempSeatsPrem > 0 Then
            NumPax = PaxOps_Base_Utilisation(FromICAO, ToICAO, RouteDayOfWeek, Now.Month, StartDate)
            myTicketValue = PaxOps_Base_TicketValue(2, FromICAO, ToICAO, PricePrem, 1, RouteDayOfWeek, StartDate, FleetId)
            myRate = (NumPax + myTicketValue) / 1.75
            LoadFactor = myRate
            LoadFactorPrem = tempSeatsPrem / 100 * LoadFactor
            If LoadFactorPrem < 0 Then
                LoadFactorPrem = 0
            End If
            If LoadFactorPrem > tempSeatsPrem Then
                LoadFactorPrem = tempSeatsPrem
            End If
        End If

        If tempSeatsBus > 0 Then
            NumPax = PaxOps_Base_Utilisation(FromICAO, ToICAO, RouteDayOfWeek, Now.Month, StartDate)
            myTicketValue = PaxOps_Base_TicketValue(3, FromICAO, ToICAO, PriceBus, 1, RouteDayOfWeek, StartDate, FleetId)
            myRate = (NumPax + myTicketValue) / 1.75
            LoadFactor = myRate
            LoadFactorBus = tempSeatsBus / 100 * LoadFactor
            If LoadFactorBus < 0 Then
                LoadFactorBus = 0
            End If
            If LoadFactorBus > tempSeatsBus Then
                LoadFactorBus = tempSeatsBus
            End If
        End If

        If tempSeatsFirst > 0 Then
            NumPax = PaxOps_Base_Utilisation(FromICAO, ToICAO, RouteDayOfWeek, Now.Month, StartDate)
            myTicketValue = PaxOps_Base_TicketValue(4, FromICAO, ToICAO, PriceFirst, 1, RouteDayOfWeek, StartDate, FleetId)
            myRate = (NumPax + myTicketValue) / 2
            LoadFactor = myRate
            LoadFactorFirst = tempSeatsFirst / 100 * LoadFactor
            If LoadFactorFirst < 0 Then
                LoadFactorFirst = 0
            End If
            If LoadFactorFirst > tempSeatsFirst Then
                LoadFactorFirst = tempSeatsFirst
            End If
        End If

        TotalPax = LoadFactorEco + LoadFactorPrem + LoadFactorBus + LoadFactorFirst

        'CALC INCOME
        Dim totalIncome As Double = (LoadFactorEco * PriceEco) + (LoadFactorPrem * PricePrem) + (LoadFactorBus * PriceBus) + (LoadFactorFirst * PriceFirst)

        IncomeEcon = LoadFactorEco * PriceEco
        IncomePrem = LoadFactorPrem * PricePrem
        IncomeBus = LoadFactorBus * PriceBus
        IncomeFirst = LoadFactorFirst * PriceFirst

        Dim cabinSales As Double = 0

        'adjust for CABIN SERVICE LEVEL

        Dim factor As Double = 75 - ((100 - Company_get_rep) / 2)
        ' Uses the same cabin sales formula as PaxOps_Calc_Revenue_for_Flight, drawing again from
        ' fn_getRandom.
        factor = fn_getRandom(factor - 10, factor + 10)

        factor = (TotalPax / 100) * factor * (fn_getRandom(30, 70) / 10)

        cabinSales = factor

        'LOGGING
        Dim LogCount As Integer = 0

        Dim sqlComment As String = ""

        sqlComment += "Eco: " & LoadFactorEco.ToString _
            & " / " & tempSeatsEcon.ToString _
            & " : " & FormatCurrency(IncomeEcon) & vbCrLf
        sqlComment += "Pre: " & LoadFactorPrem.ToString _
            & " / " & tempSeatsPrem.ToString _
            & " : " & FormatCurrency(IncomePrem) & vbCrLf
        sqlComment += "Bus: " & LoadFactorBus.ToString _
            & " / " & tempSeatsPrem.ToString _
            & " : " & FormatCurrency(IncomeBus) & vbCrLf
        sqlComment += "1st: " & LoadFactorFirst.ToString _
            & " / " & tempSeatsBus.ToString _
            & " : " & FormatCurrency(IncomeFirst) & vbCrLf
        sqlComment += "Tot: " & TotalPax.ToString _
            & " : " & FormatCurrency(totalIncome, 2)

        ' Positions 0 to 3 hold income for economy, premium, business and first, 4 holds total
        ' passengers, 5 holds total income, and 6 to 9 hold the passenger counts in the same class
        ' order. Callers must read by position, because the declared return type is the untyped
        ' Array.
        Dim myResult(9) As Double
        myResult(0) = IncomeEcon
        myResult(1) = IncomePrem
        myResult(2) = IncomeBus
        myResult(3) = IncomeFirst
        myResult(4) = TotalPax
        myResult(5) = totalIncome
        myResult(6) = LoadFactorEco
        myResult(7) = LoadFactorPrem
        myResult(8) = LoadFactorBus
        myResult(9) = LoadFactorFirst

        myConn.Close()
        myConn = Nothing

        Return myResult

    End Function

End Module
