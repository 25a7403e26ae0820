' Writes the files a flight simulator loads to start a job: INI-style and XML flight plans, an FLT
' situation file, an HTML briefing with chart images, X-Plane start and FMS files, and per-object
' AI plans; it can then launch the simulator. Output folders come from FLTOverridePath when it is
' set, otherwise from a temporary AH2 folder or the simulator path, with a Flights subfolder
' unless isWideFS or the temp folder applies. create_FLT copies the body of the AHX2.pln that
' create_PLN wrote and takes its waypoint count from the module field gpsWaypoints, so create_PLN
' has to run just before it with the same route; create_PLN_X and create_AI_PLN also overwrite
' that count. Airport positions come from the SQLite Airport and Runway tables, and stored raw
' degree strings are preferred over converted decimal values.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Module Module_FS_File_Functions


    ''' <summary>
    ''' One route point. The route builders here take their routes as untyped Array and read members
    ''' such as .type, .ident, .Lat and .lon through late binding, so any element with members of
    ''' those names works; VB name matching ignores case, which is why .type finds Type.
    ''' </summary>
    Public Structure waypoint
        Dim Ident As String
        Dim Lat As Double
        Dim Lon As Double
        ''' <summary>
        ''' Route type code as the writers map it: 0 airport, 1 VOR, 2 NDB, 3 intersection. Each
        ''' writer turns the code into its own text, and a code outside 0–3 leaves that text empty.
        ''' </summary>
        Dim Type As Integer
        Dim Elev As Double
        Dim Bearing As Double
        Dim Distance As Double
    End Structure

    ''' <summary>
    ''' Waypoint count of the last plan written by create_PLN, create_PLN_X or create_AI_PLN.
    ''' create_FLT uses it for CountWP, the WpInfo lines and the FP hex lines, so any of these
    ''' writers that runs between create_PLN and create_FLT changes what create_FLT produces.
    ''' </summary>
    Private gpsWaypoints As Integer

    ''' <summary>
    ''' Writes the INI-style plan AHX2.pln for the given route and returns True when it has been
    ''' written. A missing simulator folder shows a warning and returns False, and any write error
    ''' closes the stream and returns False.
    ''' </summary>
    Public Function create_PLN(myFromICAO As String, myToICAO As String, myRoute As Array, Alt As Double, useTempPath As Boolean, isVFR As Boolean) As Boolean

        Dim myPath As String
        ' With no override, the temp folder is created on demand, but a missing simulator folder
        ' is reported to the user, since creating it would not produce a working install. myFSPath
        ' is joined straight onto file names, so it is expected to end with a backslash.
        If Module_Setup_Environment.FLTOverridePath = "" Then
            If useTempPath Then
                myPath = System.IO.Path.GetTempPath & "AH2\"
            Else
                myPath = myFSPath
            End If

            If Not System.IO.Directory.Exists(myPath) Then
                If useTempPath Then
                    System.IO.Directory.CreateDirectory(myPath)
                Else
                    XtraMessageBox.Show("The path to your Flight Sim could not be found - please check the path and FS type in Options!", "FS Directory Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            End If

            ' Kill raises an error when there is no file to delete, and the empty Catch absorbs
            ' it. Removing the old plan matters because the file is opened for appending, so a
            ' leftover plan would otherwise get a second copy added to its end.
            Try
                If isWideFS = False And Not useTempPath Then
                    Kill(myPath & "Flights\AHX2.pln")
                Else
                    Kill(myPath & "AHX2.pln")
                End If
            Catch
            End Try
        Else
            ' An override folder is treated like the temp folder from here on, so the plan is
            ' written flat into it with no Flights subfolder.
            myPath = FLTOverridePath & "\"
            useTempPath = True
            If Not System.IO.Directory.Exists(myPath) Then
                MessageBox("Your custom FLT/PLN filepath does not exist!  Please correct the path in Options!" + vbCrLf + "(" + myPath + ")", "Folder Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        End If
        Dim x1 As System.IO.StreamWriter = Nothing
        Try
            ' WideFS and temp/override output go directly into the folder. A local simulator
            ' install gets a Flights subfolder, which is created if it is missing.
            If isWideFS = True Or useTempPath Then
                x1 = System.IO.File.AppendText(myPath & "AHX2.pln")
            Else
                If Not System.IO.Directory.Exists(myPath & "Flights") Then
                    System.IO.Directory.CreateDirectory(myPath & "Flights")
                End If
                x1 = System.IO.File.AppendText(myPath & "Flights\AHX2.pln")
            End If

            x1.WriteLine("[flightplan]")
            x1.WriteLine("AppVersion=9.0.30612")
            x1.WriteLine("title=AirHauler Flight Plan")
            x1.WriteLine("description=" & myFromICAO & ", " & myToICAO)
            If isVFR Then
                x1.WriteLine("Type=VFR")
            Else
                x1.WriteLine("Type=IFR")
            End If

            x1.WriteLine("routetype=0")
            ' An altitude of 0 means no cruise altitude was chosen, so the header gets 10000. Each
            ' waypoint line below still carries the Alt value it was given, so in that case the
            ' waypoint lines show 0.
            If Alt = 0 Then
                x1.WriteLine("cruising_altitude=10000")
            Else
                x1.WriteLine("cruising_altitude=" & Alt.ToString)
            End If

            Dim x11 As Integer = 0
            Dim x21 As Integer = 0
            ' Both id lines come from the Airport table, and each holds the ICAO, the latitude,
            ' the longitude and the altitude.
            x1.WriteLine(helper_Construct_departure_id(myFromICAO))
            x1.WriteLine(helper_Construct_destination_id(myToICAO))

            x1.WriteLine("destination_name=" & myToICAO)
            x1.WriteLine("departure_name=" & myFromICAO)


            ' Waypoints are numbered from zero in route order. x21 counts the lines written and
            ' becomes gpsWaypoints afterwards.
            For x11 = 0 To myRoute.Length - 1
                Dim myTypeDesc As String = ""
                ' The type code becomes a single letter: 0→A, 1→V, 2→N, 3→I.
                Select Case myRoute(x11).type
                    Case 0
                        myTypeDesc = "A"
                    Case 1
                        myTypeDesc = "V"
                    Case 2
                        myTypeDesc = "N"
                    Case 3
                        myTypeDesc = "I"
                End Select

                ' Each entry is written as "waypoint.N=, IDENT, , IDENT, letter, lat, lon, alt".
                ' The ident fills both name slots, and the coordinates are formatted by
                ' DecimalPosToDegrees in its NMEA mode.
                x1.WriteLine("waypoint." & x21.ToString & "=, " & myRoute(x11).ident.ToString & ", , " & myRoute(x11).ident.ToString & ", " & myTypeDesc & ", " & DecimalPosToDegrees(myRoute(x11).Lat, enumLongLat.Latitude, enumReturnformat.NMEA, 10) & ", " & DecimalPosToDegrees(myRoute(x11).lon, enumLongLat.Longitude, enumReturnformat.NMEA, 10) & ", " & Alt.ToString)
                x21 += 1
            Next x11

            ' The total is written to the file and also stored in the module field, where
            ' create_FLT picks it up. A three-point route gives gpsWaypoints=3.
            x1.WriteLine("gpsWaypoints=" & CStr(x21))
            gpsWaypoints = x21

            x1.Close()
        Catch ex As Exception
            ' On a failure the writer may already be open, so it is closed first to release the
            ' file handle before False is returned.
            If x1 IsNot Nothing Then x1.Close()
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Builds AH2.flt, the situation file that starts the aircraft at the departure with the route,
    ''' fuel, payload and time already set. It reads back the AHX2.pln that create_PLN wrote and
    ''' uses gpsWaypoints, so create_PLN must have run first. It returns False on any error or when
    ''' the simulator folder is missing.
    ''' </summary>
    Public Function create_FLT(myFromICAO As String, myToICAO As String, myFleetId As Integer, GateId As Integer, myFuelArray() As FuelArray, CargoArray As Array, myDate As DateTime, myRoute As Array, myAlt As Double, UseTempPath As Boolean, Optional isTR As Boolean = False) As Boolean

        Dim x1 As System.IO.StreamWriter = Nothing
        Dim x0 As System.IO.StreamReader = Nothing
        Try
            ' The airport supplies the departure ID and altitude, the fleet record supplies the
            ' stored position and heading, and the Aircraft built from the fleet's sim type and
            ' variation supplies the Title written under [Plane.0].
            Dim myDep As New Airport(myFromICAO)
            Dim myFleet As New FleetAircraft(myFleetId)
            Dim mySim As New Aircraft(myFleet.FlightSimType, myFleet.FlightSimVariation)
            Dim myPath As String = ""
            If UseTempPath Then
                myPath = System.IO.Path.GetTempPath & "AH2\"
            Else
                myPath = myFSPath
            End If

            ' With an override, the override folder becomes the target and is handled like the
            ' temp folder. Without one, the temp folder is created if missing and a missing
            ' simulator folder is reported.
            If Module_Setup_Environment.FLTOverridePath = "" Then
                If System.IO.Directory.Exists(myPath) = False Then
                    Try
                        If UseTempPath Then
                            System.IO.Directory.CreateDirectory(myPath)
                        Else
                            XtraMessageBox.Show("The path to your Flight Sim could not be found - please check the path and FS type in Options!", "FS Directory Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Return False
                        End If
                    Catch
                        XtraMessageBox.Show("The path to your Flight Sim could not be found - please check the path and FS type in Options!", "FS Directory Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return False
                    End Try
                End If
            Else
                myPath = FLTOverridePath
                UseTempPath = True
            End If

            Dim myIndex As Integer = 0

            ' The old FLT is removed first because the new one is opened for appending. The error
            ' raised when there is no old file is ignored.
            Try
                If isWideFS = True Or UseTempPath Then
                    Kill(myPath & "AH2.flt")
                Else
                    Kill(myPath & "Flights\AH2.flt")
                End If
            Catch ex As Exception
            End Try

            If isWideFS = True Or UseTempPath = True Then
                x1 = System.IO.File.AppendText(myPath & "AH2.flt")
            Else
                x1 = System.IO.File.AppendText(myPath & "Flights\AH2.flt")
            End If

            x1.WriteLine("[Main]")
            x1.WriteLine("Title=AH Flight Plan")
            x1.WriteLine("Description=")
            x1.WriteLine("AppVersion=10.0.61472")
            x1.WriteLine("FlightVersion = 1")
            x1.WriteLine("")
            ' For isTR the plan lines copied below are not placed under their own
            ' ATC_RequestedFlightPlan section.
            If isTR = False Then
                x1.WriteLine("[ATC_RequestedFlightPlan.0]")
            End If
            Dim A0 As String = ""
            If isWideFS = True Or UseTempPath Then
                ' Reads the plan create_PLN just wrote, from the same folder layout choice (flat
                ' or Flights) that this method writes to.
                x0 = System.IO.File.OpenText(myPath & "AHX2.pln")
            Else
                x0 = System.IO.File.OpenText(myPath & "Flights\AHX2.pln")
            End If

            Dim myIndex2 = 0
            ' The first two passes only advance myIndex2 and read nothing. After that, each line
            ' is read and copied, except any line that contains "[flightplan]", so the plan's keys
            ' land inside the FLT's plan section.
            While x0.EndOfStream = False
                If myIndex2 = 0 Or myIndex2 = 1 Then

                Else
                    A0 = x0.ReadLine
                    If InStr(A0, "[flightplan]") > 0 Then

                    Else
                        x1.WriteLine(A0)
                    End If
                End If

                myIndex2 += 1
            End While

            x0.Close()

            x1.WriteLine()
            x1.WriteLine("[GPS_Engine]")
            ' Outside isTR, the GPS engine is pointed at the flight's own base name with no
            ' extension.
            If Not isTR Then
                If isWideFS = True Or UseTempPath Then
                    x1.WriteLine("Filename=" & myPath & "AH2")
                Else
                    x1.WriteLine("Filename=" & myPath & "Flights\AH2")
                End If
            End If

            Dim chk As Boolean = False
            ' GateId 0 means no gate was picked, so the start point comes from the fleet's last
            ' stored position. If that position is missing (DBNull) or has a zero latitude or
            ' longitude, the start falls back to the departure airport.
            If GateId = 0 Then
                If IsDBNull(Module_Fleet_Functions.Fleet_Get_Lat(myFleetId)) Then
                    chk = True
                ElseIf Fleet_Get_Lat(myFleetId) = 0 Or Fleet_Get_Lon(myFleetId) = 0 Then
                    chk = True
                End If
                If chk Then
                    Dim x2 As New SQLiteConnection(myStaticConnectionString)
                    x2.Open()
                    ' Only the first runway row returned for the airport is used. When the airport
                    ' has no runway rows, the airport's combined lat/lon/alt string is written
                    ' instead.
                    Dim x3 As New SQLiteCommand("SELECT * FROM Runway WHERE RunwayAirportId = " & CStr(myDep.ID), x2)
                    Dim x4 As SQLiteDataReader = x3.ExecuteReader
                    If x4.HasRows = False Then
                        x1.WriteLine("position = " & Module_Airport_functions.Airport_Get_LatLonAlt(myFromICAO))
                    Else
                        x4.Read()
                        ' Raw runway coordinates are stored with a space between degrees and
                        ' minutes. For example "N51 28.39" becomes "N51* 28.39'", which is the
                        ' degree and minute notation used by the other position lines.
                        Dim myLat As String = Trim(CStr(x4("RunwayRawLat"))).Replace(" ", "* ") + "'"
                        Dim myLon As String = Trim(CStr(x4("RunwayRawLon"))).Replace(" ", "* ") + "'"

                        x1.WriteLine("position = " & myLat & ", " & myLon & ", " & myDep.Alt.ToString)
                    End If
                    x4.Close()
                    x4 = Nothing
                    x2.Close()
                Else
                    Dim myOutLat As String
                    Dim myOutLon As String
                    Dim dirOK As String
                    ' The DMS helper is given a signed value, so the hemisphere letter is worked
                    ' out here from the sign: negative latitude gives S, and negative longitude
                    ' gives W.
                    If Fleet_Get_Lat(myFleetId) < 0 Then
                        dirOK = "S"
                    Else
                        dirOK = "N"
                    End If

                    myOutLat = dirOK + ReturnDegreesMinutesSecondsFromDecimalDegrees(Fleet_Get_Lat(myFleetId))

                    If Fleet_Get_Lon(myFleetId) < 0 Then
                        dirOK = "W"
                    Else
                        dirOK = "E"
                    End If
                    myOutLon = dirOK + ReturnDegreesMinutesSecondsFromDecimalDegrees(Fleet_Get_Lon(myFleetId))

                    ' The fleet elevation is multiplied by fpmeter before it is written, while the
                    ' other branches write the airport altitude as it is stored.
                    x1.WriteLine("position = " & myOutLat & ", " & myOutLon & ", " & CStr(Fleet_Get_Elev(myFleetId) * fpmeter))
                End If
            Else
                ' A chosen gate overrides the fleet position. Its raw coordinates are written
                ' unchanged, with the airport altitude.
                x1.WriteLine("position = " & Gate_Get_RawLat(GateId) & ", " & Gate_Get_RawLon(GateId) & ", " & myDep.Alt.ToString)
            End If
            x1.WriteLine("NextWP = 1")
            x1.WriteLine("PlaneStarted = False")
            Dim myDateTemp As DateTime = myDate
            ' Seconds since midnight of myDate. For example, 14:30:15 gives 14×3600 + 30×60 + 15 =
            ' 52215.
            Dim mySeconds As Double = DateDiff(DateInterval.Second, CDate(myDateTemp.Date.ToShortDateString() + " 00:00:00"), myDateTemp)
            x1.WriteLine("Time = " & mySeconds.ToString)
            ' This count has to match the waypoints in the FP lines below, and both come from
            ' gpsWaypoints.
            x1.WriteLine("CountWP=" & gpsWaypoints.ToString)
            x1.WriteLine("CountFP = 1")


            Dim myWPIndex As Integer = 0

            ' One zero-filled WpInfo entry per waypoint, numbered from 0.
            For myWPIndex = 0 To gpsWaypoints - 1
                x1.WriteLine("WpInfo" & myWPIndex.ToString & "=0,0,0,0,0,0,0,0")
            Next

            Dim latHex() As String
            Dim lonHex() As String

            ' Each route point is turned into hex strings for the FP lines, using the same scaling
            ' as ConvertLatHex and ConvertLonHex. Only the first gpsWaypoints route entries are
            ' used, so the route has to have at least that many points.
            For mycntr9 As Integer = 0 To gpsWaypoints - 1
                ReDim Preserve latHex(mycntr9)
                ReDim Preserve lonHex(mycntr9)

                ' Hex rounds the double to a whole number first. For example, latitude 1.0 gives
                ' 128 × 111130.5556 ≈ 14224711, written as D90D47, and longitude 1.0 gives ≈
                ' 11930465, written as B60B61.
                Dim myLatTemp As Double = 128 * (myRoute(mycntr9).lat * 111130.55555555556)
                Dim myLonTemp As Double = myRoute(mycntr9).lon * 11930464.711111112

                latHex(mycntr9) = Hex(myLatTemp)
                lonHex(mycntr9) = Hex(myLonTemp)
            Next

            'Now have all waypoints as Hex
            Dim mySt2 As String = ""
            Dim mySt3 As Integer = 0
            Dim myIndex22 As Integer = 0

            ' Lat/lon pairs are packed four to a line. Five waypoints give "FP0=" holding pairs
            ' 1–4, and the fifth pair starts the next line.
            For mycntr8 As Integer = 0 To gpsWaypoints - 1
                If mySt2 = "" Then
                    mySt2 = latHex(mycntr8) & "," & lonHex(mycntr8)
                Else
                    mySt2 = mySt2 & "," & latHex(mycntr8) & "," & lonHex(mycntr8)
                End If
                mySt3 = mySt3 + 1
                If mySt3 = 4 Then
                    x1.WriteLine("FP" & myIndex22.ToString & "=" & mySt2)
                    mySt3 = 0
                    mySt2 = ""
                    myIndex22 += 1
                End If
            Next

            ' A partly filled last line is padded with "0,0" pairs up to four. In the
            ' five-waypoint case FP1 gets one real pair followed by three 0,0 pairs.
            If mySt3 > 0 Then
                Do Until mySt3 = 4
                    mySt2 = mySt2 & ",0,0"
                    mySt3 = mySt3 + 1
                Loop
                x1.WriteLine("FP" & myIndex22.ToString & "=" & mySt2)
                mySt3 = 0
            End If

            x1.WriteLine("")
            x1.WriteLine("[Plane.0]")
            x1.WriteLine("Aircraft=" & mySim.Title)
            x1.WriteLine("")
            x1.WriteLine("[Gauges.0]")
            x1.WriteLine("KollsmanSetting = 29.920000076293945")
            x1.WriteLine("")


            ' When no custom FLT text is stored in the environment settings, a fixed panel,
            ' window, camera, avionics, controls and systems block is written. Otherwise the
            ' user's text replaces that whole block.
            If Module_Setup_Environment.Env_Load_String("CustomFLT") = "" Then
                x1.WriteLine("[Panels]")
                x1.WriteLine("Panel.On=True")
                x1.WriteLine("HUD.On=False")
                x1.WriteLine()
                x1.WriteLine("[Window.1]")
                x1.WriteLine("Order=0")
                x1.WriteLine("Active=True")
                x1.WriteLine("Undocked=False")
                x1.WriteLine("Maximized=True")
                x1.WriteLine("ScreenUniCoords=0, 0, 8192, 6144")
                x1.WriteLine("UndocCoords=0, 0, 0, 0")
                x1.WriteLine("CurrentCamera={C95EAB58-9E4A-4E2A-A34C-D8D9D948F078}")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.1]")
                x1.WriteLine("Guid={B1386D92-4782-4682-A137-738E25D1BAB5}")
                x1.WriteLine("Zoom=1")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.2]")
                x1.WriteLine("Guid={C95EAB58-9E4A-4E2A-A34C-D8D9D948F078}")
                x1.WriteLine("Zoom=0.69999998807907104")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=12, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.3]")
                x1.WriteLine("Guid={195EAB58-9E4A-4E2A-A34C-A8D9D948F078}")
                x1.WriteLine("Zoom=0.75")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.4]")
                x1.WriteLine("Guid={BCA3FDD1-FB83-4BBA-8407-4922A7F0D00C}")
                x1.WriteLine("Zoom=1")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("ChaseDirection=90")
                x1.WriteLine("ChaseDistance=28.041599273681641")
                x1.WriteLine("ChaseAltitude=0.91439998149871826")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.5]")
                x1.WriteLine("Guid={BCA3FDD1-FB83-4BBA-8407-4922A7F0D00D}")
                x1.WriteLine("Zoom=1")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("ChaseDirection=-135")
                x1.WriteLine("ChaseDistance=37.5")
                x1.WriteLine("ChaseAltitude=0.80000001192092896")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.6]")
                x1.WriteLine("Guid={6B79DD49-9B4A-439D-BF40-ACBF157B0BA0}")
                x1.WriteLine("Zoom=10")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.7]")
                x1.WriteLine("Guid={A2849229-938A-448F-8AC6-01EF2291C171}")
                x1.WriteLine("Zoom=80.300003051757813")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.8]")
                x1.WriteLine("Guid={60BC0819-BD04-4AF6-8954-8FC8AA3545FF}")
                x1.WriteLine("Zoom=8")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.9]")
                x1.WriteLine("Guid={AA8C80C0-9EE2-4284-A1C2-B20CD3F5F3D9}")
                x1.WriteLine("Zoom=8")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.10]")
                x1.WriteLine("Guid={607C4520-CA6F-4135-AE10-8BF28838068F}")
                x1.WriteLine("Zoom=1")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.11]")
                x1.WriteLine("Guid={67BF6C33-9E4B-4D7C-AE70-1B9E43AB2B4F}")
                x1.WriteLine("Zoom=0.75")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.12]")
                x1.WriteLine("Guid={C690EAFD-223A-42D0-99E0-681ADF93BB59}")
                x1.WriteLine("Zoom=0.5")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.13]")
                x1.WriteLine("Guid={99899CA9-8B9A-45BF-9F1A-42745A56EF00}")
                x1.WriteLine("Zoom=0.5")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("Rotation=0, 0, 0")
                x1.WriteLine()
                x1.WriteLine("[Camera.1.14]")
                x1.WriteLine("Guid={75A8357E-AB58-4294-9416-90C73FAFDD90}")
                x1.WriteLine("Zoom=1")
                x1.WriteLine("Translation=0, 0, 0")
                x1.WriteLine("ChaseDirection=-135")
                x1.WriteLine("ChaseDistance=20")
                x1.WriteLine("ChaseAltitude=0.80000001192092896")
                x1.WriteLine()
                x1.WriteLine("[Avionics.0]")
                x1.WriteLine()
                x1.WriteLine("ComTransmit = 1")
                x1.WriteLine()
                x1.WriteLine("AvionicsSwitch=True")
                x1.WriteLine()
                x1.WriteLine("[Controls.0]")
                x1.WriteLine("GearsHandle=100.0")
                x1.WriteLine()
                x1.WriteLine("[Systems.0]")
                x1.WriteLine("Autobrakes=1")
            Else
                Dim myText As String = Module_Setup_Environment.Env_Load_String("CustomFLT")
                ' The stored text is split on CRLF so that each of its lines is written as it was
                ' saved.
                Dim myArray As Array = Split(Module_Setup_Environment.Env_Load_String("CustomFLT"), vbCrLf)

                For Each myLine As String In myArray
                    x1.WriteLine(myLine)
                Next

            End If


            ' Written after either branch, so a custom block still ends with autobrakes set.
            x1.WriteLine("[Systems.0]")
            x1.WriteLine("Autobrakes=1")


            ' Any exception from here to the end of this block, for example from a missing fuel
            ' array, is swallowed. The file is still finished, with the [Fuel.0] section holding
            ' whatever lines were written before the error.
            Try
                x1.WriteLine("[Fuel.0]")
                x1.WriteLine("TankSelector=All")

                For myIndex = 0 To myFuelArray.Length - 1
                    ' Tank fuel is written as a percentage of capacity: 50 in a 200 tank gives
                    ' (100/200)×50 = 25.
                    Dim myPercentFuel As Double = (100 / myFuelArray(myIndex).TankCapacity) * myFuelArray(myIndex).TankFuel
                    x1.WriteLine(myFuelArray(myIndex).TankName & "=" & CStr(myPercentFuel))

                Next
            Catch
            End Try
            x1.WriteLine()
            x1.WriteLine("[Payload.0]")
            Dim myCounter As Integer = 0
            Dim myStr As String = "PayloadList="

            ' Only the first three cargo values are written, and every later slot becomes 0. For
            ' example, cargo a,b,c,d,e gives "PayloadList=a,b,c,0,0".
            For myIndex = 0 To UBound(CargoArray)
                If myCounter = 3 Then
                    If myIndex = 0 Then
                        myStr = myStr & "0"
                    Else
                        myStr = myStr & ",0"
                    End If

                Else

                    If myIndex = 0 Then
                        myStr = myStr + CStr(CargoArray(myIndex))
                    Else
                        myStr = myStr & "," & CStr(CargoArray(myIndex))
                    End If
                    myCounter += 1
                End If

            Next

            x1.WriteLine(myStr)
            x1.WriteLine()

            x1.WriteLine("[SimVars.0]")
            ' The SimVars block repeats the start position chosen above and adds a heading: the
            ' runway heading, the fleet heading or the gate heading.
            If GateId = 0 Then
                ' This test reads the loaded FleetAircraft object rather than Fleet_Get_Lat and
                ' has no DBNull check, and a zero in either coordinate selects the airport
                ' fallback.
                If myFleet.Lat = 0 Or myFleet.Lon = 0 Then
                    Dim x2 As New SQLiteConnection(myStaticConnectionString)
                    x2.Open()
                    Dim x3 As New SQLiteCommand("SELECT * FROM Runway WHERE RunwayAirportId = " & myDep.ID.ToString, x2)
                    Dim x4 As SQLiteDataReader = x3.ExecuteReader
                    If x4.HasRows = False Then
                        ' The airport string is "lat, lon, alt", and only its first two parts are
                        ' used here.
                        Dim myLat As Object = Split(Module_Airport_functions.Airport_Get_LatLonAlt(myFromICAO), ",")
                        x1.WriteLine("Latitude=" & myLat(0))
                        x1.WriteLine("Longitude=" & myLat(1))
                        x1.WriteLine("Altitude = +0.00")

                    Else
                        x4.Read()
                        x1.WriteLine("Latitude=" & x4("RunwayRawLat"))
                        x1.WriteLine("Longitude=" & x4("RunwayRawLon"))
                        x1.WriteLine("Heading = " & x4("RunwayHeading"))
                        x1.WriteLine("Altitude = +0.00")
                    End If
                    x4.Close()
                    x4 = Nothing
                    x2.Close()
                    x2 = Nothing
                Else
                    Dim myOutLat As String
                    Dim myOutLon As String
                    Dim dirOK As String
                    If Fleet_Get_Lat(myFleetId) < 0 Then
                        dirOK = "S"
                    Else
                        dirOK = "N"
                    End If

                    ' The hemisphere letter comes from Fleet_Get_Lat/Fleet_Get_Lon, while the DMS
                    ' text comes from the loaded object, so the two are expected to agree.
                    myOutLat = dirOK + ReturnDegreesMinutesSecondsFromDecimalDegrees(myFleet.Lat)

                    If Fleet_Get_Lon(myFleetId) < 0 Then
                        dirOK = "W"
                    Else
                        dirOK = "E"
                    End If
                    myOutLon = dirOK + ReturnDegreesMinutesSecondsFromDecimalDegrees(myFleet.Lon)

                    x1.WriteLine("Latitude=" & myOutLat)
                    x1.WriteLine("Longitude=" & myOutLon)
                    x1.WriteLine("Heading = " & myFleet.Heading.ToString)
                    x1.WriteLine("Altitude = +0.00")
                End If

            Else
                ' A gate position uses the gate's stored raw coordinates and its own heading.
                x1.WriteLine("Latitude=" & Gate_Get_RawLat(GateId))
                x1.WriteLine("Longitude=" & Gate_Get_RawLon(GateId))
                x1.WriteLine("Altitude = +0.00")
                x1.WriteLine("Heading = " & Gate_Get_Heading(GateId).ToString)
            End If

            x1.WriteLine("Pitch = 0")
            x1.WriteLine("Bank = 0")
            x1.WriteLine("DynPres = 0")
            x1.WriteLine("AGL = 0")

            x1.WriteLine("SimOnGround = True")

            x1.WriteLine("")
            ' The season is fixed. Year, day of year and clock time all come from myDate.
            x1.WriteLine("[DateTimeSeason]")
            x1.WriteLine("Season = Fall")
            x1.WriteLine("Year = " & myDate.Year.ToString)
            x1.WriteLine("Day = " & myDate.DayOfYear.ToString)
            x1.WriteLine("Hours = " & myDate.Hour)
            x1.WriteLine("Minutes = " & myDate.Minute)
            x1.WriteLine("Seconds = " & myDate.Second)
            x1.WriteLine()

            x1.Close()
        Catch ex As Exception
            If x0 IsNot Nothing Then x0.Close()
            If x1 IsNot Nothing Then x1.Close()
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes the HTML briefing AH2.htm with departure and arrival airport details and, when
    ''' enabled, chart images. It returns True once the path is resolved, even if writing or chart
    ''' download fails inside, and it returns False only when path handling itself throws or the
    ''' simulator folder is missing.
    ''' </summary>
    Public Function create_briefing(myFromICAO As String, myToICAO As String, CargoArray As Array, myRoute As Array, useTempPath As Boolean, Optional ByVal myPath As String = "", Optional ShowLog As Boolean = False, Optional ShowWX As Boolean = False) As Boolean

        Try
            ' Path rules: override folder, then the temp AH2 folder, then (for MFS or X-Plane)
            ' myPath taken as relative to myAppPath, and otherwise the simulator folder, with a
            ' Flights subfolder unless WideFS. A caller-supplied myPath is always treated as
            ' relative to myAppPath.
            If Module_Setup_Environment.FLTOverridePath = "" Then
                If useTempPath Then
                    myPath = System.IO.Path.GetTempPath & "AH2\AH2.htm"
                    If Not System.IO.Directory.Exists(System.IO.Path.GetTempPath & "AH2\") Then
                        System.IO.Directory.CreateDirectory(System.IO.Path.GetTempPath & "AH2\")
                    End If
                Else
                    ' For MFS and X-Plane no simulator folder check is made, and myPath is joined
                    ' to myAppPath even when it is empty.
                    If is_MFS Or is_XP Then
                        myPath = myAppPath & myPath
                    Else
                        If myPath = "" Then
                            If isWideFS Then
                                myPath = myFSPath & "AH2.htm"
                            Else
                                myPath = myFSPath & "Flights\AH2.htm"
                            End If

                            If Not System.IO.Directory.Exists(myFSPath) Then
                                XtraMessageBox.Show("The path to your Flight Sim could Not be found - please check the path And FS type in Options!", "FS Directory Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Return False
                            End If
                        Else
                            myPath = myAppPath & myPath

                        End If
                    End If


                End If
            Else
                myPath = FLTOverridePath & "AH2.htm"

            End If
            ' The old briefing is removed because the new one is opened for appending. A missing
            ' file is ignored.
            Try
                Kill(myPath)
            Catch
            End Try


            Dim x12 As System.IO.StreamWriter = Nothing
            Try

                x12 = System.IO.File.AppendText(myPath)
                x12.WriteLine("<font face='Courier New' size='2'>")
                x12.WriteLine("<B>AirHauler2 Flight Briefing</B><BR>")
                x12.WriteLine("-------------------------<BR>")
                x12.WriteLine("<BR><BR>")
                x12.WriteLine("<B>Departure Information: </B><BR><BR>")
                Dim myFrom As New Airport(myFromICAO)
                Dim myTo As New Airport(myToICAO)
                ' GetInfo supplies ready-made HTML text for each airport, and it is written as it
                ' is.
                Dim FromString As String = myFrom.GetInfo(True, True)
                x12.WriteLine(FromString)
                x12.WriteLine("<BR><BR>")
                x12.WriteLine("<B>Arrival Information: </B><BR><BR>")
                Dim ToString As String = myTo.GetInfo(True, True)
                x12.WriteLine(ToString)
                x12.WriteLine("<BR><BR>")

                ' Charts are fetched only with an internet connection, with useJACharts set, and
                ' when neither is_MFS nor is_XP is set. A splash screen stays up during the
                ' download and is stopped both at the end and in the Catch.
                If HaveInternetConnection() And is_MFS = False And useJACharts = True And is_MFS = False And is_XP = False Then
                    myMainForm.ShowSplash()
                    myMainForm.SetSplash("Downloading Charts...")

                    Dim mylist As New List(Of String)

                    'add two airports to list
                    mylist.Add(myFromICAO)
                    mylist.Add(myToICAO)


                    'now cache
                    Dim myICAO As String = ""
                    Console.WriteLine("Start Chart Caching....")


                    For Each myICAO In mylist
                        If myICAO = "" Then
                            Continue For
                        End If
                        Console.WriteLine(myICAO)

                        ' Any cached file whose name starts with the ICAO counts as a cache hit,
                        ' and all such files are embedded without contacting the server.
                        Dim myFiles() As String = System.IO.Directory.GetFiles(JAChartCacheDirectory, myICAO & "*")

                        If myFiles.Length > 0 Then
                            'files are cached already - so get them
                            For Each myFile In myFiles
                                x12.WriteLine("<BR><BR><img src=""" & myFile & """ width=""500"">")
                            Next
                            Console.WriteLine("Local")
                        Else
                            Console.WriteLine("Download Start")

                            'query the web for cached files
                            Dim myUri As String = "https://www.chartcache.example/Airport/AirportCache/airport.php?icao=" & myICAO
                            Dim webClientC = New Net.WebClient
                            Dim stream As New System.IO.StreamReader(webClientC.OpenRead(myUri))
                            Dim myFileList As String = ""
                            myFileList = stream.ReadToEnd()
                            stream.Close()
                            webClientC.Dispose()

                            If myFileList = "" Then
                                Continue For
                            Else
                                ' Empty entries, such as the one after a trailing semicolon, are
                                ' skipped.
                                Dim myFiles23() As String = Split(myFileList, ";")
                                Dim myCounter = 0

                                For myCounter = 0 To myFiles23.Length - 1

                                    If myFiles23(myCounter) = "" Then
                                        Continue For
                                    End If
                                    ' Each listed name is checked with its .jpg changed to .bmp,
                                    ' which is the name it will be saved under, so only names that
                                    ' resolve inside the cache folder are downloaded.
                                    If Not ChartFileStaysInCache(Replace(myFiles23(myCounter), ".jpg", ".bmp")) Then
                                        Continue For
                                    End If
                                    Dim webClient23 As New System.Net.WebClient
                                    ' The image is decoded from the downloaded bytes and cloned,
                                    ' and the clone is what gets saved.
                                    Dim img1 As Bitmap = Image.FromStream(New IO.MemoryStream(webClient23.DownloadData("https://www.chartcache.example/Airport/AirportCache/" & myFiles23(myCounter))))
                                    Dim imageToSave As Bitmap = CType(img1.Clone, Bitmap)

                                    Try
                                        ' Charts are stored as BMP under the cache folder. The img
                                        ' tag is written only when the save succeeds, so a failed
                                        ' save leaves no broken image in the briefing.
                                        imageToSave.Save(JAChartCacheDirectory & "\" & Replace(myFiles23(myCounter), ".jpg", ".bmp"), System.Drawing.Imaging.ImageFormat.Bmp)
                                        x12.WriteLine("<BR><BR><img src=""" & JAChartCacheDirectory & "\" & Replace(myFiles23(myCounter), ".jpg", ".bmp") & """ width=""500"">")
                                    Catch ex As Exception

                                    End Try
                                    imageToSave.Dispose()
                                    img1.Dispose()
                                Next
                            End If

                            Console.WriteLine("Download Stop")

                        End If

                    Next
                    myMainForm.StopSplash()
                End If
                x12.WriteLine("<BR>")
                x12.Close()

            Catch ex As Exception
                Console.WriteLine("Chart Downloading: " & ex.Message)
                myMainForm.StopSplash()
                If x12 IsNot Nothing Then x12.Close()
            End Try

            Return True
        Catch
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when the full path of the file name, resolved inside the chart cache
    ''' folder, still begins with the cache folder's full path, compared without regard to case. A
    ''' name such as "..\x.bmp" resolves outside the folder and gives False, and so does any name
    ''' that makes path resolution throw.
    ''' </summary>
    Private Function ChartFileStaysInCache(myFileName As String) As Boolean
        Try
            Dim myRoot As String = System.IO.Path.GetFullPath(JAChartCacheDirectory & "\")
            Dim myTarget As String = System.IO.Path.GetFullPath(JAChartCacheDirectory & "\" & myFileName)
            Return myTarget.StartsWith(myRoot, StringComparison.OrdinalIgnoreCase)
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the departure_id line for an INI plan from the first Airport row matching the ICAO,
    ''' which is passed as a query parameter. A matching row is expected.
    ''' </summary>
    Public Function helper_Construct_departure_id(myICAO As Object) As String
        Dim myTemp As String = ""
        Dim myLatTemp As String = ""
        Dim myLonTemp As String = ""
        Dim x2 As New SQLiteConnection(myStaticConnectionString)
        x2.Open()
        Dim x3 As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", x2)
        x3.Parameters.AddWithValue("@icao", myICAO)
        Dim x4 As SQLiteDataReader = x3.ExecuteReader
        x4.Read()

        ' The raw DMS string is used when present. Otherwise the decimal value goes through
        ' ReturnDegreesMinutesSecondsFromDecimalDegrees, which gets no hemisphere prefix here.
        If IsDBNull(x4("AirportRawLat")) Then
            myLatTemp = ReturnDegreesMinutesSecondsFromDecimalDegrees(CDec(x4("AirportLat")))
        Else
            myLatTemp = Trim(CStr(x4("AirportRawLat"))).Replace(" ", "* ") + "'"
        End If

        If IsDBNull(x4("AirportRawLon")) Then
            myLonTemp = (ReturnDegreesMinutesSecondsFromDecimalDegrees(CDec(x4("AirportLon"))))
        Else
            myLonTemp = Trim(CStr(x4("AirportRawLon"))).Replace(" ", "* ") + "'"
        End If

        ' The result looks like "departure_id=ICAO, lat, lon, alt", with the ICAO taken from the
        ' row rather than from the argument.
        myTemp = "departure_id=" & x4("AirportICAO") & ", " & myLatTemp & ", " & myLonTemp & ", " & CStr(x4("AirportAlt"))

        x4.Close()
        x2.Close()

        Return myTemp

    End Function

    ''' <summary>
    ''' Builds the destination_id line with the same lookup and coordinate rules as
    ''' helper_Construct_departure_id.
    ''' </summary>
    Public Function helper_Construct_destination_id(myICAO As Object) As String
        Dim myTemp As String = ""
        Dim myLatTemp As String = ""
        Dim myLonTemp As String = ""
        Dim x2 As New SQLiteConnection(myStaticConnectionString)
        x2.Open()
        Dim x3 As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", x2)
        x3.Parameters.AddWithValue("@icao", myICAO)
        Dim x4 As SQLiteDataReader = x3.ExecuteReader
        x4.Read()

        Dim latSTR As String = ""
        Dim lonSTR As String = ""

        If IsDBNull(x4("AirportRawLat")) Then
            latSTR = (ReturnDegreesMinutesSecondsFromDecimalDegrees(CDec(x4("AirportLat"))))
        Else
            latSTR = Trim(CStr(x4("AirportRawLat"))).Replace(" ", "* ") + "'"
        End If

        If IsDBNull(x4("AirportRawLon")) Then
            lonSTR = (ReturnDegreesMinutesSecondsFromDecimalDegrees(CDec(x4("AirportLon"))))
        Else
            lonSTR = Trim(CStr(x4("AirportRawLon"))).Replace(" ", "* ") + "'"
        End If

        myLatTemp = latSTR
        myLonTemp = lonSTR

        myTemp = "destination_id=" & x4("AirportICAO") & ", " & myLatTemp & ", " & myLonTemp & ", " & CStr(x4("AirportAlt"))

        x4.Close()
        x2.Close()

        Return myTemp

    End Function


    ''' <summary>
    ''' Finds the simulator executable for myFSVer and starts it. Outside X-Plane, the FLT is passed
    ''' on the command line. The function has no declared return type, so callers get a boxed
    ''' Boolean: False if the executable is missing, True otherwise.
    ''' </summary>
    Public Function load_FLIGHT_SIM(Optional ByVal FLTPath As String = "")

        Dim s As String = ""

        ' The checks run in order, so a P3D version string wins over is_XP. For example, "P3D4"
        ' with is_XP set still picks Prepar3D.exe. Any unmatched version falls back to FSX.EXE.
        If myFSVer = "X" Or myFSVer = "X:SE" Then
            s = "fsx.exe"
        ElseIf myFSVer = "P3D" Then
            s = "Prepar3D.exe"
        ElseIf myFSVer = "P3D2" Then
            s = "Prepar3D.exe"
        ElseIf myFSVer = "P3D3" Then
            s = "Prepar3D.exe"
        ElseIf myFSVer = "P3D4" Then
            s = "Prepar3D.exe"
        ElseIf myFSVer = "XP" Or is_XP = True Then
            s = "X-Plane.exe"
        Else
            s = "FSX.EXE"
        End If

        ' The executable is looked for directly under myFSPath. When it is absent, the user is
        ' shown the full path that was tried.
        If System.IO.File.Exists(myFSPath & s) = False Then
            XtraMessageBox.Show("AH2 cannot find " & s & " - please check the path below and fix in Options." & vbCrLf & vbCrLf & myFSPath & s, "Sim Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        ' X-Plane is started only when no process named X-Plane is running, and it gets no file
        ' argument. An already running instance is left alone, and True is still returned.
        If is_XP = True Then
            Dim xpRunning As Boolean = False

            Dim p() As Process
            p = System.Diagnostics.Process.GetProcessesByName("X-Plane")

            If p.Count > 0 Then
                xpRunning = True
            Else

            End If
            If xpRunning = False Then

                ' When a resumable X-Plane flight is flagged, the resume dialog is shown modally
                ' before launch.
                If XPResumeFlightFlag Then
                    'Prompt user for resume or start
                    Dim XP As New XPResumeForm
                    XP.StartPosition = FormStartPosition.CenterParent
                    XP.ShowDialog()
                    XP.Dispose()
                End If

                Shell(myFSPath & s, AppWinStyle.MaximizedFocus)
            Else
            End If
        Else
            ' The FLT path argument is the override folder's AH2.flt, a caller-given path, or the
            ' default Flights\AH2.Flt under the simulator folder, in that order of precedence.
            If FLTOverridePath = "" Then
                If FLTPath = "" Then
                    Shell(myFSPath & s & " " & Chr(34) & myFSPath & "Flights\AH2.Flt" & Chr(34), AppWinStyle.MaximizedFocus)
                Else
                    Shell(myFSPath & s & " " & Chr(34) & FLTPath, AppWinStyle.MaximizedFocus)
                End If

            Else
                Shell(myFSPath & s & " " & Chr(34) & FLTOverridePath & "AH2.flt", AppWinStyle.MaximizedFocus)

            End If
        End If
        ' For the Steam edition, focus is passed to a window titled Steam. The error raised when
        ' no such window exists is ignored.
        If myFSVer = "X:SE" Then
            Try
                AppActivate("Steam")
            Catch
            End Try
        End If
        Return True

    End Function

    ''' <summary>
    ''' Writes the XML plan AH2.pln with departure, destination, parking position and one
    ''' ATCWaypoint per route point, and stores the waypoint count in gpsWaypoints. It returns False
    ''' when the simulator folder is missing or writing fails.
    ''' </summary>
    Public Function create_PLN_X(myFromICAO As String, myToICAO As String, myRoute As Array, Alt As Double, GateId As Integer, UseTemp As Boolean, isVFR As Boolean) As Boolean
        Dim x1 As System.IO.StreamWriter = Nothing
        Try
            Dim myPath As String = ""
            If UseTemp Then
                myPath = System.IO.Path.GetTempPath & "AH2\"
            Else
                myPath = myFSPath
            End If

            If Module_Setup_Environment.FLTOverridePath = "" Then
                If System.IO.Directory.Exists(myPath) = False Then
                    If UseTemp Then
                        System.IO.Directory.CreateDirectory(myPath)
                    Else
                        XtraMessageBox.Show("The path to your Flight Sim could not be found - please check the path and FS type in Options!", "FS Directory Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return False
                    End If
                End If
            Else
                ' An override folder is used flat, like the temp folder.
                myPath = FLTOverridePath
                UseTemp = True

            End If

            Try
                If isWideFS = False And Not UseTemp Then
                    Kill(myPath & "Flights\AH2.pln")
                Else
                    Kill(myPath & "AH2.pln")
                End If
            Catch ex As Exception
            End Try

            If isWideFS = True Or UseTemp Then
                x1 = System.IO.File.AppendText(myPath & "AH2.pln")
            Else
                x1 = System.IO.File.AppendText(myPath & "Flights\AH2.pln")
            End If

            Dim myFrom As New Airport(myFromICAO)
            Dim myTo As New Airport(myToICAO)

            Dim vertDir As String = ""
            Dim HorzDir As String = ""

            ' The XML is built by string concatenation. Only the airport names have "&" escaped,
            ' so idents and other values are written as given.
            x1.WriteLine("<?xml version=""1.0"" encoding=""UTF-8""?>")
            x1.WriteLine("<SimBase.Document Type=""AceXML"" version=""1,0"">")
            x1.WriteLine("<Descr>AceXML Document</Descr>")
            x1.WriteLine("<FlightPlan.FlightPlan>")
            x1.WriteLine("<Title>" & myFromICAO & " to " & myToICAO & "</Title>")

            If isVFR Then
                x1.WriteLine("<FPType>VFR</FPType>")
            Else
                x1.WriteLine("<FPType>IFR</FPType>")
            End If

            x1.WriteLine("<CruisingAlt>" & Alt.ToString & "</CruisingAlt>")
            x1.WriteLine("<DepartureID>" & myFromICAO & "</DepartureID>")

            ' Hemisphere letters come from the sign of the stored airport coordinates, while the
            ' DMS text is made from the Airport object's Lat and Lon.
            If Airport_Get_lat(myFromICAO) < 0 Then
                vertDir = "S"
            Else
                vertDir = "N"
            End If
            If Airport_Get_Lon(myFromICAO) < 0 Then
                HorzDir = "W"
            Else
                HorzDir = "E"
            End If

            x1.WriteLine("<DepartureLLA>" & vertDir & ReturnDegreesMinutesSecondsFromDecimalDegrees(myFrom.Lat).ToString & "," & HorzDir & ReturnDegreesMinutesSecondsFromDecimalDegrees(myFrom.Lon).ToString & "</DepartureLLA>")
            x1.WriteLine("<DestinationID>" & myToICAO & "</DestinationID>")

            If Airport_Get_lat(myToICAO) < 0 Then
                vertDir = "S"
            Else
                vertDir = "N"
            End If
            If Airport_Get_Lon(myToICAO) < 0 Then
                HorzDir = "W"
            Else
                HorzDir = "E"
            End If

            x1.WriteLine("<DestinationLLA>" & vertDir & ReturnDegreesMinutesSecondsFromDecimalDegrees(myTo.Lat).ToString & "," & HorzDir & ReturnDegreesMinutesSecondsFromDecimalDegrees(myTo.Lon).ToString & "</DestinationLLA>")
            x1.WriteLine("<Descr>" & myFromICAO & ", " & myToICAO & "</Descr>")
            ' The departure position is the gate number of GateId, written after the word PARKING.
            x1.WriteLine("<DeparturePosition>PARKING " & Gate_Get_Number(GateId).ToString & "</DeparturePosition>")
            ' Airport names can contain "&", which has to become "&amp;" for the XML to parse.
            x1.WriteLine("<DepartureName>" & Replace(myFrom.Name, "&", "&amp;") & "</DepartureName>")
            x1.WriteLine("<DestinationName>" & Replace(myTo.Name, "&", "&amp;") & "</DestinationName>")

            x1.WriteLine("<AppVersion>")
            x1.WriteLine("<AppVersionMajor>10</AppVersionMajor>")
            x1.WriteLine("<AppVersionBuild>61472</AppVersionBuild>")
            x1.WriteLine("</AppVersion>")

            Dim myIndex As Integer = 0
            Dim wpIndex As Integer = 0

            ' Type codes become the XML type names: 0 Airport, 1 VOR, 2 NDB, 3 Intersection. Each
            ' point's ident is used both as the element id and as its ICAOIdent.
            For myIndex = 0 To myRoute.Length - 1
                Dim myTypeDesc As String = ""
                Select Case myRoute(myIndex).type
                    Case 0
                        myTypeDesc = "Airport"
                    Case 1
                        myTypeDesc = "VOR"
                    Case 2
                        myTypeDesc = "NDB"
                    Case 3
                        myTypeDesc = "Intersection"
                End Select

                x1.WriteLine("<ATCWaypoint id=""" & myRoute(myIndex).ident & """>")
                x1.WriteLine("<ATCWaypointType>" & myTypeDesc & "</ATCWaypointType>")

                If myRoute(myIndex).lat < 0 Then
                    vertDir = "S"
                Else
                    vertDir = "N"
                End If
                If myRoute(myIndex).lon < 0 Then
                    HorzDir = "W"
                Else
                    HorzDir = "E"
                End If

                ' WorldPosition is lat, lon and elevation. The hemisphere letter is added here
                ' from the point's sign, and Elev is written in its raw form.
                x1.WriteLine("<WorldPosition>" & vertDir & ReturnDegreesMinutesSecondsFromDecimalDegrees(myRoute(myIndex).Lat) & "," & HorzDir & ReturnDegreesMinutesSecondsFromDecimalDegrees(myRoute(myIndex).lon) & "," & myRoute(myIndex).Elev.ToString & "</WorldPosition>")
                x1.WriteLine("<ICAO>")
                x1.WriteLine("<ICAOIdent>" & myRoute(myIndex).ident & "</ICAOIdent>")
                x1.WriteLine("</ICAO>")
                x1.WriteLine("</ATCWaypoint>")
                wpIndex += 1
            Next

            x1.WriteLine(" </FlightPlan.FlightPlan>")

            x1.WriteLine("</SimBase.Document>")

            ' The count is only updated after all waypoints are written, so a failure partway
            ' leaves the previous value.
            gpsWaypoints = wpIndex

            x1.Close()

        Catch ex As Exception
            If x1 IsNot Nothing Then x1.Close()
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Same latitude scaling as create_FLT's FP lines. Latitude 1.0 gives 128 × 111130.5556 ≈
    ''' 14224711, which Hex rounds and writes as D90D47.
    ''' </summary>
    Public Function ConvertLatHex(myLat As Double) As String

        Dim myTemp As Double
        myTemp = 128 * (myLat * 111130.55555555556)
        Return Hex(myTemp)

    End Function

    ''' <summary>
    ''' Same longitude scaling as create_FLT's FP lines. Longitude 1.0 gives ≈ 11930464.71, which
    ''' Hex rounds to 11930465 and writes as B60B61.
    ''' </summary>
    Public Function ConvertLonHex(myLon As Double) As String

        Dim myTemp As Double
        myTemp = myLon * 11930464.711111112
        Return Hex(myTemp)

    End Function

    ''' <summary>
    ''' Replaces AHX2.pln with a file holding a single space line, so a plan file exists but holds
    ''' no route. Only the ICAO, route and altitude parameters are unused. It returns False only
    ''' when the simulator folder is missing.
    ''' </summary>
    Public Function create_BLANK_PLN(myFromICAO As String, myToICAO As String, myRoute As Array, Alt As Double, useTempPath As Boolean) As Boolean

        Dim myPath As String
        If useTempPath Then
            myPath = System.IO.Path.GetTempPath & "AH2\"
        Else
            myPath = myFSPath
        End If

        ' An override folder wins over both the temp and the simulator path, and it is created if
        ' missing, like the temp folder.
        If Module_Setup_Environment.FLTOverridePath <> "" Then
            myPath = FLTOverridePath
            useTempPath = True
        End If

        If Not System.IO.Directory.Exists(myPath) Then
            If useTempPath Then
                System.IO.Directory.CreateDirectory(myPath)
            Else
                XtraMessageBox.Show("The path to your Flight Sim could not be found - please check the path and FS type in Options!", "FS Directory Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        End If

        Try
            If isWideFS = False And Not useTempPath Then
                Kill(myPath & "Flights\AHX2.pln")
            Else
                Kill(myPath & "AHX2.pln")
            End If
        Catch ex As Exception
        End Try


        Try
            Dim x1 As System.IO.StreamWriter
            If isWideFS = True Or useTempPath Then
                x1 = System.IO.File.AppendText(myPath & "AHX2.pln")
            Else
                If Not System.IO.Directory.Exists(myPath & "Flights") Then
                    System.IO.Directory.CreateDirectory(myPath & "Flights")
                End If
                x1 = System.IO.File.AppendText(myPath & "Flights\AHX2.pln")
            End If

            ' The file only needs to exist. A single space line is enough, and gpsWaypoints is not
            ' changed.
            x1.WriteLine(" ")
            x1.Close()
        Catch ex As Exception
            ' A write error is shown in a message box, and True is still returned afterwards.
            MsgBox(ex.Message)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' XML-plan counterpart of create_BLANK_PLN. It replaces AH2.pln with a line of spaces using
    ''' the same folder rules, and the route and gate arguments are not used.
    ''' </summary>
    Public Function create_BLANK_PLN_X(myFromICAO As String, myToICAO As String, myRoute As Array, Alt As Double, GateId As Integer, UseTemp As Boolean) As Boolean

        Dim myPath As String = ""
        If UseTemp Then
            myPath = System.IO.Path.GetTempPath & "AH2\"
        Else
            myPath = myFSPath
        End If

        If Module_Setup_Environment.FLTOverridePath <> "" Then
            myPath = FLTOverridePath
            UseTemp = True
        End If


        If System.IO.Directory.Exists(myPath) = False Then
            If UseTemp Then
                System.IO.Directory.CreateDirectory(myPath)
            Else
                XtraMessageBox.Show("The path to your Flight Sim could not be found - please check the path and FS type in Options!", "FS Directory Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        End If

        Try
            If isWideFS = False And Not UseTemp Then
                Kill(myPath & "Flights\AH2.pln")
            Else
                Kill(myPath & "AH2.pln")
            End If
        Catch ex As Exception
        End Try

        Dim x1 As System.IO.StreamWriter
        If isWideFS = True Or UseTemp Then
            x1 = System.IO.File.AppendText(myPath & "AH2.pln")
        Else
            x1 = System.IO.File.AppendText(myPath & "Flights\AH2.pln")
        End If

        ' A write error here is not caught and passes to the caller.
        x1.WriteLine("   ")
        x1.Close()

        Return True
    End Function

    ''' <summary>
    ''' Writes a two-point INI plan for AI object myObjId, named "&lt;id&gt;.pln", and returns the
    ''' file's path. It returns "" if the file could not be opened, and it sets gpsWaypoints to 2.
    ''' </summary>
    Public Function create_AI_PLN(myFrom As String, myTo As String, myAlt As Integer, myObjId As Integer) As String

        Dim myPath As String = ""

        ' Object id 0 is mapped to 1, so the file is never named "0.pln".
        If myObjId = 0 Then myObjId = 1

        Dim x1 As System.IO.StreamWriter = Nothing
        Try
            Dim myIndex As Integer = 0

            ' WideFS plans go straight into the simulator folder. Otherwise they go to an AIPlan
            ' folder under the application path, which is created when missing.
            Try
                If isWideFS = False Then
                    Kill(myAppPath & "AIPlan\" & Trim(myObjId.ToString) & ".pln")
                Else
                    Kill(myFSPath & Trim(myObjId.ToString) & ".pln")
                End If

            Catch ex As Exception
            End Try

            ' myPath is set only after AppendText succeeds, so an open failure leaves it empty and
            ' the caller gets "".
            If isWideFS = True Then
                x1 = System.IO.File.AppendText(myFSPath & Trim(myObjId.ToString) & ".pln")
                myPath = myFSPath & Trim(myObjId.ToString) & ".pln"
            Else
                If Not System.IO.Directory.Exists(myAppPath & "AIPlan\") Then
                    System.IO.Directory.CreateDirectory(myAppPath & "AIPlan\")
                End If
                x1 = System.IO.File.AppendText(myAppPath & "AIPlan\" & Trim(myObjId.ToString) & ".pln")
                myPath = myAppPath & "AIPlan\" & Trim(myObjId.ToString) & ".pln"
            End If

            x1.WriteLine("[flightplan]")
            x1.WriteLine("AppVersion=9.0.30612")
            x1.WriteLine("title=AirHauler Flight Plan")
            x1.WriteLine("description=" & myFrom & ", " & myTo)
            x1.WriteLine("Type=IFR")
            x1.WriteLine("routetype=0")
            x1.WriteLine("cruising_altitude=" & myAlt.ToString)

            Dim x11 As Integer = 0
            Dim x21 As Integer = 0
            x1.WriteLine(helper_Construct_departure_id(myFrom))
            x1.WriteLine(helper_Construct_destination_id(myTo))

            x1.WriteLine("destination_name=" & myTo)
            x1.WriteLine("departure_name=" & myFrom)

            ' Both waypoints are airports (type A) with raw coordinates and altitude from
            ' get_Raw_LatLOn_Alt, followed by an empty trailing field.
            x1.WriteLine("waypoint." & x21.ToString & "=, " & myFrom & ", , " & myFrom & ", A, " & get_Raw_LatLOn_Alt(myFrom) & ", ")

            x21 += 1
            x1.WriteLine("waypoint." & x21.ToString & "=, " & myTo & ", , " & myTo & ", A, " & get_Raw_LatLOn_Alt(myTo) & ", ")
            x21 += 1

            ' A fixed count of 2. This overwrites the value create_PLN stored, so create_FLT must
            ' not run after this in place of create_PLN.
            x1.WriteLine("gpsWaypoints=" & CStr(x21))
            gpsWaypoints = x21
            x1.Close()
        Catch ex As Exception
            If x1 IsNot Nothing Then x1.Close()
        End Try

        ' A write error after the file is opened is swallowed, and the path is still returned.
        Return myPath

    End Function

    ''' <summary>
    ''' Returns "lat, lon, alt" for an ICAO, using the raw DMS strings where stored and converted
    ''' decimals otherwise. Unlike the id helpers, an unknown ICAO returns "".
    ''' </summary>
    Public Function get_Raw_LatLOn_Alt(myICAO As Object) As String

        Dim myLat As String
        Dim myLon As String

        Dim x2 As New SQLiteConnection(myStaticConnectionString)
        x2.Open()
        Dim x3 As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", x2)
        x3.Parameters.AddWithValue("@icao", myICAO)
        Dim x4 As SQLiteDataReader = x3.ExecuteReader
        ' Only the first matching row is read. The connection is closed on both branches before
        ' returning.
        If x4.HasRows = True Then
            x4.Read()

            If IsDBNull(x4("AirportRawLat")) Then
                myLat = ReturnDegreesMinutesSecondsFromDecimalDegrees(CDec(x4("AirportLat")))
            Else
                myLat = Trim(CStr(x4("AirportRawLat"))).Replace(" ", "* ") + "'"
            End If
            If IsDBNull(x4("AirportRawLon")) Then
                myLon = ReturnDegreesMinutesSecondsFromDecimalDegrees(CDec(x4("AirportLon")))
            Else
                myLon = Trim(CStr(x4("AirportRawLon"))).Replace(" ", "* ") + "'"
            End If
            Dim myRet As String = myLat & ", " & myLon & ", " & x4("AirportAlt").ToString

            x4.Close()
            x2.Close()

            Return myRet
        Else
            x4.Close()
            x2.Close()

            Return ""
        End If

    End Function

    ''' <summary>
    ''' Writes the line-based X-Plane start file AH2.pln in the simulator folder: aircraft path,
    ''' airport, time, day, position, fuel, payload, flags and failures. The file has no keys, so
    ''' each value is found only by its line position, and inserting or reordering a line shifts
    ''' every later value.
    ''' </summary>
    Public Function create_XP_FLT(myFromICAO As String, myToICAO As String, myFleetId As Integer, GateId As Integer, myFuelArray() As FuelArray, CargoArray As Array, myDate As DateTime, myRoute As Array, myAlt As Double, isTR As Boolean, useLastPos As Boolean) As Boolean


        Dim myDep As New Airport(myFromICAO)
        Dim myFleet As New FleetAircraft(myFleetId)
        ' The aircraft is looked up by the fleet's AircraftId, and only its ReqNetworkedMode is
        ' used below.
        Dim mySim As New Aircraft(myFleet.AircraftId)
        Dim myPath As String = ""
        myPath = myFSPath

        Dim myIndex As Integer = 0

        ' Both WideFS settings use the same file in the simulator folder. The old file is deleted
        ' first because it is opened for appending.
        Try
            If isWideFS = True Then
                Kill(myPath & "AH2.pln")
            Else
                Kill(myPath & "AH2.pln")
            End If
        Catch ex As Exception
        End Try

        Dim x1 As System.IO.StreamWriter
        If isWideFS = True Then
            x1 = System.IO.File.AppendText(myPath & "AH2.pln")
        Else
            x1 = System.IO.File.AppendText(myPath & "AH2.pln")
        End If

        ' Without an .acf path the file is closed and False is returned. The file already exists
        ' at that point, empty or holding only the earlier content.
        Dim myACFPath As String = XP_Get_ACF_Path(myFleet.AircraftId)

        If myACFPath = "" Then
            MessageBox("The path to the aircraft .acf cannot be found!" & vbCrLf & vbCrLf & "Please re-import this aircraft!", "Can't find ACF file!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            x1.Close()
            Return False
        End If

        ' Seconds since midnight, for example 14:30:15 gives 52215.
        Dim myDateTemp As DateTime = myDate
        Dim mySeconds As Double = DateDiff(DateInterval.Second, CDate(myDateTemp.Date.ToShortDateString() + " 00:00:00"), myDateTemp)
        ' The day of year is zero-based here, so 1 January gives 0.
        Dim myDayOfYear As Integer = myDate.DayOfYear - 1

        'Start X_Plane FLT file

        x1.WriteLine(myACFPath)
        x1.WriteLine(myFromICAO)
        x1.WriteLine(mySeconds.ToString)
        x1.WriteLine(myDayOfYear.ToString)

        ' A positive GateId takes the gate's decimal position and heading. Otherwise the fleet's
        ' last position and heading are used.
        If GateId > 0 Then
            x1.WriteLine(Gate_Get_Lat(GateId))
            x1.WriteLine(Gate_Get_Lon(GateId))
            x1.WriteLine(Gate_Get_Heading(GateId))
        Else
            x1.WriteLine(myFleet.Lat)
            x1.WriteLine(myFleet.Lon)
            x1.WriteLine(myFleet.Heading)
        End If

        ' Math.Round rounds halves to even, so 1234.5 lbs is written as 1234.
        x1.WriteLine(Math.Round(myFleet.FuelCurrentLBS))

        Dim cargoweight As Double = myFleet.CargoWeightOnBoard
        Dim paxWeight As Double = myFleet.PaxWeightOnBoard

        x1.WriteLine(Math.Round(cargoweight + paxWeight))
        ' The flag line is the inverse of useLastPos: 0 when the last position should be used, and
        ' 1 otherwise.
        If useLastPos = True Then
            x1.WriteLine("0")
        Else
            x1.WriteLine("1")
        End If

        ' The failure list has its commas removed, so "0,1,0" becomes "010".
        Dim replFail As String = Replace(myFleet.FailArray, ",", "")

        x1.WriteLine(replFail)
        ' NNN is written only when neither WideFS nor the aircraft asks for networked mode. Any
        ' one of the two gives YYY.
        If Not isWideFS And Not mySim.ReqNetworkedMode Then
            x1.WriteLine("NNN")
        Else
            x1.WriteLine("YYY")
        End If

        x1.WriteLine()

        x1.Close()

        Return True

    End Function

    ''' <summary>
    ''' Writes AH2.FMS under Output\FMS plans in the X-Plane folder: a fixed header, ADEP/ADES and
    ''' one line per route point. It returns False only when that folder can't be created.
    ''' </summary>
    Public Function create_XP_FMS(myFromICAO As String, myToICAO As String, myRoute As Array, Alt As Double, useTempPath As Boolean, isVFR As Boolean) As Boolean

        Dim myPath As String = ""

        myPath = myFSPath & "Output\FMS plans\"

        ' Creating the folder can fail when X-Plane sits in a protected location, so the user is
        ' told to run elevated.
        Try
            If Not System.IO.Directory.Exists(myPath) Then
                System.IO.Directory.CreateDirectory(myPath)
            End If
        Catch
            MessageBox("Unable to verify X-Plane\Output\FMS Plans\ directory - please restart AH2 'as Administrator' if X-Plane installed in 'Program Files'", "Can't create FMS folder", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
        Dim idx As Integer = 0
        Try
            If isWideFS = True Then
                Kill(myPath & "AH2.FMS")
            Else
                Kill(myPath & "AH2.FMS")
            End If
        Catch
        End Try
        Dim x1 As System.IO.StreamWriter

        If isWideFS = True Then
            x1 = System.IO.File.AppendText(myPath & "AH2.FMS")
        Else
            x1 = System.IO.File.AppendText(myPath & "AH2.FMS")
        End If

        ' Fixed header lines of the FMS text format, written before the departure and destination
        ' lines.
        x1.WriteLine("I")
        x1.WriteLine("1100 Version")
        x1.WriteLine("CYCLE 1708")
        Dim myIndex As Integer = 0

        Dim myDep As New Airport(myFromICAO)
        Dim myTo As New Airport(myToICAO)

        x1.WriteLine("ADEP " & myFromICAO)
        x1.WriteLine("ADES " & myToICAO)
        ' NUMENR is the full route length, so it has to equal the number of entry lines written by
        ' the loop.
        x1.WriteLine("NUMENR " & CStr(myRoute.Length))


        For idx = 0 To myRoute.Length - 1
            Dim myTypeDesc As String = ""
            ' Type codes become FMS entry codes: 0→1, 1→3, 2→2, 3→28.
            Select Case myRoute(idx).type
                Case 0
                    myTypeDesc = "1"
                Case 1
                    myTypeDesc = "3"
                Case 2
                    myTypeDesc = "2"
                Case 3
                    myTypeDesc = "28"
            End Select

            Dim myname As String = "DRCT"
            Dim myALt1 As Double = Alt

            ' myIndex counts in step with idx. An airport at position 0 is labelled ADEP, any
            ' later airport ADES, and every other point DRCT.
            If myIndex = 0 And CDbl(myTypeDesc) = 1 Then
                myname = "ADEP"
            ElseIf myIndex > 0 And CDbl(myTypeDesc) = 1 Then
                myname = "ADES"
            End If
            ' Airport entries use the airport's own altitude from the Airport table instead of the
            ' cruise altitude.
            If CDbl(myTypeDesc) = 1 Then
                Dim myAp As New Airport(myRoute(idx).ident.ToString)
                myALt1 = myAp.Alt
            End If

            ' Each entry is "code ident label altitude lat lon", with coordinates as plain
            ' decimals. For example, an airport first in the route gives "1 IDENT ADEP alt lat
            ' lon".
            x1.WriteLine(myTypeDesc & " " & myRoute(idx).ident.ToString & " " & myname & " " & myALt1 & " " & myRoute(idx).Lat & " " & myRoute(idx).lon)
            myIndex += 1
        Next

        x1.Close()

        Return True
    End Function
End Module
