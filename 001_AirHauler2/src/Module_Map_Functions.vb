' Geographic helpers for the program. Airport coordinates are read by ICAO code from the Airport
' table over SQLite, using the connection string myStaticConnectionString. They feed a spherical
' law of cosines distance, a bearing calculation, a destination-point calculation and a population
' sum over a box of nearby cities. Weather text is fetched over HTTP from the base address in
' myWxProvider. Each database function opens and closes its own connection, so calls can come in
' any order and share no connection state.
Imports System.Convert
Imports System.Math
Imports Devart.Data.SQLite
Imports Ionic.Zip
Imports Ionic.Zlib
Imports System.IO

Module Module_Map_Functions

    'Get distance between 2 lon / lat points
    Public Function distance(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double, ByVal unit As Char) As Double

        ' Equal points return 0 before the trigonometry runs, because rounding can push the cosine
        ' sum a little above 1, and Math.Acos then returns NaN.
        If lon1 = lon2 And lat1 = lat2 Then Return 0

        Dim theta As Double = lon1 - lon2

        ' Spherical law of cosines: this gives the cosine of the central angle between the two
        ' points.
        Dim dist As Double = Math.Sin(deg2rad(lat1)) * Math.Sin(deg2rad(lat2)) + Math.Cos(deg2rad(lat1)) * Math.Cos(deg2rad(lat2)) * Math.Cos(deg2rad(theta))

        dist = Math.Acos(dist)

        dist = rad2deg(dist)

        ' The central angle in degrees times 60 nautical miles per degree times 1.1515 statute
        ' miles per nautical mile gives statute miles. For example, one degree of arc gives 69.09.
        dist = dist * 60 * 1.1515

        ' "K" converts the statute miles to kilometres and "N" to nautical miles, so 69.09 miles
        ' becomes about 60.0 nm. Any other character leaves the value in statute miles.
        If unit = "K" Then
            dist = dist * 1.609344
        ElseIf unit = "N" Then
            dist = dist * 0.8684
        End If

        Return dist

    End Function

#Region "Degree Conversions"

    Private Function deg2rad(ByVal deg As Double) As Double
        Return (deg * Math.PI / 180.0)
    End Function

    Private Function rad2deg(ByVal rad As Double) As Double
        Return (rad / Math.PI * 180.0)
    End Function

    ''' <summary>
    ''' Converts decimal longitude / latitude to degrees and decimal minutes
    ''' <para>Input data: decimal longitude, latitude</para>
    ''' <para>Returns: Degrees, decimal minutes text</para>
    ''' <para>Eg: N 52° 14.022  E 000° 08.278</para>
    ''' http://stackoverflow.com/questions/10286126/convert-latitude-and-longitude-to-dms-degree-minutes-seconds-in-c-sharp
    ''' </summary>
    ''' <param name="SecondResolution">
    '''     <para>Optional: Resolution of seconds value (Default: 10), Less value means rounder seconds</para>
    ''' </param>
    Public Function DecimalPosToDegrees(ByVal Decimalpos As Double, ByVal Type As enumLongLat, _
                                  Optional ByVal Outputformat As enumReturnformat = enumReturnformat.NMEA, _
                                  Optional ByVal SecondResolution As Integer = 10) As String

        Dim int_Degree As Integer = 0
        Dim singleMinutes As Single = 0
        Dim singleSeconds As Single = 0
        Dim strDirection As String = ""
        ' The signed input is kept in Decimalpos so the direction letter can still be chosen from
        ' its sign after the working copy is made positive.
        Dim Decimalpos_r As Double = Decimalpos

        ' Convert negatives to positive
        If Decimalpos_r < 0 Then
            Decimalpos_r = Decimalpos * -1
        End If

        ' Get integer value of position
        int_Degree = CInt(Math.Floor(Decimalpos_r))

        ' Get decimal minutes value of position
        singleMinutes = CSng((Decimalpos_r - int_Degree) * 60)

        ' Get decimal seconds value of position
        singleSeconds = CSng(((Decimalpos_r - int_Degree) - singleMinutes / 60) * 3600)

        ' Set decimal minutes resolution to 4
        singleMinutes = CSng(Math.Round(singleMinutes, 4))
        ' Round seconds to default resolution (Default: 10)
        singleSeconds = CSng(Math.Round(singleSeconds, SecondResolution))

        ' Latitude gives N or S and longitude gives E or W. Zero counts as N or E. Any other Type
        ' value leaves the letter empty.
        Select Case Type
            Case enumLongLat.Latitude
                If Decimalpos < 0 Then
                    strDirection = "S"
                Else
                    strDirection = "N"
                End If
            Case enumLongLat.Longitude
                If Decimalpos < 0 Then
                    strDirection = "W"
                Else
                    strDirection = "E"
                End If
        End Select

        ' The result is the direction letter, the degrees, "* ", the minutes and a quote mark, for
        ' example "N52* 14.022'". Single.ToString drops trailing zeros and uses the current
        ' culture's decimal separator.
        Return strDirection & int_Degree & "* " & (singleMinutes).ToString & "'"

    End Function

    ''' <summary>
    ''' Tells DecimalPosToDegrees which pair of direction letters applies.
    ''' </summary>
    Enum enumLongLat
        Latitude = 1
        Longitude = 2
    End Enum

    Enum enumReturnformat
        WithSigns = 0
        NMEA = 1
    End Enum

#End Region

#Region "Unused Routines"
    Public Function AddZeros(ByVal Value As Double, ByVal Zeros As Integer) As String
        ' Padding is applied only when the integer part has fewer digits than Zeros. It pads the
        ' whole text, decimals included, so (7, 3) gives "007", while (5.5, 3) stays "5.5" because
        ' that text is already 3 characters long.
        If Math.Floor(Value).ToString.Length < Zeros Then
            Return Value.ToString.PadLeft(Zeros, "0"c)
        Else
            Return Value.ToString
        End If
    End Function

    Public Function ReturnDegreesMinutesSecondsFromDecimalDegrees(ByVal DecimalDegrees As Decimal) As String

        ' Remove the negative if any
        Dim dDecimalDegrees As Decimal = Math.Abs(DecimalDegrees)

        ' Initialize
        Dim strReturn As String = ""
        Dim strDegreeSymbol As String = ""
        Dim strMinutesSymbol As String = ""
        Dim strSecondsSymbol As String = ""
        ' The four quote marks form a one-character string holding a double quote, which is
        ' appended after the seconds. The degree and minute symbols are empty, so only spaces
        ' separate those parts.
        Dim strSecondsDoubleQuote As String = """"

        ' Get the degrees only.
        Dim strDegrees As String = CStr(Truncate(dDecimalDegrees)) & strDegreeSymbol


        ' Get the minutes.
        ' Subtract the degrees from the total, then multiply by 60
        Dim decTemp As Decimal = (dDecimalDegrees - Truncate(dDecimalDegrees)) * 60

        ' Set up the formatted string
        Dim strMinutes As String = CStr(Truncate(decTemp)) & strSecondsSymbol

        ' Get the seconds
        ' Subtract the total degrees and minutes; convert to seconds (multiply by 60)
        Dim decDivisor As Decimal = decTemp - Truncate(decTemp)
        ' The fractional minutes times 60 give seconds. For 52.2337, decTemp is 14.022, the
        ' minutes are 14 and the seconds are 0.022 * 60 = 1.32, so the result is 52 14 01.3200
        ' followed by a double quote.
        Dim decSeconds As Decimal = decDivisor * 60

        ' Set up the formatted string, format the string to use a leading "0"
        ' 00.0000"
        Dim strSeconds As String = String.Format("{0:00.0000}", decSeconds) & strSecondsDoubleQuote

        ' Concatinate the strings to have the final string
        strReturn = strDegrees & " " & strMinutes & " " & strSeconds

        Return strReturn

    End Function

#End Region

    'Returns the distance between 2 airports using the current database
    Function AirportDistance(ByVal FromICAO As String, ByVal toICAO As String) As Integer

        'Preset to 0 if ICAO or To ICAO is missing
        If FromICAO = "" Or toICAO = "" Or FromICAO = toICAO Then Return 0

        ' These stay at 0 when no row matches, so 0,0 works as the not-found marker.
        Dim lon1, lat1 As Double
        Dim lon2, lat2 As Double

        Dim conn As New SQLiteConnection(myStaticConnectionString)
        conn.Open()

        Dim cmd As New SQLiteCommand("SELECT AirportLat, AirportLon FROM Airport WHERE AirportICAO = @icao", conn)
        cmd.Parameters.AddWithValue("@icao", FromICAO)
        Dim dr As SQLiteDataReader = cmd.ExecuteReader

        If dr.HasRows Then
            dr.Read()
            lon1 = dr("AirportLon")
            lat1 = dr("AirportLat")
        End If
        dr.Close()

        ' A missing origin airport returns 0 before the second query runs. A stored position of
        ' exactly 0,0 is treated the same way.
        If lon1 = 0 And lat1 = 0 Then
            conn.Close()
            conn.Dispose()
            Return 0
        End If

        ' The same command is reused for the destination, so the old parameter must be cleared
        ' before @icao is added again.
        cmd.CommandText = "SELECT AirportLat, AirportLon FROM Airport WHERE AirportICAO = @icao"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@icao", toICAO)
        dr = cmd.ExecuteReader

        If dr.HasRows Then
            dr.Read()
            lon2 = dr("AirportLon")
            lat2 = dr("AirportLat")

            ' The distance is in nautical miles. Assigning the Double to this Integer function
            ' rounds it to the nearest whole number, with .5 going to the even neighbour: 122.5
            ' becomes 122 and 123.5 becomes 124.
            AirportDistance = distance(lat1, lon1, lat2, lon2, "N"c)

        Else
            ' An unknown destination gives 0, the same result as a missing origin.
            AirportDistance = 0
        End If
        dr.Close()

        conn.Close()
        conn.Dispose()
        Return AirportDistance

    End Function

#Region " Weather "

    'This function will connect to a website and download the weather.  If it errors the text is set without weather
    Function GetWeather(ByVal ICAO As String, Optional ByVal timeoutSeconds As Integer = 5, Optional ByVal Mode As Integer = 0, _
                        Optional ByVal OverrideGlobal As Boolean = False) As String

        Dim page As String
        Dim request As System.Net.WebRequest
        Dim response As System.Net.WebResponse = Nothing
        Dim stream As System.IO.Stream
        Dim encode As System.Text.Encoding
        Dim readstream As System.IO.StreamReader = Nothing
        Dim SearchString As String = ""

        ' Mode 0 requests ah_metar.php and any other value requests ah_wx.php. The mode number is
        ' also sent as the mode query value.
        If Mode = 0 Then
            SearchString = "ah_metar.php?icao="
        Else
            SearchString = "ah_wx.php?icao="
        End If

        Try
            request = System.Net.WebRequest.Create(myWxProvider & SearchString & ICAO & "&mode=" & Mode.ToString)
            ' WebRequest.Timeout is in milliseconds, so the default of 5 seconds becomes 5000.
            request.Timeout = timeoutSeconds * 1000
            response = request.GetResponse
            stream = response.GetResponseStream
            encode = System.Text.Encoding.GetEncoding("utf-8")
            readstream = New System.IO.StreamReader(stream, encode)
            page = readstream.ReadToEnd

            If Not (response Is Nothing) Then
                response.Close()
            End If

            ' The first character of the reply is treated as a wrapper, and every occurrence of it
            ' is removed. For example, "#KJFK 121651Z#" becomes "KJFK 121651Z".
            Dim mytrim As String = Left(page, 1)
            page = Replace(page, mytrim, "")
            ' If the stripped text contains "Undefined" or "error", or is shorter than 10
            ' characters, it is replaced by the fallback message.
            If InStr(page, "Undefined") Or Len(page) < 10 Or InStr(page, "error") Then
                page = "No Weather Available"
            End If

            ' HTML line breaks become real line breaks so the text can be shown on several lines.
            page = Replace(page, "<br>", vbNewLine)
            page = Trim(page)

        Catch ex As Exception

            ' Any failure, such as a timeout, a name lookup error or an HTTP error status raised
            ' by GetResponse, gives the same fallback text.
            page = "No Weather Available"

        Finally
            ' Runs on success and on failure, so the reader and the response are released either
            ' way. Closing a response that is already closed again is harmless.
            If Not (readstream Is Nothing) Then readstream.Dispose()
            If Not (response Is Nothing) Then response.Close()
        End Try

        Return page

    End Function

    'This function will connect to a website and download the weather.  If it errors the text is set without weather
    Function GetRAWWeather(ByVal ICAO As String, Optional ByVal timeoutSeconds As Integer = 5, Optional ByVal Mode As Integer = 0) As String

        Dim page As String
        Dim request As System.Net.WebRequest
        Dim response As System.Net.WebResponse
        Dim stream As System.IO.Stream
        Dim encode As System.Text.Encoding
        Dim readstream As System.IO.StreamReader
        Dim SearchString As String = ""

        If Mode = 0 Then
            SearchString = "ah_metar.php?icao="
        Else
            SearchString = "ah_wx.php?icao="
        End If

        Try
            request = System.Net.WebRequest.Create(myWxProvider & SearchString & ICAO & "&mode=" & Mode.ToString)
            request.Timeout = timeoutSeconds * 1000
            response = request.GetResponse
            stream = response.GetResponseStream
            encode = System.Text.Encoding.GetEncoding("utf-8")
            ' The body is decoded as ASCII, so any byte above 127 becomes a question mark.
            readstream = New System.IO.StreamReader(stream, System.Text.Encoding.ASCII)
            page = readstream.ReadToEnd

            If Not (response Is Nothing) Then
                response.Close()
            End If

            ' Unlike GetWeather, this function strips no wrapper character, does not check for
            ' "error", replaces no <br> tags and uses a minimum length of 4.
            If InStr(page, "Undefined") Or Len(page) < 4 Then
                page = "No Weather Available"
            End If

            page = Trim(page)

        Catch ex As Exception

            page = "No Weather Available"

        End Try

        Return page

    End Function

#End Region

    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row. When no airport matches it returns
    ''' Nothing, which converts to 0. The Single result keeps only about seven significant digits.
    ''' </summary>
    Function get_lat_from_airport_ICAO(ByVal myICAO As String) As Single

        get_lat_from_airport_ICAO = 0

        Dim myConn As New SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim myCmd As New SQLiteCommand("SELECT AirportLat FROM Airport WHERE AirportICAO = @icao", myConn)
        myCmd.Parameters.AddWithValue("@icao", myICAO)

        get_lat_from_airport_ICAO = myCmd.ExecuteScalar
        myConn.Close()

    End Function
    Function get_lon_from_airport_ICAO(ByVal myICAO As String) As Single

        get_lon_from_airport_ICAO = 0

        Dim myConn As New SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim myCmd As New SQLiteCommand("SELECT AirportLon FROM Airport WHERE AirportICAO = @icao", myConn)
        myCmd.Parameters.AddWithValue("@icao", myICAO)

        get_lon_from_airport_ICAO = myCmd.ExecuteScalar
        myConn.Close()

    End Function

    'Returns the Population of a Catchment Area for an airport
    Function fn_get_catchment_for_ICAO(ByVal myICAO As String) As Double

        Dim myLat As Double = 0
        Dim myLon As Double = 0

        myLat = get_lat_from_airport_ICAO(myICAO)
        myLon = get_lon_from_airport_ICAO(myICAO)

        ' The search box reaches 0.4 degrees each way, about 24 nm north and south. Its east-west
        ' width shrinks with the cosine of the latitude. An unknown airport reads as 0,0, so the
        ' box is centred there.
        Dim myLat1 As Double = myLat - 0.4
        Dim myLat2 As Double = myLat + 0.4
        Dim myLon1 As Double = myLon - 0.4
        Dim myLon2 As Double = myLon + 0.4

        ' The comparisons are strict, so a city lying exactly on an edge of the box is not
        ' counted.
        Dim mySql As String = "SELECT SUM(Population) AS myPOP From cities WHERE (Latitude > @mylat1 AND Latitude < @mylat2) AND (Longitude < @mylon2 AND Longitude > @mylon1)"
        Dim conn As New SQLiteConnection(myStaticConnectionString)

        conn.Open()
        Dim myCmd As New SQLiteCommand(mySql, conn)
        myCmd.Parameters.AddWithValue("@mylat1", myLat1)
        myCmd.Parameters.AddWithValue("@mylat2", myLat2)
        myCmd.Parameters.AddWithValue("@mylon1", myLon1)
        myCmd.Parameters.AddWithValue("@mylon2", myLon2)

        ' SUM over no matching rows returns NULL, which arrives here as DBNull.
        Dim myCount = myCmd.ExecuteScalar()

        conn.Close()

        Dim myPOP As Double = 0
        If IsDBNull(myCount) Then
            myCount = 0
        Else
            myPOP = myCount
        End If

        ' No cities, or a population total of 0, falls back to a catchment of 2000.
        If myPOP = 0 Then
            myPOP = 2000
        End If

        Return myPOP

    End Function

#Region " Get Distance Between Airports "

    'Get lat / Lon for ICAO
    Public Function get_latLon_for_ICAO(ICAO As String) As geoPoint

        Dim conn As New SQLiteConnection(myStaticConnectionString)
        conn.Open()

        Dim cmd As New SQLiteCommand("SELECT AirportLat, AirportLon FROM Airport WHERE AirportICAO = @icao", conn)
        cmd.Parameters.AddWithValue("@icao", ICAO)

        ' A new structure starts at 0,0, and that value is returned for an unknown ICAO code.
        Dim myResult As New geoPoint

        Dim dr As SQLiteDataReader = cmd.ExecuteReader

        If dr.HasRows Then
            dr.Read()
            myResult.lat = dr("AirportLat")
            myResult.lon = dr("AirportLon")
        End If
        dr.Close()

        conn.Close()
        Return myResult

    End Function

    'Get distance between 2 geoPoints
    Public Function geo_distance_between_points(point1 As geoPoint, point2 As geoPoint) As Double

        Dim lat1 As Double = point1.lat
        Dim lon1 As Double = point1.lon
        Dim lat2 As Double = point2.lat
        Dim lon2 As Double = point2.lon

        Dim theta As Double = lon1 - lon2

        ' Same formula as distance, but always in nautical miles, and with no early return, so
        ' equal points go straight into Acos.
        Dim dist As Double = Math.Sin(deg2rad(lat1)) * Math.Sin(deg2rad(lat2)) + Math.Cos(deg2rad(lat1)) * Math.Cos(deg2rad(lat2)) * Math.Cos(deg2rad(theta))

        dist = Math.Acos(dist)

        dist = rad2deg(dist)

        dist = dist * 60 * 1.1515
        ' Together with the line above, this gives about 60 * 1.1515 * 0.8684 ≈ 59.99 nm per
        ' degree of arc.
        dist = dist * 0.8684

        Return dist

    End Function

    ''' <summary>
    ''' A latitude and longitude pair in decimal degrees. It defaults to 0,0.
    ''' </summary>
    Public Structure geoPoint
        Dim lat As Double
        Dim lon As Double
    End Structure

    Function geo_get_point_from_initial_with_dist_bearing(ByVal lat1 As Double, ByVal lon1 As Double, ByVal bearing As Integer, ByVal distance As Integer) As geoPoint

        ' Because the radius is in kilometres, distance is read as kilometres. Both distance and
        ' bearing are Integers, so only whole kilometres and whole degrees can be passed.
        Dim R As Double = 6371.01 'earth's mean radius in km
        Const rlimit As Double = 0.000001

        Dim lat1r As Double = deg2rad(lat1)
        Dim lon1r As Double = deg2rad(lon1)
        Dim bearingR As Double = deg2rad(bearing)

        ' Angular distance in radians. For example, 100 km gives about 0.0157.
        Dim d As Double = distance / R
        Dim lat2r As Double = Asin(Sin(lat1r) * Cos(d) + Cos(lat1r) * Sin(d) * Cos(bearingR))

        Dim lon2r As Double

        ' When the destination lies at or very near a pole, cos(lat2r) is close to zero, which
        ' would make the division below explode, so the start longitude is kept instead.
        If ((Cos(lat2r) = 0) Or (Math.Abs(Cos(lat2r)) < rlimit)) Then
            lon2r = lon1r
        Else

            ' The longitude is wrapped by adding π, taking the remainder by 2π and subtracting π.
            ' A sum of 190° becomes (190 + 180) mod 360 − 180 = −170°.
            lon2r = ((lon1r + Math.Asin(Sin(bearingR) * Sin(d) / Cos(lat2r)) + PI) Mod (2 * PI)) - PI

        End If

        Dim lat2 As Double = rad2deg(lat2r)
        Dim lon2 As Double = rad2deg(lon2r)

        Dim myResult As geoPoint
        myResult.lat = lat2
        myResult.lon = lon2

        Return myResult

    End Function

    ''' <summary>
    ''' The angle between two headings in degrees, 0 to 180, wrapping past 360: 355 and 5 are 10
    ''' apart.
    ''' </summary>
    Public Function HeadingDiff(ByVal a As Double, ByVal b As Double) As Double
        ' Mod 360 also removes whole turns. For example, 720 and 30 give 690 mod 360 = 330, which
        ' is then folded to 30.
        Dim d As Double = Math.Abs(a - b) Mod 360
        If d > 180 Then d = 360 - d
        Return d
    End Function

    Function geo_Get_bearing(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double) As Double

        Const earthEqRadius As Double = 110950.58 ' m = 111319.54 * Cos(180 / PI)
        Const earthPolarRadius As Double = 111317.1    ' m = 111132.954 - 559.822 * Cos(360 / PI) + 1.175 * Cos(540 / Math.PI)
        Const d2r As Double = PI / 180.0

        Dim returnAngle As Double
        Dim lat_meter_per_deg As Double
        Dim lon_meter_per_deg As Double
        Dim dx As Double

        ' Only the local copies are converted to radians, because the parameters are ByVal and the
        ' caller's values do not change.
        lat1 = lat1 * d2r
        lat2 = lat2 * d2r
        lon1 = lon1 * d2r
        lon2 = lon2 * d2r

        ' The longitude difference is taken as lon1 − lon2, the reverse of the usual order. Atan2
        ' already returns a value in (−π, π], so the Mod does not change it.
        returnAngle = Math.Atan2((Math.Sin(lon1 - lon2) * Math.Cos(lat2)), (Math.Cos(lat1) * Math.Sin(lat2) - Math.Sin(lat1) _
                      * Math.Cos(lat2) * Math.Cos(lon1 - lon2))) Mod (2 * Math.PI)
        returnAngle = returnAngle / d2r

        'correction for negative bearing angles
        If (returnAngle < 0) Then
            returnAngle = -returnAngle
        Else
            If (returnAngle > 0) Then
                returnAngle = 360.0 - returnAngle
            End If
        End If

        geo_Get_bearing = returnAngle

    End Function

    Public Function getAngleOfLineBetweenPoints(ByVal p1 As GMap.NET.PointLatLng, ByVal p2 As GMap.NET.PointLatLng) As Double
        Dim lat1 As Double = p1.Lat * Math.PI / 180
        Dim lat2 As Double = p2.Lat * Math.PI / 180
        Dim lon1 As Double = p1.Lng * Math.PI / 180
        Dim lon2 As Double = p2.Lng * Math.PI / 180
        ' Uses the usual lon2 − lon1 order with no sign correction afterwards. The angle therefore
        ' stays between −180 and 180 degrees: from (0,0) to (0,−1) it gives −90, not 270.
        Dim angle As Double = Math.Atan2(Math.Sin(lon2 - lon1) * Math.Cos(lat2), Math.Cos(lat1) * Math.Sin(lat2) - Math.Sin(lat1) * Math.Cos(lat2) * Math.Cos(lon2 - lon1)) Mod (2 * Math.PI)
        angle *= 180 / Math.PI
        Return angle
    End Function

#End Region

End Module
