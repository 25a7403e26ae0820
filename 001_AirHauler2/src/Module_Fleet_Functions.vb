' Reads and writes per-aircraft records in the player database's Fleet table, and looks up
' aircraft types in the static database's Aircraft table, mostly one value per call on a
' connection opened and closed inside that call. Weight-tier helpers turn MTOW into runway length,
' gate count, fee modifier, category, nominal speed and a size multiplier. The fee, fuel and
' cruise-speed functions build on these tiers and on the Fleet lookups. The billing functions
' apply a pilot skill modifier to landing or fuel costs and post the result to the finance ledger
' or to a VA company. The selection functions return a FleetEntry snapshot whose Id is 0 when no
' fleet row was chosen, and a great-circle routine places an aircraft along its route by elapsed
' time.
Imports Devart.Data.SQLite
Imports System.Math
Imports GMap.NET

Module Module_Fleet_Functions
    ''' <summary>
    ''' Maps MTOW to a runway length from a stepped table, then scales it by 0.8. For example, MTOW
    ''' 60000 falls in the 50000–150000 tier, giving 1200 × 0.8 = 960. Anything under 10000 needs 0.
    ''' The value is held in an Integer, so the result is always whole even though the return type
    ''' is Double.
    ''' </summary>
    Public Function fleet_getRwyRequired(ByVal myMTOW As Double) As Double
        Dim myRwyReq As Integer = 0
        Dim myGlobFac As Double = 0.8

        If myMTOW < 10000 Then
            myRwyReq = 0
        ElseIf myMTOW >= 10000 And myMTOW < 50000 Then
            myRwyReq = 1000
        ElseIf myMTOW >= 50000 And myMTOW < 150000 Then
            myRwyReq = 1200
        ElseIf myMTOW >= 150000 And myMTOW < 250000 Then
            myRwyReq = 1500
        ElseIf myMTOW >= 250000 And myMTOW < 400000 Then
            myRwyReq = 2000
        ElseIf myMTOW >= 400000 And myMTOW < 500000 Then
            myRwyReq = 2500
        ElseIf myMTOW >= 500000 Then
            myRwyReq = 3000
        End If

        ' CInt rounds the scaled value. Every tier value times 0.8 is already whole, so nothing is
        ' lost today, but changing the factor could introduce rounding.
        myRwyReq = CInt(myRwyReq * myGlobFac)

        Return myRwyReq

    End Function

    ''' <summary>
    ''' Returns a gate count by MTOW tier: 0 below 10000, 2 up to 50000, and 5 from 50000 upward,
    ''' including the heaviest aircraft.
    ''' </summary>
    Public Function fleet_get_req_gates(ByVal myMTOW As Integer) As Integer
        Dim function_return_value As Integer = 0

        If myMTOW < 10000 Then
            function_return_value = 0
        ElseIf myMTOW >= 10000 And myMTOW < 50000 Then
            function_return_value = 2
        ElseIf myMTOW >= 50000 And myMTOW < 100000 Then
            function_return_value = 5
        ElseIf myMTOW >= 100000 Then
            function_return_value = 5
        ElseIf myMTOW >= 500000 Then
            function_return_value = 10
        End If
        Return function_return_value
    End Function

    ''' <summary>
    ''' Returns a fee modifier by MTOW tier: 1 below 10000, then 0.8, 0.6, 0.5, and 0.7 from 500000
    ''' up. The Double result is narrowed to Single on return.
    ''' </summary>
    Public Function fleet_get_fee_modifier(ByVal myMTOW As Integer) As Single
        Dim function_return_value As Double = 0

        If myMTOW < 10000 Then
            function_return_value = 1
        ElseIf myMTOW >= 10000 And myMTOW < 50000 Then
            function_return_value = 0.8
        ElseIf myMTOW >= 50000 And myMTOW < 100000 Then
            function_return_value = 0.6
        ElseIf myMTOW >= 100000 And myMTOW < 500000 Then
            function_return_value = 0.5
        ElseIf myMTOW >= 500000 Then
            function_return_value = 0.7
        End If
        Return function_return_value
    End Function

    ''' <summary>
    ''' The where clause is built from fleetId.ToString, so a Nothing id throws before fn_GetDBVar
    ''' is reached.
    ''' </summary>
    Public Function fleet_get_registry(ByVal fleetId As Object) As String
        Return fn_GetDBVar("p", "Fleet", "FleetRegistry", "FleetId = " & fleetId.ToString)
    End Function

    Public Function fleet_getAircraftDescFromFleetId(ByVal fleetId As Object) As String
        Return fn_GetDBVar("p", "Fleet", "FleetDesc", "FleetId = " & fleetId.ToString)
    End Function

    ''' <summary>
    ''' Unlike the neighbouring lookups, this one guards against a Nothing id and returns an empty
    ''' string instead of calling ToString on it.
    ''' </summary>
    Public Function fleet_getLocation(fleetid As Object) As String
        If IsNothing(fleetid) Then
            Return ""
        End If

        Return fn_GetDBVar("p", "Fleet", "FleetLocation", "FleetId = " & fleetid.ToString)
    End Function

    Public Function fleet_getCondition(fleetid As Object) As Integer
        Dim myval As Integer = 0
        ' fn_GetDBVar's result is implicitly converted to Integer here, so a value that cannot
        ' convert throws at this assignment.
        myval = fn_GetDBVar("p", "Fleet", "FleetCondition", "FleetId = " & fleetid.ToString)
        Return myval
    End Function

    Public Function fleet_getAircraftId_From_FleetId(ByVal myFleetId As Integer) As Integer
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()
        Dim myreturn As Integer = 0

        Dim sqlcmd As New SQLiteCommand("SELECT FleetAircraftId FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        ' If no Fleet row matches, ExecuteScalar returns Nothing, and CInt(Nothing) gives 0. The
        ' same holds for the class-seat getters below.
        myreturn = CInt(sqlcmd.ExecuteScalar)

        sqlcon.Close()
        sqlcmd = Nothing
        Return myreturn
    End Function

    ''' <summary>
    ''' Each of the four class getters reads one FleetClassN seat column for a single fleet row.
    ''' They differ only in the column named.
    ''' </summary>
    Public Function fleet_get_class1(ByVal myFleetId As Integer) As Integer
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()
        Dim myreturn As Integer = 0

        Dim sqlcmd As New SQLiteCommand("SELECT FleetClass1 FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlCon)
        myreturn = CInt(sqlcmd.ExecuteScalar)

        sqlCon.Close()
        sqlcmd = Nothing
        Return myreturn
    End Function

    Public Function fleet_get_class2(ByVal myFleetId As Integer) As Integer
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()
        Dim myreturn As Integer = 0

        Dim sqlcmd As New SQLiteCommand("SELECT FleetClass2 FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlCon)
        myreturn = CInt(sqlcmd.ExecuteScalar)

        sqlCon.Close()
        sqlcmd = Nothing
        Return myreturn
    End Function

    Public Function fleet_get_class3(ByVal myFleetId As Integer) As Integer
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()
        Dim myreturn As Integer = 0

        Dim sqlcmd As New SQLiteCommand("SELECT FleetClass3 FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        myreturn = CInt(sqlcmd.ExecuteScalar)

        sqlcon.Close()
        sqlcmd = Nothing
        Return myreturn
    End Function

    Public Function fleet_get_class4(ByVal myFleetId As Integer) As Integer
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()
        Dim myreturn As Integer = 0

        Dim sqlcmd As New SQLiteCommand("SELECT FleetClass4 FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        myreturn = CInt(sqlcmd.ExecuteScalar)

        sqlcon.Close()
        sqlcmd = Nothing
        Return myreturn
    End Function

    ''' <summary>
    ''' Has no As clause, so it returns Object; the True it returns is the only result. It writes
    ''' FleetConfig, which is the column that the counting, range and pax-only queries filter on.
    ''' </summary>
    Public Function fleet_set_config(ByVal myFleetId As Integer, ByVal myConfig As Integer)
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlcmd As New SQLiteCommand("UPDATE Fleet SET FleetConfig = " & myConfig.ToString & " WHERE FleetId = " & myFleetId.ToString, sqlCon)
        sqlcmd.ExecuteNonQuery()

        sqlCon.Close()
        sqlcmd = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Writes FleetClassConfig together with the four class seat counts. This is a different column
    ''' from the FleetConfig set by fleet_set_config, so calling this does not change what the
    ''' config filters elsewhere see.
    ''' </summary>
    Public Function fleet_set_pax(ByVal myFleetId As Integer, ByVal class1 As Integer, ByVal class2 As Integer, ByVal class3 As Integer, ByVal class4 As Integer, ByVal myConfig As Integer)
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlcmd As New SQLiteCommand("UPDATE Fleet SET FleetClassConfig = " & myConfig.ToString & ",FleetClass1 = " & class1.ToString & ", FleetClass2 = " & class2.ToString & ", FleetClass3 = " & class3.ToString & ", FleetClass4 = " & class4.ToString & " WHERE FleetId = " & myFleetId.ToString, sqlCon)
        sqlcmd.ExecuteNonQuery()

        sqlCon.Close()
        sqlcmd = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Counts fleet rows with the given FleetConfig, excluding rows flagged inactive or
    ''' unavailable.
    ''' </summary>
    Public Function Fleet_Get_Num_Aircraft(ByVal config As Integer) As Integer
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        Dim myTotal As Integer = 0
        sqlCon.Open()

        Dim MyResult As Object
        Dim sqlcmd As New SQLiteCommand("SELECT COUNT(FleetId) AS CountOfFleet FROM Fleet WHERE FleetInactive = 0 AND FleetUnavailable = 0 AND FleetConfig = " & config.ToString, sqlCon)

        MyResult = sqlcmd.ExecuteScalar()
        If Not IsDBNull(MyResult) Then
            myTotal = MyResult
        End If
        sqlCon.Close()

        sqlCon = Nothing

        Return myTotal
    End Function

    ''' <summary>
    ''' Returns the largest FleetRange among config-1 aircraft, falls back to the largest range
    ''' across the whole fleet, and finally falls back to 1000 when both are empty.
    ''' </summary>
    Public Function Fleet_Get_Max_Range() As Double
        Dim myRange As Double = 0

        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlCmd As New SQLiteCommand("SELECT MAX(FleetRange) FROM Fleet WHERE FleetConfig = 1", sqlCon)
        Try
            ' MAX over no rows returns NULL. Assigning DBNull to a Double throws, the empty Catch
            ' swallows it, and myRange stays 0, which triggers the next fallback.
            myRange = sqlCmd.ExecuteScalar
        Catch

        End Try
        sqlCmd.Dispose()

        If myRange = 0 Then
            Dim sqlCmdAll As New SQLiteCommand("SELECT MAX(FleetRange) FROM Fleet", sqlCon)
            Try
                myRange = sqlCmdAll.ExecuteScalar
            Catch

            End Try
        End If
        sqlCon.Close()

        ' Guarantees a positive default so callers that divide by or compare against the range
        ' never get 0 from an empty fleet.
        If myRange = 0 Then
            myRange = 1000
        End If

        Return myRange

    End Function

    Public Function fleet_get_fuel_type(myFleetId As Integer) As Integer
        'default to JetFuel so nonmatched records dont give 100 LL
        Dim myret As Integer = 2
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlcmd As New SQLiteCommand("SELECT FleetFuelType FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlCon)
        ' The scalar result replaces myret directly, so the returned fuel-type code is whatever
        ' FleetFuelType holds for the row.
        myret = sqlcmd.ExecuteScalar

        sqlcmd.Dispose()
        sqlCon.Close()

        Return myret
    End Function

    ''' <summary>
    ''' The latitude, longitude and elevation getters all return 0 when the stored column is NULL
    ''' rather than throwing.
    ''' </summary>
    Public Function Fleet_Get_Lat(ByVal myFleetId As Integer) As Double
        Dim myLat As Double = 0
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()

        Dim MyResult As Object

        Dim sqlcmd As New SQLiteCommand("SELECT FleetLat FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        MyResult = sqlcmd.ExecuteScalar

        If IsDBNull(MyResult) Then

        Else
            myLat = CDbl(MyResult)
        End If

        sqlcon.Close()

        Return myLat
    End Function

    Public Function Fleet_Get_Lon(ByVal myFleetId As Integer) As Double
        Dim myLon As Double = 0
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()

        Dim MyResult As Object

        Dim sqlcmd As New SQLiteCommand("SELECT FleetLon FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        MyResult = sqlcmd.ExecuteScalar

        If IsDBNull(MyResult) Then

        Else
            myLon = CDbl(MyResult)
        End If

        sqlcon.Close()

        Return myLon
    End Function

    Public Function Fleet_Get_Elev(ByVal myFleetId As Integer) As Double
        Dim myElev As Double = 0
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()

        Dim MyResult As Object

        Dim sqlcmd As New SQLiteCommand("SELECT FleetElev FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        MyResult = sqlcmd.ExecuteScalar

        If IsDBNull(MyResult) Then

        Else
            myElev = CDbl(MyResult)
        End If

        sqlcon.Close()

        Return myElev
    End Function

    Public Function fleet_Get_Cargo_Capacity(ByVal fleetId As Integer) As Double

        ' Loads the aircraft through FleetAircraft. If its stored fuel is negative, the fuel is
        ' clamped to 0 and saved back to the record before any arithmetic, so this getter can
        ' write to the database.
        Dim myObj As New FleetAircraft(fleetId)
        Dim mypcl As Double = 0
        If myObj.FuelCurrentLBS < 0 Then
            myObj.FuelCurrentLBS = 0
            myObj.Save()
        End If

        ' Payload is MTOW minus empty weight; config 2 keeps only 70% of it. Current fuel and
        ' cargo on board are then subtracted, and the result is floored. Example: MTOW 10000 and
        ' empty weight 6000 give 4000; config 2 gives 2800; minus 500 fuel and 300 cargo gives
        ' 2000. Nothing clamps a negative result.
        myPCL = myObj.MTOW - myObj.EmptyWeight

        'in config 2, gen cargo goes down by 30%
        If myObj.Config = 2 Then
            myPCL = myPCL * 0.7
        End If

        myPCL = myPCL - myObj.FuelCurrentLBS - myObj.CargoWeightOnBoard

        myPCL = System.Math.Floor(myPCL)

        Return myPCL
    End Function

    Public Function Fleet_Get_Cargo_Onboard(ByVal fleetId As Integer) As Double
        'totals cargo on board for fleetid

        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlcmd As New SQLiteCommand("", sqlCon)
        ' SUM over an aircraft with no FleetCargo rows yields NULL, which is turned into 0 below.
        sqlcmd.CommandText = "SELECT SUM(FleetCargoQuantity) FROM FleetCargo WHERE FleetCargoFleetId = " & fleetId.ToString
        Dim myresult As Object

        myresult = sqlcmd.ExecuteScalar

        sqlCon.Close()

        If IsDBNull(myresult) Then
            myresult = 0
        End If

        Return CDbl(myresult)

    End Function

    Public Function fleet_get_Cargo_Condition(ByVal fleetid As Integer) As Double
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlcmd As New SQLiteCommand("", sqlCon)
        ' Averages the condition of all cargo lines on this aircraft. With no cargo the average is
        ' NULL and 0 is returned, so callers cannot tell "no cargo" apart from "fully damaged
        ' cargo".
        sqlcmd.CommandText = "SELECT AVG(FleetCargoCondition) FROM FleetCargo WHERE FleetCargoFleetId = " & fleetid.ToString
        Dim myresult As Object

        myresult = sqlcmd.ExecuteScalar

        sqlCon.Close()

        If IsDBNull(myresult) Then
            myresult = 0
        End If

        Return CDbl(myresult)

    End Function

    Public Function fleet_Get_Cruise_Speed(ByVal fleetId As Integer) As Double
        Dim function_return_value As Double = 0

        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlcmd As New SQLiteCommand("SELECT FleetCruiseSpeed FROM Fleet WHERE FleetId = " & fleetId.ToString, sqlCon)
        function_return_value = sqlcmd.ExecuteScalar

        ' A stored cruise speed of 0 falls back to the nominal speed for the aircraft's MTOW tier.
        ' For example, MTOW 60000 gives 200, so the fuel and time calculations that divide by this
        ' speed get a non-zero value.
        If function_return_value = 0 Then

            Dim mymtow As Double = CDbl(Fleet_Get_MTOW(fleetId))
            function_return_value = get_nominalSpeed_for_MTOW(mymtow)
        End If

        sqlCon.Close()
        sqlcmd = Nothing
        Return function_return_value

    End Function

    Public Function fleet_Get_FuelCapacityLBS(ByVal fleetId As Integer) As Double
        'returns fuel cap in lbs
        Dim function_return_value As Double = 0

        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()
        Dim sqlcmd As New SQLiteCommand("SELECT FleetFuelCapacityLBS FROM Fleet WHERE FleetId = " & fleetId.ToString, sqlCon)
        function_return_value = sqlcmd.ExecuteScalar

        sqlCon.Close()
        sqlcmd = Nothing
        Return function_return_value
    End Function

    Public Function fleet_Get_CurrentFuelLBS(ByVal fleetId As Integer) As Double
        'returns current fuel in lbs
        Dim function_return_value As Double = 0

        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()
        Dim sqlcmd As New SQLiteCommand("SELECT FleetFuelCurrentLBS FROM Fleet WHERE FleetId = " & fleetId.ToString, sqlCon)
        function_return_value = sqlcmd.ExecuteScalar

        sqlCon.Close()
        sqlcmd = Nothing
        Return function_return_value
    End Function

    ''' <summary>
    ''' Free tank space is capacity minus current fuel, floored at 0 so an overfilled record never
    ''' reports negative space.
    ''' </summary>
    Public Function fleet_Get_fuelCapacity_AVAIL_LBS(ByVal fleetid As Integer) As Double
        'returns free fuel capacity in lbs

        Dim myResult As Double = fleet_Get_FuelCapacityLBS(fleetid)
        myResult = myResult - fleet_Get_CurrentFuelLBS(fleetid)
        If myResult < 0 Then myResult = 0

        Return myResult
    End Function

    Public Function fleet_Get_Fuel_Consumption_KG(ByVal fleetId As Integer) As Double
        Dim function_return_value As Double = 0

        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()

        Dim sqlcmd As New SQLiteCommand("SELECT FleetFuelBurnPerHourUSG FROM Fleet WHERE FleetId = " & fleetId.ToString, sqlCon)
        function_return_value = sqlcmd.ExecuteScalar

        'USG to lbs is approx *6.8, then convert lbs to kg
        function_return_value = function_return_value * 6.8 / 2.2

        sqlcmd = Nothing
        sqlCon.Close()

        Return function_return_value
    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns Object holding a Double. Callers that need a
    ''' number convert it, as fleet_Get_Cruise_Speed does with CDbl. A NULL FleetMTOW yields 0.
    ''' </summary>
    Public Function Fleet_Get_MTOW(ByVal myFleetId As Integer)
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()
        Dim myMTOW As Double = 0
        Dim MyResult As Object

        Dim sqlcmd As New SQLiteCommand("SELECT FleetMTOW FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        MyResult = sqlcmd.ExecuteScalar


        If IsDBNull(MyResult) Then

        Else
            myMTOW = CDbl(MyResult)
        End If
        sqlcmd = Nothing
        sqlcon.Close()

        Return myMTOW

    End Function

    ''' <summary>
    ''' Also returns Object. A NULL FleetEmptyWeight yields 0; any other value is assigned through
    ''' implicit conversion to Double.
    ''' </summary>
    Public Function Fleet_Get_EmptyWeight(ByVal myFleetId As Integer)
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()
        Dim myEmptyWeight As Double = 0
        Dim MyResult As Object

        Dim sqlcmd As New SQLiteCommand("SELECT FleetEmptyWeight FROM Fleet WHERE FleetId = " & myFleetId.ToString, sqlcon)
        MyResult = sqlcmd.ExecuteScalar

        If IsDBNull(MyResult) Then

        Else
            myEmptyWeight = MyResult
        End If

        sqlcmd = Nothing
        sqlcon.Close()

        Return myEmptyWeight

    End Function

    ''' <summary>
    ''' Builds a Fleet query from the optional MTOW bounds and the pax-only flag; a bound of 0 means
    ''' that bound is not applied. It then keeps every aircraft whose location lies within 1.5 × its
    ''' range of ICAO and picks one of them at random. It returns an entry with Id 0 when none
    ''' qualify, so callers must check Id before using the other fields.
    ''' </summary>
    Public Function fleet_get_random_in_range_of(ByVal ICAO As String, Optional ByVal MTOWLessThan As Integer = 0, Optional ByVal MTOWGreaterThan As Integer = 0, Optional ByVal PaxOnly As Boolean = False) As FleetEntry
        'summary:   function searches for aircraft whose range is within the distance between the home and destination airports
        Dim myquery As String = "SELECT FleetId, FleetRange, FleetLocation FROM Fleet WHERE FleetId > 0"

        If MTOWLessThan > 0 Then
            myquery = myquery & " AND FleetMTOW <= " & MTOWLessThan.ToString
        End If

        If MTOWGreaterThan > 0 Then
            myquery = myquery & " AND FleetMTOW >= " & MTOWGreaterThan.ToString
        End If

        If PaxOnly Then
            ' Pax-only restricts the search to FleetConfig 2 rows that have at least one passenger
            ' seat.
            myquery = myquery & " AND FleetConfig = 2 AND FleetTotalPax > 0"
        End If

        Dim myDist As Double

        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()
        Dim sqlcmd As New SQLiteCommand(myquery, sqlcon)

        Dim sqlreader As SQLiteDataReader = sqlcmd.ExecuteReader

        Dim myanswer() As Integer = New Integer(0) {}
        Dim myi As Integer = 0
        Dim myfound As Boolean = False

        While sqlreader.Read

            myDist = AirportDistance(sqlreader("FleetLocation"), ICAO)
            'check if distance is longer than 150% range (to allow for climb, descent, winds), if so, discard the allocation
            If myDist > sqlreader("FleetRange") * 1.5 Then
                'NOP
            Else

                'add amount to alloc
                ReDim Preserve myanswer(myi)
                myanswer(myi) = CInt(sqlreader("FleetId"))
                myi = myi + 1
                myfound = True
            End If
        End While

        sqlreader.Close()
        sqlcon.Close()
        sqlcon = Nothing

        If Not myfound Then
            Return New FleetEntry With {.Id = 0}
        End If

        ' fn_getRandom is given the first and last index of the match array, and the chosen
        ' FleetId is reloaded as a full FleetEntry.
        Dim myFleetId As Integer = myanswer(fn_getRandom(0, myanswer.Length - 1))

        Return get_aircraft_structure_for_id(myFleetId)

    End Function
    ''' <summary>
    ''' Picks one random Aircraft row from the static database for the current myFSVer, within the
    ''' optional weight bounds, and lets SQLite do the random choice with ORDER BY Random() LIMIT 1.
    ''' If the query finds nothing or throws, myAircraftId stays 0 and the builder returns an entry
    ''' with AircraftId 0.
    ''' </summary>
    Public Function fleet_get_random_Static_Aircraft(Optional ByVal MTOWLessThan As Integer = 0, Optional ByVal MTOWGreaterThan As Integer = 0) As FleetEntry
        Dim myAircraftId As Integer = 0

        Dim sqlcon As New SQLiteConnection(myStaticConnectionString)
        sqlcon.Open()

        Try
            Dim myquery As String = "SELECT * FROM Aircraft WHERE AircraftFSVersion = @myver AND AircraftId > 0"

            If MTOWLessThan > 0 Then
                myquery = myquery & " AND AircraftMaxWeight <= " & MTOWLessThan.ToString
            End If

            If MTOWGreaterThan > 0 Then
                myquery = myquery & " AND AircraftMaxWeight >= " & MTOWGreaterThan.ToString
            End If

            myquery = myquery & " ORDER BY Random() LIMIT 1"

            Dim sqlcmd As New SQLiteCommand(myquery, sqlcon)
            sqlcmd.Parameters.AddWithValue("@myver", myFSVer)

            Dim sqlreader As SQLiteDataReader = sqlcmd.ExecuteReader

            Dim myanswer() As Integer = New Integer(0) {}
            Dim myi As Integer = 0
            Dim myfound As Boolean = False

            If sqlreader.HasRows Then
                sqlreader.Read()
                myAircraftId = CInt(sqlreader("AircraftId"))
            Else
            End If

            sqlreader.Close()

        Catch ex As Exception
            ' Errors are only written to the console. Execution continues to the builder with
            ' whatever id was read, which is 0 if the failure came before the read.
            Console.WriteLine("ERROR selecting static aircraft for mission: " & ex.Message)
        End Try

        sqlcon.Close()
        sqlcon = Nothing
        Return get_aircraft_structure_for_Static_AircraftId(myAircraftId)
    End Function

    ''' <summary>
    ''' Snapshot of one aircraft used by mission selection. Id is the Fleet row, or 0 for static
    ''' aircraft. MTOWCategory, NominalSpeed and RwyReq are derived from MTOW, not stored.
    ''' Description is filled only by the static builder.
    ''' </summary>
    Public Structure FleetEntry
        Dim Id As Integer
        Dim AircraftId As Integer
        Dim Description As String
        Dim Location As String
        Dim Range As Double
        Dim NominalSpeed As Double
        Dim MTOW As Double
        Dim MTOWCategory As Integer
        Dim RwyReq As Double
        Dim Condition As Integer
        Dim CargoCapacity As Double
        Dim Config As Integer
        Dim MaxPax As Integer

    End Structure

    ''' <summary>
    ''' Reads the matching Fleet row through a parameterised query and copies its columns into a
    ''' FleetEntry. Category, nominal speed and runway requirement are recomputed from FleetMTOW
    ''' through the tier functions in this module.
    ''' </summary>
    Public Function get_aircraft_structure_for_id(ByVal myid As Object) As FleetEntry
        Dim tmpObj As New FleetEntry
        'summary:   function takes a fleet id and returns the fleet entry whose id matches
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()
        Dim sqlcmd As New SQLiteCommand("SELECT * FROM Fleet WHERE FleetId = @myid", sqlcon)
        sqlcmd.Parameters.AddWithValue("@myid", myid)
        Dim sqlreader As SQLiteDataReader = sqlcmd.ExecuteReader
        sqlreader.Read()

        tmpObj.Id = CInt(sqlreader("FleetId"))
        tmpObj.AircraftId = CInt(sqlreader("FleetAircraftId"))
        tmpObj.Condition = CInt(sqlreader("FleetCondition"))
        tmpObj.Location = CStr(sqlreader("FleetLocation"))
        tmpObj.Range = CDbl(sqlreader("FleetRange"))
        tmpObj.MTOW = CDbl(sqlreader("FleetMTOW"))
        tmpObj.Config = CInt(sqlreader("FleetConfig"))
        tmpObj.MTOWCategory = get_cat_for_MTOW(sqlreader("FleetMTOW"))
        tmpObj.NominalSpeed = get_nominalSpeed_for_MTOW(sqlreader("FleetMTOW"))
        tmpObj.RwyReq = fleet_getRwyRequired(sqlreader("FleetMTOW"))
        tmpObj.CargoCapacity = CDbl(sqlreader("FleetCargoCapacity"))
        tmpObj.MaxPax = CInt(sqlreader("FleetTotalPax"))

        sqlreader.Close()
        sqlcon.Close()
        sqlcon = Nothing

        Return tmpObj

    End Function

    ''' <summary>
    ''' Builds a FleetEntry from a static Aircraft row. An id of 0 returns an empty entry straight
    ''' away, without touching the database, which is how failed random picks come through.
    ''' </summary>
    Public Function get_aircraft_structure_for_Static_AircraftId(ByVal myid As Object) As FleetEntry
        Dim tmpObj As New FleetEntry
        'summary:   function takes an aircraft id and returns the fleet entry built from the static aircraft whose id matches
        If myid = 0 Then
            tmpObj.AircraftId = 0
            Return tmpObj
        End If
        Dim sqlcon As New SQLiteConnection(myStaticConnectionString)
        sqlcon.Open()
        Dim sqlcmd As New SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = @myid", sqlcon)
        sqlcmd.Parameters.AddWithValue("@myid", myid)
        Dim sqlreader As SQLiteDataReader = sqlcmd.ExecuteReader
        sqlreader.Read()

        ' Static aircraft have no fleet row, so Id is 0, Condition is fixed at 100, Location is
        ' empty, and Config is drawn from fn_getRandom(1, 2) rather than read from data.
        tmpObj.Id = 0
        tmpObj.AircraftId = CInt(sqlreader("AircraftId"))
        tmpObj.Condition = 100
        tmpObj.Location = ""
        tmpObj.Range = CDbl(sqlreader("AircraftRange"))
        tmpObj.MTOW = CDbl(sqlreader("AircraftMaxWeight"))
        tmpObj.Config = fn_getRandom(1, 2)

        ' Description is the title followed by the type in parentheses, for example "Title
        ' (Type)".
        tmpObj.Description = sqlreader("AircraftTitle") & " (" & sqlreader("AircraftType") & ")"

        tmpObj.MTOWCategory = get_cat_for_MTOW(sqlreader("AircraftMaxWeight"))
        tmpObj.NominalSpeed = get_nominalSpeed_for_MTOW(sqlreader("AircraftMaxWeight"))
        tmpObj.RwyReq = fleet_getRwyRequired(sqlreader("AircraftMaxWeight"))
        tmpObj.CargoCapacity = CDbl(sqlreader("AircraftTotalCargoCapacity"))
        tmpObj.MaxPax = CInt(sqlreader("AircraftMaxPax"))

        sqlreader.Close()
        sqlcon.Close()
        sqlcon = Nothing

        Return tmpObj

    End Function

    ''' <summary>
    ''' The parameter is untyped, so comparisons are late-bound on whatever value is passed in, such
    ''' as a raw reader field. Categories run 1 to 6: under 10000 gives 1, and 400000 or more gives
    ''' 6. For example, 150000 gives 4.
    ''' </summary>
    Public Function get_cat_for_MTOW(ByVal myMTOW) As Integer
        Dim tmpcat As Integer = 0

        If myMTOW < 10000 Then
            tmpcat = 1
        ElseIf myMTOW >= 10000 And myMTOW < 50000 Then
            tmpcat = 2
        ElseIf myMTOW >= 50000 And myMTOW < 100000 Then
            tmpcat = 3
        ElseIf myMTOW >= 100000 And myMTOW < 200000 Then
            tmpcat = 4
        ElseIf myMTOW >= 200000 And myMTOW < 400000 Then
            tmpcat = 5
        ElseIf myMTOW >= 400000 Then
            tmpcat = 6
        ElseIf myMTOW >= 500000 Then
            tmpcat = 7
        End If

        Return tmpcat

    End Function

    ''' <summary>
    ''' Returns a nominal speed per MTOW tier: 100, 150, 200, 300, 400, and 450 for 400000 and up.
    ''' This value is the fallback used when a Fleet row stores a cruise speed of 0.
    ''' </summary>
    Public Function get_nominalSpeed_for_MTOW(ByVal myMTOW) As Integer
        Dim nomspeed As Integer = 0

        If myMTOW < 10000 Then
            nomspeed = 100
        ElseIf myMTOW >= 10000 And myMTOW < 50000 Then
            nomspeed = 150
        ElseIf myMTOW >= 50000 And myMTOW < 100000 Then
            nomspeed = 200
        ElseIf myMTOW >= 100000 And myMTOW < 200000 Then
            nomspeed = 300
        ElseIf myMTOW >= 200000 And myMTOW < 400000 Then
            nomspeed = 400
        ElseIf myMTOW >= 400000 Then
            nomspeed = 450
        ElseIf myMTOW >= 500000 Then
            nomspeed = 500
        End If

        Return nomspeed

    End Function

    Public Function fleet_change_loc(ByVal fleetId As Object) As Boolean
        'summary:   function allows user to set loc for bought aircraft
        Dim myICAO As String = ""

        'open the airport chooser form
        Dim myForm As New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        myForm.StartPosition = FormStartPosition.CenterParent
        Dim myResult As System.Windows.Forms.DialogResult = myForm.ShowDialog()

        If myResult <> Windows.Forms.DialogResult.OK Then
            'dialog result was canceled
            myForm.Dispose()
            Return False
        End If

        'get the returned ICAO from the form
        myICAO = myForm.myICAO
        myForm.Dispose()
        'check if nothing was returned, if nothing, get out
        If myICAO = "" Then
            Return False
        End If

        'setup sql connection and command
        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()
        Dim sqlCmd As New SQLiteCommand("UPDATE Fleet SET FleetLocation = @icao WHERE FleetId = @fleetid", sqlCon)
        sqlCmd.Parameters.AddWithValue("@icao", myICAO)
        sqlCmd.Parameters.AddWithValue("@fleetid", fleetId)
        sqlCmd.ExecuteNonQuery()
        ' The confirmation box is shown after the update runs but before the connection closes, so
        ' the connection stays open while the user dismisses it.
        DevExpress.XtraEditors.XtraMessageBox.Show("Location Changed!")
        sqlCmd = Nothing

        'close sql con
        sqlCon.Close()

        Return True

    End Function

    Public Function fleet_get_landing_fees(ByVal myFleetId As Integer, ByVal myICAO As String) As Double
        'summary: returns landing fees for the current aircraft from the current airport
        'algo: landing fee is base landing fee as given in the database, adjusted for MTOW
        Dim sqlcon As New SQLiteConnection(myStaticConnectionString)
        sqlcon.Open()

        ' Reads the airport's base landing fee from the static database. The result is scaled by
        ' the aircraft's MTOW multiplier and, when the airport is a base the player owns, by
        ' Base_owned_modifier. Example: a base fee of 100 for an aircraft of MTOW 150000
        ' (multiplier 1) costs 100 before the ownership adjustment.
        Dim sqlcmd As New SQLiteCommand("SELECT AirportLandingFee FROM Airport WHERE AirportICAO = @icao", sqlcon)
        sqlcmd.Parameters.AddWithValue("@icao", myICAO)
        Dim myfees As Double = 0

        myfees = sqlcmd.ExecuteScalar()

        'adjust fees according to size of aircraft
        myfees = myfees * fleet_MTOW_Multiplier(myFleetId)

        'adjust fees for base owned
        If Base_check_base_owned(myICAO, False) Then
            myfees = myfees * Base_owned_modifier
        End If

        sqlcmd = Nothing
        sqlcon.Close()

        Return myfees
    End Function

    Public Function Fleet_get_fuel_required_KG(ByVal fleetid As Integer, ByVal dist As Double) As Double
        'summary:       returns total amount of fuel needed for a given fleetid and distance
        Dim mytotal As Double = 0
        ' Flight time is distance divided by cruise speed plus half an hour, multiplied by the
        ' kg-per-hour burn. Example: 300 at speed 150 gives 2 + 0.5 = 2.5 h; at about 30.9 kg per
        ' hour that is about 77 kg.
        Dim mytime As Double = dist / fleet_Get_Cruise_Speed(fleetid)
        mytime = mytime + 0.5

        'add 30 minutes for safety, then multiply by hourly fuel consumption to arrive at total in kg
        mytime = mytime * fleet_Get_Fuel_Consumption_KG(fleetid)

        mytotal = mytime

        Return mytotal
    End Function

    Public Function Fleet_Get_Fuel_Required_USG(Fleetid As Integer, Dist As Integer) As Integer
        'calculate hours to fly distance
        Dim mytime As Double

        Dim myac As New FleetAircraft(Fleetid)

        'take the distance, divide by speed, add 30 minutes for safety, multiply by burn/hr = # of gallons required
        mytime = (CDbl(Dist) / CDbl(myac.CruiseSpeed) + 0.5) * myac.FuelBurnPerHourUSG

        Return CInt(mytime)

    End Function

    Public Function Aircraft_Get_Fuel_Required_USG(AircraftId As Integer, Dist As Integer) As Integer

        'calculate hours to fly distance
        Dim mytime As Double

        Dim myac As New Aircraft(AircraftId)

        'take the distance, divide by speed, add 30 minutes for safety, multiply by burn/hr = # of gallons required
        mytime = (Dist / myac.CruiseSpeed + 0.5) * myac.FuelBurnPerHourUSG

        Return CInt(mytime)

    End Function


    ''' <summary>
    ''' Estimates fuel cost as gallons required times the price per gallon at the departure airport.
    ''' Fleet_calculate_sector_cost prices fuel at the destination and uses a different load
    ''' formula, so the two do not give the same figure.
    ''' </summary>
    Public Function fleet_Get_Fuel_Cost(ByVal myFleetId As Integer, ByVal myFromICAO As String, ByVal myToICAO As String) As Double
        'calculate total fuel costs for flight from one location to another
        'for commands, for VA normal buying of fuel, use the airport object directly
        'get dist

        Dim mydistnm As Integer
        mydistnm = AirportDistance(myFromICAO, myToICAO)

        'function returns total billing in USD
        Dim myBilling As Double = 0

        'get fleet details
        Dim myfleet As New FleetAircraft(myFleetId)

        Dim myFuelReq As Double

        myFuelReq = (CDbl(mydistnm) / CDbl(myfleet.CruiseSpeed) + 0.5) * myfleet.FuelBurnPerHourUSG

        'get price at current loc
        Dim myAirport As New Airport(myFromICAO)

        Dim myFuelPrice As Double = 0
        ' AvGas aircraft pay the airport's 100LL price; every other fuel type pays the Jet-A
        ' price.
        If myfleet.FuelType = FuelTypeEnum.AvGas Then
            myFuelPrice = myAirport.USG_100LL
        Else
            myFuelPrice = myAirport.USG_JetA
        End If

        myBilling = CDbl(myFuelReq * myFuelPrice)

        Return myBilling

    End Function

    ''' <summary>
    ''' Applies the "PSP2" skill modifier to the landing fee. Pilot id 1 flying a VA aircraft
    ''' charges the player's VA company and refreshes the VA events page if it is open. Every other
    ''' case writes a ledger entry in category 12 and deducts the amount from company cash.
    ''' </summary>
    Public Function fleet_bill_landing_fees(ByVal mypilotId As Object, ByVal myfleetid As Object, ByVal myICAO As Object, ByVal myTime As Object) As Boolean
        Dim mybillingamount As Double = fleet_get_landing_fees(myfleetid, myICAO)

        'apply skill mod
        Dim mypilot As New Pilot(mypilotId)
        Dim myskillmod As Double = mypilot.GetSkillMod("PSP2", True, False)
        mybillingamount = mybillingamount * myskillmod

        Dim myObj As New FleetAircraft(myfleetid)

        If myObj.IsVA Then
            If mypilotId = 1 Then
                'create the VA con expense
                Dim myPlayer As New Player
                Dim myVA As New VA_OwnCompany(myPlayer.VACompanyID)
                myVA.deduct_landing_fuel_cash(mybillingamount * -1, "Landing Fee: " & myICAO & " for " & myObj.Desc, myICAO)
                'if expense is passed to events page, repopulate events page, just in case it is set to VA trans mode
                If isMyVAEventsOpen Then
                    myVAEvents.populate_VA_Events()
                End If

            Else
                ' The ledger entry takes the negated amount as an expense line, while
                ' Company_Deduct_Cash takes the positive amount.
                finance_add_entry(mybillingamount * -1, 12, "Landing Fee: " & myICAO & " for " & myObj.Desc, myTime, mypilotId, False, 1)
                Company_Deduct_Cash(mybillingamount)
            End If
        Else
            finance_add_entry(mybillingamount * -1, 12, "Landing Fee: " & myICAO & " for " & myObj.Desc, myTime, mypilotId, False, 1)
            Company_Deduct_Cash(mybillingamount)
        End If

        Return True

    End Function

    Public Function fleet_bill_fuel_fees(ByVal myPilotId As Object, ByVal myFleetId As Object, ByVal myFromICAO As Object, ByVal myICAO As Object, ByVal myTime As Object)
        ' Fuel is billed from the sector cost, which is priced at the destination. The "PSM1"
        ' skill modifier is applied and the result is rounded to a whole amount by CInt before it
        ' is posted as ledger category 2 and deducted from cash.
        Dim mybillingamount As Double = Fleet_calculate_sector_cost(myFleetId, myFromICAO, myICAO)

        Dim mypilot As New Pilot(myPilotId)
        Dim myskillmod As Double = mypilot.GetSkillMod("PSM1", True, False)
        mybillingamount = CInt(mybillingamount * myskillmod)

        finance_add_entry(mybillingamount * -1, 2, "Fuel: " & myICAO & " for " & fleet_getAircraftDescFromFleetId(myFleetId), myTime, myPilotId, False, 1)
        Company_Deduct_Cash(mybillingamount)

        Return True

    End Function

    ''' <summary>
    ''' Returns a size multiplier by MTOW, stepping from 0.05 for aircraft under 5000 up to 1.4
    ''' below 500000, with 1.5 from 500000 up. Example: MTOW 150000 gives 1, so landing fees for
    ''' that aircraft are charged at the airport's base rate.
    ''' </summary>
    Public Function fleet_MTOW_Multiplier(ByVal FleetId As Integer) As Double
        'summary:   function returns the appropriate multiplier to a given value
        'usage:     use to multiply values by the size of an aircraft, such as revenue, fuel, etc.
        Dim mymtow As Double = Fleet_Get_MTOW(FleetId)
        Dim myret As Double = 0

        If mymtow < 5000 Then
            myret = 0.05
        ElseIf mymtow < 10000 Then
            myret = 0.1
        ElseIf mymtow < 25000 Then
            myret = 0.3
        ElseIf mymtow < 55000 Then
            myret = 0.5
        ElseIf mymtow < 100000 Then
            myret = 0.7
        ElseIf mymtow < 200000 Then
            myret = 1
        ElseIf mymtow < 300000 Then
            myret = 1.2
        ElseIf mymtow < 500000 Then
            myret = 1.4
        ElseIf mymtow >= 50000 Then
            myret = 1.5
        Else
            myret = 0.5
        End If

        Return myret
    End Function

    Public Function Fleet_calculate_sector_cost(ByVal myFleetId As Integer, ByVal StartLoc As String, ByVal EndLoc As String) As Single
        'summary:   calculate total fuel cost of the sector taking into account distance and loading multipliers. Does NOT take into account costs due to wetlease!
        'algo:      standard multipliers as for missions
        Dim myAmount As Single = 0

        'get initial amounts
        Dim mymtow As Double = Fleet_Get_MTOW(myFleetId)

        ' VB names are case-insensitive, so this calls fleet_Get_Cruise_Speed, including its
        ' fallback to the MTOW nominal speed when the stored speed is 0.
        Dim myCS As Single = Fleet_Get_Cruise_Speed(myFleetId)

        Dim myFuelType As Integer = fleet_get_fuel_type(myFleetId)

        ' Hourly fuel load is modelled as MTOW / 200, independent of the stored burn rate. For
        ' example, MTOW 100000 gives 500 per hour.
        Dim FuelLoad As Single = CSng(mymtow / 200)

        Dim myDist As Integer = AirportDistance(StartLoc, EndLoc)

        'apply speed cap
        If myCS > 500 Then
            myCS = 500
        End If

        'mod by globalfactor (assumes 80% efficiency)
        Dim myHours As Single = CSng(myDist / (myCS * 0.8))

        Dim resultamount As Single = myHours * FuelLoad

        Dim basefuelmult As Boolean = False
        'set the multiplier for base operated
        basefuelmult = Base_check_base_owned(StartLoc, False)

        If myFuelType = FuelTypeEnum.AvGas Then
            'avgas
            myAmount = CSng(resultamount * Airport_Get_100LL_Price_USG(EndLoc))
        Else
            'kerosene
            myAmount = CSng(resultamount * Airport_get_JetA_Price_USG(EndLoc))
        End If

        ' Round here is Math.Round through the System.Math import, so the cost is kept to two
        ' decimals with banker's rounding before it is narrowed to Single.
        myAmount = Round(myAmount, 2)

        Return myAmount

    End Function

    ''' <summary>
    ''' Looks up the price of an aircraft type for the given id through fn_GetDBVar with the "s"
    ''' source, and returns whatever comes back as an Object without conversion.
    ''' </summary>
    Public Function aircraft_get_price_new(ByVal aircraftId As Integer) As Double
        'summary:   function grabs cost of aircraft from db
        'returns:   aircraft cost
        'args:      aircraftid - same id as CabData.add file, integer format
        Dim function_return_value As Object

        'query the aircraft table for the price of this aircraftid
        function_return_value = fn_GetDBVar("s", "Aircraft", "AircraftCostNew", "AircraftId = " & aircraftId.ToString)

        Return function_return_value
    End Function

    ''' <summary>
    ''' Subtracts PerDamage directly from FleetCondition, so a value of 10 removes ten points rather
    ''' than ten percent of the current condition. Ids below 1 return False without touching the
    ''' database.
    ''' </summary>
    Public Function deduct_damage_percentage(ByVal myFleetId As Integer, ByVal PerDamage As Single)
        'deducts a percent amount from the current condition of a given fleetid

        If myFleetId < 1 Then
            Return False
        End If

        Dim sqlCon As New SQLiteConnection(myPlayerConnectionString)
        sqlCon.Open()
        ' The amount is formatted with the invariant culture so the SQL text always uses a dot as
        ' the decimal separator, whatever the user's locale.
        Dim sqlcmd As New SQLiteCommand("UPDATE Fleet SET FleetCondition = (FleetCondition - " & PerDamage.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") WHERE FleetId = " & CStr(myFleetId), sqlCon)
        sqlcmd.ExecuteNonQuery()

        'just in case we got a negative condition
        sqlcmd.CommandText = "UPDATE Fleet SET FleetCondition = 0 WHERE FleetCondition < 0"
        sqlcmd.ExecuteNonQuery()

        sqlCon.Close()
        sqlCon = Nothing

        Return True

    End Function

    Public Function aircraft_get_MTOW_from_type(ByVal myTypeString As String) As Double

        'returns the average MTOW for an aircraft of type MyTypeString
        Dim myMTOW As Double = 0

        Dim sqlcon As New SQLiteConnection(myStaticConnectionString)
        sqlcon.Open()
        Dim sqlcmd As New SQLiteCommand("SELECT AVG(AircraftMaxWeight) FROM Aircraft WHERE AircraftType = @type", sqlcon)
        sqlcmd.Parameters.AddWithValue("@type", myTypeString)
        Dim myresult As Object = sqlcmd.ExecuteScalar
        ' AVG over a type with no Aircraft rows is NULL, in which case 0 is returned.
        If Not IsDBNull(myresult) Then myMTOW = CDbl(myresult)
        sqlcon.Close()

        Return myMTOW
    End Function

    Public Function aircraft_Get_image(ByVal myId As Integer) As Image

        Dim sqlcon As New SQLiteConnection(myStaticConnectionString)
        Dim myResult As Object
        Dim function_return_value As Image
        sqlcon.Open()
        Dim sqlcmd As New SQLiteCommand("SELECT AircraftImage FROM Aircraft WHERE AircraftId = " & myId, sqlcon)

        myResult = sqlcmd.ExecuteScalar
        ' When the image column is NULL the variable is never assigned, so the function returns
        ' Nothing and callers must handle a missing picture.
        If Not IsDBNull(myResult) Then
            function_return_value = CType(BlobToImage(myResult), Image)
        End If

        sqlcon.Close()

        Return function_return_value
    End Function

    Public Function Fleet_get_Position(ByVal FromICAO As String, ByVal ToICAO As String, ByVal ETD As DateTime, ByVal ETA As DateTime, ByVal myDate As DateTime) As PointLatLng
        ' Progress is the share of the ETD-to-ETA minutes that has elapsed up to Now, as a
        ' percentage. The myDate argument is not read.
        Dim totmins As Integer = DateDiff(DateInterval.Minute, ETD, ETA)
        Dim timepass As Integer = DateDiff(DateInterval.Minute, ETD, Now)
        Dim perflown As Decimal
        Dim milesflown As Integer
        perflown = CDec((100 / totmins) * timepass)
        '0.72 is approx coeff of airway dist vs great circle dist
        milesflown = System.Math.Floor(0.72 * Convert.ToDouble(perflown))
        'this function needs some refinement... eg we do not take into account the altitude or the curvature of the earth here
        'also, we do not account for di vs da
        Dim myOrg As New PointLatLng(CDbl(Airport_Get_lat(FromICAO)), CDbl(Airport_Get_Lon(FromICAO)))
        Dim mydest As New PointLatLng(CDbl(Airport_Get_lat(ToICAO)), CDbl(Airport_Get_Lon(ToICAO)))

        Dim mylat1 As Double
        Dim mylon1 As Double
        Dim mylat2 As Double
        Dim mylon2 As Double
        Dim mylatseg As Double
        Dim mylonseg As Double
        Dim myi As Integer = 0
        Dim myanswer As New PointLatLng
        Dim myd As Double = 0
        Dim mya As Double = 0
        Dim myb As Double = 0
        Dim myf As Double = 0


        'get the radians for origin and destination airport
        mylat1 = rad2deg(myOrg.Lat)
        mylon1 = rad2deg(myOrg.Lng)

        mylat2 = rad2deg(mydest.Lat)
        mylon2 = rad2deg(mydest.Lng)

        'get the distance between organdest in radians
        myd = 2 * Asin(Math.Sqrt((Pow(Sin((mylat1 - mylat2) / 2), 2)) + Cos(mylat1) * Cos(mylat2) * Pow(Sin((mylon1 - mylon2) / 2), 2)))

        'initialise f for the for loop
        myf = 0

        'loop through the segments
        For myi = 0 To 72
            ' Each step advances the fraction along the route by 0.01351. The weights a and b are
            ' the standard spherical interpolation factors, sin(f·d)/sin(d) and
            ' sin((1−f)·d)/sin(d).
            myf = myf + 0.01351
            'get the left and right multiples
            myb = Sin((1 - myf) * myd) / Sin(myd)
            mya = Sin(myf * myd) / Sin(myd)

            'convert spherical to cartesian
            Dim x As Double = myb * Cos(mylat1) * Cos(mylon1) + mya * Cos(mylat2) * Cos(mylon2)
            Dim y As Double = myb * Cos(mylat1) * Sin(mylon1) + mya * Cos(mylat2) * Sin(mylon2)
            Dim z As Double = myb * Sin(mylat1) + mya * Sin(mylat2)

            'return converted from cartesian to spherical
            Dim myrlat As Double = Atan2(z, Sqrt(Pow(x, 2) + Pow(y, 2))) * 180 / Math.PI
            Dim myrlon As Double = Atan2(y, x) * 180 / Math.PI

            ' Only the step matching the progress index is returned. If the index is below 1 or
            ' above 73, no step matches and myanswer is returned as constructed.
            If myi = milesflown - 1 Then
                myanswer.Lat = myrlat
                myanswer.Lng = myrlon
                Exit For
            End If

        Next

        Return myanswer

    End Function

    ''' <summary>
    ''' Returns the AircraftFilename stored for a static aircraft. An id of 0, a missing row, a NULL
    ''' filename or any exception all yield an empty string.
    ''' </summary>
    Public Function XP_Get_ACF_Path(ByVal AircraftId As Object) As String
        Try
            'summary:   function looks up and returns xp acf path and name from static db
            If AircraftId = 0 Then
                Return ""
            End If

            Dim sqlcon As New SQLiteConnection(myStaticConnectionString)
            sqlcon.Open()

            Dim sqlcmd As New SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = @myid", sqlcon)
            sqlcmd.Parameters.AddWithValue("@myid", AircraftId)
            Dim sqlreader As SQLiteDataReader = sqlcmd.ExecuteReader
            Dim mystring As String = ""
            If sqlreader.Read() AndAlso Not IsDBNull(sqlreader("AircraftFilename")) Then
                mystring = CStr(sqlreader("AircraftFilename"))
            End If

            sqlreader.Close()
            sqlcon.Close()
            sqlcon = Nothing

            Return mystring

        Catch
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Stores the given local X, Y and Z values on the Fleet row through a parameterised update.
    ''' Like the other setters in this module it returns True.
    ''' </summary>
    Public Function XP_Set_XYZ(ByVal myid As Integer, ByVal x As Double, ByVal y As Double, ByVal z As Double)
        'updates the db with the XP local X,Y,Z values based on current heading
        Dim sqlcon As New SQLiteConnection(myPlayerConnectionString)
        sqlcon.Open()

        Dim sqlcmd As New SQLiteCommand("UPDATE Fleet SET FleetLocalX = @x, FleetLocalY = @y, FleetLocalZ = @z WHERE FleetId = @myid", sqlcon)
        sqlcmd.Parameters.AddWithValue("@x", x)
        sqlcmd.Parameters.AddWithValue("@y", y)
        sqlcmd.Parameters.AddWithValue("@z", z)
        sqlcmd.Parameters.AddWithValue("@myid", myid)
        sqlcmd.ExecuteNonQuery()
        sqlcon.Close()

        Return True

    End Function

End Module
