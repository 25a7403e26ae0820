' Generates, prices and stores job offers from non-player customers, and later settles them as
' cargo is delivered. mis_generate_for_ICAO tops up each local customer's offer count by calling
' do_mission_detail. That function picks a suggested aircraft, a mission type and a destination
' through the mission_choose_* and com_* helpers, writes the description text and inserts a
' Mission row, plus MissionWaypoint rows for reconnaissance. Airport, city and name look-ups use
' the static database; missions, customers, factories and cargo use the player database; cargo
' types are read from both. Every helper opens and closes its own connection. Settlement runs the
' other way: mission_check_job_completed credits delivered BaseCargo to a mission and then
' mission_check_Completed decides the result and applies reward or penalty.
Imports Devart.Data.SQLite

Module Module_Missions
    ''' <summary>
    ''' One reconnaissance stop as built in do_mission_detail before it is written to
    ''' MissionWaypoint; only point, type, typeDesc, altHigh, distance, leg_distance and icao are
    ''' filled there, and the remaining fields keep their default zero or Nothing.
    ''' </summary>
    Structure WaypointTemplate
        Dim point As geoPoint
        Dim type As Integer
        Dim typeDesc As String
        Dim altLow As Integer
        Dim altHigh As Integer
        Dim speedLow As Integer
        Dim speedHigh As Integer
        ''' <summary>
        ''' Written as MissionWaypointWithinNM, the radius around the point that counts as reaching
        ''' it; reconnaissance stops set it to 2.
        ''' </summary>
        Dim distance As Integer
        ''' <summary>
        ''' Written as MissionWaypointSectorDistance: the length of the leg from the previous stop,
        ''' or from the start airport for the first stop, as returned by
        ''' geo_distance_between_points.
        ''' </summary>
        Dim leg_distance As Double
        ''' <summary>
        ''' Pseudo identifier "WP1", "WP2" and so on, numbered from one in visiting order.
        ''' </summary>
        Dim icao As String
    End Structure

    ''' <summary>
    ''' Working record for one offer while do_mission_detail fills it; each field maps to a column
    ''' of the INSERT INTO Mission statement there, so a new field needs both a column name and a
    ''' parameter in that insert.
    ''' </summary>
    Structure MissionTemplate
        Dim type As Integer
        Dim start As String
        Dim dest As String
        Dim name As String
        Dim description As String

        Dim distance As Double
        Dim fee As Double
        ''' <summary>
        ''' Written as MissionExpiry; mission_check_Completed treats a completion dated after this
        ''' moment as late.
        ''' </summary>
        Dim expiry As DateTime
        ''' <summary>
        ''' Written as MissionExpAccept; it equals expiry except for supply offers, where both are
        ''' pushed out together, and ferry offers, where only this one is set weeks ahead.
        ''' </summary>
        Dim expiryAccepted As DateTime

        Dim timelimit As Integer 'minutes for completion of job

        ''' <summary>
        ''' Chosen before anything else in do_mission_detail, because its range, runway need, speed,
        ''' seats and cargo capacity drive destination, quantity, fee and time limit; CargoCapacity
        ''' is overwritten there with the aircraft's MaxWeight minus EmptyWeight.
        ''' </summary>
        Dim suggestedAC As FleetEntry

        Dim commodity As Integer
        Dim commodityPrice As Double

        ''' <summary>
        ''' Meaning depends on type: a fn_getRandom(480, 1380) draw for air taxi and charter, the
        ''' offered quantity as purchase ceiling for supply offers, and a 1 to 3 draw for ferries,
        ''' where 2 or more marks a passenger configuration.
        ''' </summary>
        Dim commodityLimit As Integer
        Dim quantity As Integer

        Dim maxAlt As Integer
        Dim lightsOff As Boolean
        Dim pax As Integer

        ''' <summary>
        ''' mission_check_Completed adds repAward on timely completion and subtracts repPenalty on
        ''' late completion.
        ''' </summary>
        Dim repAward As Double
        Dim repPenalty As Double
    End Structure

    ''' <summary>
    ''' Tops up offers at one airport. For every customer whose NPCDefaultICAO matches, it first
    ''' purges that customer's expired offers and skips customers with Rep below 20. It then calls
    ''' do_mission_detail once per missing offer, passing the customer's own type choice and id; for
    ''' example, NominalMissions 5 and NumMissions 3 give two calls. A call that returns False
    ''' leaves the shortfall for the next run, and the function itself returns True in every case.
    ''' </summary>
    Function mis_generate_for_ICAO(ByVal myICAO As String)
        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()


        ' The customer list comes from the player database, filtered by the airport parameter.
        Dim mycomm As New DEVART.Data.SQLite.SQLiteCommand("SELECT * FROM NPC WHERE NPCDefaultICAO = @myicao", myConn)
        mycomm.Parameters.AddWithValue("@myicao", myICAO)
        Dim myNpcReader As SQLiteDataReader = mycomm.ExecuteReader()
        If myNpcReader.HasRows Then
            Do While myNpcReader.Read()
                Dim tempNPC As New NPC(myNpcReader("NPCId"))

                ' Expired offers are removed before NumMissions is read, so the shortfall counts
                ' only live offers.
                tempNPC.DeleteExpiredMissions(Now)

                If tempNPC.Rep < 20 Then
                    Continue Do
                End If

                Dim jcount As Integer = tempNPC.NumMissions
                Dim nominalJobs As Integer = tempNPC.NominalMissions
                Dim toAdd As Integer = nominalJobs - jcount
                If toAdd > 0 Then
                    ' jcount is reused as the loop counter after toAdd has been derived from it; a
                    ' toAdd of zero or less means the customer already has enough offers.
                    For jcount = 0 To (toAdd - 1)
                        do_mission_detail(myICAO, False, tempNPC.PickMissionType, tempNPC.ID)
                    Next
                End If

            Loop
        End If

        ' The reader is closed before the connection; each do_mission_detail call inside the loop
        ' opened and closed its own connections.
        myNpcReader.Close()
        myNpcReader = Nothing
        myConn.Close()
        myConn = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Chooses a type for offers without a customer by bucketing a random number: under 30 gives 1,
    ''' 30 to 39 gives 3, 40 to 49 gives 4, 50 to 69 gives 5, 70 to 89 gives 6 and 90 to 99 gives 2.
    ''' Type 7 never comes from here.
    ''' </summary>
    Function pick_mission_type() As Integer
        Dim myType As Integer, num_range As Integer
        Dim myR As New System.Random(DateTime.Now.Millisecond)

        Dim smuggle As Boolean = False
        smuggle = player_get_smuggler()
        If smuggle = False Then
            ' Random.Next excludes its upper bound, so non-smugglers draw 1 to 88 and never reach
            ' the 90 to 99 band of type 2; a draw of 45, for example, gives type 4.
            num_range = myR.Next(1, 89)
        Else
            ' Smugglers draw 1 to 99, so ten of the 99 values (90 to 99) yield a smuggling offer.
            num_range = myR.Next(1, 100)
        End If

        If num_range < 30 Then

            myType = 1
        ElseIf num_range >= 30 And num_range < 40 Then

            myType = 3
        ElseIf num_range >= 40 And num_range < 50 Then

            myType = 4
        ElseIf num_range >= 50 And num_range < 70 Then


            myType = 5
        ElseIf num_range >= 70 And num_range < 90 Then

            myType = 6
        ElseIf num_range >= 90 And num_range < 100 Then
            myType = 2
        End If


        Return myType
    End Function

    ''' <summary>
    ''' Builds one offer at myICAO, or at a random airport when myICAO is empty, and inserts it
    ''' together with any recon waypoints. It returns False when no aircraft, destination,
    ''' commodity or, for recon, nearby city can be found, and True once the row is written.
    ''' </summary>
    Function do_mission_detail(ByVal myICAO As String, Optional ByVal BaseOnly As Boolean = False, Optional ByVal myMissionType As Integer = 0, Optional ByVal NPCId As Integer = 0) As Boolean 'create a job based at ICAO

        'template to contain info
        Dim myMission As New MissionTemplate
        ' Starts with one default element; only reconnaissance offers overwrite and grow it, and
        ' only they write it out after the insert.
        Dim myWPTemplate(0) As WaypointTemplate
        Dim dummystring(0) As String

        'get random start (most already are passed in to function)
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim staticConn As New SQLiteConnection(myStaticConnectionString)
        staticConn.Open()

        ' NPC(0) stands for no customer; the ID > 0 test below decides between the customer's name
        ' plus the caller's type, and a generated name plus pick_mission_type.
        Dim myNPC As New NPC(NPCId)

        ' An empty myICAO lets airport_choose_random pick the base airport.
        If myICAO = "" Then
            myMission.start = airport_choose_random(2)
        Else
            myMission.start = myICAO
        End If


        If myNPC.ID > 0 Then
            myMission.name = myNPC.Name
            myMission.description = ""
            myMission.type = myMissionType
        Else
            myMission.name = generate_name()
            myMission.description = ""
            myMission.type = pick_mission_type()
        End If


        ' The aircraft is picked before the destination, since range, runway need, speed and
        ' capacity all come from it; ferry offers take a static aircraft instead of a fleet entry
        ' near the start airport.
        If myMission.type = 3 Then
            myMission.suggestedAC = fleet_get_random_in_range_of(myMission.start, 40000, 0, True)
        ElseIf myMission.type = 4 Then
            myMission.suggestedAC = fleet_get_random_in_range_of(myMission.start, 0, 25000, True)
        ElseIf myMission.type = 7 Then
            myMission.suggestedAC = fleet_get_random_Static_Aircraft(0, 0)
        Else
            myMission.suggestedAC = fleet_get_random_in_range_of(myMission.start, 0, 0, False)
        End If

        'get expiry

        'between 1 and 5 days
        myMission.expiry = Now.AddMinutes(fn_getRandom(1440, 7200))
        myMission.expiryAccepted = myMission.expiry


        ' A failed aircraft search comes back as AircraftId 0; the offer is dropped here before
        ' anything is written.
        If myMission.suggestedAC.AircraftId = 0 Then
            myConn.Close()
            staticConn.Close()
            Return False
        End If

        Dim suggestedAircraft As New Aircraft(myMission.suggestedAC.AircraftId)

        ' Cargo capacity in lbs, e.g. MaxWeight 12500 and EmptyWeight 8000 give 4500, which is the
        ' base for the courier, smuggling and supply quantities.
        myMission.suggestedAC.CargoCapacity = suggestedAircraft.MaxWeight - suggestedAircraft.EmptyWeight

        myMission.dest = ""
        If myMission.type = 5 Then 'mission random flight required
            Dim myTempCount As Integer = 0
            ' mission_choose_dest samples one random airport per call and may find none, so it is
            ' tried up to three times; three empty results abandon the offer.
            Do Until myMission.dest <> "" Or myTempCount = 3
                myMission.dest = mission_choose_dest(myMission.start, myMission.suggestedAC, 0)

                myTempCount += 1
            Loop


            If myMission.dest = "" Then
                myConn.Close()
                staticConn.Close()
                Return False
            End If

        End If


        '*****************************************************
        Select Case myMission.type

            ' Courier: quantity is 5 to 20 percent of capacity, e.g. 4500 lbs at a draw of 10
            ' gives 450 lbs. The fee is the commodity's CargoTypeFee times quantity times 1.00 to
            ' 1.30, then scaled by the customer's FeeAdjustment.
            Case 1 'primary commodity transport 
                'get a random type of commodity
                myMission.commodity = com_getRandom_commod_for_Rep(Company_get_rep(), True)

                Dim overrulemode As Integer = 0
                ' Commodity id 11 makes the destination search require more than 15 gates through
                ' the MinGates argument of mission_choose_dest.
                If myMission.commodity = 11 Then
                    overrulemode = 15

                End If

                ' Assigning the Double result to the Integer field rounds it, so small capacities
                ' can give 0; the zero check below then substitutes 50 to 500 lbs.
                myMission.quantity = myMission.suggestedAC.CargoCapacity / 100 * fn_getRandom(5, 20)

                'get price for transport & enter into mission record
                myMission.fee = com_get_nominal_price(myMission.commodity) * myMission.quantity * (fn_getRandom(100, 130) / 100)

                myMission.fee *= myNPC.FeeAdjustment


                If myMission.quantity = 0 Then
                    myMission.quantity = fn_getRandom(50, 500)
                End If

                'dest
                myMission.dest = mission_choose_dest(myMission.start, myMission.suggestedAC, overrulemode)

                ' An empty or Nothing destination compares equal to "" in Visual Basic, so either
                ' outcome of mission_choose_dest abandons the offer here.
                If myMission.dest = "" Then
                    myConn.Close()
                    myConn = Nothing
                    staticConn.Close()
                    staticConn = Nothing
                    Return False
                End If

                If myMission.dest = myMission.start Then
                    Return False
                End If

                'randomise whether goods to be delivered or collected
                Dim myR2 As New System.Random(DateTime.Now.Millisecond)
                ' Random.Next(1, 100) yields 1 to 99, so the values 1 to 20 (about one in five)
                ' swap the ends and turn the offer into a collection ("get") instead of a delivery
                ' ("take").
                Dim rnum As Integer = myR2.Next(1, 100)
                Dim leadText As String = " take "
                If rnum < 21 Then
                    Dim temp As String = myMission.start
                    myMission.start = myMission.dest
                    myMission.dest = temp
                    leadText = " get "
                End If

                ' Distance and time limit are computed after the possible swap so that both match
                ' the final direction of travel.
                myMission.distance = AirportDistance(myMission.start, myMission.dest)
                ' mis_calc_time_limit_for_delivery reads distance and suggestedAC from the
                ' template, so distance has to be set first.
                myMission.timelimit = mis_calc_time_limit_for_delivery(myMission)


                Dim description As String
                description = "Courier: I need someone to" & leadText & myMission.quantity.ToString & " lbs of "
                description += com_get_name_for_commod(myMission.commodity) & " from " & myMission.start & " to " & myMission.dest
                description += " (" & myMission.distance.ToString & " NM) within " & myMission.timelimit.ToString & " minutes of Take Off"

                'store into mission description
                myMission.description = description
                ' Courier reputation values are fixed numbers rather than passed through
                ' Company_rep_adjust like the other types.
                myMission.repAward = 0.5
                myMission.repPenalty = 1

            ' Smuggling: an illegal commodity whose CargoTypeReputation does not exceed the
            ' company's reputation, with quantity and fee built by the courier formula.
            Case 2 'bootleg commod + fee
                myMission.commodity = com_getRandom_illegal_commod(Company_get_rep())

                myMission.quantity = myMission.suggestedAC.CargoCapacity / 100 * fn_getRandom(5, 20)

                'get price for transport & enter into mission record
                myMission.fee = com_get_nominal_price(myMission.commodity) * myMission.quantity * (fn_getRandom(100, 130) / 100)

                myMission.fee *= myNPC.FeeAdjustment

                If myMission.quantity = 0 Then
                    myMission.quantity = fn_getRandom(50, 500)
                End If

                'get randomly chosen destination within aircraft range
                myMission.dest = mission_choose_dest(myMission.start, myMission.suggestedAC, 0)

                If myMission.dest = "" Then
                    Return False
                End If

                Dim myMsg As String


                myMsg = "Smuggler: Can you smuggle " & myMission.quantity.ToString & " lbs of " & com_get_name_for_commod(myMission.commodity) & " from "
                ' This text quotes the offer expiry as the deadline instead of a minute limit.
                myMsg += myMission.start & " to " & myMission.dest & " by " & myMission.expiry.ToString
                myMission.description = myMsg

                myMission.timelimit = mis_calc_time_limit_for_delivery(myMission)

                myMission.distance = AirportDistance(myMission.start, myMission.dest)

                ' The altitude ceiling is a fn_getRandom(8, 14) draw in hundreds, e.g. a draw of
                ' 10 gives 1000; the offer also requires lights off and moves no reputation.
                Dim altDifference As Integer = fn_getRandom(8, 14)
                myMission.maxAlt = altDifference * 100
                myMission.lightsOff = True
                myMission.repAward = 0
                myMission.repPenalty = 0

            ' Air taxi: the passenger count runs from 1 up to the aircraft's MaxPax, or 1 to 6
            ' when MaxPax is 0; the zero guards keep at least one passenger.
            Case 3 'safe Pax delivery
                Dim myPax As Integer
                If myMission.suggestedAC.MaxPax > 0 Then
                    myPax = fn_getRandom(1, myMission.suggestedAC.MaxPax)

                    If myPax = 0 Then myPax = 1
                Else
                    myPax = fn_getRandom(1, 6)

                    If myPax = 0 Then myPax = 1
                End If

                'get random destination
                myMission.dest = mission_choose_Pax_Dest(myMission.start, myMission.suggestedAC.AircraftId)
                If myMission.dest = "" Then Return False
                myMission.distance = AirportDistance(myMission.start, myMission.dest)
                myMission.pax = myPax
                ' Fee = distance / 600 * 6000 * pax * (1 + 0.10 to 1.00), rounded, then scaled by
                ' FeeAdjustment; e.g. 300 NM, 4 pax and a draw of 50 give 0.5 * 6000 * 4 * 1.5 =
                ' 18000.
                myMission.fee = Math.Round(myMission.distance / 600 * 6000 * myPax * (1 + (fn_getRandom(10, 100) / 100)), 0)
                myMission.fee *= myNPC.FeeAdjustment
                Dim commodLimit As Integer = fn_getRandom(8 * 60, 23 * 60)


                ' Flight time at NominalSpeed plus half an hour, in minutes: 300 NM at 150 gives
                ' (2 + 0.5) * 60 = 150. The one-decimal value is rounded into the Integer field.
                Dim factor As Double = (myMission.distance / myMission.suggestedAC.NominalSpeed) + 0.5
                factor = Math.Round(factor * 60, 1)

                myMission.timelimit = factor


                ' Company_rep_adjust(2) supplies both award and penalty, so success and failure
                ' move reputation by the same amount.
                myMission.repAward = Company_rep_adjust(2)
                myMission.repPenalty = Company_rep_adjust(2)

                myMission.commodityLimit = commodLimit
                Dim description As String

                description = "Air Taxi: For " & myPax.ToString & " pax from " & myMission.start & " to " & myMission.dest & " within " & myMission.timelimit.ToString & " minutes!"
                myMission.description = description

            ' Charter: 10 up to 1.5 times MaxPax passengers (20 to 150 for aircraft without
            ' seats). The fee is distance / 600 * 1000 per passenger with no random factor, e.g.
            ' 600 NM and 50 pax give 50000 before FeeAdjustment.
            Case 4 'Charter flight - player picks up all passengers, decides upon scheduled service
                'get random destination
                Dim myPax As Integer = 0
                If myMission.suggestedAC.MaxPax > 0 Then
                    myPax = fn_getRandom(10, CInt(myMission.suggestedAC.MaxPax * 1.5))
                Else
                    myPax = fn_getRandom(20, 150)
                End If

                myMission.dest = mission_choose_Pax_Dest(myMission.start, myMission.suggestedAC.AircraftId)
                If myMission.dest = "" Then Return False
                myMission.distance = AirportDistance(myMission.start, myMission.dest)
                myMission.fee = Math.Round(myMission.distance / 600 * 1000 * myPax, 0)
                myMission.fee *= myNPC.FeeAdjustment
                myMission.pax = myPax

                Dim commodLimit As Integer = fn_getRandom(8 * 60, 23 * 60)
                ' Same flight-time formula as the air taxi; the description shows it rounded to
                ' whole minutes.
                Dim factor As Double = (myMission.distance / myMission.suggestedAC.NominalSpeed) + 0.5
                factor = Math.Round(factor * 60, 1)
                myMission.timelimit = factor


                myMission.repAward = Company_rep_adjust(2)
                myMission.repPenalty = Company_rep_adjust(2)

                myMission.commodityLimit = commodLimit
                Dim description As String

                description = "Charter: For " & myPax.ToString & " pax from " & myMission.start & " to " & myMission.dest & " (" & myMission.distance.ToString & " NM).  Flight time " & FormatNumber(factor, 0) & " mins."
                myMission.description = description

            ' Reconnaissance: a round trip from the start airport over 3 to 6 cities photographed
            ' from the air, so the destination equals the start.
            Case 5 'reconnaissance
                myMission.dest = myMission.start

                Dim waypoints As Integer = fn_getRandom(3, 6)
                Dim tempPoint As New geoPoint
                tempPoint = get_latLon_for_ICAO(myMission.start)

                Dim totDistance As Double = 0
                Dim va As Integer = 0
                ' Half-degree radius of the first box, used only to check that some city lies
                ' close to the airport.
                Dim tempRad As Double = 0.5

                Dim myBigCon As New DEVART.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                myBigCon.Open()

                Dim cityCommand As New DEVART.Data.SQLite.SQLiteCommand("SELECT Count(ID) As CityCount FROM Cities WHERE Latitude > @latMin AND Latitude < @latMax AND Longitude > @lonMin AND Longitude < @lonMax", myBigCon)
                cityCommand.Parameters.AddWithValue("@latMin", Airport_Get_lat(myMission.start) - tempRad)
                cityCommand.Parameters.AddWithValue("@latMax", Airport_Get_lat(myMission.start) + tempRad)
                cityCommand.Parameters.AddWithValue("@lonMin", Airport_Get_Lon(myMission.start) - tempRad)
                cityCommand.Parameters.AddWithValue("@lonMax", Airport_Get_Lon(myMission.start) + tempRad)

                ' Counts cities inside plus or minus 0.5 degrees of latitude and longitude of the
                ' start; zero cities abandons the offer. cityCount is an Object, so the
                ' comparisons below are late-bound.
                Dim cityCount As Object = cityCommand.ExecuteScalar()
                If cityCount > 0 Then

                    ' When the close box holds more cities than wanted, the requested count
                    ' stands; otherwise waypoints shrinks to cityCount. Either way, rows come from
                    ' a wider plus or minus 3 degree box in random order, and the va < waypoints
                    ' test stops after the wanted number.
                    If cityCount > waypoints Then

                        cityCommand.CommandText = "SELECT * FROM Cities WHERE Latitude > @latMin AND Latitude < @latMax AND Longitude > @lonMin AND Longitude < @lonMax ORDER BY RANDOM()"
                        cityCommand.Parameters("@latMin").Value = Airport_Get_lat(myMission.start) - 3
                        cityCommand.Parameters("@latMax").Value = Airport_Get_lat(myMission.start) + 3
                        cityCommand.Parameters("@lonMin").Value = Airport_Get_Lon(myMission.start) - 3
                        cityCommand.Parameters("@lonMax").Value = Airport_Get_Lon(myMission.start) + 3
                        Dim myCityReader As SQLiteDataReader = cityCommand.ExecuteReader()
                        Do While myCityReader.Read
                            If va < waypoints Then
                                ' ReDim Preserve grows the array by one slot per accepted city and
                                ' keeps the earlier waypoints.
                                ReDim Preserve myWPTemplate(va)

                                tempPoint.lat = myCityReader("Latitude")
                                tempPoint.lon = myCityReader("Longitude")
                                myWPTemplate(va).point = tempPoint

                                If va = 0 Then
                                    ' Leg distances chain: the first runs from the start airport
                                    ' and each later one from the previous waypoint, all summed
                                    ' into totDistance. For example, legs of 20, 15 and 25 plus a
                                    ' closing leg of 18 give 78.
                                    myWPTemplate(va).leg_distance = geo_distance_between_points(tempPoint, get_latLon_for_ICAO(myMission.start))
                                Else
                                    myWPTemplate(va).leg_distance = geo_distance_between_points(tempPoint, myWPTemplate(va - 1).point)
                                End If

                                myWPTemplate(va).type = 1
                                myWPTemplate(va).typeDesc = "Photo"
                                myWPTemplate(va).altHigh = 2000
                                myWPTemplate(va).distance = 2
                                totDistance += myWPTemplate(va).leg_distance
                                myWPTemplate(va).icao = "WP" & (va + 1).ToString

                                va += 1
                            Else
                                Exit Do
                            End If
                        Loop
                        myCityReader.Close()
                    Else
                        ' The fee and the description use this reduced count, so two cities near
                        ' the airport make a two-location offer.
                        waypoints = cityCount
                        cityCommand.CommandText = "SELECT * FROM Cities WHERE Latitude > @latMin AND Latitude < @latMax AND Longitude > @lonMin AND Longitude < @lonMax ORDER BY RANDOM()"
                        cityCommand.Parameters("@latMin").Value = Airport_Get_lat(myMission.start) - 3
                        cityCommand.Parameters("@latMax").Value = Airport_Get_lat(myMission.start) + 3
                        cityCommand.Parameters("@lonMin").Value = Airport_Get_Lon(myMission.start) - 3
                        cityCommand.Parameters("@lonMax").Value = Airport_Get_Lon(myMission.start) + 3


                        Dim myCityReader As SQLiteDataReader = cityCommand.ExecuteReader()
                        Do While myCityReader.Read
                            If va < waypoints Then
                                ReDim Preserve myWPTemplate(va)

                                tempPoint.lat = myCityReader("Latitude")
                                tempPoint.lon = myCityReader("Longitude")
                                myWPTemplate(va).point = tempPoint

                                If va = 0 Then
                                    myWPTemplate(va).leg_distance = geo_distance_between_points(tempPoint, get_latLon_for_ICAO(myMission.start))
                                Else
                                    myWPTemplate(va).leg_distance = geo_distance_between_points(tempPoint, myWPTemplate(va - 1).point)
                                End If

                                myWPTemplate(va).type = 1
                                myWPTemplate(va).typeDesc = "Photo"
                                myWPTemplate(va).altHigh = 2000
                                myWPTemplate(va).distance = 2
                                totDistance += myWPTemplate(va).leg_distance
                                myWPTemplate(va).icao = "WP" & (va + 1).ToString
                                va += 1
                            Else
                                Exit Do
                            End If
                        Loop
                        myCityReader.Close()
                    End If

                Else
                    'insufficient reporting towns nearby
                    myBigCon.Close()
                    myConn.Close()
                    staticConn.Close()
                    Return False
                End If

                ' The city connection is closed on both the success and abandon paths.
                myBigCon.Close()

                ' After the loop tempPoint holds the last city read, so this adds the closing leg
                ' back to the start airport, since dest equals start for recon.
                totDistance += geo_distance_between_points(tempPoint, get_latLon_for_ICAO(myMission.dest))

                myMission.distance = totDistance

                ' 500 per location plus fee / 1000 times fn_getRandom(0, 120): 4 locations and a
                ' draw of 60 give 2000 + 2 * 60 = 2120, then scaled by FeeAdjustment.
                myMission.fee = 500 * waypoints
                myMission.fee += (myMission.fee / 1000) * fn_getRandom(0, 120)

                myMission.fee *= myNPC.FeeAdjustment

                ' The limit is fixed and does not depend on totDistance or the number of
                ' waypoints.
                myMission.timelimit = 180 '3 hours

                myMission.repAward = Company_rep_adjust(0.5)
                myMission.repPenalty = Company_rep_adjust(0.5)

                Dim description As String
                description = "RECON: I need a pilot to fly me on a photography sortie.  I have "

                ' Singular wording for a one-location sortie, which arises when only one city was
                ' found.
                If waypoints = 1 Then
                    description += waypoints.ToString & " location "
                Else
                    description += waypoints.ToString & " locations "
                End If

                description += "to photograph from the air, and I'll pay " & FormatCurrency(myMission.fee, 0) & " for a successful trip"


                myMission.description = description
            ' Supply: the customer at the start airport buys a commodity the airport neither
            ' produces nor prices, so start and destination are the same airport.
            Case 6 'purchase mission

                'set dest=start

                'get available cargo at start icao
                'pick random cargo commod
                'pick random price for cargo

                'pick quantity

                'pick new expiry

                myMission.dest = myMission.start

                Dim cargoTypeId As Integer = Mission_Get_supply_commod(myMission.start)

                If cargoTypeId = 0 Then
                    'player has fulfilled supplying all possible airport commodities
                    myConn.Close()
                    staticConn.Close()
                    Return False
                End If

                ' Commod supplies Tier, NominalCost and Desc for pricing and the description.
                Dim myCommod As New Commod(cargoTypeId, "")

                myMission.commodity = cargoTypeId


                ' Tier 1 commodities are priced at 1.00 to 2.00 times NominalCost and the others
                ' at 0.80 to 2.50, then scaled by FeeAdjustment; e.g. NominalCost 4 and a draw of
                ' 150 give 6.00 per lb.
                If myCommod.Tier = 1 Then
                    myMission.commodityPrice = myCommod.NominalCost * (fn_getRandom(100, 200) / 100)

                Else
                    myMission.commodityPrice = myCommod.NominalCost * (fn_getRandom(80, 250) / 100)
                End If


                myMission.commodityPrice *= myNPC.FeeAdjustment

                ' 10 to 60 percent of capacity made non-negative, e.g. 4500 lbs at a draw of 20
                ' gives 900; a zero result falls back to 200 to 2500.
                myMission.quantity = Math.Abs(CInt(myMission.suggestedAC.CargoCapacity / 100 * fn_getRandom(10, 60)))


                If myMission.quantity = 0 Then
                    myMission.quantity = fn_getRandom(200, 2500)
                End If

                ' The offered quantity doubles as the purchase ceiling stored in
                ' MissionCommodityLimit.
                myMission.commodityLimit = myMission.quantity

                'assign new expiry dates based on quantity
                If myMission.quantity < 1000 Then
                    myMission.expiryAccepted = myMission.expiry.AddHours(12)
                ElseIf myMission.quantity < 5000 Then 'approx 2 trips
                    myMission.expiryAccepted = myMission.expiry.AddDays(fn_getRandom(1, 3))
                ElseIf myMission.quantity < 10000 Then
                    myMission.expiryAccepted = myMission.expiry.AddDays(fn_getRandom(3, 6))
                ElseIf myMission.quantity < 30000 Then
                    myMission.expiryAccepted = myMission.expiry.AddDays(fn_getRandom(6, 10))
                ElseIf myMission.quantity < 50000 Then
                    myMission.expiryAccepted = myMission.expiry.AddDays(fn_getRandom(8, 12))
                ElseIf myMission.quantity < 100000 Then
                    myMission.expiryAccepted = myMission.expiry.AddDays(fn_getRandom(12, 20))
                Else
                    myMission.expiryAccepted = myMission.expiry.AddDays(fn_getRandom(12, 31))
                End If

                ' Both expiry columns carry the extended date for supply offers.
                myMission.expiry = myMission.expiryAccepted
                'enter relevant values for mission record



                Dim myNewDesc As New System.Text.StringBuilder
                myNewDesc.Append("Supply: " & myCommod.Desc & " (" & myCommod.Tier.ToString & ") , will pay " & FormatCurrency(myMission.commodityPrice, 2) & " per lb up to a maximum of " & myMission.quantity.ToString & " lbs")

                myMission.description = myNewDesc.ToString

                ' start already equals dest here, so this keeps both on the buying airport.
                myMission.start = myMission.dest

                myMission.repAward = Company_rep_adjust(2)
                myMission.repPenalty = Company_rep_adjust(0)
            ' Ferry: the suggested aircraft is moved to another region of the world for a fee
            ' based on flight time plus fuel, with no minute limit.
            Case 7 'repositioning

                'get longitude of current location
                Dim tempAirport As New Airport(myMission.start)
                'get quadrant
                Dim quadrant As Integer = 0 '1 = west,  2 = europe, 3 = Asia, 4 = Far East
                ' The strict comparisons put longitudes of exactly -180, -35, 68, 109 and 180 in
                ' no band, leaving quadrant 0, which the draw below resolves.
                If tempAirport.Lon > -180 And tempAirport.Lon < -35 Then
                    quadrant = 1
                ElseIf tempAirport.Lon > -35 And tempAirport.Lon < 68 Then
                    quadrant = 2
                ElseIf tempAirport.Lon > 68 And tempAirport.Lon < 109 Then
                    quadrant = 3
                ElseIf tempAirport.Lon > 109 And tempAirport.Lon < 180 Then
                    quadrant = 4
                End If

                'get a random quadrant, weighted away from the current quadrant, for the repositioning destination
                Dim destQuadrant As Integer = 0
                ' Each origin draws from a range that leaves out its own quadrant number: a draw
                ' of 5 from quadrant 2 becomes 1, and a draw of 0 from quadrant 3 becomes 4.
                If quadrant = 1 Then
                    destQuadrant = fn_getRandom(2, 4)
                ElseIf quadrant = 2 Then
                    destQuadrant = fn_getRandom(3, 5)
                    If destQuadrant = 5 Then destQuadrant = 1
                ElseIf quadrant = 3 Then
                    destQuadrant = fn_getRandom(0, 2)
                    If destQuadrant = 0 Then destQuadrant = 4
                ElseIf quadrant = 4 Then
                    destQuadrant = fn_getRandom(1, 3)
                End If

                ' Origins left in quadrant 0 draw any destination with fn_getRandom(1, 5).
                If destQuadrant = 0 Then
                    destQuadrant = fn_getRandom(1, 5)
                End If

                'set the min and max lon for the random repositioning dest
                Dim lonMin As Double
                Dim lonMax As Double

                ' Destination longitude bands are narrower than the origin bands and leave gaps
                ' between them, e.g. -34.6 to -17 belongs to no destination.
                If destQuadrant = 1 Then
                    lonMin = -161.6
                    lonMax = -34.6
                ElseIf destQuadrant = 2 Then
                    lonMin = -17.0
                    lonMax = 50.0
                ElseIf destQuadrant = 3 Then
                    lonMin = 68.0
                    lonMax = 109.0
                ElseIf destQuadrant = 4 Then
                    lonMin = 115.0
                    lonMax = 155.0
                End If

                ' mission_ferry_dest filters by longitude band and runway only, so the destination
                ' can lie anywhere in latitude.
                myMission.dest = mission_ferry_dest(myMission.start, myMission.suggestedAC, lonMin, lonMax)

                myMission.distance = AirportDistance(myMission.start, myMission.dest)

                ' Hours at NominalSpeed times 2000, plus the fuel needed for the distance at the
                ' start airport's JetA price; e.g. 1200 NM at 300 gives 8000 plus fuel.
                myMission.fee = Math.Round((myMission.distance / myMission.suggestedAC.NominalSpeed) * 2000, 0)

                Dim fuelCost As Double = (Aircraft_Get_Fuel_Required_USG(myMission.suggestedAC.AircraftId, myMission.distance) * tempAirport.USG_JetA)

                myMission.fee += fuelCost

                Dim passString As String = "Cargo"
                ' Draws of 2 and above label the ferry as a passenger configuration; 1 labels it
                ' cargo.
                myMission.commodityLimit = fn_getRandom(1, 3)
                If myMission.commodityLimit >= 2 Then passString = "Pax"


                myMission.timelimit = 0
                ' The deadline is 14 to 31 days, 1 to 6 hours and 1 to 59 minutes after now,
                ' stacked through three DateAdd calls.
                myMission.expiryAccepted = DateAdd(DateInterval.Day, fn_getRandom(14, 31), Now)
                myMission.expiryAccepted = DateAdd(DateInterval.Hour, fn_getRandom(1, 6), myMission.expiryAccepted)
                myMission.expiryAccepted = DateAdd(DateInterval.Minute, fn_getRandom(1, 59), myMission.expiryAccepted)

                myMission.repAward = Company_rep_adjust(2)
                myMission.repPenalty = Company_rep_adjust(2)

                myMission.description = "Ferry:  " & myMission.suggestedAC.Description & " (" & passString & ")  from " & myMission.start & " to " & myMission.dest & " (" & myMission.distance.ToString & " NM) by " & myMission.expiryAccepted.ToLongDateString & ".  Fee: " & FormatCurrency(myMission.fee, 0)
                If IsDBNull(myMission.start) Or IsDBNull(myMission.dest) Then
                    Return False
                End If

        End Select

        'enter the mission


        Dim insString As String = ""
        Dim myCommand As DEVART.Data.SQLite.SQLiteCommand
        Dim rowsAffected As Integer

        'insert into mission
        insString = ""

        ' Besides the MissionTemplate fields, the insert writes fixed zeros for
        ' MissionPercentComplete, MissionResult and MissionTimeElapsed, so a new offer starts open
        ' with no progress.
        insString = "INSERT INTO Mission (MissionType,MissionStartICAO, MissionEndICAO, MissionDistance,MissionName, MissionDescription, MissionExpiry, MissionTimeLimit, MissionFee, MissionPercentComplete,MissionResult, MissionCommodity, MissionCommodityPrice, MissionCommodityLimit, MissionSuggestedAC, MissionQuantity, MissionMaxAlt, MissionLightsOff, MissionPax, MissionRepAward, MissionRepPenalty, MissionNPC, MissionTimeElapsed, MissionExpAccept) "
        insString += " VALUES (@type, @start, @dest, @distance, @name, @description, @expiry, @timeLimit, @fee, 0, 0, @commodity, @commodityPrice, @commodityLimit, @suggestedAC, @quantity, @maxAlt, @lightsOff, @pax, @repAward, @repPenalty, @myNPC, 0, @expAccept)"
        insString += "; SELECT last_insert_rowid() AS MissionId;"

        myCommand = New SQLiteCommand(insString, myConn)
        myCommand.Parameters.AddWithValue("@type", myMission.type)
        myCommand.Parameters.AddWithValue("@start", myMission.start)
        myCommand.Parameters.AddWithValue("@dest", myMission.dest)
        myCommand.Parameters.AddWithValue("@distance", myMission.distance)
        myCommand.Parameters.AddWithValue("@name", myMission.name)
        myCommand.Parameters.AddWithValue("@description", myMission.description)
        myCommand.Parameters.AddWithValue("@expiry", myMission.expiry)
        myCommand.Parameters.AddWithValue("@timeLimit", myMission.timelimit)
        ' CInt rounds the fee to a whole number, sending halves to the even neighbour (2120.5
        ' becomes 2120).
        myCommand.Parameters.AddWithValue("@fee", CInt(myMission.fee))
        myCommand.Parameters.AddWithValue("@commodity", myMission.commodity)
        myCommand.Parameters.AddWithValue("@commodityPrice", myMission.commodityPrice)
        myCommand.Parameters.AddWithValue("@commodityLimit", myMission.commodityLimit)
        myCommand.Parameters.AddWithValue("@suggestedAC", myMission.suggestedAC.AircraftId)
        myCommand.Parameters.AddWithValue("@quantity", myMission.quantity)
        myCommand.Parameters.AddWithValue("@maxAlt", myMission.maxAlt)
        myCommand.Parameters.AddWithValue("@lightsOff", myMission.lightsOff)
        myCommand.Parameters.AddWithValue("@pax", myMission.pax)
        myCommand.Parameters.AddWithValue("@repAward", myMission.repAward)
        myCommand.Parameters.AddWithValue("@repPenalty", myMission.repPenalty)
        myCommand.Parameters.AddWithValue("@myNPC", myNPC.ID)
        myCommand.Parameters.AddWithValue("@expAccept", myMission.expiryAccepted)

        rowsAffected = myCommand.ExecuteNonQuery

        'get missionId 
        Dim NewMissionId As Object = Nothing

        ' The new id is read back as the largest MissionId on the same connection, which relies on
        ' this insert being the latest row. A failure only shows a message box and leaves
        ' NewMissionId as Nothing.
        Dim myIdcomm As New SQLiteCommand("SELECT MAX(MissionId) FROM Mission", myConn)
        Try
            NewMissionId = myIdcomm.ExecuteScalar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        'add sectors for Recon missions
        Dim secComm As New SQLiteCommand("", myConn)


        ' Only reconnaissance offers write waypoints; MissionWaypointOrder is one-based (x + 1)
        ' and follows the visiting order built above.
        If myMission.type = 5 Then
            Dim x As Integer
            For x = 0 To myWPTemplate.Length - 1
                insString = "INSERT INTO MissionWaypoint (MissionWaypointMissionId, MissionWaypointOrder, MissionWaypointLat, MissionWaypointLon, MissionWaypointDesc, MissionWaypointWithinNM,MissionWaypointSectorDistance, MissionWaypointBelowSpeed, MissionWaypointBelowAlt, MissionWaypointType, MissionWaypointICAO) "
                insString += " VALUES (@MissionId, @Order, @Lat, @Lon, @Desc, @WithinNM, @SectorDistance, @belowSpeed, @belowAlt, @type, @waypoint)"


                secComm.CommandText = insString

                ' Parameters are cleared and added again on each pass, so one command object
                ' serves every waypoint row.
                secComm.Parameters.Clear()
                secComm.Parameters.Add("@MissionId", DbType.Int32)
                secComm.Parameters.Add("@Order", DbType.Int32)
                secComm.Parameters.Add("@Lat", DbType.Double)
                secComm.Parameters.Add("@Lon", DbType.Double)
                secComm.Parameters.Add("@Desc", DbType.String)
                secComm.Parameters.Add("@WithinNM", DbType.Double)
                secComm.Parameters.Add("@SectorDistance", CType(2, DEVART.Data.SQLite.SQLiteType))
                secComm.Parameters.Add("@belowSpeed", DbType.Int32)
                secComm.Parameters.Add("@belowAlt", DbType.Int32)
                secComm.Parameters.Add("@type", DbType.Int32)
                secComm.Parameters.Add("@waypoint", DbType.String)

                secComm.Parameters("@MissionId").Value = NewMissionId
                secComm.Parameters("@Order").Value = x + 1
                secComm.Parameters("@Lat").Value = myWPTemplate(x).point.lat
                secComm.Parameters("@Lon").Value = myWPTemplate(x).point.lon
                secComm.Parameters("@Desc").Value = myWPTemplate(x).typeDesc
                secComm.Parameters("@WithinNM").Value = myWPTemplate(x).distance
                secComm.Parameters("@SectorDistance").Value = myWPTemplate(x).leg_distance
                secComm.Parameters("@belowSpeed").Value = myWPTemplate(x).speedHigh
                ' altHigh feeds the below-altitude column and speedHigh the below-speed column.
                secComm.Parameters("@belowAlt").Value = myWPTemplate(x).altHigh
                secComm.Parameters("@type").Value = myWPTemplate(x).type
                secComm.Parameters("@waypoint").Value = myWPTemplate(x).icao

                rowsAffected = secComm.ExecuteNonQuery()
            Next

        ElseIf myMission.type = 3 Or myMission.type = 4 Then
            'get flight guide airports established / retrieved

        End If
        ' Every earlier early return happened before the insert, so a True result means the
        ' Mission row was written.
        myConn.Close()
        staticConn.Close()

        myConn = Nothing
        staticConn = Nothing

        Return True

    End Function


    ''' <summary>
    ''' Returns a point projected from myPoint on a random bearing of fn_getRandom(1, 360), through
    ''' geo_get_point_from_initial_with_dist_bearing.
    ''' </summary>
    Function mission_choose_waypoint(ByVal myPoint As geoPoint, ByVal range As Double) As geoPoint
        Dim myWaypoint As geoPoint, myBrg As Integer = 0
        Randomize(Now.Millisecond)
        myBrg = fn_getRandom(1, 360)

        Dim distance As Double = 0
        distance = fn_getRandom(5, range)
        distance = 500
        myWaypoint = geo_get_point_from_initial_with_dist_bearing(myPoint.lat, myPoint.lon, myBrg, distance)


        Return myWaypoint
    End Function

    ''' <summary>
    ''' Picks one random enabled airport, other than ICAO, whose longest runway is at least
    ''' myAC.RwyReq, inside a box around the start with corners projected at 315 and 135 degrees. A
    ''' MinGates above 0 also demands more gates than that. Returns the ICAO, or Nothing when no
    ''' airport qualifies, which callers test against "".
    ''' </summary>
    Function mission_choose_dest(ByVal ICAO As String, ByVal myAC As FleetEntry, Optional ByVal MinGates As Integer = 0) As String
        'Returns a string containing a random airport id or an empty string
        Dim destICAO As String = ""
        Dim latMin As Double = 0
        Dim lonMin As Double = 0
        Dim startPoint As New geoPoint
        startPoint = get_latLon_for_ICAO(ICAO)


        Dim myivariable As Integer = 0
        ' Half-diagonal of the box is the aircraft Range scaled by 1.30 to 2.30; e.g. Range 1000
        ' and a draw of 70 give 1700.
        Dim myWindow As Double = myAC.Range * (1 + (fn_getRandom(30, 130) / 100))

        Dim betweenPoint_SW As New geoPoint
        Dim betweenPoint_NE As New geoPoint
        ' The 315 degree point lies north-west and supplies the upper latitude and lower
        ' longitude; the 135 degree point lies south-east and supplies the lower latitude and
        ' upper longitude, which is why the BETWEEN bounds look crossed.
        betweenPoint_SW = geo_get_point_from_initial_with_dist_bearing(startPoint.lat, startPoint.lon, 315, myWindow)
        betweenPoint_NE = geo_get_point_from_initial_with_dist_bearing(startPoint.lat, startPoint.lon, 135, myWindow)

        Dim countDestAirports As String = "SELECT COUNT(AirportId) AS AirportCount FROM Airport WHERE AirportDisabled = 0 AND AirportICAO <> @icao AND (AirportLat BETWEEN @lat2 AND @lat1) AND (AirportLon BETWEEN @lon2 AND @lon1) AND AirportLongestRunway >= @runway"
        If MinGates > 0 Then
            countDestAirports &= " AND AirportGates > @MinGates"
        End If
        Dim myBigConn As New DEVART.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myBigConn.Open()

        Dim countAirportCommand As New DEVART.Data.SQLite.SQLiteCommand(countDestAirports, myBigConn)
        countAirportCommand.Parameters.AddWithValue("@icao", ICAO)
        countAirportCommand.Parameters.AddWithValue("@lat2", betweenPoint_NE.lat)
        countAirportCommand.Parameters.AddWithValue("@lat1", betweenPoint_SW.lat)
        countAirportCommand.Parameters.AddWithValue("@lon2", betweenPoint_SW.lon)
        countAirportCommand.Parameters.AddWithValue("@lon1", betweenPoint_NE.lon)
        countAirportCommand.Parameters.AddWithValue("@runway", myAC.RwyReq)


        Dim selString As String = "SELECT AirportICAO FROM Airport WHERE AirportDisabled = 0 AND AirportICAO <> @icao AND (AirportLat BETWEEN @lat2 AND @lat1) AND (AirportLon BETWEEN @lon2 AND @lon1) AND AirportLongestRunway >= @runway "
        If MinGates > 0 Then
            selString &= " AND AirportGates > @MinGates"

            countAirportCommand.Parameters.AddWithValue("@MinGates", MinGates)
        End If
        selString &= " ORDER BY Random() LIMIT 1"

        ' The command built for the count is reused with the selection text, so its parameters,
        ' including @MinGates added above, serve the random pick.
        countAirportCommand.CommandText = selString

        ' ExecuteScalar returns Nothing when no row matches.
        destICAO = countAirportCommand.ExecuteScalar()

        myBigConn.Close()
        myBigConn = Nothing

        Return destICAO
    End Function

    ''' <summary>
    ''' Returns a random enabled airport, other than ICAO, whose longitude lies between LonMin and
    ''' LonMax and whose longest runway meets myAC.RwyReq; latitude is not restricted. Nothing comes
    ''' back when no airport matches.
    ''' </summary>
    Function mission_ferry_dest(ByVal ICAO As String, ByVal myAC As FleetEntry, ByVal LonMin As Double, ByVal LonMax As Double) As String
        Dim destICAO As String = ""

        Dim selString As String = "SELECT AirportICAO FROM Airport WHERE AirportDisabled = 0 AND AirportICAO <> @icao AND (AirportLon BETWEEN @lonMin AND @lonMax) AND AirportLongestRunway >= @runway ORDER BY Random() LIMIT 1"
        Dim myBigConn As New DEVART.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myBigConn.Open()

        Dim destAirportCommand As New DEVART.Data.SQLite.SQLiteCommand(selString, myBigConn)
        destAirportCommand.Parameters.AddWithValue("@icao", ICAO)
        destAirportCommand.Parameters.AddWithValue("@lonMin", LonMin)
        destAirportCommand.Parameters.AddWithValue("@lonMax", LonMax)
        destAirportCommand.Parameters.AddWithValue("@runway", myAC.RwyReq)
        destAirportCommand.CommandText = selString

        destICAO = destAirportCommand.ExecuteScalar()

        myBigConn.Close()
        myBigConn = Nothing

        Return destICAO
    End Function

    ''' <summary>
    ''' Chooses a passenger destination for fleet aircraft myfleetid. It collects enabled airports
    ''' with enough runway and gates inside a degree box scaled from the aircraft range, once around
    ''' the start and once around a longitude shifted across the date line. Airports nearer than 10
    ''' percent of range are dropped, and one of the rest is returned by ICAO at random. Any
    ''' exception is written to the console and yields "".
    ''' </summary>
    Function mission_choose_Pax_Dest(ByVal myICAO As String, ByVal myfleetid As Integer) As String
        Try


            Dim myFA As New FleetAircraft(myfleetid)
            Dim myAirport As New Airport(myICAO)
            Dim myLat As Double = myAirport.Lat
            Dim myLon As Double = myAirport.Lon

            Dim myCount As Integer = 0
            Dim selIcao As String = ""

            ' Gate and runway needs are derived from the aircraft's MTOW, not from the FleetEntry
            ' used elsewhere.
            Dim mygates As Integer = fleet_get_req_gates(myFA.MTOW)

            Dim myRwy As Double = fleet_getRwyRequired(myFA.MTOW)
            Dim mySelIDArray() As Integer
            Dim MyBoolArray() As Boolean
            Dim mySelId As Integer
            Dim selIDBool As Boolean = False

            ' selIcao was just set to "", so this branch always runs.
            If selIcao = "" Then
                'if player is not using supplied job info
                'so get random dist less 10% of total possible dist.
                '20% reserve
                Dim maxDist As Integer = Module_Setup_Environment.JobDistanceThreshold
                Dim minDist As Integer = Module_Setup_Environment.JobDistanceThreshold + 20
                If maxDist < 10 Then maxDist = 10
                If maxDist > 70 Then maxDist = maxDist - 20
                If minDist < 30 Then minDist = 30
                Dim myJobthreshold As Integer = fn_getRandom(maxDist, minDist)



                ' The chosen percentage of range is turned into degrees at 60 per degree: Range
                ' 1200 and a draw of 60 give 720, then 12 degrees either side of the airport. A
                ' zero result falls back to about 8.33 degrees.
                Dim mymaxdist As Single = myFA.Range / 100 * myJobthreshold


                Dim myDistRatio As Integer = 60
                mymaxdist = mymaxdist / myDistRatio
                If mymaxdist = 0 Then mymaxdist = 8.333333

                'get random select of airports that are within maxDist of player airport, have a runway := myRwy
                myCount = (jobAirportThreshold - 3)
                If myCount < 0 Then myCount = 0

                If myCount > mygates Then mygates = myCount

                Dim airportLimit As String = ""

                ' With jobAirportThreshold 0 and no gates required, only airports without gates
                ' qualify; in every other case at least mygates gates are required.
                If jobAirportThreshold = 0 Then
                    If mygates > 0 Then
                        airportLimit = " AND AirportGates >= @gates"
                    Else
                        airportLimit = " AND AirportGates = 0"
                    End If
                Else
                    airportLimit = " AND AirportGates >= @gates"
                End If


                myCount = 0

                Dim approxLatMin As Double = myLat - mymaxdist
                Dim approxLatMax As Double = myLat + mymaxdist
                Dim approxLonMin As Double = myLon - mymaxdist
                Dim approxLonMax As Double = myLon + mymaxdist
                Dim runway As Double = myRwy

                Dim SelString As String = ""

                ' When ignoreWaterRunways is set, the join keeps only airports with some non-water
                ' runway, and DISTINCT drops the duplicates from airports with several.
                If ignoreWaterRunways = False Then
                    SelString = "SELECT AirportId,AirportLat,AirportLon FROM Airport WHERE AirportLat BETWEEN @val1 AND @val2 "
                Else
                    SelString = "SELECT DISTINCT Airport.AirportId, Airport.AirportICAO, Airport.AirportLat, Airport.AirportLon FROM Airport INNER JOIN Runway ON Runway.RunwayAirportId = Airport.AirportId WHERE Runway.RunwaySurface <> 'water' AND AirportLat BETWEEN @val1 AND @val2 "
                End If

                SelString += " AND (AirportLon BETWEEN @val3 and @val4)"
                SelString += " AND AirportDisabled = 0" ' had to exclude the disabled ones
                SelString += " AND AirportICAO <> @myicao"
                SelString += " AND AirportLongestRunway >= @runway" & airportLimit


                myCount = 0
                Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                myConn.Open()

                Dim myComm As New DEVART.Data.SQLite.SQLiteCommand("", myConn)

                myComm.CommandText = SelString
                myComm.Parameters.AddWithValue("@myicao", myICAO)
                myComm.Parameters.AddWithValue("@val1", approxLatMin)
                myComm.Parameters.AddWithValue("@val2", approxLatMax)
                myComm.Parameters.AddWithValue("@val3", approxLonMin)
                myComm.Parameters.AddWithValue("@val4", approxLonMax)
                myComm.Parameters.AddWithValue("@runway", runway)
                myComm.Parameters.AddWithValue("@gates", mygates)
                Dim myReader As SQLiteDataReader = myComm.ExecuteReader()


                Do While myReader.Read
                    'get the lat lon for the airport and do direct distance calc on it then make sure it is > than 10% of range

                    Dim AirlocRange As Double
                    ' The exact distance check trims the square degree box; airports under 10
                    ' percent of range are skipped.
                    AirlocRange = distance(myLat, myLon, myReader("AirportLat"), myReader("AirportLon"), "N"c)

                    If AirlocRange < myFA.Range * 0.1 Then
                        'too low for pax to be aloft
                        Continue Do
                    End If

                    ' Parallel arrays hold each candidate id and whether it came from the shifted
                    ' second pass.
                    ReDim Preserve mySelIDArray(myCount)
                    ReDim Preserve MyBoolArray(myCount)
                    mySelIDArray(myCount) = myReader("AirportId")
                    MyBoolArray(myCount) = False
                    myCount = myCount + 1
                Loop

                myReader.Close()

                'do this all again for the IDL / DLL
                If ignoreWaterRunways = False Then
                    SelString = "SELECT AirportId,AirportLat,AirportLon FROM Airport WHERE AirportLat BETWEEN @val3 AND @val4 "
                Else
                    SelString = "SELECT DISTINCT Airport.AirportICAO, Airport.AirportLat, Airport.AirportLon FROM Airport INNER JOIN Runway ON Runway.RunwayAirportICAO = Airport.AirportICAO WHERE Runway.RunwaySurface <> 'water' AND AirportLat BETWEEN @val3 AND @val4 "
                End If
                ' lonshift mirrors the start across the date line: for myLon 170, 180 - 170 = 10
                ' and -180 - 10 gives -190; for myLon -170, |-180 + 170| = 10 also gives -190. At
                ' exactly 0 it stays 0.
                Dim lonshift As Single = 0
                If myLon < 0 Then
                    lonshift = Math.Abs(-180 - myLon)
                    lonshift = -180 - lonshift
                ElseIf myLon > 0 Then
                    lonshift = 180 - myLon
                    lonshift = -180 - lonshift
                End If
                SelString += " AND (AirportLon BETWEEN @val1 and @val2)"
                SelString += " AND AirportDisabled = 0" ' had to exclude the disabled ones
                SelString += " AND AirportICAO <> @icao"
                SelString += " and AirportLongestRunway >= @runway " & airportLimit

                myComm.CommandText = SelString
                ' Parameters are rebuilt to match the second statement, with latitudes under @val3
                ' and @val4 and shifted longitudes under @val1 and @val2.
                myComm.Parameters.Clear()
                myComm.Parameters.AddWithValue("@val3", myLat - mymaxdist)
                myComm.Parameters.AddWithValue("@val4", myLat + mymaxdist)
                myComm.Parameters.AddWithValue("@val1", lonshift - mymaxdist)
                myComm.Parameters.AddWithValue("@val2", lonshift + mymaxdist)
                myComm.Parameters.AddWithValue("@icao", myICAO)
                myComm.Parameters.AddWithValue("@runway", myRwy)
                myComm.Parameters.AddWithValue("@gates", mygates)
                myReader = myComm.ExecuteReader


                Do While myReader.Read
                    'get the lat lon for the airport and do direct distance calc on it then make sure it is > than 10% of range

                    Dim AirlocRange As Double
                    AirlocRange = distance(myLat, myLon, myReader("AirportLat"), myReader("AirportLon"), "N"c)

                    If AirlocRange < myFA.Range * 0.1 Then
                        'too low for pax to be aloft
                        Continue Do
                    End If

                    ReDim Preserve mySelIDArray(myCount)
                    ReDim Preserve MyBoolArray(myCount)
                    mySelIDArray(myCount) = myReader("AirportId")
                    MyBoolArray(myCount) = True
                    myCount = myCount + 1
                Loop
                myReader.Close()

                ' No candidate in either pass returns "".
                If myCount = 0 Then
                    'no airport found
                    Return ""
                End If


                ' fn_getRandom(0, Length) supplies the index into the candidate arrays.
                myCount = fn_getRandom(0, mySelIDArray.Length)
                mySelId = mySelIDArray(myCount)
                selIDBool = MyBoolArray(myCount)


                Dim myAirportReader As SQLiteDataReader
                ' Runs on the still-open static connection and turns the chosen id back into its
                ' ICAO.
                Dim myAirportCommand As New DEVART.Data.SQLite.SQLiteCommand("SELECT AirportICAO FROM Airport WHERE AirportId = @id", myConn)
                myAirportCommand.Parameters.AddWithValue("@id", mySelId)
                myAirportReader = myAirportCommand.ExecuteReader
                If myAirportReader.HasRows = True Then
                    myAirportReader.Read()
                    selIcao = myAirportReader("AirportICAO")
                End If
                myAirportReader.Close()

                myConn.Close()

            Else
                'using a supplied airport
                mySelId = Airport_Get_ID_From_ICAO(selIcao)
            End If

            Return selIcao


        Catch ex As Exception
            Console.WriteLine("Mission pax dest error: " & ex.Message)
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Minutes allowed for a delivery: flight time at CruiseSpeed (200 when it is 0), varied by the
    ''' offset below and padded by 20 percent. E.g. 300 NM at 150 is 120 minutes; a draw of 30 gives
    ''' a factor of 1.10, so 132, then 158.4, returned as 158.
    ''' </summary>
    Function mis_calc_time_limit_for_delivery(ByVal myMission As MissionTemplate) As Integer
        Dim tempAircraft As New Aircraft(myMission.suggestedAC.AircraftId)

        Dim derSpeed As Double = tempAircraft.CruiseSpeed
        If derSpeed = 0 Then
            derSpeed = 200
        End If
        Dim eta As Double = myMission.distance / derSpeed

        eta = eta * 60

        ' fn_getRandom(1, 80) - 20 gives a percentage offset starting at -19, applied as 1 +
        ' offset / 100.
        Dim qua As Integer = (fn_getRandom(1, 80)) - 20
        Dim qua2 As Double = qua / 100
        Dim qua3 As Double = 1 + qua2
        eta = eta * qua3
        eta = eta * 1.2

        Return eta
    End Function

    ''' <summary>
    ''' Joins a first name and a surname, each picked independently at random from Names; Trim
    ''' removes the edge space when either part comes back empty.
    ''' </summary>
    Function generate_name() As String
        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()

        Dim myCommand As New DEVART.Data.SQLite.SQLiteCommand("SELECT First FROM Names ORDER BY Random() LIMIT 1", myConn)
        Dim myName As String = myCommand.ExecuteScalar()

        myCommand.CommandText = "SELECT Surname FROM Names ORDER BY Random() LIMIT 1"
        myName &= " " & myCommand.ExecuteScalar()


        myConn.Close()
        myConn = Nothing

        myName = Trim(myName)
        Return myName
    End Function

    ''' <summary>
    ''' Returns a random buyable cargo type id; ExecuteScalar's Nothing converts to 0 when no type
    ''' can be bought.
    ''' </summary>
    Function com_get_random_buyable_commod() As Integer

        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myComm As New DEVART.Data.SQLite.SQLiteCommand("SELECT CargoTypeId FROM CargoType WHERE CargoTypeCanBuy = 1 ORDER BY Random() LIMIT 1", myConn)
        Dim id As Integer = myComm.ExecuteScalar()
        myConn.Close()
        myConn = Nothing

        Return id
    End Function

    ''' <summary>
    ''' Runs the same buyable-type query as com_get_random_buyable_commod.
    ''' </summary>
    Function com_get_random_commod() As Integer
        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myComm As New DEVART.Data.SQLite.SQLiteCommand("SELECT CargoTypeId FROM CargoType WHERE CargoTypeCanBuy = 1 ORDER BY Random() LIMIT 1", myConn)
        Dim id As Integer = myComm.ExecuteScalar()
        myConn.Close()
        myConn = Nothing

        Return id
    End Function

    ''' <summary>
    ''' Returns a random cargo type with id above 0; Priority restricts it to CargoTypePriority = 1,
    ''' and 0 comes back when none match.
    ''' </summary>
    Function com_getRandom_commod_for_Rep(ByVal myRep As Integer, Optional ByVal Priority As Boolean = False) As Integer
        'returns a random commod
        Dim selString As String = "SELECT CargoTypeId FROM CargoType WHERE CargoTypeId > 0 "
        If Priority = True Then selString &= " AND CargoTypePriority = 1"
        selString &= " ORDER BY Random() LIMIT 1"

        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myComm As New DEVART.Data.SQLite.SQLiteCommand(selString, myConn)
        Dim myId As Integer = myComm.ExecuteScalar()


        myConn.Close()
        myConn = Nothing

        Return myId
    End Function

    ''' <summary>
    ''' Returns a random illegal cargo type whose reputation requirement does not exceed myRep, or 0
    ''' when none qualifies.
    ''' </summary>
    Function com_getRandom_illegal_commod(ByVal myRep As Integer) As Integer
        Dim selString As String = "SELECT CargoTypeId FROM CargoType WHERE CargoTypeReputation <= @myRep AND CargoTypeIllegal = 1"
        selString += " ORDER BY Random() LIMIT 1"

        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myComm As New DEVART.Data.SQLite.SQLiteCommand(selString, myConn)
        myComm.Parameters.AddWithValue("@myRep", myRep)
        Dim myId As Integer = myComm.ExecuteScalar()


        myConn.Close()
        myConn = Nothing

        Return myId
    End Function

    ''' <summary>
    ''' Reads CargoTypeFee for CommodId, returning 0 on an exception or a missing row; the courier
    ''' and smuggling fees use it as a price per lb.
    ''' </summary>
    Function com_get_nominal_price(CommodId As Integer) As Double
        Dim returnVar As Double = 0


        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Try
            Dim selString As String = "SELECT CargoTypeFee FROM CargoType WHERE CargoTypeId = @commodId"

            Dim myComm As New DEVART.Data.SQLite.SQLiteCommand(selString, myConn)
            myComm.Parameters.AddWithValue("@commodId", CommodId)
            returnVar = myComm.ExecuteScalar
        Catch ex As Exception
            returnVar = 0
        End Try

        myConn.Close()

        Return returnVar
    End Function

    ''' <summary>
    ''' Reads the description text for CommodId; an exception yields "".
    ''' </summary>
    Function com_get_name_for_commod(CommodId As Integer) As String
        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim returnvar As String = 0
        Try
            Dim selstring As String = "SELECT CargoTypeDesc FROM CargoType WHERE CargoTypeId = @commodId"
            Dim mycomm As New DEVART.Data.SQLite.SQLiteCommand(selstring, myConn)
            mycomm.Parameters.AddWithValue("@commodId", CommodId)
            returnvar = mycomm.ExecuteScalar
        Catch ex As Exception
            returnvar = ""
        End Try
        myConn.Close()
        Return returnvar
    End Function

    ''' <summary>
    ''' Reads MissionStartICAO for one mission through fn_GetDBVar, passing "p", the table, the
    ''' column and a WHERE clause built from the id.
    ''' </summary>
    Function Mission_get_StartICAO(ByVal MissionId As Integer) As String
        Dim myReturn As String = fn_GetDBVar("p", "Mission", "MissionStartICAO", "MissionId = " & MissionId.ToString)
        Return myReturn.ToString
    End Function

    Function Mission_get_EndICAO(ByVal MissionId As Integer) As String
        Dim myReturn As String = fn_GetDBVar("p", "Mission", "MissionEndICAO", "MissionId = " & MissionId.ToString)
        Return myReturn.ToString
    End Function

    Function Mission_get_name(ByVal MissionId As Integer) As String
        Dim myReturn As String = fn_GetDBVar("p", "Mission", "MissionName", "MissionId = " & MissionId.ToString)
        Return myReturn.ToString
    End Function

    ''' <summary>
    ''' Ids of 0 or less return 0 without a query.
    ''' </summary>
    Function Mission_get_type(ByVal MissionId As Integer) As Integer
        Dim returnVar As Integer = 0
        If MissionId > 0 Then
            returnVar = fn_GetDBVar("p", "Mission", "MissionType", "MissionId = " & MissionId.ToString)
        End If
        Return returnVar
    End Function

    ''' <summary>
    ''' The string value is converted to Date on return.
    ''' </summary>
    Function Mission_get_expiry(ByVal MissionId As Integer) As Date
        Dim myReturn As String = fn_GetDBVar("p", "Mission", "MissionExpiry", "MissionId = " & MissionId.ToString)
        Return myReturn
    End Function

    ''' <summary>
    ''' Recomputes MissionPercentComplete from MissionAmountDone against MissionQuantity. Done is
    ''' capped at quantity and the result is rounded to one decimal with halves away from zero; e.g.
    ''' 150 of 400 gives 37.5 and 500 of 400 gives 100. Open mission windows are refreshed
    ''' afterwards, and the mission row has to exist.
    ''' </summary>
    Function mission_update_percentage_complete(ByVal missionid As Integer)

        'get the missions actual cargo or pax levels carried to date
        'if it is >= quantity levels in the mission table, then flag them as 100% complete

        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myComm As New DEVART.Data.SQLite.SQLiteCommand("SELECT * FROM Mission WHERE MissionId = @missionId", myConn)
        myComm.Parameters.AddWithValue("@missionId", missionid)
        Dim myReader As SQLiteDataReader = myComm.ExecuteReader
        myReader.Read()
        Dim quantity As Double = myReader("MissionQuantity")
        Dim qDone As Double = myReader("MissionAmountDone")


        If qDone > quantity Then qDone = quantity
        Dim percentDone As Double = 100 / quantity * qDone

        myReader.Close()
        ' The command is reused after the reader closes; its @missionId parameter from the select
        ' stays in place for the update.
        myComm.CommandText = "UPDATE Mission SET MissionPercentComplete = @percentDone WHERE MissionId = @missionId"
        myComm.Parameters.AddWithValue("@percentDone", Math.Round(percentDone, 1, MidpointRounding.AwayFromZero))
        myComm.ExecuteNonQuery()

        myConn.Close()
        myConn = Nothing

        If isMyMissionsOpen = True Then myMissions.populate_mission_grid()
        If isMyAcceptedMissionsOpen = True Then myAcceptedMissions.populate_mission()

        Return True
    End Function

    ''' <summary>
    ''' Credits cargo that has reached its target airport to a mission. It sums this mission's
    ''' BaseCargo rows whose current ICAO equals their destination, adds the sum to
    ''' MissionAmountDone, deletes those rows so they are not counted again, and then runs
    ''' mission_check_Completed. The update has to precede the delete, or the delivered amount is
    ''' lost.
    ''' </summary>
    Function mission_check_job_completed(ByVal myMissionId As Integer, ByVal myPilotId As Integer, ByVal myDate As Date, ByVal isSilent As Boolean)

        Dim myPlayerConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()

        Dim myPlayerCmd As New DEVART.Data.SQLite.SQLiteCommand("SELECT SUM(BaseCargoQuantity) AS myQuantity FROM BaseCargo WHERE BaseCargoICAO = BaseCargoToICAO AND BaseCargoMissionid = @missionId", myPlayerConn)
        myPlayerCmd.Parameters.AddWithValue("@missionId", myMissionId)
        Dim k As Object = myPlayerCmd.ExecuteScalar
        Dim j As Double = 0
        ' SUM over no rows returns DBNull, which leaves j at 0, so the update adds nothing.
        If IsDBNull(k) = False Then j = k

        If j >= 0 Then
            myPlayerCmd.Parameters.Clear()
            myPlayerCmd.CommandText = "UPDATE Mission SET MissionAMountDone = (MissionAmountDone + @myAmount) WHERE MissionId = @missionId"
            myPlayerCmd.Parameters.AddWithValue("@myAmount", j)
            myPlayerCmd.Parameters.AddWithValue("@missionId", myMissionId)

            myPlayerCmd.ExecuteNonQuery()

            myPlayerCmd.Parameters.Clear()

            myPlayerCmd.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoICAO = BaseCargoToICAO AND BaseCargoMissionId = @missionId"
            myPlayerCmd.Parameters.AddWithValue("@missionId", myMissionId)
            myPlayerCmd.ExecuteNonQuery()
        End If
        myPlayerConn.Close()
        myPlayerConn = Nothing


        ' Settlement runs after the amount update, so it sees the credited total.
        mission_check_Completed(myMissionId, myPilotId, myDate, isSilent)

        Return True
    End Function

    ''' <summary>
    ''' Settles a mission once: a non-zero MissionResult returns True untouched, and a missing row
    ''' returns False. Types 1, 6, 10 and 2 count as completed when MissionAmountDone reaches
    ''' MissionQuantity. Completion on or before MissionExpiry pays the award and fee; later
    ''' completion deducts the penalty. Returns whether the mission was completed.
    ''' </summary>
    Function mission_check_Completed(ByVal missionId As Integer, ByVal PilotId As Integer, ByVal myDate As Date, Optional ByVal isSilent As Boolean = False) As Object
        'check if the mission passed in is complete
        'if mission is complete, award rewards
        'set mission result (0 not conclusive, 1 complete on time, 2 complete after time)
        Dim myconn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()

        'if percentage done is >= 100  then
        Dim missionCompleted As Boolean = False

        Dim satisfactoryCondition As Integer = 0 '1 = timely complete, 2= late complete
        Dim myCommand As New DEVART.Data.SQLite.SQLiteCommand("SELECT * FROM Mission WHERE MissionId = @missionId", myconn)
        myCommand.Parameters.AddWithValue("@missionId", missionId)
        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader
        If myReader.HasRows = False Then
            myReader.Close()
            myconn.Close()
            Return False
        End If
        myReader.Read()

        'get mission result
        If myReader("MissionResult") <> 0 Then
            'if already closed off the mission, do not bother doing anything else with this sub
            myReader.Close()
            myconn.Close()

            Return True
        End If


        ' Field values are Objects, so these comparisons are late-bound.
        If myReader("MissionType") = 1 Or myReader("MissionType") = 6 Or myReader("MissionType") = 10 Then

            If myReader("MissionAmountDone") >= myReader("MissionQuantity") Then
                missionCompleted = True
            End If

            'if passed in DateTime is > mission expiry, then it is late
            If myReader("MissionExpiry") < myDate Then
                'completed but out of time
                If missionCompleted = True Then
                    satisfactoryCondition = 2
                End If
            Else
                If missionCompleted = True Then
                    satisfactoryCondition = 1
                End If
            End If

            'if customer primary or supplemental delivery, then complete the missions
            If myReader("MissionType") = 1 Then

                ' Type 1 pays, closes and returns here; types 6 and 10 fall through to the shared
                ' block below.
                If missionCompleted = True Then
                    If satisfactoryCondition = 1 Then 'on time
                        Company_add_rep(myReader("MissionRepAward"), 3, myDate, myReader("MissionEndICAO"), "Mission Completed: " & myReader("MissionName") & " - " & myReader("MissionDescription"), False)
                        If myReader("MissionFee") > 0 Then
                            Company_Add_Cash(myReader("MissionFee"))
                            finance_add_entry(myReader("MissionFee"), FinanceType.Mission, "Mission Completed: " & myReader("MissionName") & " - " & myReader("MissionDescription"), myDate, 0, False, 1)
                        End If

                        ' isSilent suppresses only the message box; reputation and cash changes
                        ' happen either way.
                        If isSilent = False Then DevExpress.XtraEditors.XtraMessageBox.Show("Mission Completed: " & myReader("MissionName") & " - " & myReader("MissionDescription"), "Mission Complete!")
                    ElseIf satisfactoryCondition = 2 Then
                        Company_add_rep(myReader("MissionRepPenalty") * -1, 3, myDate, "", "Mission Failed: Expired: " & myReader("MissionName") & " - " & myReader("MissionDescription"), False)
                        If isSilent = False Then DevExpress.XtraEditors.XtraMessageBox.Show("Mission Failed: Expired: " & myReader("MissionName") & " - " & myReader("MissionDescription"), "Mission Failed!")
                    End If


                    ' A second connection is used because myReader still holds the first one open.
                    Dim secMyConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
                    secMyConn.Open()

                    Dim secMyComm As New DEVART.Data.SQLite.SQLiteCommand("", secMyConn)
                    secMyComm.CommandText = "UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100, MissionResult = @result WHERE MissionId = @missionId"
                    secMyComm.Parameters.AddWithValue("@result", satisfactoryCondition)
                    secMyComm.Parameters.AddWithValue("@missionId", missionId)
                    secMyComm.ExecuteNonQuery()

                    secMyConn.Close()

                    myReader.Close()
                    myconn.Close()


                    Return True
                End If
            End If

        ElseIf myReader("MissionType") = 2 Then

            'if missionAmountDone >= quantity, then complete
            If myReader("MissionAmountDone") >= myReader("MissionQuantity") Then
                missionCompleted = True
            End If

            'if passed in DateTime is > mission expiry, then it is late
            If myReader("MissionExpiry") < myDate Then
                'completed but out of time

                If missionCompleted = True Then
                    satisfactoryCondition = 2
                End If
            Else
                If missionCompleted = True Then

                    satisfactoryCondition = 1
                End If
            End If

        ElseIf myReader("MissionType") = 5 Then
        End If


        ' Shared settlement for types 2, 6 and 10; an incomplete mission leaves the row untouched
        ' and returns False.
        If missionCompleted = True Then
            If satisfactoryCondition = 1 Then 'on time
                Company_add_rep(myReader("MissionRepAward"), 3, myDate, myReader("MissionEndICAO"), "Mission Completed: " & myReader("MissionName") & " - " & myReader("MissionDescription"), False)
                If myReader("MissionFee") > 0 Then
                    Company_Add_Cash(myReader("MissionFee"))
                    finance_add_entry(myReader("MissionFee"), FinanceType.Mission, "Mission Completed: " & myReader("MissionName") & " - " & myReader("MissionDescription"), myDate, 0, False, 1)
                End If
                DevExpress.XtraEditors.XtraMessageBox.Show("Mission Completed: " & myReader("MissionName") & " - " & myReader("MissionDescription"), "Mission Complete!")
            ElseIf satisfactoryCondition = 2 Then
                Company_add_rep(myReader("MissionRepPenalty") * -1, 3, myDate, "", "Mission Failed: Expired: " & myReader("MissionName") & " - " & myReader("MissionDescription"), False)
                DevExpress.XtraEditors.XtraMessageBox.Show("Mission Failed: Expired: " & myReader("MissionName") & " - " & myReader("MissionDescription"), "Mission Failed!")
            End If


            ' The reader is closed before its command is reused for the update.
            myReader.Close()
            'mark mission as complete with appropriate code #
            myCommand.Parameters.Clear()
            myCommand.CommandText = "UPDATE Mission SET MissionResult = 1, MissionPercentComplete = 100, MissionResult = @result WHERE MissionId = @missionId"
            myCommand.Parameters.AddWithValue("@result", satisfactoryCondition)
            myCommand.Parameters.AddWithValue("@missionId", missionId)
            ' Check_Achievements runs after the row is marked closed.
            myCommand.ExecuteNonQuery()
            Check_Achievements()
        Else
            myReader.Close()
        End If

        myconn.Close()

        Return missionCompleted

    End Function

    Function Mission_Get_supply_commod(ByVal myICAO As String) As Integer
        'Get an integer for a random commodity for a NPC customers supply mission based upon the facilities of the airport (both permanent and player built)
        'function returns a value > 0 for a good commodity, otherwise zero is returned
        Dim tempId As Integer = 0
        ' Ids to exclude: products of the airport's factories, 24, 31 and every cargo type that
        ' has a price at the airport.
        Dim facProdList As New List(Of Integer)

        'get factory's internally produced commodities
        Dim myConn As New DEVART.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim facFetchcomm As New DEVART.Data.SQLite.SQLiteCommand("SELECT * FROM Factory WHERE FactoryICAO = @icao", myConn)
        facFetchcomm.Parameters.AddWithValue("@icao", myICAO)
        Dim facFetchReader As SQLiteDataReader = facFetchcomm.ExecuteReader
        If facFetchReader.HasRows = True Then
            Do While facFetchReader.Read
                ' Factory product slots holding 0 are skipped.
                If facFetchReader("FactoryProd1") > 0 Then
                    facProdList.Add(facFetchReader("FactoryProd1"))
                End If

                If facFetchReader("FactoryProd2") > 0 Then
                    facProdList.Add(facFetchReader("FactoryProd2"))
                End If


                If facFetchReader("FactoryProd3") > 0 Then
                    facProdList.Add(facFetchReader("FactoryProd3"))
                End If

            Loop
        End If
        facFetchReader.Close()
        myConn.Close()

        facProdList.Add(24) 'JetA
        facProdList.Add(31) 'bullions


        Dim statConn As New DEVART.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        statConn.Open()
        Dim priceFetchcomm As New DEVART.Data.SQLite.SQLiteCommand("SELECT AirportPricesCargoId FROM AirportPrices WHERE AirportPricesICAO = @icao", statConn)
        priceFetchcomm.Parameters.AddWithValue("@icao", myICAO)
        Dim priceFethReader As SQLiteDataReader = priceFetchcomm.ExecuteReader
        If priceFethReader.HasRows = True Then
            Do While priceFethReader.Read
                facProdList.Add(priceFethReader("AirportPricesCargoId"))
            Loop
        End If
        priceFethReader.Close()

        Dim tierPref As Integer = 0
        Dim rollDice As Integer = fn_getRandom(1, 100)
        ' Rolls above 40 (about 60 percent) allow any tier above 0; the rest require tier 2 or
        ' higher, since the query uses CargoTypeTier > @tierPref.
        If rollDice > 40 Then
            tierPref = 0
        Else
            'gets basic level commods moved

            tierPref = 1

        End If
        Dim workcomm As New DEVART.Data.SQLite.SQLiteCommand("", statConn)
        Dim selString As String = "SELECT CargoTypeId FROM CargoType WHERE CargoTypeTier > @tierPref  AND CargoTypeNominalCost > 0 "
        workcomm.Parameters.AddWithValue("@tierPref", tierPref)

        Dim excludeIndex As Integer = 0
        ' Each excluded id gets its own numbered parameter, @exclude0, @exclude1 and so on; zero
        ' ids are skipped.
        For Each thing In facProdList
            If thing > 0 Then
                selString &= " AND CargoTypeId <> @exclude" & excludeIndex.ToString
                workcomm.Parameters.AddWithValue("@exclude" & excludeIndex.ToString, thing)
                excludeIndex += 1
            End If
        Next

        selString &= " ORDER BY Random() LIMIT 1"
        workcomm.CommandText = selString
        Dim pickedId As Object = workcomm.ExecuteScalar

        ' No match yields Nothing, and a DBNull guard covers a null id; both leave the result at
        ' 0, which do_mission_detail treats as no offer.
        If IsDBNull(pickedId) = False Then
            If Not IsNothing(pickedId) Then
                tempId = pickedId
            End If
        End If

        statConn.Close()

        Return tempId
    End Function

End Module
