' Looks up airport, fuel, gate and population figures in the static SQLite database, and picks
' airports at random or by nearness to a position. Each function opens its own connection from
' myStaticConnectionString, runs one or two parameterised queries and closes the connection before
' returning, so no connection state is shared between calls. The fuel price functions all multiply
' an airport's per-gallon price by the newest FuelValue row; the pound variants then divide by a
' fixed factor. Most lookups turn a NULL column into 0 or an empty string, and the Airport class
' supplies coordinates, city and name where it is used.
Imports Devart.Data.SQLite

Module Module_Airport_functions


    ''' <summary>
    ''' Returns the Jet A price per pound for an airport: its per-gallon price, times the current
    ''' fuel multiplier, divided by 6.76 and rounded to two decimals.
    ''' </summary>
    Public Function Airport_get_JetA_Price_LBS(ByVal myICAO As String) As Double

        'Set Connection to DB
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportGallonJetA FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)

        'Execute Command
        Dim myResult = myCommandINT.ExecuteScalar

        'Get the Jet Fuel Price Per Gallon
        Dim myJetFuel As Double = myResult

        ' The same command object is reused for the second query, so the @icao parameter is
        ' cleared before the command text changes.
        myCommandINT.Parameters.Clear()
        ' Takes the row with the highest FuelId as the current multiplier, so adding a new Fuel
        ' row changes every price from then on.
        myCommandINT.CommandText = "SELECT FuelValue FROM Fuel ORDER BY FuelId DESC LIMIT 1"
        myResult = myCommandINT.ExecuteScalar

        'Apply Fuel Multiplier
        myJetFuel = myJetFuel * myResult

        'Get Per LB
        myJetFuel = myJetFuel / 6.76
        ' Worked example: 5.00 per gallon times a multiplier of 1.2 gives 6.00, and 6.00 / 6.76 =
        ' 0.8876, which rounds to 0.89. Rounding only happens at the end, so the intermediate
        ' values keep full precision.
        myJetFuel = Math.Round(myJetFuel, 2)

        'Close Connections
        myCommandINT = Nothing
        myConnectionINT.Close()

        'Return Per LB rate
        Return myJetFuel

    End Function

    ''' <summary>
    ''' Same query chain as Airport_get_JetA_Price_LBS but without the division, so the result stays
    ''' per US gallon; with 5.00 and a multiplier of 1.2 it returns 6.00.
    ''' </summary>
    Public Function Airport_get_JetA_Price_USG(ByVal myICAO As String) As Double

        'Set Connection to DB
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportGallonJetA FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)

        'Execute Command
        Dim myResult = myCommandINT.ExecuteScalar

        'Get the Jet Fuel Price Per Gallon
        Dim myJetFuel As Double = myResult

        myCommandINT.Parameters.Clear()
        myCommandINT.CommandText = "SELECT FuelValue FROM Fuel ORDER BY FuelId DESC LIMIT 1"
        myResult = myCommandINT.ExecuteScalar

        'Apply Fuel Multiplier
        myJetFuel = myJetFuel * myResult

        'Get Per USG
        myJetFuel = Math.Round(myJetFuel, 2)

        'Close Connections
        myCommandINT = Nothing
        myConnectionINT.Close()

        'Return Per USG rate
        Return myJetFuel

    End Function

    ''' <summary>
    ''' Adds up the population of every city inside a box of half a degree on each side of the
    ''' airport's coordinates, which it gets from an Airport object rather than from a query.
    ''' </summary>
    Public Function Airport_get_Pop(ByVal myICAO As String) As Double
        Dim popTotal As Double = 0.0

        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        Dim myAirportINT As New Airport(myICAO)
        Dim mylat As Double = myAirportINT.Lat
        Dim mylon As Double = myAirportINT.Lon


        Dim myCommandINT As SQLiteCommand

        ' The bounds are strict, so a city lying exactly on an edge of the box is not counted.
        myCommandINT = New SQLiteCommand("SELECT SUM(Population) FROM cities WHERE Latitude > @lat1 and Latitude < @lat2 AND Longitude > @lon1 AND Longitude < @lon2", myConnectionINT)

        'Setup Parameters
        myCommandINT.Parameters.AddWithValue("@lat1", mylat - 0.5)
        myCommandINT.Parameters.AddWithValue("@lat2", mylat + 0.5)
        myCommandINT.Parameters.AddWithValue("@lon1", mylon - 0.5)
        myCommandINT.Parameters.AddWithValue("@lon2", mylon + 0.5)
        Dim City_Exists = myCommandINT.ExecuteScalar

        ' SUM over no matching rows gives a database NULL, so an airport with no nearby cities
        ' returns the initial 0.0.
        If Not IsDBNull(City_Exists) Then
            If Not IsNothing(City_Exists) Then
                popTotal = City_Exists
            End If
        End If

        myCommandINT = Nothing
        myConnectionINT.Close()

        Return popTotal

    End Function

    ''' <summary>
    ''' Reads AirportSize into a Double and returns it through the Integer return type. If the ICAO
    ''' has no row, ExecuteScalar gives Nothing, which converts to 0.
    ''' </summary>
    Public Function Airport_get_Size(ByVal myICAO As String) As Integer
        Dim GetSize As Double = 0

        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportSize FROM Airport WHERE AirportICAO = @icao", myConnectionINT)

        'Add Parameter
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)

        'Execute Command
        GetSize = myCommandINT.ExecuteScalar

        myCommandINT = Nothing
        myConnectionINT.Close()

        Return GetSize

    End Function

    ''' <summary>
    ''' The 100LL counterpart of the Jet A pound price: per-gallon 100LL price times the newest fuel
    ''' multiplier, divided by 6.02, rounded to two decimals.
    ''' </summary>
    Public Function Airport_Get_100LL_Price_LBS(ByVal myICAO As String) As Double

        'Set Connection to DB
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportGallon100LL FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)

        'Execute Command
        Dim myResult = myCommandINT.ExecuteScalar
        Dim My100llRate As Double = myResult

        'Apply Fuel Multiplier
        myCommandINT.Parameters.Clear()
        myCommandINT.CommandText = "SELECT FuelValue FROM Fuel ORDER BY FuelId DESC LIMIT 1"
        myResult = myCommandINT.ExecuteScalar
        My100llRate = My100llRate * myResult

        'Get Price per LB
        My100llRate = My100llRate / 6.02
        ' Worked example: 5.00 per gallon times 1.2 gives 6.00, and 6.00 / 6.02 = 0.9967, which
        ' rounds to 1.00.
        My100llRate = Math.Round(My100llRate, 2)

        'Close Connections
        myConnectionINT.Close()

        'Return Per LB rate
        Return My100llRate

    End Function

    ''' <summary>
    ''' Per-gallon 100LL price after the fuel multiplier, rounded to two decimals, with no
    ''' conversion to pounds.
    ''' </summary>
    Public Function Airport_Get_100LL_Price_USG(ByVal myICAO As String) As Double

        'Set Connection to DB
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportGallon100LL FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)

        'Execute Command
        Dim myResult = myCommandINT.ExecuteScalar
        Dim My100llRate As Double = myResult

        'Apply Fuel Multiplier
        myCommandINT.Parameters.Clear()
        myCommandINT.CommandText = "SELECT FuelValue FROM Fuel ORDER BY FuelId DESC LIMIT 1"
        myResult = myCommandINT.ExecuteScalar
        My100llRate = My100llRate * myResult

        'Get Price per USG
        My100llRate = Math.Round(My100llRate, 2)

        'Close Connections
        myConnectionINT.Close()

        'Return Per USG rate
        Return My100llRate

    End Function

    ''' <summary>
    ''' Chooses the fuel by type code. Only 1 selects 100LL; any other value, including 0 or a
    ''' negative number, falls through to the Jet A per-pound price.
    ''' </summary>
    Public Function Airport_Get_Fuel_Price_Lbs(ByVal myICAO As String, ByVal myType As Integer) As Double

        Dim result As Double = 0
        If myType = 1 Then
            result = Airport_Get_100LL_Price_LBS(myICAO)
        Else
            result = Airport_get_JetA_Price_LBS(myICAO)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Returns the longest runway value as a Double, or 0 when the column is NULL.
    ''' </summary>
    Public Function Airport_get_longest_rwy(ByVal myICAO As String) As Double

        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()


        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportLongestRunway FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        ' The connection is already closed here, which is fine because ExecuteScalar has already
        ' returned the value.
        If IsDBNull(myResult) Then
            Return 0
        Else
            Return CDbl(myResult)
        End If


    End Function

    ''' <summary>
    ''' Returns AirportId as a Double, with 0 for a NULL column. An ICAO that is not found gives
    ''' Nothing from ExecuteScalar, which also converts to 0.
    ''' </summary>
    Public Function Airport_Get_ID_From_ICAO(ByVal myICAO As String) As Double

        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()


        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportId FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If

    End Function

    ''' <summary>
    ''' Returns the gate count as an Integer, with 0 when AirportGates is NULL.
    ''' </summary>
    Public Function Airport_get_num_gates(ByVal myICAO As String) As Integer

        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()


        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportGates FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If

    End Function

    ''' <summary>
    ''' Builds the string from the first matching row only; if several rows share an ICAO, the
    ''' others are ignored.
    ''' </summary>
    Public Function Airport_Get_Long_Name(ByVal MyICAO As String) As String

        'This function will get the LONG NAME of an Airport when given an AirportICAO
        ' LONG NAME is ICAO, NAME, CITY, COUNTRY

        'Exit if Specified Airport is NULL or EMPTY
        If MyICAO = Nothing Then Return ""

        'Declare Variables
        Dim tReturn As String = ""

        'Get Data
        Dim myDetailsCon As New SQLiteConnection(myStaticConnectionString)
        myDetailsCon.Open()
        Dim myDetailsCommand As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", myDetailsCon)
        myDetailsCommand.Parameters.AddWithValue("@icao", MyICAO)
        Dim myDetailsReader As SQLiteDataReader

        myDetailsReader = myDetailsCommand.ExecuteReader

        ' HasRows is checked before Read so that a missing airport is logged instead of read, and
        ' the function then returns the empty string.
        If myDetailsReader.HasRows Then

            myDetailsReader.Read()

            tReturn = myDetailsReader.Item("AirportICAO") & ", " & myDetailsReader.Item("AirportName") & ", " & myDetailsReader.Item("AirportCity") & ", " & myDetailsReader.Item("AirportCountry")

        Else
            Console.WriteLine("Missing Airport in Static DB: " & MyICAO.ToString)
        End If

        myDetailsReader.Close()
        myDetailsCon.Close()
        myDetailsCon = Nothing


        Return tReturn

    End Function

    ''' <summary>
    ''' Returns the decimal latitude narrowed to Single, so some precision is lost compared with the
    ''' Double stored value; a NULL column gives 0.
    ''' </summary>
    Public Function Airport_Get_lat(ByVal myICAO As String) As Single
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()


        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportLat FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If

    End Function

    ''' <summary>
    ''' Longitude counterpart of Airport_Get_lat, with the same Single narrowing and the same 0 for
    ''' a NULL column.
    ''' </summary>
    Public Function Airport_Get_Lon(ByVal myICAO As String) As Single
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()


        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportLon FROM Airport WHERE AirportICAO = @icao", myConnectionINT)
        myCommandINT.Parameters.AddWithValue("@icao", myICAO)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If

    End Function


    '### Airport Data ###
    Public Function Airport_Get_LatLonAlt(ByVal myICAO As String) As String

        Dim tLat As String
        Dim tLon As String

        Dim myDetailsCon As New SQLiteConnection(myStaticConnectionString)
        myDetailsCon.Open()
        Dim myDetailsCommand As New SQLiteCommand("SELECT AirportRawLat, AirportRawLon, AirportAlt FROM Airport WHERE AirportICAO = @icao", myDetailsCon)
        myDetailsCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim myDetailsReader As SQLiteDataReader

        myDetailsReader = myDetailsCommand.ExecuteReader
        Dim tResult As String = ""
        ' Read returns False when no airport matches, in which case the function returns the empty
        ' string set just above.
        If myDetailsReader.Read() Then

            'tLat
            tLat = Trim(CStr(myDetailsReader("AirportRawLat"))).Replace(" ", "* ") & "'"

            'tLon
            tLon = Trim(CStr(myDetailsReader("AirportRawLon"))).Replace(" ", "* ") & "'"

            ' Each raw coordinate is trimmed, then every inner space becomes "* " and an
            ' apostrophe is appended; for example, raw "N40 38.4" becomes "N40* 38.4'". The result
            ' is "lat, lon, alt", and the trim stops leading or trailing spaces from becoming
            ' markers.
            tResult = tLat & ", " & tLon & ", " & myDetailsReader("AirportAlt").ToString
        End If

        myDetailsReader.Close()
        myDetailsCon.Close()
        myDetailsCon = Nothing

        Return tResult

    End Function

    ''' <summary>
    ''' Reads one column of the Gate row with the given integer id. A NULL column gives the empty
    ''' string.
    ''' </summary>
    Public Function Gate_Get_RawLat(ByVal gateId As Integer) As String
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT GateRawLat FROM Gate WHERE GateId = " & gateId.ToString, myConnectionINT)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        ' Only a database NULL is mapped to the empty string; an id with no row gives Nothing from
        ' ExecuteScalar, and that is what is returned.
        If IsDBNull(myResult) Then
            Return ""
        Else
            Return myResult
        End If
    End Function

    ''' <summary>
    ''' Longitude counterpart of Gate_Get_RawLat, with the same empty-string result for a NULL
    ''' column.
    ''' </summary>
    Public Function Gate_Get_RawLon(ByVal gateId As Integer) As String
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT GateRawLon FROM Gate WHERE GateId = " & gateId.ToString, myConnectionINT)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        If IsDBNull(myResult) Then
            Return ""
        Else
            Return myResult
        End If
    End Function

    ''' <summary>
    ''' Decimal gate latitude as a Double; a NULL column and a missing gate both end up as 0.
    ''' </summary>
    Public Function Gate_Get_Lat(ByVal gateId As Integer) As Double
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT GateLat FROM Gate WHERE GateId = " & gateId.ToString, myConnectionINT)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If
    End Function

    ''' <summary>
    ''' Decimal gate longitude as a Double; a NULL column and a missing gate both end up as 0.
    ''' </summary>
    Public Function Gate_Get_Lon(ByVal gateId As Integer) As Double
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT GateLon FROM Gate WHERE GateId = " & gateId.ToString, myConnectionINT)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If
    End Function

    ''' <summary>
    ''' Gate heading as an Integer, with 0 for a NULL column or a missing gate.
    ''' </summary>
    Public Function Gate_Get_Heading(ByVal gateId As Integer) As Integer
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT GateHeading FROM Gate WHERE GateId = " & gateId.ToString, myConnectionINT)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If
    End Function

    ''' <summary>
    ''' Gate number as an Integer, with 0 for a NULL column or a missing gate.
    ''' </summary>
    Public Function Gate_Get_Number(ByVal gateId As Integer) As Integer
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()

        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT GateNumber FROM Gate WHERE GateId = " & gateId.ToString, myConnectionINT)
        Dim myResult = myCommandINT.ExecuteScalar
        myConnectionINT.Close()
        myCommandINT = Nothing

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return myResult
        End If
    End Function

    ''' <summary>
    ''' Builds a full Airport object just to read its City property.
    ''' </summary>
    Public Function airport_get_city(ByVal myICAO As String) As String

        Dim myAirportDetailsINT As New Airport(myICAO)
        Return myAirportDetailsINT.City

    End Function

    ''' <summary>
    ''' Builds a full Airport object just to read its Name property.
    ''' </summary>
    Public Function airport_get_name(ByVal myICAO As String) As String

        Dim myAirportDetailsINT As New Airport(myICAO)
        Return myAirportDetailsINT.Name

    End Function


    ''' <summary>
    ''' Picks one enabled airport with AirportSize of at least minSize, using SQLite's Random()
    ''' ordering, so repeated calls can return the same ICAO.
    ''' </summary>
    Public Function airport_choose_random(ByVal minSize As Integer) As String

        'Set Connection to DB
        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()


        'Set SQL Command
        Dim myCommandINT As New SQLiteCommand("SELECT AirportICAO FROM Airport WHERE AirportDisabled = 0 AND AirportSize >= @minSize ORDER BY Random() LIMIT 1", myConnectionINT)
        ' When no airport meets the size floor, ExecuteScalar returns Nothing, and the function
        ' returns Nothing rather than an empty string.
        myCommandINT.Parameters.AddWithValue("@minSize", minSize)

        'Execute Command
        Dim myReturn As String = myCommandINT.ExecuteScalar

        ' Close!
        myConnectionINT.Close()

        Return myReturn

    End Function

    ''' <summary>
    ''' Maps a numeric surface code to a display name. Codes 0 to 24 each have a name; 254 and every
    ''' other value give "Unknown".
    ''' </summary>
    Public Function fn_get_surface_from_id(ByVal myid As Integer) As String

        Dim mySurface As String = ""

        Select Case myid
            Case 0
                mySurface = "Concrete"
            Case 1
                mySurface = "Grass"
            Case 2
                mySurface = "Water"
            Case 3
                mySurface = "Grass (Bumpy)"
            Case 4
                mySurface = "Asphalt"
            Case 5
                mySurface = "Short_grass"
            Case 6
                mySurface = "Long_grass"
            Case 7
                mySurface = "Hard Turf/Clay"
            Case 8
                mySurface = "Snow"
            Case 9
                mySurface = "Ice"
            Case 10
                mySurface = "Urban"
            Case 11
                mySurface = "Forest"
            Case 12
                mySurface = "Dirt"
            Case 13
                mySurface = "Coral"
            Case 14
                mySurface = "Gravel"
            Case 15
                mySurface = "Tar & Chip"
            Case 16
                mySurface = "Steel Mats"
            Case 17
                mySurface = "Bituminus"
            Case 18
                mySurface = "Brick"
            Case 19
                mySurface = "Macadam"
            Case 20
                mySurface = "Planks"
            Case 21
                mySurface = "Sand"
            Case 22
                mySurface = "Shale"
            Case 23
                mySurface = "Tarmac"
            Case 24
                mySurface = "Wright Flyer Track"
            Case 254
                mySurface = "Unknown"
            Case Else
                mySurface = "Unknown"
        End Select

        If mySurface = "" Then mySurface = "Unknown"
        Return mySurface

    End Function

    ''' <summary>
    ''' Returns the ICAO of the enabled airport nearest to the given position, searching only inside
    ''' a box of ±variance degrees (0.5 by default) around it, or "" when the box holds no airport.
    ''' </summary>
    Public Function fn_find_location(ByVal latitude As Single, ByVal longitude As Single, Optional ByVal variance As Double = 0.5, Optional ByVal requireWX As Boolean = False) As String

        ' Starts the running minimum far above any real distance, so the first airport read always
        ' becomes the current closest.
        Dim ClosestDistance As Double = 999999999999
        Dim ClosestICAO As String = ""


        Dim myConnectionINT As New SQLiteConnection(myStaticConnectionString)
        myConnectionINT.Open()
        Dim myCommandINT As New SQLiteCommand("", myConnectionINT)
        Dim myReaderINT As SQLiteDataReader


        Dim strSQL As String = ""

        'Set SQL Statement
        strSQL = "SELECT * FROM Airport WHERE AirportDisabled = 0 AND AirportLat > @lat1 AND AirportLat < @lat2 AND AirportLon > @lon1 AND AirportLon < @lon2"

        ' The box is built by offsetting the Single coordinates by the Double variance; the SQL
        ' bounds are strict, so an airport exactly on an edge is left out.
        myCommandINT.Parameters.AddWithValue("@lat1", latitude - variance)
        myCommandINT.Parameters.AddWithValue("@lat2", latitude + variance)
        myCommandINT.Parameters.AddWithValue("@lon1", longitude - variance)
        myCommandINT.Parameters.AddWithValue("@lon2", longitude + variance)
        myCommandINT.CommandText = strSQL
        myReaderINT = myCommandINT.ExecuteReader

        If Not myReaderINT.HasRows Then 'No Airport Found
            ClosestICAO = "" 'Sit Back Cause this is your Stop
        Else ' Read each Airport in range

            ' Every airport in the box is read and measured with the distance function, which
            ' makes this a linear scan over the box's rows.
            Do While myReaderINT.Read

                'Get Distance from ac to airport
                Dim myDistance As Double = distance(latitude, longitude, myReaderINT.Item("AirportLat"), myReaderINT.Item("AirportLon"), "N"c)

                'Compare Distance From AC to airport with current distance from Airplane
                If myDistance < ClosestDistance Then
                    ' The comparison is strict, so when two airports are equally close, the one
                    ' read first is kept.
                    ClosestDistance = myDistance
                    ClosestICAO = myReaderINT.Item("AirportICAO")
                End If
            Loop
        End If

        myReaderINT.Close()
        myConnectionINT.Close()
        myReaderINT = Nothing
        myConnectionINT = Nothing

        ' Returns "" both when the box was empty and when the reader had rows but none was
        ' measured closer than the starting value.
        Return ClosestICAO

    End Function

End Module
